''' <summary>
''' Adding and choosing main categories, sub categories, categories and field values.
''' </summary>
Public Class CategoryTests
    Inherits FormTest

    <Test> Public Sub EnterAddsAMainCategory()
        Enter(Forms.EF23.iMainCat, "Work")
        CollectionAssert.AreEqual({"Work"}, Lines("MainCat"))
        CollectionAssert.AreEqual({"Work"}, Forms.EF23.iMainCat.Items)
        ' After Enter the main box is emptied for the next entry.
        Assert.AreEqual("", Forms.EF23.iMainCat.Text)
    End Sub

    <Test> Public Sub ChoosingAMainCategoryLoadsItsSubCategoriesAndClearsTheLowerBoxes()
        ' Written Mail, Chat, the sub categories come back sorted as Chat, Mail.
        WriteFile("Work/SubCat", "Mail", "Chat")
        Enter(Forms.EF23.iMainCat, "Work")
        Forms.EF23.iCat.Text = "old" : Forms.EF23.iField1.Text = "old"
        Forms.EF23.iMainCat.SelectedItem = "Work"
        CollectionAssert.AreEqual({"Chat", "Mail"}, Forms.EF23.iSubCat.Items)
        Assert.AreEqual("", Forms.EF23.iCat.Text & Forms.EF23.iField1.Text)
        ' Home is added to the list only, so choosing it creates its own empty SubCat file.
        Forms.EF23.iMainCat.Items.Add("Home")
        Forms.EF23.iMainCat.SelectedItem = "Home"
        Assert.IsTrue(IO.File.Exists(IO.Path.Combine(Dir, "Home/SubCat")))
        Assert.AreEqual(0, Forms.EF23.iSubCat.Items.Count)
    End Sub

    <Test> Public Sub EnterAddsASubCategory()
        Pick(Forms.EF23.iMainCat, "Work")
        Enter(Forms.EF23.iSubCat, "Mail")
        CollectionAssert.AreEqual({"Mail"}, Lines("Work/SubCat"))
        CollectionAssert.AreEqual({"Mail"}, Forms.EF23.iSubCat.Items)
        ' Each AllFields line joins the category path with " | ".
        CollectionAssert.AreEqual({"Work | Mail"}, Lines("AllFields"))
    End Sub

    <Test> Public Sub ChoosingASubCategoryLoadsItsCategories()
        WriteFile("Work/Mail/Cat", "Inbox")
        Pick(Forms.EF23.iMainCat, "Work")
        Pick(Forms.EF23.iSubCat, "Mail")
        CollectionAssert.AreEqual({"Inbox"}, Forms.EF23.iCat.Items)
        ' Choosing a sub category empties the fields as well.
        Assert.AreEqual("", Forms.EF23.iField4.Text)
    End Sub

    <Test> Public Sub EnterAddsACategory()
        Pick(Forms.EF23.iMainCat, "Work")
        Pick(Forms.EF23.iSubCat, "Mail")
        Enter(Forms.EF23.iCat, "Inbox")
        CollectionAssert.AreEqual({"Inbox"}, Lines("Work/Mail/Cat"))
        CollectionAssert.AreEqual({"Inbox"}, Forms.EF23.iCat.Items)
        Assert.AreEqual("Work | Mail | Inbox", Lines("AllFields")(1))
    End Sub

    <Test> Public Sub ChoosingACategoryLoadsItsFieldsAndTheLastGroupOfDefaults()
        WriteFile("Work/Mail/Inbox/#Fields", "x", "y")
        ' Eight lines make two groups of four; the last group, 1,2,3,4, fills the fields.
        WriteFile("Work/Mail/Inbox/#FieldsDEF", "a", "b", "c", "d", "1", "2", "3", "4")
        PickCategory()
        For Each field In Fields()
            CollectionAssert.AreEqual({"x", "y"}, field.Items)
        Next
        Assert.AreEqual("1234", FieldTexts())
        ' A default saved with its own line break leaves a last group of one line.
        WriteFile("Work/Mail/Sent/#FieldsDEF", "a", "b", "c", "d", "e")
        Pick(Forms.EF23.iCat, "Sent")
        Assert.AreEqual("e", Forms.EF23.iField1.Text)
        ' Inbox is already in the list, so it is selected without typing it again.
        Forms.EF23.iCat.SelectedItem = "Inbox"
        Assert.AreEqual("1234", FieldTexts())
    End Sub

    <Test> Public Sub ChoosingAnotherMainOrSubCategoryDropsTheOldCategorysListsAndPath()
        ' Here AllFields is written too, so the top folder holds it next to MainCat.
        AssertNothingReachesTheOldCategory("AllFields", "MainCat")
    End Sub

    <Test> Public Sub EnterInAFieldAddsAValueToAllFourLists()
        PickCategory()
        Enter(Forms.EF23.iField3, "secret")
        CollectionAssert.AreEqual({"secret"}, Lines("Work/Mail/Inbox/#Fields"))
        For Each field In Fields()
            CollectionAssert.AreEqual({"secret"}, field.Items)
        Next
        ' Index 2 follows "Work | Mail" and "Work | Mail | Inbox" written by PickCategory.
        Assert.AreEqual("Work | Mail | Inbox | secret", Lines("AllFields")(2))
        Assert.AreEqual("", Forms.EF23.iField3.Text)
    End Sub

    <Test> Public Sub EmptyTextAndCaseBlindDuplicatesAddNothing()
        PickCategory()
        Enter(Forms.EF23.iField2, "one")
        For Each box In {Forms.EF23.iField2, Forms.EF23.iCat, Forms.EF23.iSubCat, Forms.EF23.iMainCat}
            Dim count = box.Items.Count
            Enter(box, "")
            ' Typing the first entry in capitals, such as ONE for one, must match it regardless of
            ' case.
            Enter(box, UCase(box.Items(0)))
            Assert.AreEqual(count, box.Items.Count, box.Name)
        Next
        CollectionAssert.AreEqual({"Work"}, Lines("MainCat"))
        CollectionAssert.AreEqual({"Mail"}, Lines("Work/SubCat"))
        CollectionAssert.AreEqual({"Inbox"}, Lines("Work/Mail/Cat"))
        CollectionAssert.AreEqual({"one"}, Lines("Work/Mail/Inbox/#Fields"))
        ' Only the two PickCategory lines and the one line for "one" are in AllFields.
        Assert.AreEqual(3, Lines("AllFields").Length)
    End Sub
End Class
