''' <summary>
''' The catalogue screens from frmMain's menu: item types, authors, publishers, item sets and items.
''' Rows a test needs first are recorded with the same INSERT the program's own screen uses.
''' </summary>
Public Class CatalogueTests
    Inherits ShopTest

    ''' <summary>Presses a form's Save and confirms it, as the Add and Edit forms all ask.</summary>
    Private Sub Save(button As Button)
        ' The first answer is the Yes to the save question. Its text is not checked, because Add
        ' and Edit forms word it differently. The second message must contain "Successfully".
        Dim saving = Start(Sub() button.PerformClick())
        Answer("Yes")
        Assert.Contains("Successfully", Answer("OK"))
        Wait(saving)
    End Sub

    ' Item types

    <Fact>
    Public Sub ItemTypesAreListedAndSearchedByName()
        ' Category rows are number, name and description, in the column order the insert uses.
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10001", "Books", "Text books")
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10002", "Uniforms", "School wear")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItemTypes.PerformClick())
        ' Column 1 of the item type grid is the name. Typing into txtName filters that grid at
        ' once, with no search button.
        Assert.Equal({"Books", "Uniforms"}, Ui(Function() Column(Forms.frmItemTypes.dgrdItemTypes, 1)))
        Run(Sub() Forms.frmItemTypes.txtName.Text = "Uni")
        Assert.Equal({"Uniforms"}, Ui(Function() Column(Forms.frmItemTypes.dgrdItemTypes, 1)))
    End Sub

    <Fact>
    Public Sub AddingAnItemTypeSavesItUnderTheNextNumber()
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10001", "Books", "Text books")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItemTypes.PerformClick())
        Dim adding = Start(Sub() Forms.frmItemTypes.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmItemTypesAdd)()
        Run(Sub()
                ' With 10001 recorded, the add form proposes 10002 before anything is typed.
                Assert.Equal("10002", dialog.txtItemTypeId.Text)
                dialog.txtName.Text = "Stationery"
                dialog.txtAdditionalNotes.Text = "Pens and paper"
            End Sub)
        Save(dialog.btnSave)
        Wait(adding)
        ' The additional-notes box is saved to the Description column.
        Assert.Equal("Pens and paper", Query("Select * from Category where CategoryId='10002' and Category='Stationery'").Rows(0)("Description"))
        Assert.Equal({"Books", "Stationery"}, Ui(Function() Column(Forms.frmItemTypes.dgrdItemTypes, 1)))
    End Sub

    <Fact>
    Public Sub EditingAnItemTypeUpdatesItsRow()
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10001", "Books", "Text books")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItemTypes.PerformClick())
        ' Clicking row 0 twice opens the edit form as a dialog that holds the click until it
        ' closes, so the click is started.
        Dim editing = Start(Sub() ClickRow(Forms.frmItemTypes.dgrdItemTypes, 0, twice:=True))
        Dim dialog = WaitFor(Of frmItemTypesEdit)()
        Run(Sub()
                Assert.Equal("10001", dialog.txtItemTypeId.Text)
                ' The edit form comes loaded with the row's stored values.
                Assert.Equal("Text books", dialog.txtAdditionalNotes.Text)
                dialog.txtName.Text = "Novels"
            End Sub)
        Save(dialog.btnSave)
        Wait(editing)
        Assert.Equal("Novels", Query("Select * from Category where CategoryId='10001'").Rows(0)("Category"))
    End Sub

    <Fact>
    Public Sub DeletingAnItemTypeRemovesTheChosenRow()
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10001", "Books", "Text books")
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10002", "Uniforms", "School wear")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItemTypes.PerformClick())
        Dim deleting = Start(Sub()
                                 ' Show All runs first so the grid holds both rows; row 1 is then
                                 ' Uniforms.
                                 Forms.frmItemTypes.btnShowAll.PerformClick()
                                 ClickRow(Forms.frmItemTypes.dgrdItemTypes, 1)
                                 Forms.frmItemTypes.btnDelete.PerformClick()
                             End Sub)
        ' The delete confirmation names the chosen row, which proves the clicked row is the one
        ' about to go.
        Assert.Contains("Uniforms", Answer("Yes"))
        Answer("OK")
        Wait(deleting)
        ' Single fails unless exactly one row is left, so this also proves nothing else was
        ' deleted.
        Assert.Equal("Books", Query("Select * from Category").Rows.Cast(Of DataRow).Single()("Category"))
        Assert.Equal({"Books"}, Ui(Function() Column(Forms.frmItemTypes.dgrdItemTypes, 1)))
    End Sub

    ' Authors

    <Fact>
    Public Sub AuthorsAreListedAndSearchedByNameAndCity()
        Execute("Insert Into Author Values(@p0,@p1,@p2)", "10001", "Ann Reed", "Leeds")
        Execute("Insert Into Author Values(@p0,@p1,@p2)", "10002", "Bob Hill", "York")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAuthors.PerformClick())
        Assert.Equal({"Ann Reed", "Bob Hill"}, Ui(Function() Column(Forms.frmAuthor.dgrdAuthor, 1)))
        Run(Sub() Forms.frmAuthor.txtName.Text = "Bo")
        Assert.Equal({"Bob Hill"}, Ui(Function() Column(Forms.frmAuthor.dgrdAuthor, 1)))
        ' txtBatchNo filters authors by city: "Lee" matches Leeds, Ann Reed's city.
        Run(Sub() Forms.frmAuthor.txtBatchNo.Text = "Lee")
        Assert.Equal({"Ann Reed"}, Ui(Function() Column(Forms.frmAuthor.dgrdAuthor, 1)))
    End Sub

    <Fact>
    Public Sub AddingAnAuthorSavesItUnderTheNextNumber()
        Execute("Insert Into Author Values(@p0,@p1,@p2)", "10001", "Ann Reed", "Leeds")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAuthors.PerformClick())
        Dim adding = Start(Sub() Forms.frmAuthor.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmAuthorAdd)()
        Run(Sub()
                ' On the author add form, txtItemTypeId holds the proposed author number, one past
                ' the 10001 already recorded.
                Assert.Equal("10002", dialog.txtItemTypeId.Text)
                dialog.txtName.Text = "Cy Moss"
                dialog.txtAdditionalNotes.Text = "Hull"
            End Sub)
        Save(dialog.btnSave)
        Wait(adding)
        ' The notes box of the author form is saved as the City column.
        Assert.Equal(1, Query("Select * from Author where AuthorNo='10002' and AuthorName='Cy Moss' and City='Hull'").Rows.Count)
        Assert.Equal({"Ann Reed", "Cy Moss"}, Ui(Function() Column(Forms.frmAuthor.dgrdAuthor, 1)))
    End Sub

    <Fact>
    Public Sub EditingAnAuthorUpdatesItsRow()
        Execute("Insert Into Author Values(@p0,@p1,@p2)", "10001", "Ann Reed", "Leeds")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAuthors.PerformClick())
        Dim editing = Start(Sub() ClickRow(Forms.frmAuthor.dgrdAuthor, 0, twice:=True))
        Dim dialog = WaitFor(Of frmAuthorEdit)()
        Run(Sub()
                Assert.Equal("10001", dialog.txtItemTypeId.Text)
                Assert.Equal("Ann Reed", dialog.txtName.Text)
                ' Only the city changes; the number and name are checked first as loaded.
                dialog.txtAdditionalNotes.Text = "Bath"
            End Sub)
        Save(dialog.btnSave)
        Wait(editing)
        Assert.Equal("Bath", Query("Select * from Author where AuthorNo='10001'").Rows(0)("City"))
    End Sub

    <Fact>
    Public Sub DeletingAnAuthorRemovesTheChosenRow()
        Execute("Insert Into Author Values(@p0,@p1,@p2)", "10001", "Ann Reed", "Leeds")
        Execute("Insert Into Author Values(@p0,@p1,@p2)", "10002", "Bob Hill", "York")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAuthors.PerformClick())
        Dim deleting = Start(Sub()
                                 Forms.frmAuthor.btnShowAll.PerformClick()
                                 ClickRow(Forms.frmAuthor.dgrdAuthor, 0)
                                 Forms.frmAuthor.btnDelete.PerformClick()
                             End Sub)
        Assert.Contains("Ann Reed", Answer("Yes"))
        Answer("OK")
        Wait(deleting)
        Assert.Equal("Bob Hill", Query("Select * from Author").Rows.Cast(Of DataRow).Single()("AuthorName"))
        Assert.Equal({"Bob Hill"}, Ui(Function() Column(Forms.frmAuthor.dgrdAuthor, 1)))
    End Sub

    ' Publishers

    <Fact>
    Public Sub PublishersAreListedAndSearchedByNameAndCity()
        Execute("Insert Into Publisher Values(@p0,@p1,@p2,@p3,@p4,@p5)", "10001", "Acorn Press", "1 High St", "Leeds", "0111", "UK")
        Execute("Insert Into Publisher Values(@p0,@p1,@p2,@p3,@p4,@p5)", "10002", "Birch Books", "2 Low St", "York", "0222", "UK")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPublishers.PerformClick())
        Assert.Equal({"Acorn Press", "Birch Books"}, Ui(Function() Column(Forms.frmPublisher.dgrdPublisher, 1)))
        Run(Sub() Forms.frmPublisher.txtName.Text = "Bir")
        Assert.Equal({"Birch Books"}, Ui(Function() Column(Forms.frmPublisher.dgrdPublisher, 1)))
        ' As on the author screen, txtBatchNo filters by city here.
        Run(Sub() Forms.frmPublisher.txtBatchNo.Text = "Lee")
        Assert.Equal({"Acorn Press"}, Ui(Function() Column(Forms.frmPublisher.dgrdPublisher, 1)))
    End Sub

    <Fact>
    Public Sub AddingAPublisherSavesItUnderTheNextNumber()
        Execute("Insert Into Publisher Values(@p0,@p1,@p2,@p3,@p4,@p5)", "10001", "Acorn Press", "1 High St", "Leeds", "0111", "UK")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPublishers.PerformClick())
        Dim adding = Start(Sub() Forms.frmPublisher.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmPublisherAdd)()
        Run(Sub()
                ' The next publisher number follows the one already recorded.
                Assert.Equal("10002", dialog.txtPublisherNo.Text)
                dialog.txtPublisherName.Text = "Cedar House"
                dialog.txtAddress.Text = "3 Mill Rd"
                dialog.txtCity.Text = "Hull"
                dialog.txtPhone.Text = "0333"
                dialog.txtCountry.Text = "UK"
            End Sub)
        Save(dialog.btnSave)
        Wait(adding)
        Dim row = Query("Select * from Publisher where PublisherNo='10002'").Rows(0)
        Assert.Equal({"Cedar House", "3 Mill Rd", "Hull", "0333", "UK"}, {row("Publisher"), row("Address"), row("City"), row("PhoneNo"), row("Country")})
        Assert.Equal({"Acorn Press", "Cedar House"}, Ui(Function() Column(Forms.frmPublisher.dgrdPublisher, 1)))
    End Sub

    <Fact>
    Public Sub EditingAPublisherUpdatesItsRow()
        Execute("Insert Into Publisher Values(@p0,@p1,@p2,@p3,@p4,@p5)", "10001", "Acorn Press", "1 High St", "Leeds", "0111", "UK")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPublishers.PerformClick())
        Dim editing = Start(Sub() ClickRow(Forms.frmPublisher.dgrdPublisher, 0, twice:=True))
        Dim dialog = WaitFor(Of frmPublisherEdit)()
        Run(Sub()
                ' All six stored fields are loaded into the edit form before any change.
                Assert.Equal({"10001", "Acorn Press", "1 High St", "Leeds", "0111", "UK"}, {dialog.txtPublisherNo.Text, dialog.txtPublisherName.Text, dialog.txtAddress.Text, dialog.txtCity.Text, dialog.txtPhone.Text, dialog.txtCountry.Text})
                dialog.txtPhone.Text = "0999"
                dialog.txtCountry.Text = "Eire"
            End Sub)
        Save(dialog.btnSave)
        Wait(editing)
        Dim row = Query("Select * from Publisher where PublisherNo='10001'").Rows(0)
        ' Phone and country are updated, and the untouched name stays as it was.
        Assert.Equal({"Acorn Press", "0999", "Eire"}, {row("Publisher"), row("PhoneNo"), row("Country")})
    End Sub

    <Fact>
    Public Sub DeletingAPublisherRemovesTheChosenRow()
        Execute("Insert Into Publisher Values(@p0,@p1,@p2,@p3,@p4,@p5)", "10001", "Acorn Press", "1 High St", "Leeds", "0111", "UK")
        Execute("Insert Into Publisher Values(@p0,@p1,@p2,@p3,@p4,@p5)", "10002", "Birch Books", "2 Low St", "York", "0222", "UK")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPublishers.PerformClick())
        Dim deleting = Start(Sub()
                                 Forms.frmPublisher.btnShowAll.PerformClick()
                                 ClickRow(Forms.frmPublisher.dgrdPublisher, 1)
                                 Forms.frmPublisher.btnDelete.PerformClick()
                             End Sub)
        ' The confirmation names Birch Books, row 1 once Show All has listed both.
        Assert.Contains("Birch Books", Answer("Yes"))
        Answer("OK")
        Wait(deleting)
        Assert.Equal("Acorn Press", Query("Select * from Publisher").Rows.Cast(Of DataRow).Single()("Publisher"))
        Assert.Equal({"Acorn Press"}, Ui(Function() Column(Forms.frmPublisher.dgrdPublisher, 1)))
    End Sub

    ' Items

    ''' <summary>Records an item with the INSERT that frmItemsAdd uses.</summary>
    Private Sub AddItem(no As String, category As String, name As String, standard As String, publisher As String, author As String)
        ' Each item gets size "--", cost 80, selling price 100, quantity 10 and stock value 800
        ' (80 × 10). Only the values passed in differ between items.
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", no, category, name, standard, "--", publisher, author, "80", "100", "10", "800", "--")
    End Sub

    ''' <summary>The item numbers the report viewer on frmItems shows; call it on the UI thread.</summary>
    Private Shared Function Reported() As String()
        ' Single throws unless the viewer holds exactly one TabControl, and the Items tab exactly
        ' one grid. The item numbers are read from that grid's ItemNo column.
        Dim tabs = Forms.frmItems.CrystalReportViewer1.Controls.OfType(Of TabControl).Single()
        Dim grid = tabs.TabPages("Items").Controls.OfType(Of DataGridView).Single()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("ItemNo").Value)).ToArray()
    End Function

    <Fact>
    Public Sub ItemsAreListedWithoutTheItemSets()
        AddItem("10001", "Books", "Maths 5", "5", "Acorn Press", "Ann Reed")
        ' This row has category "--", as saved item sets do, and it is the one left out of the
        ' grid.
        AddItem("10002", "--", "Class 5 Set", "5", "--", "--")
        AddItem("10003", "Uniforms", "Shirt", "6", "--", "--")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItems.PerformClick())
        ' Column 0 of the item grid is the item number; the set 10002 is not listed.
        Assert.Equal({"10001", "10003"}, Ui(Function() Column(Forms.frmItems.dgrdItems, 0)))
    End Sub

    <Fact>
    Public Sub ItemsAreSearchedByNumberNameAuthorPublisherStandardAndCategory()
        AddItem("10001", "Books", "Maths 5", "5", "Acorn Press", "Ann Reed")
        AddItem("10012", "Uniforms", "Shirt", "6", "Birch Books", "Bob Hill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItems.PerformClick())
        Dim boxes = Ui(Function() New ToolStripTextBox() {Forms.frmItems.txtItemNo, Forms.frmItems.txtName, Forms.frmItems.txtBatchNo, Forms.frmItems.txtPublisher, Forms.frmItems.txtYear, Forms.frmItems.txtCategory})
        ' Each search box must be at least 100 wide.
        Assert.True(Ui(Function() boxes.All(Function(b) b.Width >= 100)))
        ' The typed and found arrays pair up by box. "1001" is not inside 10001, so only 10012
        ' matches. "Ann" hits the author Ann Reed (10001). "5" hits standard 5 (10001). "Uni" hits
        ' Uniforms (10012).
        Dim typed = {"1001", "Shi", "Ann", "Birch", "5", "Uni"}
        Dim found = {"10012", "10012", "10001", "10012", "10001", "10012"}
        For i = 0 To boxes.Length - 1
            Dim box = boxes(i), text = typed(i)
            Run(Sub() box.Text = text)
            Assert.Equal({found(i)}, Ui(Function() Column(Forms.frmItems.dgrdItems, 0)))
            ' Each box is cleared after its check so that the next search starts from the full
            ' list.
            Run(Sub() box.Text = "")
        Next
    End Sub

    <Fact>
    Public Sub AddingAnItemSavesItUnderTheNextNumber()
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10001", "Books", "Text books")
        AddItem("10001", "Books", "Maths 5", "5", "Acorn Press", "Ann Reed")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItems.PerformClick())
        Dim adding = Start(Sub() Forms.frmItems.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmItemsAdd)()
        Run(Sub()
                ' With item 10001 recorded, the form proposes 10002.
                Assert.Equal("10002", dialog.txtItemNo.Text)
                dialog.cmbItemTypes.Text = "Books"
                dialog.txtName.Text = "English 5"
                dialog.txtStd.Text = "5"
                dialog.cmbPublisher.Text = "Acorn Press"
                dialog.cmbCompany.Text = "Bob Hill"
                dialog.txtCostPrice.Text = "40"
                dialog.txtSellingPrice.Text = "50"
                dialog.txtQtyAvailable.Text = "3"
            End Sub)
        Save(dialog.btnSave)
        Wait(adding)
        Dim row = Query("Select * from Items where ItemNo='10002'").Rows(0)
        ' Size is saved as "--", though no size box is filled.
        Assert.Equal({"Books", "English 5", "5", "--", "Acorn Press", "Bob Hill", "3"}, {row("ItemCategory"), row("ItemName"), row("Standard"), row("Size"), row("Publisher"), row("Author"), row("Quantity")})
        ' Stock value is cost × quantity: 40 × 3 = 120.
        Assert.Equal(120D, CDec(row("StockValue")))
    End Sub

    <Fact>
    Public Sub TheTrialStopsTheSixthItemAndOffersActivation()
        For i = 1 To 5
            AddItem(CStr(10000 + i), "Books", "Book " & i, "5", "Acorn Press", "Ann Reed")
        Next
        LogIn()
        Run(Sub() Forms.frmMain.mnuItems.PerformClick())
        Dim adding = Start(Sub() Forms.frmItems.btnAddNew.PerformClick())
        ' The sixth Add New is refused with this notice, and the activation form is opened in its
        ' place.
        Assert.Contains("Cannot Add More Than 5 Items in Trial Version", Answer("OK"))
        Dim activate = WaitFor(Of frmActivate)()
        Run(Sub() activate.Close())
        Wait(adding)
        Assert.False(Ui(Function() Application.OpenForms.OfType(Of frmItemsAdd).Any()))
        ' The refusal writes nothing: the five seeded items are all that remain.
        Assert.Equal(5, Query("Select * from Items").Rows.Count)
    End Sub

    <Fact>
    Public Sub EditingAnItemKeepsItsOwnTypeAuthorAndPublisher()
        ' Two of each lookup are recorded, and the item uses the second of each. The edit form
        ' therefore has to show the item's own values, not the first entries of the lists.
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10001", "Atlases", "Maps")
        Execute("Insert Into Category Values(@p0,@p1,@p2)", "10002", "Books", "Text books")
        Execute("Insert Into Author Values(@p0,@p1,@p2)", "10001", "Ann Reed", "Leeds")
        Execute("Insert Into Author Values(@p0,@p1,@p2)", "10002", "Bob Hill", "York")
        Execute("Insert Into Publisher Values(@p0,@p1,@p2,@p3,@p4,@p5)", "10001", "Acorn Press", "1 High St", "Leeds", "0111", "UK")
        Execute("Insert Into Publisher Values(@p0,@p1,@p2,@p3,@p4,@p5)", "10002", "Birch Books", "2 Low St", "York", "0222", "UK")
        AddItem("10001", "Books", "Maths 5", "5", "Birch Books", "Bob Hill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItems.PerformClick())
        Dim editing = Start(Sub() ClickRow(Forms.frmItems.dgrdItems, 0, twice:=True))
        Dim dialog = WaitFor(Of frmItemsEdit)()
        Run(Sub()
                Assert.Equal({"Books", "Bob Hill", "Birch Books"}, {dialog.cmbItemTypes.Text, dialog.cmbCompany.Text, dialog.cmbPublisher.Text})
                dialog.txtName.Text = "Maths Five"
                dialog.txtQtyAvailable.Text = "4"
            End Sub)
        ' Saving is confirmed here as in Save, but the success message is checked for "Updated
        ' Successfully".
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Answer("Yes")
        Assert.Contains("Updated Successfully", Answer("OK"))
        Wait(saving)
        Wait(editing)
        Dim row = Query("Select * from Items where ItemNo='10001'").Rows(0)
        Assert.Equal({"Maths Five", "Bob Hill", "Birch Books", "4"}, {row("ItemName"), row("Author"), row("Publisher"), row("Quantity")})
        ' Stock value is recomputed from the stored cost: 80 × 4 = 320.
        Assert.Equal(320D, CDec(row("StockValue")))
    End Sub

    <Fact>
    Public Sub DeletingAnItemRemovesTheChosenRow()
        AddItem("10001", "Books", "Maths 5", "5", "Acorn Press", "Ann Reed")
        AddItem("10002", "Books", "English 5", "5", "Acorn Press", "Bob Hill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItems.PerformClick())
        Dim deleting = Start(Sub()
                                 ClickRow(Forms.frmItems.dgrdItems, 1)
                                 Forms.frmItems.btnDelete.PerformClick()
                             End Sub)
        ' The confirmation names English 5, row 1 of the grid.
        Assert.Contains("English 5", Answer("Yes"))
        Answer("OK")
        Wait(deleting)
        Assert.Equal("10001", Query("Select * from Items").Rows.Cast(Of DataRow).Single()("ItemNo"))
        Assert.Equal({"10001"}, Ui(Function() Column(Forms.frmItems.dgrdItems, 0)))
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowTheItemsInTheReportViewer()
        AddItem("10001", "Books", "Maths 5", "5", "Acorn Press", "Ann Reed")
        AddItem("10002", "--", "Class 5 Set", "5", "--", "--")
        AddItem("10003", "Books", "English 5", "5", "Acorn Press", "Bob Hill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItems.PerformClick())
        Run(Sub() Forms.frmItems.PrintAllToolStripMenuItem.PerformClick())
        Assert.True(Ui(Function() Forms.frmItems.Panel1.Visible))
        ' The report keeps the set 10002 that the grid hides.
        Assert.Equal({"10001", "10002", "10003"}, Ui(Function() Reported()))
        Run(Sub()
                Forms.frmItems.ToolStripButton3.PerformClick()
                ' The grid hides the set, so its rows are 10001 and 10003, and row 1 is 10003.
                ClickRow(Forms.frmItems.dgrdItems, 1)
                Forms.frmItems.PrintSelectedToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal({"10003"}, Ui(Function() Reported()))
    End Sub

    ' Item sets

    <Fact>
    Public Sub AddingAnItemSetSavesItAsAnItemWithItsMembers()
        ' Three items with selling prices 100, 50 and 30. Set 9001 already has 10002 as a member,
        ' a row that removing 10002 from the new set must not touch.
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "10001", "Books", "Maths 5", "5", "--", "Acorn Press", "Ann Reed", "80", "100", "10", "800", "--")
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "10002", "Books", "English 5", "5", "--", "Acorn Press", "Bob Hill", "40", "50", "10", "400", "--")
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "10003", "Books", "Science 5", "5", "--", "Acorn Press", "Bob Hill", "20", "30", "10", "200", "--")
        Execute("Insert Into Items_Item values (@p0,@p1,@p2,@p3,@p4,@p5)", "9001", "10002", "English 5", "1", "50", "50")
        LogIn()
        Run(Sub() Forms.frmMain.mnuItemSets.PerformClick())
        Dim adding = Start(Sub() Forms.frmItemSet.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmItemSetAdd)()
        ' Items and sets share numbering, so with three items recorded the new set is 10004.
        Assert.Equal("10004", Ui(Function() dialog.txtSetNo.Text))
        ' Picks each item from the picker and adds it to the set.
        For Each row In {0, 1, 2}
            Dim picking = Start(Sub() dialog.btnSelect.PerformClick())
            Dim picker = WaitFor(Of frmItemSetAddSelectItem)()
            Run(Sub()
                    ' Setting CurrentCell chooses the row without a double-click. Picks 0, 1 and 2
                    ' add the three items in turn.
                    picker.dgrdItems.CurrentCell = picker.dgrdItems.Item(0, row)
                    picker.btnSelect.PerformClick()
                End Sub)
            Wait(picking)
            Run(Sub() dialog.txtItemQty.Text = "2")
            Dim adding2 = Start(Sub() dialog.btnAdd.PerformClick())
            Assert.Contains("Add This Item", Answer("Yes"))
            Wait(adding2)
        Next
        ' Set price is each selling price × its quantity: 2 × 100 + 2 × 50 + 2 × 30 = 360.
        Assert.Equal("360", Ui(Function() dialog.txtSellingPrice.Text))
        ' Removes the second member again.
        Dim removing = Start(Sub()
                                 ' Row 1 is 10002; its 2 × 50 = 100 comes off, leaving 260.
                                 ClickRow(dialog.dgrdItem, 1)
                                 dialog.btnRemove.PerformClick()
                             End Sub)
        Assert.Contains("Delete Selected Item", Answer("Yes"))
        Wait(removing)
        Run(Sub()
                dialog.txtSetName.Text = "Class 5 Set"
                dialog.txtStd.Text = "5"
                dialog.txtQty.Text = "4"
            End Sub)
        Save(dialog.btnSave)
        Wait(adding)
        Dim saved = Query("Select * from Items where ItemNo='10004'").Rows(0)
        Assert.Equal({"--", "Class 5 Set", "5", "4"}, {saved("ItemCategory"), saved("ItemName"), saved("Standard"), saved("Quantity")})
        ' The saved set keeps the price after removal: 360 − 100 = 260.
        Assert.Equal(260D, CDec(saved("SellingPrice")))
        Assert.Equal({"10001", "10003"}, Query("Select * from Items_Item where SetNo='10004' ORDER BY ItemNo").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ItemNo"))).ToArray())
        Assert.Equal({"Class 5 Set"}, Ui(Function() Column(Forms.frmItemSet.dgrdItemSet, 1)))
        ' Removing 10002 from the new set leaves set 9001's member row in place.
        Assert.Equal(1, Query("Select * from Items_Item where SetNo='9001'").Rows.Count)
        ' A set that is cancelled keeps none of the members added to it.
        Dim cancelling = Start(Sub() Forms.frmItemSet.btnAddNew.PerformClick())
        Dim second = WaitFor(Of frmItemSetAdd)()
        Dim picking2 = Start(Sub() second.btnSelect.PerformClick())
        Dim picker2 = WaitFor(Of frmItemSetAddSelectItem)()
        Run(Sub()
                picker2.dgrdItems.CurrentCell = picker2.dgrdItems.Item(0, 0)
                picker2.btnSelect.PerformClick()
            End Sub)
        Wait(picking2)
        Dim adding3 = Start(Sub() second.btnAdd.PerformClick())
        Answer("Yes")
        Wait(adding3)
        Dim closing = Start(Sub() second.btnCancel.PerformClick())
        Answer("Yes")
        Wait(closing)
        Wait(cancelling)
        ' Nothing is left under 10005, so cancelling the set leaves none of its members in
        ' Items_Item.
        Assert.Equal(0, Query("Select * from Items_Item where SetNo='10005'").Rows.Count)
    End Sub
End Class
