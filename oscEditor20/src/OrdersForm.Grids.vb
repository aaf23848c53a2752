#Region " Imports "

Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Web.Mail
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraVerticalGrid

#End Region

Partial Public Class OrdersForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' SC_CLOSE is the Windows system-menu command ID for Close, which OrdersForm_Activated removes
    ''' by command.
    ''' </summary>
    Private Const SC_CLOSE As Integer = &HF060

    ''' <summary>
    ''' Runs on every activation and removes the Close item from the window's system menu, which
    ''' also greys out the title-bar close button. Later activations find no item to remove and
    ''' change nothing.
    ''' </summary>
    Private Sub OrdersForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' A revert flag of 0 makes GetSystemMenu return the current menu for editing instead
            ' of restoring the default one.
            Dim hMenu As Integer = GetSystemMenu(Me.Handle.ToInt32, 0)
            RemoveMenu(hMenu, SC_CLOSE, MF_BYCOMMAND)
            ' DrawMenuBar repaints the title bar so that the removed Close command shows at once.
            DrawMenuBar(Me.Handle.ToInt32)
        Catch
            ' user32 is Windows-only; elsewhere the close button stays.
        End Try
    End Sub

    Private Sub DockPanelLanguage_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Loads every order into the Orders table, then ensures the countries and zones used by the
    ''' detail grid's lookups are loaded.
    ''' </summary>
    Private Sub btShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btShowAll.Click
        StatusBar1.Text = ml_string(740, "Loading Customers")

        ' The 42 columns here are counted in the 42 passed to ShowMessages, and RowName labels
        ' rows 0 to 41 in this same order. Result columns are read back by position as f1, f2 and
        ' so on, so f1 is orders_id and f3 is customers_name. Keep the list, the count and the row
        ' labels in step.
        SQL = "Select orders_id, customers_id, customers_name, customers_company, customers_street_address, customers_suburb, customers_city, " & _
            "customers_postcode, customers_state, customers_country, customers_telephone, customers_email_address, customers_address_format_id, " & _
            "delivery_name, delivery_company, delivery_street_address, delivery_suburb, delivery_city, delivery_postcode, delivery_state," & _
            "delivery_country, delivery_address_format_id, billing_name, billing_company, billing_street_address, billing_suburb, billing_city, " & _
            "billing_postcode, billing_state, billing_country, billing_address_format_id, payment_method, cc_type," & _
            "cc_owner, cc_number, cc_expires, last_modified," & _
            "date_purchased, orders_status, orders_date_finished, currency, currency_value  from " & TablePrefix & "orders"

        ' CreateOrdersList is handed XMLRes immediately afterwards, so this call must come first.
        ' Orders is the table name that the row click filters and relates on.
        ShowMessages(0, SQL, "Orders", 42)

        CreateOrdersList(XMLRes, "Orders")

        StatusBar1.Text = ml_string(867, "Orders Loaded")
        CustomersLoaded = True

        ' LoadCountries only queries while CountriesLoaded is False, so pressing the button again
        ' reloads orders but not countries or zones.
        LoadCountries()
    End Sub

    ' Global variables
    Public Shared Sub LoadCountries()
        ' Both blocks test the same flag, and it only changes at the end. So the first call loads
        ' countries and zones together, and later calls load neither.
        If Not CountriesLoaded Then
            ' Progress is shown on frmCustomers' status bar, not this form's. Refresh repaints it
            ' right away, because the queries that follow run before the window can paint.
            frmCustomers.StatusBar1.Caption = ml_string(736, "Loading Countries Details")
            frmCustomers.StatusBar1.Refresh()

            Dim SQL As String
            ' The country lookup in RowName reads f2, which is countries_name, the second selected
            ' column. The 5 passed to ShowMessages matches the five listed columns.
            SQL = "Select countries_id,countries_name,countries_iso_code_2,countries_iso_code_2,address_format_id from " & TablePrefix & _
                "countries "
            ShowMessages(0, SQL, "Countries", 5)
            CreateCountriesList(XMLRes, "Countries")

            frmCustomers.StatusBar1.Caption = ml_string(737, "Countries Loaded")
            frmCustomers.StatusBar1.Refresh()
        End If

        If Not CountriesLoaded Then

            frmCustomers.StatusBar1.Caption = ml_string(738, "Loading Zones Details")
            frmCustomers.StatusBar1.Refresh()

            Dim SQL2 As String
            ' By position, f1 is zone_id and f4 is zone_name, which are the value and display
            ' columns RowName's zone lookup uses.
            SQL2 = "Select zone_id,zone_country_id,zone_code,zone_name from " & TablePrefix & _
                "zones "
            ShowMessages(0, SQL2, "Zones", 4)
            CreateZonesList(XMLRes, "Zones")

            frmCustomers.StatusBar1.Caption = ml_string(739, "Zones Loaded")
            frmCustomers.StatusBar1.Refresh()
        End If

        CountriesLoaded = True
    End Sub

    ''' <summary>
    ''' A click on an order row loads that order's products, attributes and totals, relates them,
    ''' and narrows the vertical detail grid to that order. It then labels the detail rows and grid
    ''' columns.
    ''' </summary>
    Private Sub GridView2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcOrders.MouseDown
        Dim View As ColumnView
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim OrderID As String
        Dim myPoint As Point = New Point(e.X, e.Y)
        Dim strEmailAddress As String = ""

        View = gcOrders.MainView
        hi = New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo()
        ' CalcHitInfo maps the click point to a row handle. Header or empty-area clicks give a
        ' negative handle and skip everything below.
        hi = Me.GridView4.CalcHitInfo(New Point(e.X, e.Y))

        ' The handle is turned into a string and compared with 0. VB converts it back to a number,
        ' so negative handles fail the test.
        If hi.RowHandle.ToString >= 0 Then
            Try
                ' Column 0 is orders_id, the first selected column. Its display text becomes the
                ' order number in the three queries and the filter below.
                OrderID = View.GetRowCellDisplayText(hi.RowHandle, Me.GridView4.Columns(0))
            Catch ex As Exception
                MessageBox.Show("error getting address id: " & ex.Message)
            End Try

            Try
                StatusBar1.Text = ml_string(742, "Loading Customers Details")
                ' Relations are cleared before the child tables are rebuilt and related again
                ' below. Each Constraints.Clear has its own empty Catch, so a table that does not
                ' exist yet does not stop the others.
                ds.Relations.Clear()
                Try
                    ds.Tables("OrderedProducts").Constraints.Clear()
                Catch ex As Exception
                End Try
                Try
                    ds.Tables("OrderedAttributes").Constraints.Clear()
                Catch ex As Exception
                End Try
                Try
                    ds.Tables("Orders").Constraints.Clear()
                Catch ex As Exception
                End Try

                ' By position, f1 is orders_products_id, f2 is orders_id and f9 is
                ' products_quantity. The 9 passed next matches that column count.
                SQL = "Select orders_products_id,orders_id,products_id,products_model,products_name,products_price,final_price,products_tax,products_quantity " & _
                "from " & TablePrefix & "orders_products where orders_id =  " & OrderID

                ShowMessages(0, SQL, "OrderedProducts", 9)
                CreateOrderedProductsList(XMLRes, "OrderedProducts")

                ' Here f3 is orders_products_id, the key that ties each attribute line to its
                ' product line. The 7 matches the column count.
                SQL = "Select orders_products_attributes_id, orders_id, orders_products_id, products_options, products_options_values, options_values_price, price_prefix" & _
                " from " & TablePrefix & "orders_products_attributes where orders_id =  " & OrderID
                ShowMessages(0, SQL, "OrderedAttributes", 7)
                CreateOrderedAttributesList(XMLRes, "OrderedAttributes")

                Try
                    ' Links Orders.f1 to OrderedProducts.f2, both orders_id. The False argument
                    ' creates no constraints, so product rows without a matching order row do not
                    ' throw.
                    Dim objRelation As DataRelation = New DataRelation("RelOrderProducts", ds.Tables("Orders").Columns("f1"), ds.Tables("OrderedProducts").Columns("f2"), False)
                    ds.Relations.Add(objRelation)
                Catch ex As Exception
                    MessageBox.Show("RelOrder:" & ex.Message)
                End Try
                Try
                    ' Second level: OrderedProducts.f1 to OrderedAttributes.f3, both
                    ' orders_products_id, so attributes can nest under their product line.
                    Dim objRelation2 As DataRelation = New DataRelation("ProductAttributes", ds.Tables("OrderedProducts").Columns("f1"), ds.Tables("OrderedAttributes").Columns("f3"), False)
                    ds.Relations.Add(objRelation2)
                Catch ex As Exception
                    MessageBox.Show("RelAttrib:" & ex.Message)
                End Try

                ' Totals return seven columns, and ColumnNameSummary below labels columns 0 to 6
                ' in this order.
                SQL = "Select orders_total_id, orders_id, title, text, value, class, sort_order from " & TablePrefix & "orders_total where orders_id =  " & OrderID
                ShowMessages(0, SQL, "OrderedSummary", 7)
                CreateOrderedSummaryList(XMLRes, "OrderedSummary")

                ' The grids are bound only after the Create calls, so they show the tables just
                ' built for this order.
                gcOrdersSummary.DataSource = ds.Tables("OrderedSummary")
                gcOrderedProducts.DataSource = ds.Tables("OrderedProducts")

                StatusBar1.Text = ml_string(743, "Customers Details Loaded")
            Catch ex As Exception
                MessageBox.Show("error getting details " & ex.Message)
            End Try

            ' The detail grid gets a view over every loaded order, and the filter then narrows it
            ' to the clicked one. For order 1005 the filter string is [f1] = '1005'.
            vgOrdersDetails.DataSource = CreateFilteredView(ds.Tables("Orders"), "")
            SetFilterStringOrders("[f1] = '" & OrderID & "'")
            vgOrdersDetails.Refresh()

            Try
                ' Row n shows column f(n+1) from the 42-column SELECT in btShowAll_Click. Every
                ' label except row 0 comes from ml_string by number, with the English text as
                ' fallback. Each row is given a height of 18.
                Me.RowName(0, "Order #", 18)
                Me.RowName(1, ml_string(852, "Customer #"), 18)
                Me.RowName(2, ml_string(889, "Customer Name"), 18)
                Me.RowName(3, ml_string(890, "Customer Company"), 18)
                Me.RowName(4, ml_string(891, "Customer Street"), 18)
                Me.RowName(5, ml_string(892, "Customer Suburb"), 18)
                Me.RowName(6, ml_string(893, "Customer City"), 18)
                Me.RowName(7, ml_string(894, "Customer Postcode"), 18)
                Me.RowName(8, ml_string(895, "Customer State"), 18)
                Me.RowName(9, ml_string(896, "Customer Country"), 18)
                Me.RowName(10, ml_string(897, "Customer Phone"), 18)
                Me.RowName(11, ml_string(898, "Customer Email"), 18)
                Me.RowName(12, ml_string(899, "Customer Address Format"), 18)
                Me.RowName(13, ml_string(854, "Delivery Name"), 18)
                Me.RowName(14, ml_string(855, "Delivery Company"), 18)
                Me.RowName(15, ml_string(856, "Delivery Street"), 18)
                Me.RowName(16, ml_string(857, "Delivery Suburb"), 18)
                Me.RowName(17, ml_string(858, "Delivery City"), 18)
                Me.RowName(18, ml_string(859, "Delivery Postcode"), 18)
                Me.RowName(19, ml_string(860, "Delivery State"), 18)
                Me.RowName(20, ml_string(861, "Delivery Country"), 18)
                Me.RowName(21, ml_string(862, "Delivery Address Format"), 18)
                Me.RowName(22, ml_string(900, "Billing Name"), 18)
                Me.RowName(23, ml_string(901, "Billing Company"), 18)
                Me.RowName(24, ml_string(902, "Billing Street"), 18)
                Me.RowName(25, ml_string(903, "Billing Suburb"), 18)
                Me.RowName(26, ml_string(904, "Billing City"), 18)
                Me.RowName(27, ml_string(905, "Billing Postcode"), 18)
                Me.RowName(28, ml_string(906, "Billing State"), 18)
                Me.RowName(29, ml_string(907, "Billing Country"), 18)
                Me.RowName(30, ml_string(908, "Billing Address Format"), 18)
                Me.RowName(31, ml_string(909, "Payment Method"), 18)
                Me.RowName(32, ml_string(910, "CC Type"), 18)
                Me.RowName(33, ml_string(911, "CC Owner"), 18)
                Me.RowName(34, ml_string(912, "CC Number"), 18)
                Me.RowName(35, ml_string(913, "CC Expires"), 18)
                Me.RowName(36, ml_string(486, "Modified"), 18)
                Me.RowName(37, ml_string(863, "Purchased"), 18)
                Me.RowName(38, ml_string(217, "Status"), 18)
                Me.RowName(39, ml_string(914, "Finished"), 18)
                Me.RowName(40, ml_string(588, "Currency"), 18)
                Me.RowName(41, ml_string(866, "Currency Value"), 18)
            Catch
            End Try

            Try

                Me.ColumnNameProducts(0, "ID", 4, 150, True)


                Me.ColumnNameProducts(1, "ID", -1, 150, True)
                Me.ColumnNameProducts(2, "ID2", -1, 150, True)
                Me.ColumnNameProducts(9, "ID3", -1, 150, True)
                Me.ColumnNameProducts(3, "Model", 5, 150, True)
                Me.ColumnNameProducts(4, "Title", 8, 150, True)
                Me.ColumnNameProducts(5, "Price", 10, 150, True)
                Me.ColumnNameProducts(6, "Final Price", 12, 150, True)
                Me.ColumnNameProducts(7, "Tax", 14, 150, True)
                Me.ColumnNameProducts(8, "Quantity", 16, 150, True)
            Catch ex As Exception
                MessageBox.Show("Column Names products error " & ex.Message)
            End Try

            Try
                Me.ColumnNameSummary(0, "Currency", -1, 150, True)
                Me.ColumnNameSummary(1, "Currency", -1, 150, True)
                Me.ColumnNameSummary(2, "Title", 1, 150, True)
                Me.ColumnNameSummary(3, "Title", -1, 200, True)
                Me.ColumnNameSummary(4, "Value", 4, 150, True)
                Me.ColumnNameSummary(5, "Value", -1, 150, True)
                Me.ColumnNameSummary(6, "Value", -1, 150, True)
            Catch ex As Exception
                MessageBox.Show("Column Names error summary " & ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Sets one detail row's caption and height, then applies per-row tweaks by index: read-only, a
    ''' country lookup editor, a background colour, or hiding the row.
    ''' </summary>
    Function RowName(ByVal RowNbr As Integer, ByVal Row As String, ByVal Height As Integer)
        ' Always acts on frmOrders.vgOrdersDetails rather than on this instance's own grid.
        Dim Rowob As Rows.RowProperties = frmOrders.vgOrdersDetails.Rows(RowNbr).Properties
        Try
            Rowob.Row.Properties.Caption = Row
            Rowob.Row.Height = Height

            ' Index 1 is f2, customers_id, and index 2 is f3, customers_name. Both are made
            ' read-only.
            If RowNbr = 1 Then
                Rowob.ReadOnly = True
            End If
            If RowNbr = 2 Then
                Rowob.ReadOnly = True
            End If

            ' Index 9 is f10, customers_country. Its editor is a lookup over Countries that both
            ' shows and stores f2, the country name, so the cell keeps a name rather than an ID.
            If RowNbr = 9 Then
                Dim MyRepositoryLookUp1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
                MyRepositoryLookUp1 = frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit")

                MyRepositoryLookUp1.DataSource = ds.Tables("Countries")

                ' Set the DisplayMember and ValueMember properties

                MyRepositoryLookUp1.DisplayMember = "f2"
                MyRepositoryLookUp1.ValueMember = "f2"
                ' Assign the repository item to the row.
                Rowob.RowEdit = MyRepositoryLookUp1
                MyRepositoryLookUp1.PopulateColumns()

                ' And remove the unwanted columns
                Dim i As Integer
                ' Columns are removed from the end backwards so that each removal does not shift
                ' the indexes still to be visited. Afterwards only f2 remains, at index 0.
                For i = MyRepositoryLookUp1.Columns.Count - 1 To 0 Step -1
                    If MyRepositoryLookUp1.Columns(i).FieldName <> "f2" Then
                        MyRepositoryLookUp1.Columns.Remove(MyRepositoryLookUp1.Columns(i))
                    End If
                Next
                '' Shorten the caption of the remaining (top) column
                MyRepositoryLookUp1.Columns(0).Caption = "Countries"
            End If

            ' Index 3 is f4, customers_company, and it gets a beige background.
            If RowNbr = 3 Then

                Rowob.Row.Style.BackColor = Color.Beige

            End If

            ' Index 12 is f13, customers_address_format_id, which is hidden.
            ' vgCustomersDetails_CellValueChanged still maps rowf13 if that row is edited by other
            ' means.
            If RowNbr = 12 Then

                Rowob.Row.Visible = False

            End If

            If RowNbr = 66 Then
                Dim MyRepositoryLookUp1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
                MyRepositoryLookUp1 = frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit")

                MyRepositoryLookUp1.DataSource = ds.Tables("Zones")

                ' Set the DisplayMember and ValueMember properties

                MyRepositoryLookUp1.DisplayMember = "f4"
                MyRepositoryLookUp1.ValueMember = "f1"
                ' Assign the repository item to the row.
                Rowob.RowEdit = MyRepositoryLookUp1
                MyRepositoryLookUp1.PopulateColumns()

                ' And remove the unwanted columns
                Dim i As Integer
                For i = MyRepositoryLookUp1.Columns.Count - 1 To 0 Step -1
                    If MyRepositoryLookUp1.Columns(i).FieldName <> "f4" Then
                        MyRepositoryLookUp1.Columns.Remove(MyRepositoryLookUp1.Columns(i))
                    End If
                Next
                '' Shorten the caption of the remaining (top) column
                MyRepositoryLookUp1.Columns(0).Caption = "Zones"

            End If

            ' Index 18 maps to f19, delivery_postcode, in the SELECT order, and it is hidden.
            If RowNbr = 18 Then

                Rowob.Row.Visible = False

            End If
            ' Index 22 maps to f23, billing_name, which is hidden in the same way.
            If RowNbr = 22 Then

                Rowob.Row.Visible = False

            End If


        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("ROW " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Parses the string with Convert.ToDateTime, which throws on text it cannot read. It then
    ''' joins year, month and day with dashes and no zero padding, so month 3 and day 7 come out as
    ''' -3-7 after the year.
    ''' </summary>
    Private Function ConvertDateToMySQL(ByVal DatumNETString As String)

        ' Convert to Date:

        Dim DatumNET As Date
        DatumNET = Convert.ToDateTime(DatumNETString)

        ' Convert to string in MySQL format...
        Dim CreatedMySQLDate As String

        CreatedMySQLDate = DatePart(DateInterval.Year, DatumNET) & "-" & _
            DatePart(DateInterval.Month, DatumNET) & "-" & _
            DatePart(DateInterval.Day, DatumNET)

        Return CreatedMySQLDate

    End Function

    ''' <summary>
    ''' Maps an edited column of the orders list to an orders field and sends one UPDATE keyed on
    ''' that row's orders_id.
    ''' </summary>
    Private Sub gcProductList_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView4.CellValueChanged
        Cursor.Current = Cursors.WaitCursor
        Dim FieldName As String
        Dim View As ColumnView
        Dim submissionnumber As String
        Dim ValueToUpdate As String
        Dim AptQuotes As String
        Dim TableName As String
        Dim orderNo As String
        ' While InsertingNewRow is True, nothing is mapped and FieldName stays Nothing. The test
        ' below then treats it as empty and reports Nothing updated.
        If InsertingNewRow = False Then
            With GridView4
                ' Column 0 holds orders_id, which becomes the key in the WHERE clause.
                orderNo = CStr(.GetRowCellValue(e.RowHandle, .Columns(0)))
            End With
            StatusBar1.Text = "Updating Values..."
            ValueToUpdate = e.Value ' assign variable

            ' colfN maps to the Nth SELECT column, so colf2 is customers_id and colf12 is
            ' customers_email_address. Any other column sets no FieldName and sends no update.
            If e.Column.Name = "colf2" Then
                FieldName = "customers_id"
                TableName = "" & TablePrefix & "orders"
                ' Every branch quotes the value, including customers_id. MySQL converts quoted
                ' text when it is stored in a numeric column.
                AptQuotes = "'"
            End If

            If e.Column.Name = "colf3" Then
                FieldName = "customers_name"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
            End If

            If e.Column.Name = "colf4" Then
                FieldName = "customers_company"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
            End If

            If e.Column.Name = "colf5" Then
                FieldName = "customers_street_address"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
            End If

            If e.Column.Name = "colf6" Then
                FieldName = "customers_suburb"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
            End If

            If e.Column.Name = "colf7" Then
                FieldName = "customers_city"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
            End If

            If e.Column.Name = "colf8" Then
                FieldName = "customers_postcode"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
                ' submissionnumber is appended after the WHERE clause. It is an empty string in
                ' these branches and Nothing in the others, and both add nothing to the text.
                submissionnumber = ""
            End If

            If e.Column.Name = "colf9" Then
                FieldName = "customers_state"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
                submissionnumber = ""
            End If
            If e.Column.Name = "colf10" Then
                FieldName = "customers_country"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
                submissionnumber = ""
            End If
            If e.Column.Name = "colf11" Then
                FieldName = "customers_telephone"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
                submissionnumber = ""
            End If
            If e.Column.Name = "colf12" Then
                FieldName = "customers_email_address"
                TableName = "" & TablePrefix & "orders"
                AptQuotes = "'"
                submissionnumber = ""
            End If

        Else
        End If

        Try
            If FieldName <> "" And orderNo <> "" Then
                Dim UpdateSQL As String
                ' Backslashes are doubled and single quotes are doubled. For example, the name
                ' O'Neil on order 12 gives SET customers_name = 'O''Neil' where orders_id = 12.
                UpdateSQL = "Update " & TableName & " SET " & FieldName & " = " & AptQuotes & Replace(Replace(ValueToUpdate, "\", "\\"), "'", "''") & AptQuotes & " where orders_id = " & orderNo & submissionnumber
                ShowMessages(0, UpdateSQL, "Update", 0)
                StatusBar1.Text = "Value updated for " & e.Column.Caption & "(" & FieldName & ")"
            Else
                StatusBar1.Text = "Nothing updated."
            End If
        Catch ex As Exception
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ' delivery/billing/customers grid has been updated
    Private Sub vgCustomersDetails_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs) Handles vgOrdersDetails.CellValueChanged
        Dim UpdateSQL As String
        Dim FieldName As String
        Dim submissionnumber As String
        Dim TableName As String
        Dim OrderID As String
        Dim ValueToUpdate As String
        Dim AptQuotes As String
        If InsertingNewRow = False Then
            StatusBar1.Text = "Updating Values"
            Cursor.Current = Cursors.WaitCursor

            Try
                ValueToUpdate = e.Value
            Catch ex As Exception
                MessageBox.Show("No ValueToUpdate Error:" & ex.Message)
            End Try
            Dim Row As DevExpress.XtraVerticalGrid.Rows.BaseRow

            Try
                Row = vgOrdersDetails.GetFirst()
                ' Convert.ToInt16 accepts order numbers only up to 32767. A larger ID throws here
                ' and the CustNbr message is shown.
                OrderID = CStr(Convert.ToInt16(vgOrdersDetails.GetCellValue(Row, 0)))
            Catch ex As Exception
                MessageBox.Show("CustNbr Error:" & ex.Message)
            End Try

            ' Row names rowfN match column fN, so rowf3 is customers_name. Rows rowf1 and rowf2,
            ' and anything past rowf13, set no FieldName and are not written back.
            If e.Row.Name = "rowf3" Then
                FieldName = "customers_name"
                ' TableName is bare here, and TablePrefix is added when the UPDATE is built. The
                ' list-grid handler instead adds the prefix in each branch.
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf4" Then
                FieldName = "customers_company"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf5" Then
                FieldName = "customers_street_address"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf6" Then
                FieldName = "customers_suburb"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf7" Then
                FieldName = "customers_city"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf8" Then
                FieldName = "customers_postcode"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf9" Then
                FieldName = "customers_state"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf10" Then
                FieldName = "customers_country"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf11" Then
                FieldName = "customers_telephone"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf12" Then
                FieldName = "customers_email_address"
                TableName = "orders"
                AptQuotes = "'"
            End If
            If e.Row.Name = "rowf13" Then
                FieldName = "customers_address_format_id"
                TableName = "orders"
                AptQuotes = "'"
            End If

        Else
        End If

        If FieldName <> "" Then

            Try
                ' Editing the city row to Leeds for order 12 sends Update followed by the prefixed
                ' orders table, SET customers_city = 'Leeds' where orders_id = 12.
                UpdateSQL = "Update " & TablePrefix & TableName & " SET " & FieldName & " = " & AptQuotes & Replace(Replace(ValueToUpdate, "\", "\\"), "'", "''") & AptQuotes & " where orders_id = " & OrderID & submissionnumber
                ShowMessages(0, UpdateSQL, "Update", 0)
                StatusBar1.Text = "Values updated (" & FieldName & ")"
            Catch
                StatusBar1.Text = "Nothing updated."
            End Try
        Else
            StatusBar1.Text = "Nothing updated."

        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Both invoice buttons call the same CreateInvoice, so either one produces the same result.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemReportsInvoice.ItemClick
        CreateInvoice()
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btInvoice.ItemClick
        CreateInvoice()
    End Sub


End Class
