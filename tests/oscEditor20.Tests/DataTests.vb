Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraBars

''' <summary>The data path: lists read into MainForm.ds, writes, the 1045 branch, backup/restore, the filtered product view.</summary>
Public Class DataTests

    ''' <summary>
    ''' Raises the bar item's click through its non-public OnItemClick, as a menu click would, with
    ''' no bar on screen.
    ''' </summary>
    Private Shared Sub Click(item As BarItem)
        GetType(BarItem).GetMethod("OnItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    ''' <summary>Presses the left mouse button on a grid row, as a user picks a customer or an order.</summary>
    Private Shared Sub ClickRow(grid As Control, row As Integer)
        Dim g = Dialogs.AllControls(grid).OfType(Of DataGridView)().First()
        ' Presses 2 pixels inside the row's first cell through the grid's own OnMouseDown, so the
        ' form's handlers receive it. A cell at (41, 22) is pressed at (43, 24).
        Dim r = g.GetCellDisplayRectangle(0, row, False)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New MouseEventArgs(MouseButtons.Left, 1, r.X + 2, r.Y + 2, 0)})
    End Sub

    ''' <summary>The text of a message box (Mono draws it, no control holds it).</summary>
    Friend Shared Function Message(f As Form) As String
        ' Where the private Mono field is absent, the form's title is returned instead.
        Dim t = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(t Is Nothing, f.Text, CStr(t.GetValue(f)))
    End Function

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub EveryListLoadsIntoTheDataSet(connectionType As String)
        Shop.Use(connectionType)
        Dim customers = MainForm.frmCustomers, orders = MainForm.frmOrders, said As New List(Of String)
        Using d As New Dialogs()
            ' Every dialog's text is kept so the check below can reject any message about XML,
            ' MySQL or "active".
            d.OnDialog = Sub(f) said.Add(Message(f))
            Click(MainForm.frmProductsGrid.BarButtonItemLoadData)
            customers.Show() : customers.btShowAll.PerformClick() : Dialogs.Pump()
            ' Pressing the first customer and the first order loads their detail tables, such as
            ' Address, CustomersInfo and OrderedProducts, which the table list below reads.
            ClickRow(customers.gcCustomers, 0)
            orders.Show() : orders.btShowAll.PerformClick() : Dialogs.Pump()
            ClickRow(orders.gcOrders, 0)
            ' The order click relates Orders to its details; no later load could replace Orders while they stay.
            customers.Hide() : orders.Hide() : MainForm.ds.Relations.Clear()
            ' Or evaluates all three tests on each message; any one match fails the run.
            Assert.DoesNotContain(said, Function(s) s.Contains("XML") Or s.Contains("MySQL") Or s.Contains("active"))
        End Using
        ' table, rows in the shop, a row, its column, the value there
        For Each line In {"Products|products_to_categories p, products_description d where p.products_id=d.products_id|[f2]='2' and [f19]='1'|f3|Red mug",
                          "Products||[f2]='2' and [f19]='1'|f20|9.5000",
                          "Categories|categories_description|[f1]='3' and [f4]='2'|f3|Tassen",
                          "Specials|specials|[f1]='1'|f3|9.5000",
                          "Manufacturers|manufacturers|[f1]='1'|f2|Potter & Sons",
                          "Tax|tax_class|[f1]='2'|f2|Reduced",
                          "TaxRates|tax_rates|[f1]='1'|f3|19.0000",
                          "ProductsAttributes|products_attributes|[f1]='2'|f5|2.0000",
                          "ProductsOptions|products_options|[f1]='1' and [f2]='2'|f3|Groesse",
                          "ProductsOptionsValues|products_options_values|[f1]='3' and [f2]='1'|f3|Gift wrap",
                          "Languages|languages|[f1]='2'|f2|Deutsch",
                          "Customers|customers|[f1]='1'|f11|1",
                          "Address|address_book where address_book_id=1|[f1]='1'|f12|81",
                          "CustomersInfo|customers_info where customers_info_id=1|[f1]='1'|f3|5",
                          "Countries|countries|[f1]='223'|f2|United States",
                          "Zones|zones|[f1]='3'|f4|New York",
                          "Orders|orders|[f1]='1'|f32|Cash on Delivery",
                          "Orders||[f1]='1'|f42|1.000000",
                          "OrderedProducts|orders_products where orders_id=1|[f1]='2'|f5|The tea book",
                          "OrderedAttributes|orders_products_attributes where orders_id=1|[f1]='1'|f5|Large",
                          "OrderedSummary|orders_total where orders_id=1|[f1]='3'|f4|52.88 EUR"}
            ' Each line splits into five fields. An empty second field, as on the second Products
            ' and Orders lines, skips the count already made for that table.
            Dim c = line.Split("|"c)
            Dim table = MainForm.ds.Tables(c(0))
            ' The dataset table must hold as many rows as the shop query counts; the table name is
            ' the failure message.
            If c(1) <> "" Then Assert.True(CInt(Shop.Scalar("select count(*) from " & c(1))) = table.Rows.Count, c(0))
            ' Takes the first row matching the filter and compares one column as text. Decimals
            ' keep their stored scale, so the price reads "9.5000", not "9.5".
            Assert.Equal(c(4), table.Select(c(2))(0)(c(3)).ToString)
        Next
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub UpdateAndInsertReachTheShop(connectionType As String)
        Shop.Use(connectionType)
        ' Emptied so that after the insert it can hold only the new row's id.
        MainForm.LastInsertID = ""
        Try
            Using d As New Dialogs()
                MainForm.ShowMessages(0, "Update manufacturers set manufacturers_name='Changed' where manufacturers_id=2", "Update", 0)
                MainForm.ShowMessages(0, "INSERT INTO manufacturers (manufacturers_name) VALUES ('New maker')", "insert", 0)
                ' Neither write may raise any message box.
                Assert.Empty(d.Seen)
            End Using
            Assert.Equal("Changed", Shop.Scalar("select manufacturers_name from manufacturers where manufacturers_id=2"))
            ' The insert must have set LastInsertID to the new row's id; CInt throws if it is
            ' still empty.
            Assert.Equal("New maker", Shop.Scalar("select manufacturers_name from manufacturers where manufacturers_id=" & CInt(MainForm.LastInsertID)))
        Finally
            Shop.Scalar("update manufacturers set manufacturers_name='Paper House' where manufacturers_id=2")
            Shop.Scalar("delete from manufacturers where manufacturers_name='New maker'")
        End Try
    End Sub

    <Fact>
    Public Sub WrongPasswordAsksToCheckIt()
        Shop.Use("Direct")
        MainForm.pass = "wrong"
        Dim said As New List(Of String)
        Try
            Using d As New Dialogs()
                d.OnDialog = Sub(f) said.Add(Message(f))
                MainForm.ShowMessages(0, "Select languages_id,name from languages", "Languages", 2)
            End Using
            ' The first message box shown must ask for the MySQL password to be checked.
            Assert.Equal("Check MySQL Password", said(0))
        Finally
            Shop.Use("Direct")
        End Try
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsBackAChangedRow()
        Shop.Use("Direct")
        ' A random name keeps the dump file from clashing with any other file in the temp folder.
        Dim file = Path.Combine(Path.GetTempPath(), "backup_" & Guid.NewGuid.ToString("N") & ".sql")
        Dim form As New DumpRestore
        Try
            Using d As New Dialogs()
                ' Answers the file dialogs: it types the path into the editable combo box and
                ' presses Save or Open. Boxes without such a combo return early and get Dialogs'
                ' default answer.
                d.OnDialog = Sub(f)
                                 Dim name = Dialogs.AllControls(f).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                 If name Is Nothing Then Return
                                 name.Text = file
                                 Dialogs.AllControls(f).OfType(Of Button).First(Function(b) {"Save", "Open"}.Contains(b.Text.Replace("&", ""))).PerformClick()
                             End Sub
                form.Show()
                form.btnBackup.PerformClick()
                ' The row changes between backup and restore, so only a real restore can bring
                ' back "Standard".
                Shop.Scalar("update tax_class set tax_class_title='Changed' where tax_class_id=1")
                form.btnRestore.PerformClick()
            End Using
            Assert.Equal("Standard", Shop.Scalar("select tax_class_title from tax_class where tax_class_id=1"))
        Finally
            Shop.Scalar("update tax_class set tax_class_title='Standard' where tax_class_id=1")
            form.Close()
            ' Deletes the dump whether or not the test passed.
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub ProductViewsFilterByCategoryAndLanguage()
        Shop.Use("Direct")
        Using d As New Dialogs()
            Click(MainForm.frmProductsGrid.BarButtonItemLoadData)
        End Using
        Dim details As DataView = MainForm.frmProductsGrid.vgProductDetails.DataSource
        ' Before any filter is set, the product details view holds no rows.
        Assert.Equal(0, details.Count)
        ' Category 3 with language 2 leaves exactly the two German mug names, compared after
        ' sorting.
        MainForm.SetFilterString("[f1] = '3' and [f19]='2'")
        Dim list As DataView = MainForm.frmProductsGrid.gcProductList.DataSource
        Assert.Equal({"Blaue Tasse", "Rote Tasse"}, list.Cast(Of DataRowView).Select(Function(r) CStr(r("f3"))).OrderBy(Function(s) s))
        ' Sets the filter back to language 1 so later product checks start from that view.
        MainForm.SetFilterString("[f19]='1'")
    End Sub
End Class
