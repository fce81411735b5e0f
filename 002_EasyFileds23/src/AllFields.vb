''' <summary>
''' Lets a user reuse the list box entries from a second form, EF23. A right click copies the
''' selected entry to the clipboard. A middle click splits the entry on " | " into up to three
''' levels and fills EF23's main category, subcategory and category boxes. Each level builds a
''' folder path from MP and the one before it, and loads the next level's choices from files in that
''' folder. The MT control grows while the mouse moves over it and shrinks back to a thin strip when
''' the mouse leaves.
''' </summary>
Public Class AllFields


    Private Sub LB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB.SelectedIndexChanged

    End Sub

    Private Sub LB_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LB.MouseDown
        ' Only the right and middle buttons act; a left click falls through to the list box's
        ' normal selection.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If LB.SelectedItem IsNot Nothing Then
                Clipboard.SetText(LB.SelectedItem)
            End If
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            Dim nLFN() As String
            nLFN = Split(LB.SelectedItem, " | ")
            ' The three category boxes are blanked first, so an entry with fewer parts leaves the
            ' deeper levels empty.
            EF23.iMainCat.Text = ""
            EF23.iSubCat.Text = ""
            EF23.iCat.Text = ""
            ' The parts are handled in order because each path extends the one built in the pass
            ' before it; parts past index 2 are ignored.
            For i As Integer = 0 To nLFN.Length - 1
                If i = 0 And nLFN(i) <> "" Then
                    EF23.iMainCat.Text = nLFN(i)
                    ' For an entry "A | B | C", pLMC becomes MP & "A\", pLC becomes MP & "A\B\",
                    ' and pLF becomes MP & "A\B\C\".
                    pLMC = MP & EF23.iMainCat.Text & "\"
                    EF23.iSubCat.Items.Clear()
                    EF23.iSubCat.Text = ""
                    EF23.iCat.Text = ""
                    EF23.iField1.Text = ""
                    EF23.iField2.Text = ""
                    EF23.iField3.Text = ""
                    EF23.iField4.Text = ""
                    ' Opening in Append mode and closing at once creates an empty file if none
                    ' exists, so the Input open that follows does not fail on a new folder.
                    FileOpen(1, pLMC & "SubCat", OpenMode.Append)
                    FileClose(1)
                    FileOpen(1, pLMC & "SubCat", OpenMode.Input)
                    Do Until EOF(1)
                        EF23.iSubCat.Items.Add(LineInput(1))
                    Loop
                    FileClose(1)
                ElseIf i = 1 And nLFN(i) <> "" Then
                    EF23.iSubCat.Text = nLFN(i)
                    pLC = pLMC & EF23.iSubCat.Text & "\"
                    EF23.iCat.Items.Clear()
                    EF23.iCat.Text = ""
                    FileOpen(1, pLC & "Cat", OpenMode.Append)
                    FileClose(1)
                    FileOpen(1, pLC & "Cat", OpenMode.Input)
                    Do Until EOF(1)
                        EF23.iCat.Items.Add(LineInput(1))
                    Loop
                    FileClose(1)
                ElseIf i = 2 And nLFN(i) <> "" Then
                    EF23.iCat.Text = nLFN(i)
                    pLF = pLC & EF23.iCat.Text & "\"
                    EF23.iField1.Text = ""
                    EF23.iField2.Text = ""
                    EF23.iField3.Text = ""
                    EF23.iField4.Text = ""
                    EF23.iField1.Items.Clear()
                    EF23.iField2.Items.Clear()
                    EF23.iField3.Items.Clear()
                    EF23.iField4.Items.Clear()
                    Dim TheFieldsData As String = ""
                    FileOpen(1, pLF & "#Fields", OpenMode.Append)
                    FileClose(1)
                    ' Each line of "#Fields" is offered as a choice in all four field boxes.
                    FileOpen(1, pLF & "#Fields", OpenMode.Input)
                    Do Until EOF(1)
                        TheFieldsData = LineInput(1)
                        EF23.iField1.Items.Add(TheFieldsData)
                        EF23.iField2.Items.Add(TheFieldsData)
                        EF23.iField3.Items.Add(TheFieldsData)
                        EF23.iField4.Items.Add(TheFieldsData)
                    Loop
                    FileClose(1)
                    FileOpen(1, pLF & "#FieldsDEF", OpenMode.Append)
                    FileClose(1)
                    FileOpen(1, pLF & "#FieldsDEF", OpenMode.Input)
                    ' Each pass reads four lines; a later group of four replaces the earlier
                    ' defaults, and a last group cut short fills only the fields it reaches.
                    Do Until EOF(1)
                        EF23.iField1.Text = LineInput(1)
                        If Not EOF(1) Then EF23.iField2.Text = LineInput(1)
                        If Not EOF(1) Then EF23.iField3.Text = LineInput(1)
                        If Not EOF(1) Then EF23.iField4.Text = LineInput(1)
                    Loop
                    FileClose(1)
                End If
            Next
        End If
    End Sub

    Private Sub MT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MT.SelectedIndexChanged

    End Sub

    Private Sub MT_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MT.MouseLeave
        ' The MouseLeave and MouseMove handlers together make MT a strip that expands while the
        ' mouse is over it.
        MT.Height = 5
    End Sub

    Private Sub MT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MT.MouseMove
        MT.Height = 52
    End Sub

End Class
