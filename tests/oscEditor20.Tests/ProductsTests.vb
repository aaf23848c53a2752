Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraVerticalGrid.Rows

''' <summary>Products window: load, browse, rename category, select, edit in grid and detail grid, add, delete, attributes, preview.</summary>
Public Class ProductsTests
    Implements IDisposable
    ''' <summary>
    ''' Drives the products window against a test shop over the Direct and PHP connections: loading,
    ''' browsing the category tree, renaming categories, editing cells in the grid and in the detail
    ''' grid, adding, deleting, attributes and preview. Load shows the window and clicks Load Data;
    ''' ClickRow selects a category node and then simulates a mouse-down on a product's row, and
    ''' EditDetail writes into the detail grid's inner DataGridView. Each edit is checked with Q or
    ''' Shop.Scalar against the tables it should reach, and Finally blocks put the seed data back,
    ''' so every test expects the same starting rows. Products is writable because two tests swap in
    ''' a rebuilt form.
    ''' </summary>
    Private Products As ProductsForm = MainForm.frmProductsGrid
    ''' <summary>
    ''' xUnit creates a new class instance for each test, so every test gets its own Answers,
    ''' disposed in Dispose; tests attach OnDialog to it and query what it said.
    ''' </summary>
    Private ReadOnly Answers As New Dialogs("Yes")

    Public Sub Dispose() Implements IDisposable.Dispose
        Answers.Dispose()
    End Sub

    ''' <summary>Shows the products window and presses Load Data.</summary>
    Private Sub Load(connectionType As String)
        Shop.Use(connectionType)
        ' Shown only if hidden, so repeated loads reuse the open window.
        If Not Products.Visible Then Products.Show()
        Click(Products.BarButtonItemLoadData)
        Dialogs.Pump(100)
    End Sub

    Private Shared Sub Click(item As BarItem)
        GetType(BarItem).GetMethod("OnItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    Private Shared Function Q(sql As String) As String
        ' Convert.ToString returns "" for both Nothing and DBNull, so a NULL column compares equal
        ' to "" in the assertions.
        Return Convert.ToString(Shop.Scalar(sql))
    End Function

    Private Shared Function Nodes(c As TreeNodeCollection) As IEnumerable(Of TreeNode)
        ' Flattens the tree in pre-order, each node followed by all its descendants; a Home node
        ' holding Kitchen yields Home, then Kitchen.
        Return c.Cast(Of TreeNode).SelectMany(Function(n) {n}.Concat(Nodes(n.Nodes)))
    End Function

    Private Function Node(category As String) As TreeNode
        ' Each tree node's Tag carries a TreeListNode whose f1 holds the category id; First throws
        ' for an unknown id.
        Return Nodes(Products.TreeList1.Nodes).First(Function(n) Convert.ToString(CType(n.Tag, TreeListNode)("f1")) = category)
    End Function

    Private Shared Sub MouseDownOn(grid As DevExpress.XtraGrid.GridControl, row As Integer)
        ' The grid control's rows are held by the first DataGridView among its child controls.
        Dim g = Dialogs.AllControls(grid).OfType(Of DataGridView)().First()
        ' The cell rectangle of the first visible column in the row; the click lands 2 pixels
        ' inside its corner.
        Dim cell = g.GetCellDisplayRectangle(g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index, row, False)
        ' OnMouseDown is protected, so reflection raises MouseDown with a left-button click as if
        ' the user had pressed the mouse.
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New MouseEventArgs(MouseButtons.Left, 1, cell.X + 2, cell.Y + 2, 0)})
    End Sub

    ''' <summary>Focuses the category in the tree, then clicks the product's row in the grid.</summary>
    Private Sub ClickRow(category As String, product As String)
        ' The category is selected first because the grid shows only that category's products, and
        ' Row looks up the product among those rows.
        Products.TreeList1.SelectedNode = Node(category)
        MouseDownOn(Products.gcProductList, Row(product))
    End Sub

    Private Function Row(product As String) As Integer
        ' Grid index of the first row whose column 1 shows the product id; First throws if it is
        ' not in the current view.
        Return Enumerable.Range(0, Products.GridView1.RowCount).First(Function(r) Products.GridView1.GetRowCellDisplayText(r, Products.GridView1.Columns(1)) = product)
    End Function

    ''' <summary>Types a value into a row of the detail grid.</summary>
    Private Sub EditDetail(rowName As String, value As String)
        Dim g = Dialogs.AllControls(Products.vgProductDetails).OfType(Of DataGridView)().First()
        ' Each inner row's Tag is the BaseRow it shows, so the row is found by the BaseRow's Name
        ' and the value is written into column 1.
        g(1, Enumerable.Range(0, g.Rows.Count).First(Function(r) CType(g.Rows(r).Tag, BaseRow).Name = rowName)).Value = value
    End Sub

    Private Function Detail(rowName As String) As String
        ' Reads the value of the named detail row for record 0, the product being shown.
        Return Convert.ToString(Products.vgProductDetails.GetCellValue(Products.vgProductDetails.Rows.First(Function(r) r.Name = rowName), 0))
    End Function

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub LoadDataFillsTreeGridDetailsAndLookups(connectionType As String)
        Load(connectionType)
        ' One Products row per product, category link and language, so the in-memory count equals
        ' this join's count and the grid's count equals the language 1 part.
        Dim join = " from products_description pd join products_to_categories p2c on p2c.products_id = pd.products_id"
        Assert.Equal(Q("select count(*)" & join), MainForm.ds.Tables("Products").Rows.Count.ToString)
        Assert.Equal(Q("select count(*)" & join & " where language_id = 1"), Products.GridView1.RowCount.ToString)
        ' Root node Home with its first child Kitchen is the seed category tree in language 1.
        Assert.Equal("Home", CType(Products.TreeList1.Nodes(0).Tag, TreeListNode)("f3"))
        Assert.Equal("Kitchen", CType(Products.TreeList1.Nodes(0).Nodes(0).Tag, TreeListNode)("f3"))
        ' The language lookup is expected to hold two rows, one per language.
        Assert.Equal(2, CType(Products.luLanguages.Properties.DataSource, DataTable).Rows.Count)
        Assert.IsType(Of FilteredDataView)(Products.vgProductDetails.DataSource)
        Assert.True(Products.BarButtonItemAddProduct.Enabled)
    End Sub

    <Fact>
    Public Sub TaxInclusivePricesShowGrossAndWriteNet()
        MainForm.TaxInc = True
        Try
            Load("Direct")
            ' With tax included, the stored net 9.99 (restored in Finally) shows as 11.8881, that
            ' is 9.99 × 1.19.
            Assert.Equal(11.8881D, CDec(MainForm.ds.Tables("Products").Select("f2 = '1'")(0)("f6")))
            Products.TreeList1.SelectedNode = Node("3")
            ' Typing the gross 11.90 stores the net 11.90 / 1.19 = 10.
            Products.GridView1.SetRowCellValue(Row("1"), Products.GridView1.Columns("f6"), "11.90")
            Assert.Equal(10D, CDec(Shop.Scalar("select products_price from products where products_id = 1")))
            ' A non-numeric special price is refused with a message, which Answers records.
            Products.GridView1.SetRowCellValue(Row("1"), Products.GridView1.Columns("f20"), "soon")
            Assert.True(Answers.Said("Special Price has to be numeric"))
            ClickRow("3", "1")
            ' The detail grid's special price row gets the same gross to net conversion, so 11.90
            ' is stored as 10.
            EditDetail("rowf20", "11.90")
            Assert.Equal(10D, CDec(Shop.Scalar("select specials_new_products_price from specials where products_id = 1")))
        Finally
            ' The tax flag, the price and any special are reset even when an assertion failed.
            MainForm.TaxInc = False
            Shop.Scalar("update products set products_price = 9.99 where products_id = 1")
            Shop.Scalar("delete from specials where products_id = 1")
        End Try
    End Sub

    <Fact>
    Public Sub BrowseByCategoryLanguageAndShowAll()
        Load("Direct")
        Try
            ClickRow("3", "2")
            ' Category 3 holds two products in language 1.
            Assert.Equal(2, Products.GridView1.RowCount)
            ' Switching to language 2 relabels the grid rows and the category tree.
            Products.luLanguages.EditValue = "2"
            Assert.Equal("Rote Tasse", Products.GridView1.GetRowCellDisplayText(Row("2"), Products.GridView1.Columns(2)))
            Assert.Equal("Haus", CType(Products.TreeList1.Nodes(0).Tag, TreeListNode)("f3"))
            ' Show all drops the category filter, giving three products in language 1.
            Products.ShowAllProducts.PerformClick()
            Assert.Equal(3, Products.GridView1.RowCount)
            ' a load shows the language saved in the settings
            Products.luLanguages.EditValue = "1"
            ' The setting written below is kept within the KeepSettings block.
            Using New KeepSettings
                MainForm.a.SaveSetting("Language", "2")
                Load("Direct")
                Assert.Equal("2", CStr(Products.luLanguages.EditValue))
            End Using
        Finally
            Products.luLanguages.EditValue = "1"
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub RenameCategoryInTree(connectionType As String)
        Load(connectionType)
        Try
            ' OnAfterLabelEdit is protected, so reflection raises the event that ends a label edit
            ' on category 4's node with the text "Novels".
            GetType(TreeView).GetMethod("OnAfterLabelEdit", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Products.TreeList1, {New NodeLabelEditEventArgs(Node("4"), "Novels")})
            Assert.Equal("Novels", Q("select categories_name from categories_description where categories_id = 4 and language_id = 1"))
            ' Only the language 1 name changes; the language 2 name stays as seeded.
            Assert.Equal("Buecher", Q("select categories_name from categories_description where categories_id = 4 and language_id = 2"))
        Finally
            ' Puts back the seed name, since the rename writes straight to the table.
            Shop.Scalar("update categories_description set categories_name = 'Books' where categories_id = 4 and language_id = 1")
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub SelectProductShowsDetailsAndPicture(connectionType As String)
        Load(connectionType)
        ClickRow("3", "2")
        Assert.Equal("2", MainForm.ProductNbr)
        Assert.True(Products.vgProductDetails.Visible)
        Assert.Equal("Red mug", Detail("rowf3"))
        Assert.Equal("MUG-RED", Detail("rowf7"))
        ' Selecting a product is expected to load its picture as well.
        Assert.NotNull(Products.PictureBox1.Image)
        Assert.True(Products.BarButtonItemPreview.Enabled)
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub EditInGridWritesEachColumnToItsTable(connectionType As String)
        Load(connectionType)
        Products.TreeList1.SelectedNode = Node("3")
        Dim view = Products.GridView1
        Try
            ' Each SetRowCellValue writes one column; the asserts below check which table each
            ' column reaches: f3 the name, f7 the model, f11 the last-modified time, f20 the
            ' special price.
            view.SetRowCellValue(Row("2"), view.Columns("f3"), "Red cup")
            view.SetRowCellValue(Row("2"), view.Columns("f7"), "MUG-RED-2")
            view.SetRowCellValue(Row("2"), view.Columns("f11"), "2025-06-07")
            view.SetRowCellValue(Row("2"), view.Columns("f20"), "8.25")
            Assert.Equal("Red cup", Q("select products_name from products_description where products_id = 2 and language_id = 1"))
            Assert.Equal("Rote Tasse", Q("select products_name from products_description where products_id = 2 and language_id = 2"))
            Assert.Equal("MUG-RED-2", Q("select products_model from products where products_id = 2"))
            Assert.Equal("2025-06-07", Q("select date_format(products_last_modified, '%Y-%m-%d') from products where products_id = 2"))
            Assert.Equal(8.25D, CDec(Shop.Scalar("select specials_new_products_price from specials where products_id = 2")))
            ' Editing must neither add nor drop rows, and the row must stay on language 1.
            Assert.Equal(2, view.RowCount)
            Assert.Equal("1", view.GetRowCellDisplayText(Row("2"), view.Columns("f19")))
        Finally
            Shop.Scalar("update products_description set products_name = 'Red mug' where products_id = 2 and language_id = 1")
            Shop.Scalar("update products set products_model = 'MUG-RED', products_last_modified = '2024-03-01 12:00:00' where products_id = 2")
            ' Puts back the seed special price of product 2.
            Shop.Scalar("update specials set specials_new_products_price = 9.5 where products_id = 2")
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub EditInDetailGridWritesEachRowToItsTable(connectionType As String)
        Load(connectionType)
        ClickRow("3", "1")
        Try
            EditDetail("rowf4", "blue.example")
            EditDetail("rowf11", "2025-07-08")
            EditDetail("rowf20", "4.5")
            Assert.Equal("blue.example", Q("select products_url from products_description where products_id = 1 and language_id = 1"))
            ' Only the language 1 URL is written; language 2 keeps an empty or NULL URL, which Q
            ' returns as "".
            Assert.Equal("", Q("select products_url from products_description where products_id = 1 and language_id = 2"))
            Assert.Equal("2025-07-08", Q("select date_format(products_last_modified, '%Y-%m-%d') from products where products_id = 1"))
            Assert.Equal(4.5D, CDec(Shop.Scalar("select specials_new_products_price from specials where products_id = 1")))
        Finally
            Shop.Scalar("update products_description set products_url = 'blue-mug.example' where products_id = 1 and language_id = 1")
            ' The seed state for product 1 is a NULL last-modified time and no special.
            Shop.Scalar("update products set products_last_modified = null where products_id = 1")
            Shop.Scalar("delete from specials where products_id = 1")
        End Try
    End Sub

    ''' <summary>The sixth additional field (detail row f29) is a description field when fewer than six product fields are active.</summary>
    <Fact>
    Public Sub DetailGridWritesSixthDescriptionFieldPerLanguage()
        ' The shared form and tree flag are saved here and restored in Finally.
        Dim kept = MainForm.frmProductsGrid, treeBound = MainForm.TreelistLoaded
        ' Adds six description columns, which are dropped again in Finally.
        Shop.Scalar("alter table products_description add extra1 varchar(32), add extra2 varchar(32), add extra3 varchar(32), add extra4 varchar(32), add extra5 varchar(32), add extra6 varchar(32)")
        For i = 0 To 5
            MainForm.ProductsAddDescrFieldActive(i) = True
            MainForm.ProductsAddDescrFieldName(i) = "extra" & (i + 1)
        Next
        MainForm.frmProductsGrid = New ProductsForm ' grids built with the extra columns
        ' Reset for the rebuilt form and restored to its saved value in Finally.
        MainForm.TreelistLoaded = False
        ' Products is pointed at the rebuilt form, so Load, ClickRow and EditDetail act on it.
        Products = MainForm.frmProductsGrid
        Try
            Load("Direct")
            ClickRow("3", "1")
            EditDetail("rowf29", "sixth")
            Assert.Equal("sixth", Q("select extra6 from products_description where products_id = 1 and language_id = 1"))
            ' The language 2 row of extra6 stays NULL or empty, so the value went to one language
            ' only.
            Assert.Equal("", Q("select extra6 from products_description where products_id = 1 and language_id = 2"))
        Finally
            ' Clears the first six entries back to False and Nothing, undoing the setup loop.
            Array.Clear(MainForm.ProductsAddDescrFieldActive, 0, 6)
            Array.Clear(MainForm.ProductsAddDescrFieldName, 0, 6)
            MainForm.frmProductsGrid = kept
            MainForm.TreelistLoaded = treeBound
            ' Products still refers to the rebuilt form here, so that form is disposed and the
            ' shared one kept in kept is untouched.
            Products.Dispose()
            Shop.Scalar("alter table products_description drop extra1, drop extra2, drop extra3, drop extra4, drop extra5, drop extra6")
        End Try
    End Sub

    ''' <summary>A product in two categories moves only its link to the category being browsed.</summary>
    <Fact>
    Public Sub DetailGridMovesOneCategoryLinkOfAProductInTwo()
        ' Links product 1 to category 4 as well as 3, so it sits in two categories.
        Shop.Scalar("insert into products_to_categories values (1, 4)")
        Try
            Load("Direct")
            ClickRow("3", "1")
            ' rowf1 is the category; setting it to 2 while category 3 is browsed should move the 3
            ' link and leave the 4 link, giving "2,4".
            EditDetail("rowf1", "2")
            Assert.Equal("2,4", Q("select group_concat(categories_id order by categories_id) from products_to_categories where products_id = 1"))
        Finally
            ' Back to the seed state of one link, product 1 in category 3.
            Shop.Scalar("delete from products_to_categories where products_id = 1")
            Shop.Scalar("insert into products_to_categories values (1, 3)")
        End Try
    End Sub

    ''' <summary>An active product field after an inactive slot is the first extra data column, and its caption goes there.</summary>
    <Fact>
    Public Sub ExtraProductFieldCaptionSitsOverItsDataColumn()
        Dim kept = MainForm.frmProductsGrid, treeBound = MainForm.TreelistLoaded
        Shop.Scalar("alter table products add extra2 varchar(32)")
        ' Slot 1 is active while slot 0 stays inactive, so the active field is the one after an
        ' inactive slot.
        MainForm.ProductsAddFieldActive(1) = True : MainForm.ProductsAddFieldName(1) = "extra2" : MainForm.ProductsAddFieldCaption(1) = "Second"
        MainForm.frmProductsGrid = New ProductsForm ' grids built with the extra column
        MainForm.TreelistLoaded = False
        Products = MainForm.frmProductsGrid
        Try
            Load("Direct")
            ' f24 is the grid column expected to carry that field's caption.
            Assert.Equal("Second", Products.GridView1.Columns("f24").Caption)
        Finally
            MainForm.ProductsAddFieldActive(1) = False : MainForm.ProductsAddFieldName(1) = Nothing : MainForm.ProductsAddFieldCaption(1) = Nothing
            MainForm.frmProductsGrid = kept
            MainForm.TreelistLoaded = treeBound
            Products.Dispose()
            Shop.Scalar("alter table products drop extra2, ALGORITHM=COPY")
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub AddProductWithOneTabPerLanguage(connectionType As String)
        Load(connectionType)
        ' id starts at "0" so it holds a value even if the lookup below is never reached.
        Dim tabs = 0, id = "0"
        Try
            Answers.OnDialog = Sub(f)
                Dim p = TryCast(f, ProductDetailsForm)
                ' Acts only on the first ProductDetailsForm, since tabs stays above 0 after it.
                If p Is Nothing OrElse tabs > 0 Then Return
                tabs = p.XtraTabControl1.TabPages.Count
                p.tbModel.Text = "NEW-TEST" : p.tbPrice.Text = "12.5" : p.tbQuantity.Text = "3"
                p.luCategory.EditValue = "4"
                For t = 0 To tabs - 1
                    ' Controls(3) of each tab page is the name box; tab t ends up in language t+1,
                    ' as the ordered "New 0,New 1" below shows.
                    p.XtraTabControl1.TabPages(t).Controls(3).Text = "New " & t
                Next
                p.btnAddProduct.PerformClick()
                p.btnCancel.PerformClick()
            End Sub
            Products.TreeList1.SelectedNode = Node("3")
            Click(Products.BarButtonItemAddProduct)
            id = Q("select products_id from products where products_model = 'NEW-TEST'")
            Assert.Equal(2, tabs)
            Assert.Equal("4", Q("select categories_id from products_to_categories where products_id = " & id))
            Assert.Equal("New 0,New 1", Q("select group_concat(products_name order by language_id) from products_description where products_id = " & id))
            ' Two in-memory rows, one per language, for the new product under category 4.
            Assert.Equal(2, MainForm.ds.Tables("Products").Select("f2 = '" & id & "' and f1 = '4'").Length)
        Finally
            ' Looked up again in Finally, with ifnull giving 0 when no product was created, so the
            ' deletes remove nothing in that case.
            id = Q("select ifnull(max(products_id), 0) from products where products_model = 'NEW-TEST'")
            For Each t In {"products", "products_to_categories", "products_description"}
                Shop.Scalar("delete from " & t & " where products_id = " & id)
            Next
        End Try
    End Sub

    ''' <summary>Fills the new-product dialog's model and weight and presses Add; shown modeless, so its message boxes get answered.</summary>
    Private Sub AddProduct(model As String, weight As String)
        Products.TreeList1.SelectedNode = Node("3")
        Using p As New ProductDetailsForm
            p.Show()
            p.tbModel.Text = model : p.tbWeight.Text = weight
            p.btnAddProduct.PerformClick()
        End Using
    End Sub

    ''' <summary>A weight typed with the culture's decimal comma is stored as that number; text that is no number is refused.</summary>
    <Fact>
    Public Sub AddProductReadsTheWeightInTheUsersCulture()
        Load("Direct")
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' de-DE uses a decimal comma, so "0,5" should be stored as 0.5.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            AddProduct("W-COMMA", "0,5")
            Assert.Equal(0.5D, CDec(Shop.Scalar("select products_weight from products where products_model = 'W-COMMA'")))
            ' "heavy" is no number, so the insert is refused with a message and no product row is
            ' written.
            AddProduct("W-TEXT", "heavy")
            Assert.True(Answers.Said("Error insert part 1"))
            Assert.Equal(0L, CLng(Shop.Scalar("select count(*) from products where products_model = 'W-TEXT'")))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            For Each t In {"products_to_categories", "products_description"}
                ' The subquery finds ids through products, so products is deleted last.
                Shop.Scalar("delete from " & t & " where products_id in (select products_id from products where products_model like 'W-%')")
            Next
            Shop.Scalar("delete from products where products_model like 'W-%'")
        End Try
    End Sub

    ''' <summary>When the shop refuses the new product, nothing is attached to the product of an earlier insert.</summary>
    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub AddProductRefusedAttachesNothingToAnEarlierProduct(connectionType As String)
        Load(connectionType)
        ' Count gives three concatenated counts for product 3, such as "112": one product row, one
        ' category link, two descriptions.
        Dim before = Count("", "3")
        ' Acts as an id left by an earlier insert, which a refused insert must not reuse.
        MainForm.LastInsertID = "3" ' left by an earlier insert
        ' With the products table renamed away, the insert fails; it is renamed back before the
        ' assertions, which read through it.
        Shop.Scalar("rename table products to products_away")
        Try
            AddProduct("REFUSED", "")
        Finally
            Shop.Scalar("rename table products_away to products")
        End Try
        Try
            Assert.True(Answers.Said("no product id"))
            Assert.Equal(before, Count("", "3"))
        Finally
            ' Product 3's seed link is to category 4, so any link to category 3 was made by this
            ' test and is removed.
            Shop.Scalar("delete from products_to_categories where products_id = 3 and categories_id = 3")
        End Try
    End Sub

    Private Shared Function AddDummyProduct(prefix As String) As String
        Shop.Scalar("insert into " & prefix & "products (products_model, products_price, products_quantity, products_status) values ('DEL-TEST', 1, 1, 1)")
        ' The new id is taken as the largest id in the table just after the insert.
        Dim id = Q("select max(products_id) from " & prefix & "products")
        Shop.Scalar("insert into " & prefix & "products_to_categories values (" & id & ", 4)")
        ' One description per language, so Count reports "112" for a fresh dummy.
        Shop.Scalar("insert into " & prefix & "products_description (products_id, language_id, products_name) values (" & id & ", 1, 'Delete me'), (" & id & ", 2, 'Weg damit')")
        Return id
    End Function

    Private Shared Function Count(prefix As String, id As String) As String
        ' The counts are joined in the fixed order products, links, descriptions: "000" means
        ' every row is gone.
        Return String.Concat({"products", "products_to_categories", "products_description"}.Select(Function(t) Q("select count(*) from " & prefix & t & " where products_id = " & id)))
    End Function

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub DeleteProductFromGridNavigator(connectionType As String)
        Dim id = AddDummyProduct("")
        Try
            Load(connectionType)
            ClickRow("4", id)
            ' The navigator's Remove button deletes the focused product, the one ClickRow
            ' selected.
            Products.gcProductList.EmbeddedNavigator.PerformButtonClick(Products.gcProductList.EmbeddedNavigator.Buttons.Remove)
            Assert.Equal("000", Count("", id))
            ' CurrentRows leaves out rows marked Deleted, so the check holds even before
            ' AcceptChanges.
            Assert.Empty(MainForm.ds.Tables("Products").Select("f2 = '" & id & "'", "", DataViewRowState.CurrentRows))
        Finally
            For Each t In {"products", "products_to_categories", "products_description"}
                Shop.Scalar("delete from " & t & " where products_id = " & id)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub DeleteProductUsesTablePrefix()
        For Each t In {"products", "products_to_categories", "products_description"}
            ' Copies product 3's rows into test_ tables built with the same columns.
            Shop.Scalar("create table test_" & t & " as select * from " & t & " where products_id = 3")
        Next
        Try
            Load("Direct")
            ClickRow("4", "3")
            ' The prefix is set after loading and clicking, so the data shown comes from the real
            ' tables while the delete goes to the test_ tables.
            MainForm.TablePrefix = "test_"
            Products.gcProductList.EmbeddedNavigator.PerformButtonClick(Products.gcProductList.EmbeddedNavigator.Buttons.Remove)
            Assert.Equal("000", Count("test_", "3"))
            ' The real tables still hold product 3 in full, "112".
            Assert.Equal("112", Count("", "3"))
        Finally
            MainForm.TablePrefix = ""
            For Each t In {"products", "products_to_categories", "products_description"}
                Shop.Scalar("drop table if exists test_" & t)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub RenameCategoryUsesTablePrefix()
        Shop.Scalar("create table test_categories_description as select * from categories_description where categories_id = 4")
        Try
            Load("Direct")
            ' The tree was loaded without a prefix; only the rename is expected to use it.
            MainForm.TablePrefix = "test_"
            GetType(TreeView).GetMethod("OnAfterLabelEdit", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Products.TreeList1, {New NodeLabelEditEventArgs(Node("4"), "Novels")})
            Assert.Equal("Novels", Q("select categories_name from test_categories_description where categories_id = 4 and language_id = 1"))
            Assert.Equal("Books", Q("select categories_name from categories_description where categories_id = 4 and language_id = 1"))
        Finally
            MainForm.TablePrefix = ""
            Shop.Scalar("drop table if exists test_categories_description")
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub AttributesAddEditDeleteAndCopy(connectionType As String)
        Load(connectionType)
        ClickRow("3", "1")
        ' Cleanup deletes every attribute row with an id above this one, covering rows added by
        ' both Append and Copy.
        Dim before = Q("select max(products_attributes_id) from products_attributes")
        ' shown starts at -1, so the handler runs only for the first attributes window.
        Dim shown = -1, added = "", edited = "", left = ""
        Try
            Answers.OnDialog = Sub(f)
                Dim a = TryCast(f, ProductsAttributes)
                If a Is Nothing OrElse shown >= 0 Then Return
                shown = a.GridView1.RowCount
                Dim nav = a.gcProductsAttributes.EmbeddedNavigator, view = a.GridView1
                nav.PerformButtonClick(nav.Buttons.Append)
                ' Append writes the new attribute row at once, so the largest id is the added row.
                added = Q("select max(products_attributes_id) from products_attributes")
                ' f3 takes option 2 and f5 the price 3.25, read back as "1/2/3.2500", with the
                ' price shown to four decimal places.
                view.SetRowCellValue(view.RowCount - 1, view.Columns("f3"), 2)
                view.SetRowCellValue(view.RowCount - 1, view.Columns("f5"), "3.25")
                edited = Q("select concat(products_id, '/', options_id, '/', options_values_price) from products_attributes where products_attributes_id = " & added)
                ' the last click is on the first row; the keyboard then moves to the new one, which the remove button takes
                MouseDownOn(a.gcProductsAttributes, 0)
                Dim g = Dialogs.AllControls(a.gcProductsAttributes).OfType(Of DataGridView)().First()
                ' Moves the current cell to the new last row, which the Remove button then
                ' deletes.
                g.CurrentCell = g(g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index, view.RowCount - 1)
                Using nested As New Dialogs("Yes") ' this test's own answers wait for this handler to end
                    nav.PerformButtonClick(nav.Buttons.Remove)
                End Using
                left = Q("select count(*) from products_attributes where products_attributes_id = " & added)
                ' Chooses product 2 as the target of the copy.
                a.LookUpEditProducts.EditValue = "2"
                a.btCopy.PerformClick()
                a.SimpleButton1.PerformClick()
            End Sub
            Click(Products.BarButtonItemAttributes)
            Assert.Equal(2, shown)
            Assert.Equal("1/2/3.2500", edited)
            Assert.Equal("0", left)
            ' After the copy, product 2 has option 1 with values 1 and 2.
            Assert.Equal("1,1:1,2", Q("select group_concat(options_id, ',', options_values_id order by options_values_id separator ':') from products_attributes where products_id = 2"))
        Finally
            Shop.Scalar("delete from products_attributes where products_attributes_id > " & before)
        End Try
    End Sub

    <Fact>
    Public Sub PreviewHandsProductPageToTheShell()
        Load("Direct")
        ClickRow("3", "2")
        Dim dir = Path.Combine(Path.GetTempPath(), "test_" & Guid.NewGuid.ToString("N"))
        ' The page file's name carries the query string, so the path built for the preview is
        ' itself an executable file.
        Dim page = Path.Combine(dir, "product_info.php?products_id=2"), opened = Path.Combine(dir, "opened")
        Directory.CreateDirectory(dir)
        Try
            ' The shell script writes its own path, $0, into the file opened.
            File.WriteAllText(page, "#!/bin/sh" & vbLf & "echo ""$0"" > '" & opened & "'" & vbLf)
            ' chmod +x lets the shell run the file directly.
            Process.Start("chmod", "+x """ & page & """").WaitForExit()
            MainForm.URLCatalog = dir
            Click(Products.BarButtonItemPreview)
            ' Polls up to 50 times at 100 ms, about five seconds, because the shell runs apart
            ' from the test.
            For i = 1 To 50
                If File.Exists(opened) AndAlso File.ReadAllText(opened).Trim() <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' The recorded $0 must equal the page path, so the preview handed exactly this path to
            ' the shell.
            Assert.Equal(page, File.ReadAllText(opened).Trim())
        Finally
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
