''' <summary>
''' The first part's own bar, where its code differs from the second part's: it writes
''' duplicates, writes no AllFields lines and only places the letter pad.
''' </summary>
Public Class FirstPartTests
    Inherits FormTest

    <Test> Public Sub StartOpensCollapsedWithTheMainCategoriesOfTheCurrentFolder()
        ' The bar made in SetUp has already written an empty MainCat file.
        Assert.AreEqual(0, Lines("MainCat").Length)
        ' Dropping the default instance makes the next access build a new bar, which reads the
        ' file written next; Work, Home comes back sorted, and 21 is the collapsed height.
        Forms.EF23 = Nothing
        WriteFile("MainCat", "Work", "Home")
        Forms.EF23.Show()
        Assert.AreEqual(21, Forms.EF23.Height)
        CollectionAssert.AreEqual({"Home", "Work"}, Forms.EF23.iMainCat.Items)
    End Sub

    <Test> Public Sub EnterAddsAMainCategoryEvenTwice()
        Enter(Forms.EF23.iMainCat, "Work")
        Enter(Forms.EF23.iMainCat, "Work")
        ' Both the file and the list keep the second Work.
        CollectionAssert.AreEqual({"Work", "Work"}, Lines("MainCat"))
        Assert.AreEqual(2, Forms.EF23.iMainCat.Items.Count)
    End Sub

    <Test> Public Sub EnterAddsASubCategoryWithNoAllFieldsLine()
        Pick(Forms.EF23.iMainCat, "Work")
        Enter(Forms.EF23.iSubCat, "Mail")
        CollectionAssert.AreEqual({"Mail"}, Lines("Work/SubCat"))
        CollectionAssert.AreEqual({"Mail"}, Forms.EF23.iSubCat.Items)
        ' No AllFields file is created at all, not even an empty one.
        Assert.IsFalse(IO.File.Exists(IO.Path.Combine(Dir, "AllFields")))
    End Sub

    <Test> Public Sub EnterAddsACategoryWithNoAllFieldsLine()
        Pick(Forms.EF23.iMainCat, "Work")
        Pick(Forms.EF23.iSubCat, "Mail")
        Enter(Forms.EF23.iCat, "Inbox")
        CollectionAssert.AreEqual({"Inbox"}, Lines("Work/Mail/Cat"))
        CollectionAssert.AreEqual({"Inbox"}, Forms.EF23.iCat.Items)
        Assert.IsFalse(IO.File.Exists(IO.Path.Combine(Dir, "AllFields")))
    End Sub

    <Test> Public Sub EnterInAFieldAddsAValueToAllFourLists()
        PickCategory()
        ' A value typed into one field goes into the category's #Fields file and into every
        ' field's list, and the box it was typed in is emptied.
        Enter(Forms.EF23.iField2, "secret")
        CollectionAssert.AreEqual({"secret"}, Lines("Work/Mail/Inbox/#Fields"))
        For Each field In Fields()
            CollectionAssert.AreEqual({"secret"}, field.Items)
        Next
        Assert.AreEqual("", Forms.EF23.iField2.Text)
        Assert.IsFalse(IO.File.Exists(IO.Path.Combine(Dir, "AllFields")))
    End Sub

    <Test> Public Sub ChoosingAnotherMainOrSubCategoryDropsTheOldCategorysListsAndPath()
        ' Only MainCat may sit in the top folder, since no AllFields file is written.
        AssertNothingReachesTheOldCategory("MainCat")
    End Sub

    <Test> Public Sub ChoosingACategoryLoadsTheDefaultsOfALastShortGroup()
        ' Five lines form a full group a,b,c,d and a last group holding only e; the expected ebcd
        ' shows e going into the first field while the others keep b, c and d.
        WriteFile("Work/Mail/Inbox/#FieldsDEF", "a", "b", "c", "d", "e")
        PickCategory()
        Assert.AreEqual("ebcd", FieldTexts())
        Pick(Forms.EF23.iCat, "Sent")
        Assert.AreEqual("", FieldTexts())
    End Sub

    <Test> Public Sub FocusPlacesTheLetterPadUnderTheBoxWithoutShowingIt()
        ' The pad's place adds both the box's Left and its bottom edge to the bar's (30, 40), and
        ' WCi runs 1 to 3 in box order.
        Forms.EF23.Location = New Point(30, 40)
        Dim n = 0
        For Each box In {Forms.EF23.iMainCat, Forms.EF23.iSubCat, Forms.EF23.iCat}
            n += 1
            Raise(box, "OnGotFocus")
            Assert.AreEqual(n, WCi)
            Assert.AreEqual(New Point(30 + box.Left, 40 + box.Top + box.Height), Forms.Alfa.Location)
        Next
        Assert.IsFalse(Forms.Alfa.Visible)
    End Sub
End Class
