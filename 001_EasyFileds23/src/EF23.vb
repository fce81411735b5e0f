' Keeps four reusable text fields in a small window, organised under a three-level category tree
' that is stored as folders and plain line files below the working directory. Choosing a main
' category, then a sub category, then a category creates that level's folder, clears everything
' below it and loads the next list from a file in that folder. The path fields pLMC, pLC and pLF
' carry the chosen folders between handlers. Pressing Enter in any combo appends its text to the
' matching list file. The four fields share one suggestion list and one saved set of defaults per
' category, and side buttons move text between the fields and the clipboard.
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Public Class EF23
    ''' <summary>
    ''' Appended to every Print so each entry is written as one line, which LineInput reads back as
    ''' one item.
    ''' </summary>
    Private FF As String = vbNewLine
    ''' <summary>
    ''' Moove is True only between MouseDown and MouseUp on MoMe; Mox and Moy hold the grab point
    ''' inside MoMe.
    ''' </summary>
    Private Moove As Boolean = False
    Private Mox As Integer
    Private Moy As Integer
    ''' <summary>
    ''' Working directory at the time the form is created, which need not be the program's folder;
    ''' it is the root for the MainCat file and every category folder.
    ''' </summary>
    Private MP As String = CurDir() + "\"
    ''' <summary>
    ''' pLMC, pLC and pLF hold the chosen main, sub and category folders with a trailing backslash,
    ''' so file names can be appended directly.
    ''' </summary>
    Private pLMC, pLSC, pLC, pLF As String
    Private MemSet As String

    Public Sub CreateDir(ByVal NewDir As String)
        ' Any error from MkDir is ignored, including the folder already existing, so choosing an
        ' existing category reuses its folder.
        On Error Resume Next
        MkDir(NewDir)
    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starts collapsed at 21 pixels; iHeight toggles between this and 47.
        Me.Height = 21
        ' Opening for Append and closing at once creates an empty file if none exists, so the
        ' Input open below cannot fail on first run; every list file is read with this same
        ' pattern.
        FileOpen(1, MP + "MainCat", OpenMode.Append)
        FileClose(1)
        FileOpen(1, MP + "MainCat", OpenMode.Input)
        Do Until EOF(1)
            iMainCat.Items.Add(LineInput(1))
        Loop
        FileClose(1)
        ' The default of 0 places the window at the screen's top-left corner when no position has
        ' been saved yet.
        Me.Left = GetSetting("EFNew23", "Pos", "Left", 0)
        Me.Top = GetSetting("EFNew23", "Pos", "Top", 0)

    End Sub

    Private Sub iExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iExit.Click
        ' The position is stored only on this path; End stops the program at once, and closing the
        ' form any other way leaves the stored position unchanged.
        SaveSetting("EFNew23", "Pos", "Left", Left)
        SaveSetting("EFNew23", "Pos", "Top", Top)
        End
    End Sub

    Private Sub iMem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iMem.Click
        Clipboard.Clear()
    End Sub

    Private Sub iMem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles iMem.MouseMove
        ' Rebuilt on every mouse move, so the tip always shows the clipboard text as it is now.
        If Clipboard.GetText = "" Then
            ToolTip1.SetToolTip(iMem, "-empty-")
        Else
            ToolTip1.SetToolTip(iMem, Clipboard.GetText + vbNewLine + "(LClick to empty)")
        End If

    End Sub

    Private Sub MoMe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoMe.Click
    End Sub

    Private Sub MoMe_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoMe.MouseDown
        Moove = True
        Mox = e.X
        Moy = e.Y
    End Sub

    Private Sub MoMe_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoMe.MouseMove
        If Moove = True Then
            ' Adds the distance from the grab point to the cursor. Pressing at (10,5) and moving
            ' to (13,5) shifts the form 3 pixels right. Because MoMe moves with the form, the next
            ' event is measured from the new spot again.
            Me.Location = New Point(Me.Location.X + e.X - Mox, Me.Location.Y + e.Y - Moy)
            Me.Refresh()
        End If
    End Sub

    Private Sub MoMe_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoMe.MouseUp
        Moove = False
    End Sub

    Private Sub OToP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OToP.CheckedChanged
        If OToP.Checked = True Then
            TopMost = True
        Else
            TopMost = False
        End If
    End Sub

    Private Sub iHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iHeight.Click
        ' Any height other than 47 expands to 47, so the first click after load expands.
        If Me.Height = 47 Then
            Me.Height = 21
        Else
            Me.Height = 47
        End If

    End Sub

    Private Sub iClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iClear.Click
    End Sub

    Private Sub iClear_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles iClear.MouseDown
        ' Left click clears only the field texts; the suggestion lists and the saved defaults file
        ' stay as they are.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            iField1.Text = ""
            iField2.Text = ""
            iField3.Text = ""
            iField4.Text = ""
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
        End If

    End Sub

    Private Sub iLMR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iLMR1.Click


    End Sub

    ''' <summary>
    ''' One handler for all four buttons: sender picks the field. Left copies that field to the
    ''' clipboard, middle clears it, and right pastes the clipboard text into it.
    ''' </summary>
    Private Sub iLMR1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles iLMR1.MouseDown, iLMR2.MouseDown, iLMR3.MouseDown, iLMR4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If sender Is iLMR1 Then
                Clipboard.SetText(iField1.Text)
            ElseIf sender Is iLMR2 Then
                Clipboard.SetText(iField2.Text)
            ElseIf sender Is iLMR3 Then
                Clipboard.SetText(iField3.Text)
            ElseIf sender Is iLMR4 Then
                Clipboard.SetText(iField4.Text)
            End If
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            If sender Is iLMR1 Then
                iField1.Text = ""
            ElseIf sender Is iLMR2 Then
                iField2.Text = ""
            ElseIf sender Is iLMR3 Then
                iField3.Text = ""
            ElseIf sender Is iLMR4 Then
                iField4.Text = ""
            End If
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            If sender Is iLMR1 Then
                iField1.Text = Clipboard.GetText
            ElseIf sender Is iLMR2 Then
                iField2.Text = Clipboard.GetText
            ElseIf sender Is iLMR3 Then
                iField3.Text = Clipboard.GetText
            ElseIf sender Is iLMR4 Then
                iField4.Text = Clipboard.GetText
            End If
        End If
    End Sub

    Private Sub iDEFs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iDEFs.Click

    End Sub

    Private Sub iDEFs_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles iDEFs.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And pLF <> "" Then
            ' pLF is the folder of the selected Cat, so these defaults are reloaded when that Cat is
            ' chosen again. It is empty while no Cat is chosen, and nothing is saved then.
            FileOpen(1, pLF + "#FieldsDEF", OpenMode.Output)
            Print(1, iField1.Text + FF)
            Print(1, iField2.Text + FF)
            Print(1, iField3.Text + FF)
            Print(1, iField4.Text + FF)
            FileClose(1)
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            ' Middle click copies the root path and puts the help text back, which a right click
            ' replaces with the path.
            Clipboard.SetText(MP)
            ToolTip1.SetToolTip(iDEFs, "LSave DEFs/MCopyMP/RShowMP")
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            ToolTip1.SetToolTip(iDEFs, MP)
        End If
    End Sub

    Private Sub iMainCat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles iMainCat.GotFocus
        ' Places Alfa just below this combo, measured from the form's outer corner; WCi records
        ' level 1.
        Alfa.Left = Me.Left + iMainCat.Left
        Alfa.Top = Me.Top + iMainCat.Top + iMainCat.Height
        WCi = 1
    End Sub

    Private Sub iMainCat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles iMainCat.KeyPress
        If e.KeyChar = Chr(13) Then
            ' No folder check is needed here, because the top-level list lives directly in MP.
            ' Empty or repeated names are appended as they are.
            FileOpen(1, MP + "MainCat", OpenMode.Append)
            Print(1, iMainCat.Text + FF)
            FileClose(1)
            iMainCat.Items.Add(iMainCat.Text)
            iMainCat.Text = ""
        End If
    End Sub

    Private Sub iMainCat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iMainCat.SelectedIndexChanged
        ' The combo text becomes the folder name under MP.
        CreateDir(MP + iMainCat.Text)
        pLMC = MP + iMainCat.Text + "\"
        iSubCat.Items.Clear()
        iSubCat.Text = ""
        iCat.Items.Clear()
        iCat.Text = ""
        iField1.Text = ""
        iField2.Text = ""
        iField3.Text = ""
        iField4.Text = ""
        iField1.Items.Clear()
        iField2.Items.Clear()
        iField3.Items.Clear()
        iField4.Items.Clear()
        ' Clearing the lower paths makes Enter in iCat and the fields, and the left-click save, do
        ' nothing until those levels are chosen again.
        pLC = ""
        pLF = ""
        FileOpen(1, pLMC + "SubCat", OpenMode.Append)
        FileClose(1)
        FileOpen(1, pLMC + "SubCat", OpenMode.Input)
        Do Until EOF(1)
            iSubCat.Items.Add(LineInput(1))
        Loop
        FileClose(1)

    End Sub

    Private Sub iSubCat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles iSubCat.GotFocus
        Alfa.Left = Me.Left + iSubCat.Left
        Alfa.Top = Me.Top + iSubCat.Top + iSubCat.Height
        WCi = 2
    End Sub

    Private Sub iSubCat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles iSubCat.KeyPress
        ' Before any main category is chosen, pLMC is Nothing, which VB compares as equal to an
        ' empty string, so Enter is ignored.
        If e.KeyChar = Chr(13) And pLMC <> "" Then
            FileOpen(1, pLMC + "SubCat", OpenMode.Append)
            Print(1, iSubCat.Text + FF)
            FileClose(1)
            iSubCat.Items.Add(iSubCat.Text)
            iSubCat.Text = ""
        End If

    End Sub

    Private Sub iSubCat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iSubCat.SelectedIndexChanged
        ' Builds the sub-category folder inside the chosen main-category folder.
        CreateDir(pLMC + iSubCat.Text)
        pLC = pLMC + iSubCat.Text + "\"
        iCat.Items.Clear()
        iCat.Text = ""
        iField1.Text = ""
        iField2.Text = ""
        iField3.Text = ""
        iField4.Text = ""
        iField1.Items.Clear()
        iField2.Items.Clear()
        iField3.Items.Clear()
        iField4.Items.Clear()
        pLF = ""
        FileOpen(1, pLC + "Cat", OpenMode.Append)
        FileClose(1)
        FileOpen(1, pLC + "Cat", OpenMode.Input)
        Do Until EOF(1)
            iCat.Items.Add(LineInput(1))
        Loop
        FileClose(1)
    End Sub

    Private Sub iCat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles iCat.GotFocus
        Alfa.Left = Me.Left + iCat.Left
        Alfa.Top = Me.Top + iCat.Top + iCat.Height
        WCi = 3
    End Sub

    Private Sub iCat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles iCat.KeyPress
        ' Enter only adds a category once a sub category has set pLC.
        If e.KeyChar = Chr(13) And pLC <> "" Then
            FileOpen(1, pLC + "Cat", OpenMode.Append)
            Print(1, iCat.Text + FF)
            FileClose(1)
            iCat.Items.Add(iCat.Text)
            iCat.Text = ""
        End If
    End Sub

    Private Sub iCat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iCat.SelectedIndexChanged
        CreateDir(pLC + iCat.Text)
        ' From here, Enter in a field and the left-click save on iDEFs write into this category's
        ' folder.
        pLF = pLC + iCat.Text + "\"
        iField1.Text = ""
        iField2.Text = ""
        iField3.Text = ""
        iField4.Text = ""
        iField1.Items.Clear()
        iField2.Items.Clear()
        iField3.Items.Clear()
        iField4.Items.Clear()

        Dim LSI As String = ""

        ' #Fields holds one shared list, loaded identically into all four combos so each field
        ' offers the same entries.
        FileOpen(1, pLF + "#Fields", OpenMode.Append)
        FileClose(1)
        FileOpen(1, pLF + "#Fields", OpenMode.Input)
        Do Until EOF(1)
            LSI = LineInput(1)
            iField1.Items.Add(LSI)
            iField2.Items.Add(LSI)
            iField3.Items.Add(LSI)
            iField4.Items.Add(LSI)
        Loop
        FileClose(1)

        FileOpen(1, pLF + "#FieldsDEF", OpenMode.Append)
        FileClose(1)
        FileOpen(1, pLF + "#FieldsDEF", OpenMode.Input)
        ' Each pass reads four lines, one per field, in the order written by the left-click save
        ' in iDEFs_MouseDown. If the file holds more than four lines, the last group of four wins,
        ' and a last group cut short by a field's own line break fills only the fields it reaches.
        Do Until EOF(1)
            iField1.Text = LineInput(1)
            If Not EOF(1) Then iField2.Text = LineInput(1)
            If Not EOF(1) Then iField3.Text = LineInput(1)
            If Not EOF(1) Then iField4.Text = LineInput(1)
        Loop
        FileClose(1)
    End Sub

    Private Sub iField1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles iField1.KeyPress, iField3.KeyPress, iField4.KeyPress, iField2.KeyPress
        ' Shared by all four fields. The entry is appended to #Fields and added to every field's
        ' list, so it matches what a reload of the category would show. Duplicates are not
        ' filtered.
        If e.KeyChar = Chr(13) And pLF <> "" Then
            FileOpen(1, pLF + "#Fields", OpenMode.Append)
            ' sender is typed Object, so Text is resolved at run time on whichever field raised
            ' the key.
            Print(1, sender.Text & FF)
            FileClose(1)
            iField1.Items.Add(sender.Text)
            iField2.Items.Add(sender.Text)
            iField3.Items.Add(sender.Text)
            iField4.Items.Add(sender.Text)
            sender.text = ""
        End If

    End Sub

    Private Sub iField1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iField1.SelectedIndexChanged


    End Sub

End Class
