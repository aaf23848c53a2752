Imports System.Text
Imports DevExpress.XtraEditors.Repository


''' <summary>
''' Loads customer rows through MainForm.ShowMessages followed by a MainForm.Create*List call, shows
''' the clicked customer's address in vgCustomersDetails, and writes grid edits back as UPDATE
''' statements. The status bar is refreshed after each caption change so the text shows before the
''' blocking call that follows.
''' </summary>
Public Class CustomersForm
  Inherits DevExpress.XtraEditors.XtraForm

  ''' <summary>
  ''' Holds the query text last built by a button or mouse handler; each handler overwrites it and
  ''' passes it to ShowMessages straight away.
  ''' </summary>
  Dim SQL As String

  ' used in calls to the GetMenu, RemoveMenu, & DrawMenuBar APIs
  Const MF_BYCOMMAND As Long = &H0
  ''' <summary>
  ''' The SC_ values are system menu command identifiers; only SC_CLOSE is passed to RemoveMenu in
  ''' this class.
  ''' </summary>
  Const SC_CLOSE As Integer = &HF060
  Const SC_MAXIMIZE As Integer = &HF030
  Const SC_MINIMIZE As Integer = &HF020
  Const SC_MOVE As Integer = &HF010
  Const SC_RESTORE As Integer = &HF120
  Const SC_SIZE As Integer = &HF000
  ' declare the API Calls
  Private Declare Function RemoveMenu Lib "user32" (ByVal hMenu As Integer, _
      ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
  ''' <summary>
  ''' Repaints the window frame so the removed system menu command also disappears from the title
  ''' bar.
  ''' </summary>
  Private Declare Function DrawMenuBar Lib "user32" (ByVal hWnd As Integer) As Integer
  ''' <summary>
  ''' Called with bRevert 0, GetSystemMenu returns a handle to the window's own modifiable copy of
  ''' the system menu instead of resetting it to the default.
  ''' </summary>
  Private Declare Function GetSystemMenu Lib "user32" (ByVal hWnd As Integer, _
      ByVal bRevert As Integer) As Integer
  ''' <summary>
  ''' These Shared fields belong to the class, so every CustomersForm instance and every caller of
  ''' LoadCountries see the same values. CustomersLoaded is set after any customer query.
  ''' </summary>
  Public Shared DataViewCustomers As New DataView
  Public Shared CountriesLoaded As Boolean = False
  Public Shared ZonesLoaded As Boolean = False
  Public Shared CustomersLoaded As Boolean = False

  Public Sub New()
    MyBase.New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Runs on every activation, not only the first, so the close command is stripped again each time
  ''' the form comes to the front.
  ''' </summary>
  Private Sub CustomersForm_Activated( _
      ByVal sender As Object, _
      ByVal e As System.EventArgs) _
      Handles MyBase.Activated

    ' Close button
    ' get the system menu
    Dim lHMenu As Integer
    Try
      ' ToInt32 converts the window handle to fit the Integer parameters of the Declare
      ' statements.
      lHMenu = GetSystemMenu(Me.Handle.ToInt32, 0)

      ' remove the close button - you could also remove 
      ' the maximize or minimize
      RemoveMenu(lHMenu, SC_CLOSE, MF_BYCOMMAND)

      ' call this API to redraw the border
      ' (otherwise the menu item will still appear)
      DrawMenuBar(Me.Handle.ToInt32)
    Catch
      ' user32 is Windows-only; elsewhere the close button stays.
    End Try

  End Sub

  Private Sub CustomersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub

  ''' <summary>
  ''' Shared, so it reaches the status bar through MainForm.frmCustomers rather than Me. Both blocks
  ''' test CountriesLoaded, so countries and zones are fetched together on the first call and
  ''' skipped on every later call.
  ''' </summary>
  Public Shared Sub LoadCountries()


    If CountriesLoaded = False Then

      MainForm.frmCustomers.StatusBar1.Caption = ml_string(736, "Loading Countries Details")
      MainForm.frmCustomers.StatusBar1.Refresh()

      ' ShowMessages is given the table name "Countries", and CreateCountriesList then reads
      ' MainForm.XMLRes under the same name, so the two strings must stay equal. The same pairing
      ' holds for Zones, Customers, Address and CustomersInfo.
      Dim SQL As String = "Select countries_id,countries_name,countries_iso_code_2,countries_iso_code_2,address_format_id from " & MainForm.TablePrefix & "countries "
      MainForm.ShowMessages(0, SQL, "Countries", 5)

      MainForm.CreateCountriesList(MainForm.XMLRes, "Countries")
      MainForm.frmCustomers.StatusBar1.Caption = ml_string(737, "Countries Loaded")
      MainForm.frmCustomers.StatusBar1.Refresh()


    End If

    If CountriesLoaded = False Then

      MainForm.frmCustomers.StatusBar1.Caption = ml_string(738, "Loading Zones Details")
      MainForm.frmCustomers.StatusBar1.Refresh()

      Dim SQL As String = "Select zone_id,zone_country_id,zone_code,zone_name from " & MainForm.TablePrefix & "zones "
      MainForm.ShowMessages(0, SQL, "Zones", 4)

      MainForm.CreateZonesList(MainForm.XMLRes, "Zones")
      MainForm.frmCustomers.StatusBar1.Caption = ml_string(739, "Zones Loaded")
      MainForm.frmCustomers.StatusBar1.Refresh()

    End If
    ' Set only after both blocks finish, so an exception in either block leaves the flag False and
    ' the next call tries both again.
    CountriesLoaded = True

  End Sub

  ''' <summary>
  ''' Backslashes are doubled and single quotes are doubled, so O'Brien becomes O''Brien and a\b
  ''' becomes a\\b. A Nothing input gives an empty result, so callers can concatenate without a null
  ''' check.
  ''' </summary>
  Private Shared Function EscapeSql(ByVal Value As String) As String
    If Value Is Nothing Then Return ""
    Return Value.Replace("\", "\\").Replace("'", "''")
  End Function

  ''' <summary>
  ''' Loads every customer row, then ensures the country and zone tables exist.
  ''' </summary>
  Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btShowAll.Click

    StatusBar1.Caption = ml_string(740, "Loading Customers")
    StatusBar1.Refresh()

    SQL = "Select customers_id,customers_gender,customers_firstname,customers_lastname,customers_dob,customers_email_address,customers_default_address_id,customers_telephone,customers_fax,customers_password,customers_newsletter from " & MainForm.TablePrefix & "customers"
    MainForm.ShowMessages(0, SQL, "Customers", 10)

    MainForm.CreateCustomersList(MainForm.XMLRes, "Customers")
    StatusBar1.Caption = ml_string(741, "Customers Loaded")
    StatusBar1.Refresh()
    CustomersLoaded = True
 

    ' Called after the customers load so that the Countries and Zones tables are in MainForm.ds
    ' before RowName binds lookup editors to them when a row is clicked.
    LoadCountries()

  End Sub

  ''' <summary>
  ''' Matches the search text anywhere inside last name, first name or e-mail address. For example,
  ''' "ann" matches a last name of Hann.
  ''' </summary>
  Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btShowSearch.Click
    StatusBar1.Caption = ml_string(740, "Loading Customers")
    StatusBar1.Refresh()

    ' The same escaped text is inserted three times, each time wrapped in % wildcards, and the
    ' three conditions are joined with OR.
    SQL = "Select customers_id,customers_gender,customers_firstname,customers_lastname,customers_dob,customers_email_address,customers_default_address_id,customers_telephone,customers_fax,customers_password,customers_newsletter from " & MainForm.TablePrefix & "customers  where customers_lastname LIKE '%" & EscapeSql(tbSearch.Text) & "%' or customers_firstname LIKE '%" & EscapeSql(tbSearch.Text) & "%' or customers_email_address LIKE '%" & EscapeSql(tbSearch.Text) & "%'"

    MainForm.ShowMessages(0, SQL, "Customers", 10)

    MainForm.CreateCustomersList(MainForm.XMLRes, "Customers")
    StatusBar1.Caption = ml_string(741, "Customers Loaded")
    StatusBar1.Refresh()
    CustomersLoaded = True


    LoadCountries()
  End Sub

  ''' <summary>
  ''' Uses the same search box, but filters on the last name only.
  ''' </summary>
  Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btShowLast.Click
    StatusBar1.Caption = ml_string(740, "Loading Customers")
    StatusBar1.Refresh()
    SQL = "Select customers_id,customers_gender,customers_firstname,customers_lastname,customers_dob,customers_email_address,customers_default_address_id,customers_telephone,customers_fax,customers_password,customers_newsletter from " & MainForm.TablePrefix & "customers where customers_lastname LIKE '%" & EscapeSql(tbSearch.Text) & "%'"
    MainForm.ShowMessages(0, SQL, "Customers", 10)

    MainForm.CreateCustomersList(MainForm.XMLRes, "Customers")
    StatusBar1.Caption = ml_string(741, "Customers Loaded")
    StatusBar1.Refresh()
    CustomersLoaded = True


    LoadCountries()
  End Sub

  ''' <summary>
  ''' Selects all columns with * rather than naming them, so column positions follow the table
  ''' layout instead of the explicit lists the other loaders use.
  ''' </summary>
  Private Sub btShowFromTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    StatusBar1.Caption = ml_string(740, "Loading Customers")
    StatusBar1.Refresh()
    SQL = "Select * from " & MainForm.TablePrefix & "customers"

    MainForm.ShowMessages(0, SQL, "Customers", 10)

    MainForm.CreateCustomersList(MainForm.XMLRes, "Customers")
    StatusBar1.Caption = ml_string(741, "Customers Loaded")
    StatusBar1.Refresh()
    CustomersLoaded = True


    LoadCountries()
  End Sub


  ''' <summary>
  ''' A click on a customer row loads that customer's default address into vgCustomersDetails and
  ''' fills the login labels from customers_info. It uses two keys read from the clicked row: column
  ''' 6 for the address and column 0 for the customer.
  ''' </summary>
  Private Sub GridView2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcCustomers.MouseDown

    Dim MyPoint As New System.Drawing.Point(e.X, e.Y)
    Dim CurrentPoint As System.Drawing.Point = MyPoint
    Dim OrderId As String = ""
    Dim ValuetoConvert As String

    Dim view As DevExpress.XtraGrid.Views.Base.ColumnView
    Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo()

    view = Me.gcCustomers.MainView
    ' CalcHitInfo maps the pixel position to a row handle; clicks on headers or empty space
    ' produce negative handles.
    hitInfo = Me.GridView2.CalcHitInfo(New System.Drawing.Point(e.X, e.Y))

    Dim custnbr As String

    ' The string from ToString is converted back to a number by VB for the comparison, so only
    ' data rows (handle 0 and up) go on.
    If hitInfo.RowHandle.ToString >= 0 Then

      MainForm.frmCustomers.vgCustomersDetails.Visible = True

      Try
        ' Column indexes are zero-based against the loader's select list: customers_id is 0,
        ' gender 1, first name 2, last name 3, dob 4, e-mail 5, and customers_default_address_id
        ' 6.
        custnbr = view.GetRowCellDisplayText(hitInfo.RowHandle, Me.GridView2.Columns(6))
      Catch ex As Exception
        ' If this fails, custnbr stays Nothing and the Long.Parse below throws, so the outer Catch
        ' reports it.
        MessageBox.Show("error getting address id: " & ex.Message)
      End Try

      Try
        StatusBar1.Caption = ml_string(742, "Loading Customers Details")
        StatusBar1.Refresh()
        ' Parsing and re-formatting means only digits reach the query; "0042" becomes "42", and
        ' non-numeric text throws into the outer Catch.
        Dim addressId As String = Long.Parse(custnbr).ToString()
        SQL = "Select address_book_id,customers_id,entry_gender,entry_company,entry_firstname,entry_lastname,entry_street_address,entry_suburb,entry_postcode,entry_city,entry_state,entry_country_id,entry_zone_id from " & MainForm.TablePrefix & "address_book where address_book_id =  " & addressId
        MainForm.ShowMessages(0, SQL, "Address", 13)
        MainForm.CreateAddressList(MainForm.XMLRes, "Address")

        ' Column 0 (customers_id) is used as customers_info_id and goes through the same
        ' Long.Parse step.
        SQL = "Select customers_info_id,customers_info_date_of_last_logon,customers_info_number_of_logons,customers_info_date_account_created,customers_info_date_account_last_modified,global_product_notifications from " & MainForm.TablePrefix & "customers_info where customers_info_id =  " & Long.Parse(view.GetRowCellDisplayText(hitInfo.RowHandle, Me.GridView2.Columns(0))).ToString()
        MainForm.ShowMessages(0, SQL, "CustomersInfo", 6)
        MainForm.CreateCustomersInfoList(MainForm.XMLRes, "CustomersInfo")

        ' Items 1 to 4 follow the select order: last logon, number of logons, account created,
        ' last modified. Each label has its own Try, so a missing row or an unconvertible cell
        ' leaves only that label unchanged.
        Try
          lblLast.Text = MainForm.ds.Tables("CustomersInfo").Rows(0).Item(1)
        Catch ex As Exception

        End Try
        Try
          lblLogins.Text = MainForm.ds.Tables("CustomersInfo").Rows(0).Item(2)
        Catch ex As Exception

        End Try
        Try
          lblCreated.Text = MainForm.ds.Tables("CustomersInfo").Rows(0).Item(3)
        Catch ex As Exception

        End Try
        Try
          lblModified.Text = MainForm.ds.Tables("CustomersInfo").Rows(0).Item(4)
        Catch ex As Exception

        End Try

        StatusBar1.Caption = ml_string(846, "Customers Details Loaded")
        StatusBar1.Refresh()

      Catch ex As Exception
        MessageBox.Show("error getting details " & ex.Message)
      End Try

      ' The binding runs even if the detail load threw, so the grid shows whatever Address table
      ' MainForm.ds holds at that point.
      vgCustomersDetails.DataSource = MainForm.ds.Tables("Address")
      vgCustomersDetails.Refresh()


      ' Rows 0 to 12 match, in order, the 13 columns of the address_book query, so the captions
      ' must keep that order. An invalid row index throws before RowName's own Try and ends up
      ' here.
      Try
        RowName(0, "ID", 18)
        RowName(1, ml_string(612, "Customer"), 18)
        RowName(2, ml_string(619, "Gender"), 18)
        RowName(3, ml_string(628, "Company"), 18)
        RowName(4, ml_string(744, "Firstname"), 18)
        RowName(5, ml_string(663, "Name"), 18)
        RowName(6, ml_string(632, "Street"), 18)
        RowName(7, ml_string(631, "Suburb"), 18)
        RowName(8, ml_string(745, "Postcode"), 18)
        RowName(9, ml_string(629, "City"), 18)
        RowName(10, ml_string(627, "State"), 18)
        RowName(11, ml_string(626, "Country"), 18)
        RowName(12, ml_string(625, "Zone"), 18)

      Catch
      End Try

    End If
  End Sub

  ''' <summary>
  ''' Sets the caption and height of one vgCustomersDetails row. It makes rows 1 and 2 read-only and
  ''' attaches lookup editors to rows 11 (country) and 12 (zone). It returns no value.
  ''' </summary>
  Function RowName(ByVal RowNbr As Integer, ByVal Row As String, ByVal Height As Integer)

    ' Rows(RowNbr) is evaluated before the inner Try, so an out-of-range index escapes to the
    ' caller instead of showing the "ROW" message.
    With MainForm.frmCustomers.vgCustomersDetails.Rows(RowNbr).Properties
      Try
        .Row.Properties.Caption = Row
        .Row.Height = Height
        If RowNbr = 1 Then .ReadOnly = True
        If RowNbr = 2 Then .ReadOnly = True
        If RowNbr = 11 Then  'COUNTRIES
          ' The lookup item is added to the repository of vgProductDetails on the products grid
          ' form, and a new item is added on every call for rows 11 and 12.
          Dim riCountries As RepositoryItemLookUpEdit = (CType( _
          MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit"), RepositoryItemLookUpEdit))

          riCountries.DataSource = MainForm.ds.Tables("Countries")
          ' The lookup shows column f2 but stores f1, so the address row receives the f1 value
          ' while the user sees the f2 text.
          riCountries.DisplayMember = "f2"
          riCountries.ValueMember = "f1"

          Dim xcx As Integer
          .RowEdit = riCountries
          riCountries.PopulateColumns()
          ' Removing columns from the last index down keeps the indexes still to be visited valid.
          ' For example, with columns f1 to f5 the loop removes indexes 4, 3, 2 and 0, which
          ' leaves f2 at index 0.
          For xcx = riCountries.Columns.Count - 1 To 0 Step -1
            If riCountries.Columns(xcx).FieldName <> "f2" Then _
                riCountries.Columns.Remove(riCountries.Columns(xcx))
          Next
          ' This relies on exactly one column being left after the loop; if none remains,
          ' Columns(0) throws and the Catch shows the "ROW" message.
          riCountries.Columns(0).Caption = "Countries"
        End If

        If RowNbr = 12 Then 'ZONES
          Dim riZones As RepositoryItemLookUpEdit = (CType( _
                                              MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit"), RepositoryItemLookUpEdit))
          riZones.DataSource = MainForm.ds.Tables("Zones")
          riZones.DisplayMember = "f4"
          riZones.ValueMember = "f1"

          Dim xcv As Integer
          .RowEdit = riZones
          riZones.PopulateColumns()
          ' Same backward removal as for countries, keeping only the displayed f4 column.
          For xcv = riZones.Columns.Count - 1 To 0 Step -1
            If riZones.Columns(xcv).FieldName <> "f4" Then _
                riZones.Columns.Remove(riZones.Columns(xcv))
          Next
          riZones.Columns(0).Caption = "Zones"

        End If

        If RowNbr = 18 Then
          .Row.Visible = False
        End If
        If RowNbr = 22 Then
          .Row.Visible = False
        End If


      Catch ex As Exception
        MessageBox.Show("ROW " & ex.Message)
      End Try
    End With
  End Function


  ''' <summary>
  ''' Parses the text with Convert.ToDateTime under the current culture and then joins year, month
  ''' and day with dashes, without zero padding. For example, day 5 of month 3 gives year-3-5. Text
  ''' that cannot be parsed throws FormatException.
  ''' </summary>
  Private Function ConvertDateToMySQL(ByVal DatumNETString As String)

    Dim DatumVBSting As Date
    Dim DatumMySQLString As String

    DatumVBSting = Convert.ToDateTime(DatumNETString)
    DatumMySQLString = DatePart(DateInterval.Year, DatumVBSting) & "-" & _
                     DatePart(DateInterval.Month, DatumVBSting) & "-" & _
                     DatePart(DateInterval.Day, DatumVBSting)
    Return DatumMySQLString

  End Function

  ''' <summary>
  ''' Maps the edited column to a customers table column and issues one UPDATE keyed by the
  ''' customers_id in column 0 of the edited row. Nothing is written while MainForm.InsertingNewRow
  ''' is True.
  ''' </summary>
  Private Sub gcProductList_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
    Cursor.Current = Cursors.WaitCursor
    Dim va As String
    Dim View As DevExpress.XtraGrid.Views.Base.ColumnView

    Dim sSQL As String
    Dim ValuetoConvert As String
    Dim stmt As String
    Dim xe As String
    Dim SqLParameters As String
    Dim va_o, va_c As String
    Dim TableName As String
    Dim OId As String
    Dim CustomerId As String
    Dim NewValue As String
    If MainForm.InsertingNewRow = False Then

      View = GridView2
      ' The key is read from the edited row before the column mapping, so the UPDATE targets the
      ' same row that raised the event.
      CustomerId = CType(GridView2.GetRowCellValue(e.RowHandle, View.Columns(0)), String)

      View = Nothing
      StatusBar1.Caption = "Updating Values..."

      ' Defaults to the raw edited value; the dob and password branches replace it.
      NewValue = CType(e.Value, String)
      ' colf1 and colf7 have no branch, so edits to the id or default address id leave va empty
      ' and the status shows "Nothing updated."
      If e.Column.Name = "colf2" Then
        va = "customers_gender"
        TableName = "" & MainForm.TablePrefix & "customers"
        va_c = "'"
      End If
      If e.Column.Name = "colf3" Then
        va = "customers_firstname"
        TableName = "" & MainForm.TablePrefix & "customers"
        va_c = "'"
      End If
      If e.Column.Name = "colf4" Then
        va = "customers_lastname"
        TableName = "" & MainForm.TablePrefix & "customers"
        va_c = "'"
      End If
      If e.Column.Name = "colf5" Then
        va = "customers_dob"
        TableName = "" & MainForm.TablePrefix & "customers"
        ValuetoConvert = CType(e.Value, String)
        ' The date of birth is turned into year-month-day text before it is quoted.
        NewValue = CType(ConvertDateToMySQL(ValuetoConvert), String)
        va_c = "'"
      End If
      If e.Column.Name = "colf6" Then
        va = "customers_email_address"
        TableName = "" & MainForm.TablePrefix & "customers"
        va_c = "'"
      End If

      If e.Column.Name = "colf8" Then
        va = "customers_telephone"
        TableName = "" & MainForm.TablePrefix & "customers"
        va_c = "'"
        va_o = ""
      End If
      If e.Column.Name = "colf9" Then
        va = "customers_fax"
        TableName = "" & MainForm.TablePrefix & "customers"
        va_c = "'"
        va_o = ""
      End If
      If e.Column.Name = "colf10" Then
        va = "customers_password"
        TableName = "" & MainForm.TablePrefix & "customers"
        ' The password column stores the result of DataHash.MD5.Encrypt, so the typed text is
        ' replaced by that result before the update.
        NewValue = New DataHash.MD5().Encrypt(NewValue)
        va_c = "'"
        va_o = ""
      End If
      If e.Column.Name = "colf11" Then
        va = "customers_newsletter"
        TableName = "" & MainForm.TablePrefix & "customers"
        va_c = "'"
        va_o = ""
      End If

    End If


    Try
      ' va and CustomerId stay Nothing for unmapped columns or while inserting; VB treats Nothing
      ' = "" as True, so either case takes the Else branch.
      If Not va = "" And Not CustomerId = ""   Then
        ' va_o is either "" or unassigned, and an unassigned string concatenates as empty, so the
        ' statement ends at the parsed customer id.
        sSQL = "Update " & TableName & " SET " & va & " = " & va_c & EscapeSql(NewValue) & va_c & " where customers_id = " & Long.Parse(CustomerId).ToString() & va_o
        MainForm.ShowMessages(0, sSQL, "Update", 000)

        StatusBar1.Caption = "Value updated for " & e.Column.Caption & "(" & va & ")"
      Else
        StatusBar1.Caption = "Nothing updated."
      End If

    Catch ex As Exception
    End Try
    ' Outside the Try, so the default cursor comes back even when building or sending the update
    ' throws.
    Cursor.Current = Cursors.Default
  End Sub

  ''' <summary>
  ''' Writes edits in the vertical grid back to address_book. The key is the value in the grid's
  ''' first row, which is address_book_id in the bound Address table.
  ''' </summary>
  Private Sub vgCustomersDetails_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs) Handles vgCustomersDetails.CellValueChanged

    Dim va As String
    Dim id As String
    Dim v As String
    Dim sSQL As String
    Dim CustNbr As String
    Dim ValueToUpdate As String
    Dim stmt As String
    Dim sSqLParameters As String
    Dim value_object, Value_ctyp As String
    Dim TableName As String

    If MainForm.InsertingNewRow = False Then

      StatusBar1.Caption = "Updating Values"
      Cursor.Current = Cursors.WaitCursor

      Try
        ValueToUpdate = CType(e.Value, String)
      Catch ex As Exception
        MessageBox.Show("No ValueToUpdate Error:" & ex.Message)
        'no value to update
      End Try
      Try
        ' GetFirst returns the top row (captioned "ID" by RowName); its value is converted with
        ' Convert.ToInt32 before being stored as text.
        Dim rw As DevExpress.XtraVerticalGrid.Rows.BaseRow = vgCustomersDetails.GetFirst
        CustNbr = System.Convert.ToInt32(Me.vgCustomersDetails.GetCellValue(rw, 0))
      Catch ex As Exception
        MessageBox.Show("CustNbr Error:" & ex.Message)

      End Try

      ' Row names count the address query columns from 1: rowf3 is the third column, entry_gender,
      ' and rowf13 is the thirteenth, entry_zone_id. rowf1 and rowf2 have no branch.
      If e.Row.Name = "rowf3" Then va = "entry_gender" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf4" Then va = "entry_company" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf5" Then va = "entry_firstname" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf6" Then va = "entry_lastname" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf7" Then va = "entry_street_address" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf8" Then va = "entry_suburb" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf9" Then va = "entry_postcode" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf10" Then va = "entry_city" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf11" Then va = "entry_state" : TableName = "address_book" : Value_ctyp = "'"
      ' The country and zone rows are edited through the lookups set up in RowName, so the value
      ' written is the lookup's f1 value member.
      If e.Row.Name = "rowf12" Then va = "entry_country_id" : TableName = "address_book" : Value_ctyp = "'"
      If e.Row.Name = "rowf13" Then va = "entry_zone_id" : TableName = "address_book" : Value_ctyp = "'"

    End If


    ' va stays Nothing while inserting or for unmapped rows, and Not Nothing = "" is False, so
    ' those cases report nothing updated.
    If Not va = "" Then

      Try
        sSQL = "Update " & MainForm.TablePrefix & TableName & " SET " & va & " = " & Value_ctyp & EscapeSql(ValueToUpdate) & Value_ctyp & " where address_book_id = " & CustNbr & value_object

        MainForm.ShowMessages(0, sSQL, "Update", 000)

        StatusBar1.Caption = "Values updated (" & va & ")"
      Catch ex As Exception
        StatusBar1.Caption = "Nothing updated."
      End Try
    Else
      StatusBar1.Caption = "Nothing updated."
    End If

    Cursor.Current = Cursors.Default

  End Sub

  Private Sub tbSearch_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSearch.EditValueChanged

  End Sub

  ''' <summary>
  ''' Key code 13 is Enter, so pressing Enter in the search box runs the same search as the search
  ''' button.
  ''' </summary>
  Private Sub tbSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbSearch.KeyDown
    If e.KeyCode = 13 Then
      btShowSearch.PerformClick()
    End If
  End Sub

  ''' <summary>
  ''' A form shown with ShowDialog is not disposed when it closes, so Dispose is called after the
  ''' dialog returns.
  ''' </summary>
  Private Sub BarButtonItem1NewCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
    Dim NewForm As New CustomerDetailsForm()
    NewForm.ShowDialog()
    NewForm.Dispose()
  End Sub

  '<summary>
  ' Generats MD5 password hash

  Public Shared Function GenerateHash(ByVal SourceText As String) As String
    'Create an encoding object to ensure the encoding standard for the source text
    Dim Ue As New UnicodeEncoding()
    'Retrieve a byte array based on the source text
    Dim ByteSourceText As Byte() = Ue.GetBytes(SourceText)
    'Instantiate an MD5 Provider object
    Dim Md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()

    Dim SaltText As String = "SALT_PLACEHOLDER"
    Dim SaltString As String

    Dim ByteSaltText As Byte()

    Dim SaltByte As Byte()
    Dim SaltValue As String
    Dim sSalt As String
    Dim HashText As String
    Dim HashValue As String
    Dim CompleteHash As String

    Dim foo As Integer
    Dim rndValue As Integer

    ' Randomize seeds Rnd from the system timer, so separate runs produce different salt digits.
    Randomize()

    'We record the salt sub-string as plain text, thus no need to encode
    For foo = 1 To 10 'We chose 10 elements, but we could have chosen any other number
      ' Rnd returns a value from 0 up to but not including 1, so this yields an integer from 1 to
      ' 10. A 10 adds two characters, giving a digit string of 10 to 20 characters.
      rndValue = Int(10 * Rnd() + 1)
      ' SaltString starts as Nothing, and &= treats that as empty on the first pass.
      SaltString &= rndValue
    Next
    ' UnicodeEncoding gives UTF-16 bytes, two per digit. The MD5 of these bytes is Base64-encoded,
    ' and its first two characters become the salt.
    ByteSaltText = Ue.GetBytes(SaltString)

    'Calculate the salt string's Hash value 
    SaltByte = Md5.ComputeHash(ByteSaltText)
    'Convert to string for concatenation
    SaltValue = Convert.ToBase64String(SaltByte)
    'We have to take only 2 bytes off our salt text Hash value
    sSalt = SaltValue.Substring(0, 2)
    ' Writes the two-character salt to standard output.
    Console.Write("Salt " & sSalt & vbCrLf)
    'Add sSalt to our SourceText, and then get the Hash of that sub-string
    HashText = sSalt & SourceText
    'Encode the SourceText byte array with in the HashText string (include sSalt!)
    HashValue = (Convert.ToBase64String(Md5.ComputeHash(Ue.GetBytes(HashText))))
    'Attach sSalt to the Hash value string
    CompleteHash = HashValue & ":" & sSalt
    ' MD5 yields 16 bytes, which Base64-encode to 24 characters, so the returned text is 24 hash
    ' characters, a colon and the 2 salt characters: 27 in all.
    Console.Write("Password " & CompleteHash & vbCrLf)
    'Return the value : 

    Return CompleteHash
  End Function

  ''' <summary>
  ''' Runs both hashing routines on the same input. The GenerateHash result is discarded apart from
  ''' its console output, while the Encrypt result is written to the console.
  ''' </summary>
  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    GenerateHash("SALT_PLACEHOLDER")

    Dim testEncrypt As New DataHash.MD5
    Console.Write(testEncrypt.Encrypt("SALT_PLACEHOLDER"))

  End Sub
End Class
