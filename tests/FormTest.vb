''' <summary>
''' Drives the program's own default forms, each test in a new empty folder that is both the
''' current folder (001 reads it when the bar is made) and MP.
''' </summary>
Public MustInherit Class FormTest
    Protected Dir As String

    <SetUp> Public Sub StartInEmptyFolder()
        Dir = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Dir)
        ChDir(Dir)
        MP = Dir & "\" : pLMC = Nothing : pLC = Nothing : pLF = Nothing
        Forms.EF23.Show()
    End Sub

    <TearDown> Public Sub CloseForms()
        Forms.Alfa = Nothing
        Forms.EF23 = Nothing
        ChDir(IO.Path.GetTempPath())
        IO.Directory.Delete(Dir, True)
    End Sub

    Protected Sub WriteFile(path As String, ParamArray lines As String())
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.Combine(Dir, path)))
        IO.File.WriteAllLines(IO.Path.Combine(Dir, path), lines)
    End Sub

    Protected Function Lines(path As String) As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(Dir, path))
    End Function

    ' Calls a control's protected On... method, so its event and the form's Handles clause run.
    Protected Shared Sub Raise(c As Control, method As String, Optional e As EventArgs = Nothing)
        Dim args = If(e, EventArgs.Empty)
        c.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(c, {args})
    End Sub

    Protected Shared Sub Press(c As Control, button As MouseButtons, Optional x As Integer = 0, Optional y As Integer = 0)
        Raise(c, "OnMouseDown", New MouseEventArgs(button, 1, x, y, 0))
    End Sub

    ' Types text into a box and presses Enter.
    Protected Shared Sub Enter(box As ComboBox, text As String)
        box.Text = text
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ' Adds an entry to a box and chooses it from the list.
    Protected Shared Sub Pick(box As ComboBox, text As String)
        Enter(box, text)
        box.SelectedItem = text
    End Sub

    Protected Shared Function Fields() As ComboBox()
        Return {Forms.EF23.iField1, Forms.EF23.iField2, Forms.EF23.iField3, Forms.EF23.iField4}
    End Function

    ' The four fields' texts, joined.
    Protected Shared Function FieldTexts() As String
        Return String.Concat(Fields().Select(Function(f) f.Text))
    End Function

    Protected Shared Sub PickCategory()
        Pick(Forms.EF23.iMainCat, "Work")
        Pick(Forms.EF23.iSubCat, "Mail")
        Pick(Forms.EF23.iCat, "Inbox")
    End Sub

    ' Chooses a category, then another main or sub category, and adds and saves from the boxes
    ' below it, as also before any category is chosen. Nothing may reach the old category's files,
    ' and the top folder holds only topFiles.
    Protected Sub AssertNothingReachesTheOldCategory(ParamArray topFiles As String())
        WriteFile("Work/Mail/Inbox/#Fields", "x")
        Enter(Forms.EF23.iSubCat, "Mail")
        Press(Forms.EF23.iDEFs, MouseButtons.Left)
        For Each box In {Forms.EF23.iMainCat, Forms.EF23.iSubCat}
            PickCategory()
            Pick(box, "Other")
            Assert.AreEqual(0, Forms.EF23.iCat.Items.Count + Forms.EF23.iField1.Items.Count, box.Name)
            Enter(Forms.EF23.iCat, "Sent")
            Enter(Forms.EF23.iField1, "y")
            Press(Forms.EF23.iDEFs, MouseButtons.Left)
        Next
        CollectionAssert.DoesNotContain(Lines("Work/Mail/Cat"), "Sent")
        CollectionAssert.AreEqual({"x"}, Lines("Work/Mail/Inbox/#Fields"))
        Assert.IsEmpty(Lines("Work/Mail/Inbox/#FieldsDEF"))
        CollectionAssert.AreEquivalent(topFiles, IO.Directory.GetFiles(Dir).Select(AddressOf IO.Path.GetFileName))
    End Sub
End Class
