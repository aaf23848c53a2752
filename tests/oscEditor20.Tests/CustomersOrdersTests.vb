Imports System.Reflection

''' <summary>Modules → customers and orders: lists, searches, details, edits, a new customer and the invoice.</summary>
Public Class CustomersOrdersTests
    ''' <summary>
    ''' Flags for reaching the forms' non-public instance handlers. The tests call
    ''' GridView2_MouseDown, tbSearch_KeyDown, SimpleButton1_Click, CreateInvoice and
    ''' BarButtonItemOrders_ItemClick directly instead of sending real input.
    ''' </summary>
    Private Const Flags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Shows the form without blocking, then runs the message loop for 300 ms so its layout and
    ''' load work have happened before anything reads or clicks it. It returns the same form so
    ''' callers can use it in one expression.
    ''' </summary>
    Private Shared Function Shown(Of T As Form)(f As T) As T
        f.Show()
        Dialogs.Pump(300)
        Return f
    End Function

    ''' <summary>
    ''' Searches only the descendants of c, depth first through Dialogs.AllControls, and never c
    ''' itself. First throws if no grid lies inside.
    ''' </summary>
    Private Shared Function Grid(c As Control) As DataGridView
        Return Dialogs.AllControls(c).OfType(Of DataGridView).First()
    End Function

    ''' <summary>Presses the mouse on a row of a grid, as the user picks a customer or an order.</summary>
    Private Shared Sub ClickRow(form As Form, grid As Control, row As Integer)
        ' Uses the visible part of the row's rectangle and aims 60 pixels right of its left edge
        ' and 5 below its top. For example, a row drawn at (0, 22) is pressed at (60, 27).
        Dim r = CustomersOrdersTests.Grid(grid).GetRowDisplayRectangle(row, True)
        ' The outer grid control is passed as sender, as the form would receive from a real press.
        ' A row scrolled out of view gives an empty rectangle, and the point then misses it.
        form.GetType().GetMethod("GridView2_MouseDown", Flags).Invoke(form, {grid, New MouseEventArgs(MouseButtons.Left, 1, r.X + 60, r.Y + 5, 0)})
    End Sub

    ''' <summary>
    ''' Tables(table) gives Nothing for a table not yet loaded, so Rows then throws instead of
    ''' returning 0.
    ''' </summary>
    Private Shared Function Rows(table As String) As Integer
        Return MainForm.ds.Tables(table).Rows.Count
    End Function

    ''' <summary>
    ''' Each case runs once per connection type given to Shop.Use, so the same form behaviour is
    ''' checked directly against the database and through the PHP bridge.
    ''' </summary>
    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub CustomersShowAll(ct As String)
        Shop.Use(ct)
        Using d As New Dialogs
            Dim f = Shown(MainForm.frmCustomers)
            f.btShowAll.PerformClick()
            ' The expected count is read from the shop at run time, so the check holds whatever
            ' customers the shop holds. CInt makes the scalar comparable with the grid's Integer
            ' count.
            Assert.Equal(CInt(Shop.Scalar("select count(*) from customers")), Grid(f.gcCustomers).Rows.Count)
            ' Showing all customers must also have filled the Countries and Zones tables, which
            ' the details grid uses to show names for the stored ids.
            Assert.True(Rows("Countries") > 0 AndAlso Rows("Zones") > 0)
        End Using
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub CustomersSearchByButtonAndEnter(ct As String)
        Shop.Use(ct)
        Using d As New Dialogs
            Dim f = Shown(MainForm.frmCustomers)
            ' "jane@" is part of an e-mail address. Single fails unless exactly one customer
            ' matches, and that customer's f4 column is the last name.
            f.tbSearch.Text = "jane@"
            f.btShowSearch.PerformClick()
            Assert.Equal("Doe", MainForm.ds.Tables("Customers").Rows.Cast(Of DataRow).Single()("f4"))
            f.tbSearch.Text = "Max"
            ' The private KeyDown handler is called with Enter to show that pressing Enter runs
            ' the same search as the button.
            GetType(CustomersForm).GetMethod("tbSearch_KeyDown", Flags).Invoke(f, {f.tbSearch, New KeyEventArgs(Keys.Enter)})
            Assert.Equal("Muster", MainForm.ds.Tables("Customers").Rows.Cast(Of DataRow).Single()("f4"))
        End Using
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub CustomersLastNameSearch(ct As String)
        Shop.Use(ct)
        Using d As New Dialogs
            Dim f = Shown(MainForm.frmCustomers)
            f.tbSearch.Text = "Jane"
            ' A first name alone finds nothing, so this button searches last names only. The
            ' partial "Do" then finds exactly one customer, Doe.
            f.btShowLast.PerformClick()
            Assert.Equal(0, Rows("Customers"))
            f.tbSearch.Text = "Do"
            f.btShowLast.PerformClick()
            Assert.Equal("Jane", MainForm.ds.Tables("Customers").Rows.Cast(Of DataRow).Single()("f3"))
        End Using
    End Sub

    ''' <summary>Jane's default address is her second one, so its id is not her customer id.</summary>
    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub CustomerDetailsShowAddressLookupsAndAccountInfo(ct As String)
        Shop.Use(ct)
        ' The new address gets id 90 and becomes customer 2's default. A lookup of address_book by
        ' customer id would land on row 2 and show a different street, so "2 Second St" proves the
        ' default id is followed.
        Shop.Scalar("insert into address_book (address_book_id,customers_id,entry_gender,entry_firstname,entry_lastname,entry_street_address,entry_postcode,entry_city,entry_country_id,entry_zone_id) values (90,2,'f','Jane','Doe','2 Second St','90210','Beverly Hills',223,3)")
        Shop.Scalar("update customers set customers_default_address_id=90 where customers_id=2")
        Try
            Using d As New Dialogs
                Dim f = Shown(MainForm.frmCustomers)
                f.btShowAll.PerformClick()
                ' Row 1 of the full list is customer 2, whose details then fill the vertical grid.
                ClickRow(f, f.gcCustomers, 1)
                Dim v = Grid(f.vgCustomersDetails)
                ' Column 1 of the vertical grid holds the values. Rows 11 and 12 must show the
                ' country and zone names for the stored ids 223 and 3, not the ids themselves.
                Assert.Equal("2 Second St", v(1, 6).FormattedValue)
                Assert.Equal("United States", v(1, 11).FormattedValue)
                Assert.Equal(CStr(Shop.Scalar("select zone_name from zones where zone_id=3")), v(1, 12).FormattedValue)
                Assert.Equal("2", f.lblLogins.Text)
            End Using
        Finally
            ' The default goes back to address 2 before row 90 is deleted, so the customer never
            ' points at a missing address between the two statements.
            Shop.Scalar("update customers set customers_default_address_id=2 where customers_id=2")
            Shop.Scalar("delete from address_book where address_book_id=90")
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub EditCustomerAndAddress(ct As String)
        Shop.Use(ct)
        Try
            Using d As New Dialogs
                Dim f = Shown(MainForm.frmCustomers)
                f.btShowAll.PerformClick()
                ' set2 edits one cell of row 1, customer 2, through the grid view. The queries
                ' that follow read the database, so each edit must reach the shop as soon as it is
                ' set.
                Dim set2 = Sub(col As String, value As Object) f.GridView2.SetRowCellValue(1, f.GridView2.Columns(col), value)
                set2("f4", "Doe-Smith")
                ' The date is given as text; the check wraps the column in date(), so any time
                ' part the column stores is dropped.
                set2("f5", "1985-03-04")
                set2("f11", "1")
                set2("f10", "letmein")
                Assert.Equal("Doe-Smith|1985-03-04|1", Shop.Scalar("select concat_ws('|',customers_lastname,date(customers_dob),customers_newsletter) from customers where customers_id=2"))
                ' The stored password has the form hash:salt. The query takes the text after the
                ' last colon as the salt, rebuilds md5(salt + 'letmein') + ':' + salt, and yields
                ' 1 on a match. For example, a stored value ending in ":xy" is compared with
                ' md5("xyletmein") + ":xy".
                Assert.Equal(1L, CLng(Shop.Scalar("select customers_password=concat(md5(concat(substring_index(customers_password,':',-1),'letmein')),':',substring_index(customers_password,':',-1)) from customers where customers_id=2")))
                ClickRow(f, f.gcCustomers, 1)
                Dim v = Grid(f.vgCustomersDetails)
                ' These cells write to the address_book row shown, id 2, which is customer 2's
                ' default address. Country takes the raw id 81 and stores it as entry_country_id.
                v(1, 6).Value = "9 Elm Road"
                v(1, 11).Value = "81"
                Assert.Equal("9 Elm Road|81", Shop.Scalar("select concat_ws('|',entry_street_address,entry_country_id) from address_book where address_book_id=2"))
            End Using
        Finally
            ' Puts customer 2 and address 2 back to their seed values, so the other connection
            ' type and later tests start from the same rows.
            Shop.Scalar("update customers set customers_lastname='Doe',customers_dob='1975-11-23',customers_newsletter='0',customers_password='5f933566e6a228758725650790720349' where customers_id=2")
            Shop.Scalar("update address_book set entry_street_address='1 Main Street',entry_country_id=223 where address_book_id=2")
        End Try
    End Sub

    ''' <summary>
    ''' Fills every customer and address field of a new details form and runs its add handler. The
    ''' form is returned still open; each caller either disposes it or leaves it for its own
    ''' cleanup.
    ''' </summary>
    Private Shared Function AddAnna() As CustomerDetailsForm
        Dim c = Shown(New CustomerDetailsForm)
        Assert.False(c.BtAddCustomer.Enabled) ' the Beta flag
        c.tbFirstname.Text = "Anna" : c.tbLastName.Text = "Neu" : c.tbEmail.Text = "anna@example.com" : c.tbPassword.Text = "secret"
        c.pdBirth.EditValue = New Date(1990, 5, 17) : c.rbFemale.Checked = True : c.cbNewsletter.Checked = True
        ' Country and zone are typed as raw ids, 81 and 1, and must come back unchanged in
        ' address_book.
        c.rbAdrFemale.Checked = True : c.adrStreet.Text = "Hauptstr. 5" : c.adrCity.Text = "Berlin" : c.adrCountry.Text = "81" : c.adrZone.Text = "1"
        ' The handler is invoked through reflection because PerformClick does not raise Click on a
        ' disabled button.
        GetType(CustomerDetailsForm).GetMethod("SimpleButton1_Click", Flags).Invoke(c, {c.BtAddCustomer, EventArgs.Empty})
        Return c
    End Function

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub AddCustomerWithAddress(ct As String)
        Shop.Use(ct)
        Try
            Using d As New Dialogs
                AddAnna().Dispose()
            End Using
            ' The new customer is found by its unique last name, and the id is joined into the
            ' following queries as text.
            Dim id = Shop.Scalar("select customers_id from customers where customers_lastname='Neu'")
            ' concat_ws joins gender, birth date, newsletter flag and a 1/0 password check into
            ' one string. "f|1990-05-17|1|1" means female, born 17 May 1990, newsletter on, and
            ' "secret" matches under the stored salt.
            Assert.Equal("f|1990-05-17|1|1", Shop.Scalar("select concat_ws('|',customers_gender,date(customers_dob),customers_newsletter,customers_password=concat(md5(concat(substring_index(customers_password,':',-1),'secret')),':',substring_index(customers_password,':',-1))) from customers where customers_id=" & id))
            ' The address is looked up by the new customer's id, so finding it proves the address
            ' insert used that id.
            Assert.Equal("f|Hauptstr. 5|81|1", Shop.Scalar("select concat_ws('|',entry_gender,entry_street_address,entry_country_id,entry_zone_id) from address_book where customers_id=" & id))
        Finally
            ' Addresses are removed first, because the subquery finds them through the customer
            ' row that is deleted next.
            Shop.Scalar("delete from address_book where customers_id in (select customers_id from customers where customers_lastname='Neu')")
            Shop.Scalar("delete from customers where customers_lastname='Neu'")
        End Try
    End Sub

    ''' <summary>A shop whose tables carry a prefix gets no new rows in tables without it.</summary>
    <Fact> Public Sub AddCustomerUsesTheTablePrefix()
        Shop.Use("Direct")
        ' The form must build its table names from TablePrefix. With this prefix, no row may land
        ' in the plain customers table.
        MainForm.TablePrefix = "missing_"
        Try
            Using d As New Dialogs
                ' The form is not disposed here. The Finally block disposes every open details
                ' form after the prefix is reset.
                AddAnna()
            End Using
            Assert.Equal(0L, CLng(Shop.Scalar("select count(*) from customers where customers_lastname='Neu'")))
        Finally
            MainForm.TablePrefix = ""
            Application.OpenForms.OfType(Of CustomerDetailsForm).ToList().ForEach(Sub(c) c.Dispose())
            Shop.Scalar("delete from customers where customers_lastname='Neu'")
            ' Cleanup goes by street, so it also catches an address that was written without a
            ' matching customer.
            Shop.Scalar("delete from address_book where entry_street_address='Hauptstr. 5'")
        End Try
    End Sub

    ''' <summary>When the shop refuses the new customer, the address goes to no customer of an earlier insert.</summary>
    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub AddCustomerRefusedAttachesNoAddress(ct As String)
        Shop.Use(ct)
        MainForm.LastInsertID = "1" ' left by an earlier insert
        ' Renaming customers makes the customer insert fail while address_book stays writable. The
        ' stale LastInsertID of 1 would then be the only id left for the address.
        Shop.Scalar("rename table customers to customers_away")
        Try
            Using d As New Dialogs
                AddAnna().Dispose()
                ' The form must report that it got no customer id instead of reusing the old one.
                Assert.True(d.Said("no customer id"))
            End Using
            ' The address is counted by street, since it would carry whatever customer id it was
            ' given.
            Assert.Equal(0L, CLng(Shop.Scalar("select count(*) from address_book where entry_street_address='Hauptstr. 5'")))
        Finally
            ' The table is renamed back first so the remaining cleanup and later tests find
            ' customers again.
            Shop.Scalar("rename table customers_away to customers")
            Shop.Scalar("delete from address_book where entry_street_address='Hauptstr. 5'")
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub OrdersShowAll(ct As String)
        Shop.Use(ct)
        Using d As New Dialogs
            Dim f = Shown(MainForm.frmOrders)
            f.btShowAll.PerformClick()
            ' The expected count is taken from the orders table at run time, as in the customer
            ' list check.
            Assert.Equal(CInt(Shop.Scalar("select count(*) from orders")), Grid(f.gcOrders).Rows.Count)
        End Using
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub OrdersSearch(ct As String)
        Shop.Use(ct)
        Using d As New Dialogs
            Dim f = Shown(MainForm.frmOrders)
            ' Lower-case "berlin" must still find exactly one order, Max Muster's, whose city is
            ' Berlin.
            f.tbSearch.Text = "berlin"
            f.btShowSearch.PerformClick()
            Assert.Equal("Max Muster", MainForm.ds.Tables("Orders").Rows.Cast(Of DataRow).Single()("f3"))
            f.tbSearch.Text = "nobody"
            f.btShowSearch.PerformClick()
            Assert.Equal(0, Rows("Orders"))
        End Using
    End Sub

    ''' <summary>
    ''' Lists all orders, presses the chosen row (the first by default), then pumps again so the
    ''' details load. An unchanged dialog count means loading the order raised no message box; the
    ''' check runs here so each caller gets it.
    ''' </summary>
    Private Shared Function ShowOrder(d As Dialogs, Optional row As Integer = 0) As OrdersForm
        Dim f = Shown(MainForm.frmOrders)
        f.btShowAll.PerformClick()
        Dim seen = d.Seen.Count
        ClickRow(f, f.gcOrders, row)
        Dialogs.Pump(300)
        Assert.Equal(seen, d.Seen.Count) ' no error box
        Return f
    End Function

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub OrderDetailsShowProductsAttributesAndTotals(ct As String)
        Shop.Use(ct)
        Using d As New Dialogs
            Dim f = ShowOrder(d)
            ' Order 1 holds two products in this order. The first has exactly one attribute,
            ' reached through the ProductAttributes relation the row press sets up on the dataset.
            Assert.Equal({"MUG-BLUE", "BOOK-TEA"}, MainForm.ds.Tables("OrderedProducts").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("f4"))))
            Dim attr = MainForm.ds.Tables("OrderedProducts").Rows(0).GetChildRows("ProductAttributes").Single()
            Assert.Equal("Size: Large", attr("f4") & ": " & attr("f5"))
            ' The summary grid must show three order-total rows for order 1.
            Assert.Equal(3, Grid(f.gcOrdersSummary).Rows.Count)
            Assert.Equal("Germany", Grid(f.vgOrdersDetails)(1, 9).FormattedValue)
        End Using
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub EditOrderFields(ct As String)
        Shop.Use(ct)
        Try
            Using d As New Dialogs
                Dim f = ShowOrder(d)
                ' Row 0 of GridView4 is order 1. Columns f3, f7 and f12 are written to
                ' customers_name, customers_city and customers_email_address.
                f.GridView4.SetRowCellValue(0, f.GridView4.Columns("f3"), "Maximilian Muster")
                f.GridView4.SetRowCellValue(0, f.GridView4.Columns("f7"), "Potsdam")
                f.GridView4.SetRowCellValue(0, f.GridView4.Columns("f12"), "maxi@shop.example")
                Assert.Equal("Maximilian Muster|Potsdam|maxi@shop.example", Shop.Scalar("select concat_ws('|',customers_name,customers_city,customers_email_address) from orders where orders_id=1"))
                ' The customer's own record and address 1 keep Max and Berlin, so editing an order
                ' changes only the orders row.
                Assert.Equal("Max|Berlin", Shop.Scalar("select concat_ws('|',c.customers_firstname,a.entry_city) from customers c join address_book a on a.address_book_id=1 where c.customers_id=1"))
            End Using
        Finally
            Shop.Scalar("update orders set customers_name='Max Muster',customers_city='Berlin',customers_email_address='max@shop.example' where orders_id=1")
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub DetailsGridShowsAndEditsTheClickedOrder(ct As String)
        Shop.Use(ct)
        ' A second order, id 2 in Hamburg, lets row 1 be pressed, showing the details follow the
        ' pressed order and not the first.
        Shop.Scalar("insert into orders (orders_id, customers_name, customers_city, customers_country) values (2, 'Erika Muster', 'Hamburg', 'Germany')")
        Try
            Using d As New Dialogs
                Dim f = ShowOrder(d, 1)
                Assert.Equal("2", Grid(f.vgOrdersDetails)(1, 0).FormattedValue)
                ' Row 6 of the details is the city. Reading the cities by id as "Berlin|Potsdam"
                ' shows order 2 changed from Hamburg while order 1 kept Berlin.
                Grid(f.vgOrdersDetails)(1, 6).Value = "Potsdam"
                Assert.Equal("Berlin|Potsdam", Shop.Scalar("select group_concat(customers_city order by orders_id separator '|') from orders"))
            End Using
        Finally
            Shop.Scalar("delete from orders where orders_id = 2")
        End Try
    End Sub

    ''' <summary>Counts the text lines printed in the product column of the invoice's first page.</summary>
    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub InvoicePreviewsTheChosenOrdersLines(ct As String)
        Shop.Use(ct)
        Using d As New Dialogs
            Dim f = ShowOrder(d), seen = d.Seen.Count
            ' CreateInvoice opens a report designer form; Single fails if it opened none or more
            ' than one.
            GetType(OrdersForm).GetMethod("CreateInvoice", Flags).Invoke(f, Nothing)
            Dim preview = Application.OpenForms.OfType(Of DevExpress.XtraReports.UserDesigner.XRDesignFormEx).Single()
            Try
                Assert.Equal(seen, d.Seen.Count)
                ' The first PictureBox in the preview holds the rendered first page, which is
                ' scanned one pixel row at a time.
                Dim page = CType(Dialogs.AllControls(preview).OfType(Of PictureBox).First().Image, Drawing.Bitmap), lines = 0, ink = False
                For y = 0 To page.Height - 1
                    ' A pixel row counts as ink if any pixel in x 250 to 489 (Range(250, 240)) has
                    ' red below 128. A line is counted at each change from blank to ink, so the
                    ' rows blank, ink, ink, blank, ink count 2.
                    Dim row = Enumerable.Range(250, 240).Any(Function(x) page.GetPixel(x, y).R < 128)
                    If row And Not ink Then lines += 1
                    ink = row
                Next
                ' Two printed lines, one for each product of order 1.
                Assert.Equal(2, lines)
            Finally
                ' The preview is closed even after a failed check, so it cannot break a later
                ' Single over open designer forms.
                preview.Close()
            End Try
        End Using
    End Sub

    ''' <summary>MainForm cannot be built behind the licence: an unconstructed one carries the two menu items.</summary>
    <Fact> Public Sub OpeningOrdersLeavesTheCustomersItemEnabled()
        ' Creates a MainForm without running its constructor and sets only the two menu items the
        ' handler touches.
        Dim m = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(MainForm)), MainForm)
        ' Keeps the finalizer from running later on the half-built object.
        GC.SuppressFinalize(m)
        m.BarButtonItemCustomersModule = New DevExpress.XtraBars.BarButtonItem
        m.BarButtonItemOrders = New DevExpress.XtraBars.BarButtonItem
        Using d As New Dialogs
            Try
                ' Only TargetInvocationException, which wraps the handler's failure, is swallowed.
                ' The item states the handler set before failing are then checked.
                GetType(MainForm).GetMethod("BarButtonItemOrders_ItemClick", Flags).Invoke(m, {Nothing, Nothing})
            Catch ex As TargetInvocationException ' an unconstructed form is no MDI parent
            End Try
        End Using
        Assert.True(m.BarButtonItemCustomersModule.Enabled)
        Assert.False(m.BarButtonItemOrders.Enabled)
    End Sub
End Class
