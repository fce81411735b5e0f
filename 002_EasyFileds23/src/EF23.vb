''' <summary>
''' Keeps a four-level catalogue on disk as nested folders and text files: main categories,
''' sub-categories under each, categories under each sub-category, and field values under each
''' category. Choosing an entry in a combo box creates its folder, stores that folder path in a
''' shared path variable, clears every lower level and loads the next list from a file in the
''' folder, so the levels must be chosen from the top down. Pressing Enter in a combo box appends a
''' new, case-insensitively unique entry to that level's list file, and below the top level also
''' adds a pipe-separated line to the AllFields file. Mouse buttons on the small buttons move text
''' between the four fields and the clipboard, and the form's position is saved to and read from the
''' application settings.
''' </summary>
Public Class EF23
''' <summary>
''' Appended to every Print because Print adds no line break of its own; each entry then lands on
''' its own line, which LineInput reads back as one item.
''' </summary>
Dim FF As String = vbCrLf
''' <summary>
''' Drag state for MoMe: set on mouse down, cleared on mouse up, and checked on every mouse move.
''' </summary>
Dim Moove As Boolean = False
Dim Mox As Integer, Moy As Integer
Dim MemSet As String

'function to create the directories
Public Sub CreateDir(NewDir As String)
    ' MkDir raises an error when the folder already exists, so without this line choosing an
    ' existing entry a second time would fail.
    On Error Resume Next
    MkDir(NewDir)
End Sub

Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ' Starts collapsed; iHeight switches between this height and 47.
    Me.Height = 21
'Tha check gia to an uparxei to arxeio, an oxi anoigei kai to kleinei!
    FileOpen(1, MP & "MainCat", OpenMode.Append)
    FileClose(1)
    FileOpen(1, MP & "MainCat", OpenMode.Input)
    Do While Not EOF(1)
        iMainCat.Items.Add(LineInput(1))
    Loop
    FileClose(1)
'Last position
    Me.Left = GetSetting("EFNew23", "Pos", "Left", 0)
    Me.Top = GetSetting("EFNew23", "Pos", "Top", 0)
End Sub

Private Sub iExit_Click(sender As Object, e As EventArgs) Handles iExit.Click
'Last position
    SaveSetting("EFNew23", "Pos", "Left", Me.Left)
    SaveSetting("EFNew23", "Pos", "Top", Me.Top)
    End
End Sub

Private Sub iMem_Click(sender As Object, e As EventArgs) Handles iMem.Click
    Clipboard.Clear
End Sub

Private Sub iMem_MouseMove(sender As Object, e As MouseEventArgs) Handles iMem.MouseMove
    ' Rebuilt on each mouse move, so the tooltip shows the clipboard text as it is at that moment.
    If Clipboard.GetText = "" Then
        ToolTip1.SetToolTip(iMem, "-empty-")
    Else
        ToolTip1.SetToolTip(iMem, Clipboard.GetText & vbCrLf & "(LClick to empty)")
    End If
End Sub

Private Sub MoMe_Click(sender As Object, e As EventArgs) Handles MoMe.Click

End Sub

Private Sub MoMe_MouseDown(sender As Object, e As MouseEventArgs) Handles MoMe.MouseDown
    Moove = True
    ' Remembers where inside MoMe the mouse was pressed, so the drag keeps that point under the
    ' cursor.
    Mox = e.X
    Moy = e.Y
End Sub

Private Sub MoMe_MouseMove(sender As Object, e As MouseEventArgs) Handles MoMe.MouseMove
    If Moove = True Then
        ' Example: form at (100,100), grabbed at (10,5), mouse now at (14,8) inside MoMe, so the
        ' form moves to (104,103). MoMe moves with the form, so the next e.X and e.Y are measured
        ' from the new position.
        Me.Location = New Point(Me.Location.X + e.X - Mox, Me.Location.Y + e.Y - Moy)
        Me.Refresh()
    End If
End Sub

Private Sub MoMe_MouseUp(sender As Object, e As MouseEventArgs) Handles MoMe.MouseUp
    Moove = False
End Sub

Private Sub OToP_CheckedChanged(sender As Object, e As EventArgs) Handles OToP.CheckedChanged
    If OToP.Checked = True Then
        Me.TopMost = True
    Else
        Me.TopMost = False
    End If
End Sub

Private Sub iHeight_Click(sender As Object, e As EventArgs) Handles iHeight.Click
    ' Any height other than 47, including the starting 21, expands to 47.
    If Me.Height = 47 Then
        Me.Height = 21
    Else
        Me.Height = 47
    End If
End Sub

Private Sub iClear_Click(sender As Object, e As EventArgs) Handles iClear.Click

End Sub

Private Sub iClear_MouseDown(sender As Object, e As MouseEventArgs) Handles iClear.MouseDown
    If e.Button = Windows.Forms.MouseButtons.Left Then
        ' Left click clears all four fields; the middle button branch below does nothing.
        iField1.Text = "" : iField2.Text = "" : iField3.Text = "" : iField4.Text = ""
    ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
    End If
End Sub


Private Sub iLMR1_Click(sender As Object, e As EventArgs) Handles iLMR1.Click

End Sub

''' <summary>
''' One handler serves all four buttons, and sender picks the field: left copies the field to the
''' clipboard, middle empties it, right replaces it with the clipboard text.
''' </summary>
Private Sub iLMR1_MouseDown(sender As Object, e As MouseEventArgs) Handles iLMR4.MouseDown, iLMR3.MouseDown, iLMR2.MouseDown, iLMR1.MouseDown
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

Private Sub iDEFs_Click(sender As Object, e As EventArgs) Handles iDEFs.Click

End Sub

Private Sub iDEFs_MouseDown(sender As Object, e As MouseEventArgs) Handles iDEFs.MouseDown
    ' Left click saves the four fields as this category's defaults, but only once a category has
    ' set pLF. Output mode overwrites the file, so it holds a single group of four lines.
    If e.Button = Windows.Forms.MouseButtons.Left And pLF <> "" Then
        '-----------
        FileOpen(1, pLF & "#FieldsDEF", OpenMode.Output)
        Print(1, iField1.Text & FF)
        Print(1, iField2.Text & FF)
        Print(1, iField3.Text & FF)
        Print(1, iField4.Text & FF)
        FileClose(1)
        '-----------
    ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
        ' Middle click copies MP and restores the help tooltip, which a right click replaces with
        ' MP.
        Clipboard.SetText(MP)
        ToolTip1.SetToolTip(iDEFs, "LSave DEFs/MCopyMP/RShowMP")
    ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        ToolTip1.SetToolTip(iDEFs, MP)
    End If
End Sub

Private Sub iMainCat_GotFocus(sender As Object, e As EventArgs) Handles iMainCat.GotFocus
'Return by Alfa.Vb
    Alfa.Left = Me.Left : Alfa.Top = Me.Top + (iMainCat.Top + iMainCat.Height)
    WCi = 1
    Alfa.Show()
End Sub

Private Sub iMainCat_KeyPress(sender As Object, e As KeyPressEventArgs) Handles iMainCat.KeyPress
    If e.KeyChar = vbCr Then
        ' i stays 0 for empty text, becomes 5 for new text and 8 for a duplicate; only 5 writes
        ' anything.
        Dim i As Byte = 0
        If Not iMainCat.Text = "" Then
            i = 5
            For n = 0 To iMainCat.Items.Count - 1
                ' The comparison ignores case: with "Books" listed, typing "books" sets i to 8,
                ' and the text stays in the box unsaved.
                If UCase(iMainCat.Items(n)) = UCase(iMainCat.Text) Then
                    i = 8
                    Exit For
                End If
            Next
            If i = 5 Then
                ' Only this top level writes no AllFields line.
                FileOpen(1, MP & "MainCat", OpenMode.Append)
                Print(1, iMainCat.Text & FF)
                FileClose(1)
                iMainCat.Items.Add(iMainCat.Text)
                iMainCat.Text = ""
                e.KeyChar = ""
            End If
        End If
    End If
End Sub

Private Sub iMainCat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles iMainCat.SelectedIndexChanged
    CreateDir(MP & iMainCat.Text)
    ' Each path ends in a backslash so that file and folder names can be appended directly.
    pLMC = MP & iMainCat.Text & "\"
    iSubCat.Items.Clear() : iSubCat.Text = "" : iCat.Items.Clear() : iCat.Text = "" : iField1.Text = "" : iField2.Text = "" : iField3.Text = "" : iField4.Text = ""
    ' Resetting pLC and pLF makes the lower-level Enter handlers and the defaults button do
    ' nothing until a sub-category and a category are chosen again.
    iField1.Items.Clear() : iField2.Items.Clear() : iField3.Items.Clear() : iField4.Items.Clear() : pLC = "" : pLF = ""

    ' Same append-then-read step as for MainCat, so a new main category starts with an empty
    ' SubCat file.
    FileOpen(1, pLMC & "SubCat", OpenMode.Append)
    FileClose(1)
    FileOpen(1, pLMC & "SubCat", OpenMode.Input)
    Do While Not EOF(1)
        iSubCat.Items.Add(LineInput(1))
    Loop
    FileClose(1)
End Sub

Private Sub iSubCat_GotFocus(sender As Object, e As EventArgs) Handles iSubCat.GotFocus
'Return by Alfa.Vb
    Alfa.Left = Me.Left : Alfa.Top = Me.Top + (iSubCat.Top + iSubCat.Height)
    WCi = 2
    Alfa.Show()
End Sub

Private Sub iSubCat_KeyPress(sender As Object, e As KeyPressEventArgs) Handles iSubCat.KeyPress
    If e.KeyChar = vbCr Then
        Dim i As Byte = 0
        ' Needs pLMC, so a main category must have been selected first.
        If Not iSubCat.Text = "" And pLMC <> "" Then
            i = 5
            For n = 0 To iSubCat.Items.Count - 1
                If UCase(iSubCat.Items(n)) = UCase(iSubCat.Text) Then
                    i = 8
                    Exit For
                End If
            Next

            If i = 5 Then
                FileOpen(1, pLMC & "SubCat", OpenMode.Append)
                Print(1, iSubCat.Text & FF)
                FileClose(1)
                iSubCat.Items.Add(iSubCat.Text)

                FileOpen(2, MP & "AllFields", OpenMode.Append)
                ' Adds a line such as "Books | Novels" to the combined list that iPrint shows.
                Print(2, iMainCat.Text & " | " & iSubCat.Text & FF)
                FileClose(2)
                iSubCat.Text = ""

            End If
        End If
    End If
End Sub

Private Sub iSubCat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles iSubCat.SelectedIndexChanged
    CreateDir(pLMC & iSubCat.Text)
    pLC = pLMC & iSubCat.Text & "\"
    iCat.Items.Clear() : iCat.Text = "" : iField1.Text = "" : iField2.Text = "" : iField3.Text = "" : iField4.Text = ""
    iField1.Items.Clear() : iField2.Items.Clear() : iField3.Items.Clear() : iField4.Items.Clear() : pLF = ""

    ' Creates the Cat file if needed, then loads it into iCat.
    FileOpen(1, pLC & "Cat", OpenMode.Append)
    FileClose(1)
    FileOpen(1, pLC & "Cat", OpenMode.Input)
    Do While Not EOF(1)
        iCat.Items.Add(LineInput(1))
    Loop
    FileClose(1)
End Sub

Private Sub iCat_GotFocus(sender As Object, e As EventArgs) Handles iCat.GotFocus
'Return by Alfa.Vb
    Alfa.Left = Me.Left : Alfa.Top = Me.Top + (iCat.Top + iCat.Height)
    WCi = 3
    Alfa.Show()
End Sub

Private Sub iCat_KeyPress(sender As Object, e As KeyPressEventArgs) Handles iCat.KeyPress
    If e.KeyChar = vbCr Then
        Dim i As Byte = 0
        If Not iCat.Text = "" And pLC <> "" Then
            i = 5
            For n = 0 To iCat.Items.Count - 1
                If UCase(iCat.Items(n)) = UCase(iCat.Text) Then
                    i = 8
                    Exit For
                End If
            Next

            If i = 5 Then
                FileOpen(1, pLC & "Cat", OpenMode.Append)
                Print(1, iCat.Text & FF)
                FileClose(1)
                iCat.Items.Add(iCat.Text)

                FileOpen(2, MP & "AllFields", OpenMode.Append)
                Print(2, iMainCat.Text & " | " & iSubCat.Text & " | " & iCat.Text & FF)
                FileClose(2)
                iCat.Text = ""
            End If
        End If
    End If
End Sub

Private Sub iCat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles iCat.SelectedIndexChanged
    CreateDir(pLC & iCat.Text)
    ' pLF is the folder that the field handlers and iDEFs write into.
    pLF = pLC & iCat.Text & "\"
    iField1.Text = "" : iField2.Text = "" : iField3.Text = "" : iField4.Text = ""
    iField1.Items.Clear() : iField2.Items.Clear() : iField3.Items.Clear() : iField4.Items.Clear()
    Dim K As String = ""
    '-----------
    FileOpen(1, pLF & "#Fields", OpenMode.Append)
    FileClose(1)
    FileOpen(1, pLF & "#Fields", OpenMode.Input)
    Do While Not EOF(1)
        ' Each line of #Fields goes into all four lists, so the four fields always offer the same
        ' entries.
        K = LineInput(1)
        iField1.Items.Add(K)
        iField2.Items.Add(K)
        iField3.Items.Add(K)
        iField4.Items.Add(K)
    Loop
    FileClose(1)
    '-------------------
    FileOpen(1, pLF & "#FieldsDEF", OpenMode.Append)
    FileClose(1)
    FileOpen(1, pLF & "#FieldsDEF", OpenMode.Input)
    ' Reads the defaults in groups of four lines, one per field, as written by a left click on
    ' iDEFs. If the file holds several groups, the last group wins. An empty file leaves the
    ' fields blank, and a last group cut short by a field's own line break fills only the fields
    ' it reaches.
    Do While Not EOF(1)
        iField1.Text = LineInput(1)
        If Not EOF(1) Then iField2.Text = LineInput(1)
        If Not EOF(1) Then iField3.Text = LineInput(1)
        If Not EOF(1) Then iField4.Text = LineInput(1)
    Loop
    FileClose(1)

End Sub

''' <summary>
''' One handler serves all four fields. Checking for duplicates in iField1's list alone is enough
''' because every new entry is added to all four lists together.
''' </summary>
Private Sub iField1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles iField1.KeyPress, iField2.KeyPress, iField3.KeyPress, iField4.KeyPress
    If e.KeyChar = vbCr Then
        Dim i As Byte = 0
        If sender.Text <> "" And pLF <> "" Then
            i = 5
            For n = 0 To iField1.Items.Count - 1
                If UCase(iField1.Items(n)) = UCase(sender.Text) Then
                    i = 8
                    Exit For
                End If
            Next
            If i = 5 Then
                FileOpen(1, pLF & "#Fields", OpenMode.Append)
                Print(1, sender.Text & FF)
                FileClose(1)
                iField1.Items.Add(sender.Text) : iField2.Items.Add(sender.Text) : iField3.Items.Add(sender.Text) : iField4.Items.Add(sender.Text)

                FileOpen(2, MP & "AllFields", OpenMode.Append)
                ' Records the full path, for example "Books | Novels | Crime | Author".
                Print(2, iMainCat.Text & " | " & iSubCat.Text & " | " & iCat.Text & " | " & sender.Text & FF)
                FileClose(2)
                ' Clearing the text only follows a new entry, so a duplicate stays in the field.
                sender.text = ""
            End If
        End If
    End If
End Sub

Private Sub iField1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles iField1.SelectedIndexChanged

End Sub

Private Sub iPrint_Click(sender As Object, e As EventArgs) Handles iPrint.Click
    ' Appending first creates AllFields when it is missing, so an empty list is shown rather than
    ' an error.
    FileOpen(2, MP & "AllFields", OpenMode.Append)
    FileClose(2)
    FileOpen(2, MP & "AllFields", OpenMode.Input)
    ' Cleared before loading so repeated clicks show the file once rather than adding it again.
    AllFields.LB.Items.Clear()
    Do While Not EOF(2)
        AllFields.LB.Items.Add(LineInput(2))
    Loop
    FileClose(2)
    AllFields.Visible = True
End Sub

Private Sub iMainCat_ClientSizeChanged(sender As Object, e As EventArgs) Handles iMainCat.ClientSizeChanged

End Sub

Private Sub iLMR2_Click(sender As Object, e As EventArgs) Handles iLMR2.Click

End Sub

Private Sub iMini_Click(sender As Object, e As EventArgs) Handles iMini.Click
    ' Only minimizes the form; unlike iExit, this saves no position.
    Me.WindowState = FormWindowState.Minimized
End Sub

End Class
