''' <summary>
''' The letter pad and the All Fields search window.
''' </summary>
Public Class SearchTests
    Inherits FormTest

    <TearDown> Public Sub CloseSearch()
        ' The search window's default instance is dropped after each test so the next one opens
        ' fresh.
        Forms.AllFields = Nothing
    End Sub

    <Test> Public Sub FocusShowsTheLetterPadUnderTheBoxAndALetterGoesToTheMainBox()
        Forms.EF23.Location = New Point(30, 40)
        Dim n = 0
        For Each box In {Forms.EF23.iMainCat, Forms.EF23.iSubCat, Forms.EF23.iCat}
            n += 1
            Raise(box, "OnGotFocus")
            Assert.AreEqual(n, WCi)
            Assert.IsTrue(Forms.Alfa.Visible)
            ' The pad is shown at the bar's Left, not the box's, just under the focused box.
            Assert.AreEqual(New Point(30, 40 + box.Top + box.Height), Forms.Alfa.Location)
        Next
        ' Alfa always writes to the main box, even though the category box had the focus last and
        ' WCi is 3.
        Forms.Alfa.Button25.PerformClick()
        Assert.AreEqual("A", Forms.EF23.iMainCat.Text)
        Forms.Alfa.Button36.PerformClick()
        Assert.AreEqual("9", Forms.EF23.iMainCat.Text)
    End Sub

    Private Sub OpenSearch(ParamArray lines As String())
        ' The lines are written before the click so the window reads them when it opens.
        WriteFile("AllFields", lines)
        Forms.EF23.iPrint.PerformClick()
    End Sub

    <Test> Public Sub BlueStripOpensAllFieldsSorted()
        OpenSearch("b | x", "a | y")
        Assert.IsTrue(Forms.AllFields.Visible)
        ' Written b then a, the lines come back sorted.
        CollectionAssert.AreEqual({"a | y", "b | x"}, Forms.AllFields.LB.Items)
    End Sub

    <Test> Public Sub RightClickCopiesTheSelectedLine()
        OpenSearch("a | y")
        Forms.AllFields.LB.SelectedIndex = 0
        Press(Forms.AllFields.LB, MouseButtons.Right)
        Assert.AreEqual("a | y", Clipboard.GetText())
    End Sub

    <Test> Public Sub MiddleClickGoesToTheLinesCategory()
        PickCategory()
        Enter(Forms.EF23.iField1, "alice")
        WriteFile("Work/Mail/Inbox/#FieldsDEF", "1", "2", "3", "4")
        ' Choosing Home first moves the bar away, so the middle click must reload every list.
        Pick(Forms.EF23.iMainCat, "Home")
        Forms.EF23.iPrint.PerformClick()
        Forms.AllFields.LB.SelectedItem = "Work | Mail | Inbox | alice"
        Press(Forms.AllFields.LB, MouseButtons.Middle)
        ' The selected line is split on " | " into main, sub and category, and each box's list is
        ' loaded as if chosen by hand.
        Assert.AreEqual("Work|Mail|Inbox", Forms.EF23.iMainCat.Text & "|" & Forms.EF23.iSubCat.Text & "|" & Forms.EF23.iCat.Text)
        CollectionAssert.AreEqual({"Mail"}, Forms.EF23.iSubCat.Items)
        CollectionAssert.AreEqual({"Inbox"}, Forms.EF23.iCat.Items)
        CollectionAssert.AreEqual({"alice"}, Forms.EF23.iField4.Items)
        Assert.AreEqual("1234", FieldTexts())
        ' Five lines leave a last group holding only 5, which goes into the first field while the
        ' others keep 2, 3 and 4, giving 5234.
        WriteFile("Work/Mail/Inbox/#FieldsDEF", "1", "2", "3", "4", "5")
        Press(Forms.AllFields.LB, MouseButtons.Middle)
        Assert.AreEqual("5234", FieldTexts())
    End Sub

    <Test> Public Sub GoingToALineOfTwoPartsLeavesTheCategoryEmpty()
        PickCategory()
        Forms.EF23.iField1.Text = "x"
        OpenSearch("Work | Mail")
        Forms.AllFields.LB.SelectedIndex = 0
        Press(Forms.AllFields.LB, MouseButtons.Middle)
        ' A line with no third part leaves the category box empty and empties the first field too.
        Assert.AreEqual("Work|Mail||", Forms.EF23.iMainCat.Text & "|" & Forms.EF23.iSubCat.Text & "|" & Forms.EF23.iCat.Text & "|" & Forms.EF23.iField1.Text)
    End Sub

    <Test> Public Sub HelpStripGrowsOnHoverAndShrinksOnLeave()
        OpenSearch()
        Raise(Forms.AllFields.MT, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        ' The help strip is 52 high while hovered and 5 after the mouse leaves.
        Assert.AreEqual(52, Forms.AllFields.MT.Height)
        Raise(Forms.AllFields.MT, "OnMouseLeave")
        Assert.AreEqual(5, Forms.AllFields.MT.Height)
    End Sub
End Class
