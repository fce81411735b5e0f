''' <summary>
''' The bar itself.
''' </summary>
Public Class BarTests
    Inherits FormTest

    ' Run by the exit test as a child process, since iExit ends the whole program: starts the
    ' bar in the folder args(0), prints where it stands and, given a second argument, moves it
    ' and clicks iExit.
    Public Shared Function Main(args As String()) As Integer
        ' args(0) is the folder that Child passes in quotes, so the child reads and writes its
        ' lists there.
        MP = args(0) & "\"
        Forms.EF23.Show()
        Console.Write(Forms.EF23.Left & "," & Forms.EF23.Top)
        ' With only the folder given, the child just reports where a fresh bar opens, which is
        ' where a previous run saved it.
        If args.Length = 1 Then Return 0
        Forms.EF23.Location = New Point(40, 30)
        ' The exit test expects exit code 0, so a run that gets past this click and returns 3
        ' fails it.
        Forms.EF23.iExit.PerformClick()
        Return 3
    End Function

    <Test> Public Sub StartOpensCollapsedWithTheMainCategoriesAtTheLastPosition()
        Assert.AreEqual(0, Lines("MainCat").Length)
        Forms.EF23 = Nothing
        WriteFile("MainCat", "Work", "Home")
        ' The current saved position is kept so the Finally can restore it; if none was saved, the
        ' whole Pos section is deleted instead.
        Dim left = GetSetting("EFNew23", "Pos", "Left", ""), top = GetSetting("EFNew23", "Pos", "Top", "")
        SaveSetting("EFNew23", "Pos", "Left", "50")
        SaveSetting("EFNew23", "Pos", "Top", "60")
        Try
            Forms.EF23.Show()
        Finally
            If left = "" Then DeleteSetting("EFNew23", "Pos") Else SaveSetting("EFNew23", "Pos", "Left", left) : SaveSetting("EFNew23", "Pos", "Top", top)
        End Try
        Assert.AreEqual(21, Forms.EF23.Height)
        CollectionAssert.AreEqual({"Home", "Work"}, Forms.EF23.iMainCat.Items)
        ' The bar opens where the saved Left and Top say, here (50, 60).
        Assert.AreEqual(New Point(50, 60), Forms.EF23.Location)
    End Sub

    Private Function Child(ParamArray args As String()) As Process
        ' The command is mono, the quoted test assembly, the quoted test folder, then any extra
        ' arguments, which reach Main as args(1) onward.
        Dim p As New ProcessStartInfo("mono", """" & GetType(BarTests).Assembly.Location & """ """ & Dir & """ " & String.Join(" ", args))
        p.UseShellExecute = False
        p.RedirectStandardOutput = True
        ' The child's settings stay in the test's folder.
        p.EnvironmentVariables("HOME") = Dir
        Dim run = Process.Start(p)
        ' A child that has not ended within 60 seconds fails the test.
        Assert.IsTrue(run.WaitForExit(60000))
        Return run
    End Function

    <Test> Public Sub ExitSavesThePositionAndEndsTheProgram()
        ' The first child moves the bar to (40, 30) and exits; the second starts fresh and prints
        ' the position the first one saved.
        Assert.AreEqual(0, Child("exit").ExitCode)
        Assert.AreEqual("40,30", Child().StandardOutput.ReadToEnd())
    End Sub

    <Test> Public Sub MinimizeMinimizesTheBar()
        ' The request goes to the window manager, so the state is checked only after the loop
        ' below lets messages run.
        Forms.EF23.iMini.PerformClick()
        ' The window manager answers the request in its own time.
        For i = 1 To 20 : Windows.Forms.Application.DoEvents() : Threading.Thread.Sleep(50) : Next
        Assert.AreEqual(FormWindowState.Minimized, Forms.EF23.WindowState)
    End Sub

    <Test> Public Sub OnTopTogglesTopMost()
        ' A new bar starts on top, and each click flips TopMost.
        Assert.IsTrue(Forms.EF23.TopMost)
        Raise(Forms.EF23.OToP, "OnClick")
        Assert.IsFalse(Forms.EF23.TopMost)
        Raise(Forms.EF23.OToP, "OnClick")
        Assert.IsTrue(Forms.EF23.TopMost)
    End Sub

    <Test> Public Sub HeightShowsAndHidesTheFields()
        ' Each click switches between 47, with the fields shown, and 21, collapsed.
        Raise(Forms.EF23.iHeight, "OnClick")
        Assert.AreEqual(47, Forms.EF23.Height)
        Raise(Forms.EF23.iHeight, "OnClick")
        Assert.AreEqual(21, Forms.EF23.Height)
    End Sub

    <Test> Public Sub DraggingTheTitleMovesTheBar()
        Forms.EF23.Location = New Point(100, 100)
        ' Pressing at (10, 5) and moving to (25, 9) gives a shift of (15, 4), so the bar at (100,
        ' 100) moves to (115, 104).
        Press(Forms.EF23.MoMe, MouseButtons.Left, 10, 5)
        Raise(Forms.EF23.MoMe, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 25, 9, 0))
        Assert.AreEqual(New Point(115, 104), Forms.EF23.Location)
        Raise(Forms.EF23.MoMe, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 25, 9, 0))
        ' After the mouse is released, movement with no button held must leave the bar where it
        ' is.
        Raise(Forms.EF23.MoMe, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 50, 50, 0))
        Assert.AreEqual(New Point(115, 104), Forms.EF23.Location)
    End Sub

    <Test> Public Sub MemoryShowsTheClipboardAndClickEmptiesIt()
        Clipboard.SetText("hello")
        ' The tooltip is rebuilt on each mouse move from the clipboard's current text.
        Raise(Forms.EF23.iMem, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        Assert.AreEqual("hello" & vbCrLf & "(LClick to empty)", Forms.EF23.ToolTip1.GetToolTip(Forms.EF23.iMem))
        Raise(Forms.EF23.iMem, "OnClick")
        Assert.AreEqual("", Clipboard.GetText())
        Raise(Forms.EF23.iMem, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        Assert.AreEqual("-empty-", Forms.EF23.ToolTip1.GetToolTip(Forms.EF23.iMem))
    End Sub

    <Test> Public Sub ClearEmptiesTheFourFields()
        Forms.EF23.iField1.Text = "a" : Forms.EF23.iField4.Text = "d"
        ' Clear acts on a left mouse press, not on a click.
        Press(Forms.EF23.iClear, MouseButtons.Left)
        Assert.AreEqual("", FieldTexts())
    End Sub

    <Test> Public Sub FieldButtonsCopyClearAndPaste()
        Forms.EF23.iField2.Text = "abc"
        ' On the field's button, left copies, middle empties and right pastes.
        Press(Forms.EF23.iLMR2, MouseButtons.Left)
        Assert.AreEqual("abc", Clipboard.GetText())
        Press(Forms.EF23.iLMR2, MouseButtons.Middle)
        Assert.AreEqual("", Forms.EF23.iField2.Text)
        Clipboard.SetText("xyz")
        Press(Forms.EF23.iLMR2, MouseButtons.Right)
        Assert.AreEqual("xyz", Forms.EF23.iField2.Text)
        ' The third field still has its starting text Field1, so the button touches only the
        ' second field.
        Assert.AreEqual("Field1", Forms.EF23.iField3.Text)
    End Sub

    <Test> Public Sub DEFsSavesTheFieldsAndShowsOrCopiesMP()
        PickCategory()
        Forms.EF23.iField1.Text = "1" : Forms.EF23.iField2.Text = "2" : Forms.EF23.iField3.Text = "3" : Forms.EF23.iField4.Text = "4"
        Press(Forms.EF23.iDEFs, MouseButtons.Left)
        CollectionAssert.AreEqual({"1", "2", "3", "4"}, Lines("Work/Mail/Inbox/#FieldsDEF"))
        ' A right press shows MP in the button's tooltip, and the middle press puts the legend
        ' back after copying MP.
        Press(Forms.EF23.iDEFs, MouseButtons.Right)
        Assert.AreEqual(Dir & "\", Forms.EF23.ToolTip1.GetToolTip(Forms.EF23.iDEFs))
        Press(Forms.EF23.iDEFs, MouseButtons.Middle)
        Assert.AreEqual(Dir & "\", Clipboard.GetText())
        Assert.AreEqual("LSave DEFs/MCopyMP/RShowMP", Forms.EF23.ToolTip1.GetToolTip(Forms.EF23.iDEFs))
    End Sub
End Class
