''' <summary>
''' The paths that EF23 and AllFields share, and the category box that last had the focus.
''' </summary>
Module Globals
    ' The folder the program starts in; every list file sits below it.
    Public MP As String = CurDir() + "\"
    Public pLMC, pLC, pLF As String
    ' Which category box last had the focus: 1 main, 2 sub, 3 category.
    Public WCi As Integer
End Module
