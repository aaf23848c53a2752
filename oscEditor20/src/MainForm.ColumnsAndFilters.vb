' Sets up the DevExpress product grid and the product details vertical grid. Each column or row is
' picked by index and gets its editor, caption, width, read-only state or visibility. Other
' methods apply row filters to the filtered views behind the product list, details, tree and order
' controls. The column and row methods use the first view of a grid or the vertical grid's rows by
' number, so callers must pass indices that exist, and the lookup editors draw their lists from
' the shared DataSet ds. Menu handlers delete a product after confirmation, ask a server for a
' newer version, open the settings and about dialogs, and save settings to a chosen file.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Card
Imports CoreLab.MySql
Imports System.Data
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Variables und Arrays"

#End Region

    ''' <summary>
    ''' Picks an in-place editor for one column of the product list's first view. The choice goes by
    ''' the column's Name, not by ColNbr, so moving columns does not change which editor a field
    ''' gets. Each editor is created through the details vertical grid's repository and then
    ''' assigned to the column. A column that matches none of the names keeps its default editor.
    ''' </summary>
    Public Function ColumnEditor(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer)
        Dim Column As GridColumn
        Dim View1 As New DevExpress.XtraGrid.Views.Grid.GridView
        View1 = CType(frmProductsGrid.gcProductList.Views(0), DevExpress.XtraGrid.Views.Grid.GridView)
        Column = View1.Columns(ColNbr)

        If Column.Name = "colf1" Then
            Dim cb As RepositoryItemLookUpEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit")
            Dim view As DataView = New DataView()
            ' Narrows the categories list to rows whose f4 equals the current Language, sorted by
            ' f3. The result replaces the shared DataViewCategories on every call, so whichever of
            ' this method or RowName ran last decides what that field holds.
            DataViewCategories = New DataView(ds.Tables("Categories"), "f4 = '" & Language & "'", "f3", DataViewRowState.CurrentRows)
            cb.DataSource = DataViewCategories
            cb.DisplayMember = "f3"
            cb.ValueMember = "f1"
            Column.ColumnEdit = cb
            cb.PopulateColumns()
            Dim i As Integer
            ' PopulateColumns makes one dropdown column per field, and walking backwards lets each
            ' Remove happen without shifting the indices still to be visited. With fields f1, f2,
            ' f3 and f4, the loop removes f4, keeps f3, then removes f2 and f1, leaving f3 alone
            ' at index 0.
            For i = cb.Columns.Count - 1 To 0 Step -1
                If cb.Columns(i).FieldName <> "f3" Then
                    cb.Columns.Remove(cb.Columns(i))
                End If
            Next i
        End If

        ' colf2, colf5 and colf17 are shown but cannot be edited in the list.
        If Column.Name = "colf2" Then
            Column.OptionsColumn.ReadOnly = True
        End If

        If Column.Name = "colf5" Then
            Column.OptionsColumn.ReadOnly = True
        End If

        If Column.Name = "colf17" Then
            Column.OptionsColumn.ReadOnly = True
        End If

        If Column.Name = "colf4" Then
            Dim ve As RepositoryItemHyperLinkEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("HyperLinkEdit")
            ' The Standard style keeps the hyperlink cell typeable like a normal text box instead
            ' of only clickable.
            ve.TextEditStyle = TextEditStyles.Standard
            Column.ColumnEdit = ve
        End If
        If Column.Name = "colf14" Then
            Dim ve As RepositoryItemCheckEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("CheckEdit")
            ' The check box writes the strings "1" and "0" to the field rather than Boolean
            ' values, and shows checked when the value matches "1".
            ve.ValueChecked = "1"
            ve.ValueUnchecked = "0"
            Column.ColumnEdit = ve
        End If
        If Column.Name = "colf15" Then
            Dim cb As RepositoryItemLookUpEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit")
            ' The tax lookup displays f2 and stores f1 in the cell, so the row keeps the key while
            ' the user sees the name.
            cb.DataSource = ds.Tables("Tax")
            cb.DisplayMember = "f2"
            cb.ValueMember = "f1"
            Column.ColumnEdit = cb
            cb.PopulateColumns()
            Dim i As Integer
            For i = cb.Columns.Count - 1 To 0 Step -1
                If cb.Columns(i).FieldName <> "f2" Then
                    cb.Columns.Remove(cb.Columns(i))
                End If
            Next i
        End If

        If Column.Name = "colf16" Then
            Dim cb As RepositoryItemLookUpEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit")
            cb.DataSource = ds.Tables("Manufacturers")
            cb.DisplayMember = "f2"
            cb.ValueMember = "f1"
            Column.ColumnEdit = cb
            cb.PopulateColumns()
            Dim i As Integer
            For i = cb.Columns.Count - 1 To 0 Step -1
                If cb.Columns(i).FieldName <> "f2" Then
                    cb.Columns.Remove(cb.Columns(i))
                End If
            Next i
            ' After the loop only f2 is left, so index 0 is that column and gets the heading.
            cb.Columns(0).Caption = "Manufacturer"
        End If
        If Column.Name = "colf18" Then
            Dim ve As RepositoryItemMemoExEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("MemoExEdit")
            Column.ColumnEdit = ve
        End If
        If Column.Name = "colf22" Then
            Dim ve As RepositoryItemCheckEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("CheckEdit")
            ve.ValueChecked = "1"
            ve.ValueUnchecked = "0"
            Column.ColumnEdit = ve
        End If
        ' The four date columns each get their own DateEdit. If creating one fails, a message box
        ' appears and the column keeps the editor it had.
        If Column.Name = "colf10" Or Column.Name = "colf11" Or Column.Name = "colf12" Or Column.Name = "colf21" Then
            Try
                Dim ve As RepositoryItemDateEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("DateEdit")
                Column.ColumnEdit = ve
            Catch
                MessageBox.Show("datum")
            End Try
        End If
    End Function

    ''' <summary>
    ''' Sets caption, position and width of a product-list column by index. A negative VisibleIndex
    ''' hides a DevExpress column, so passing -1 as Visible takes it out of view. Only the three
    ''' assignments are inside the Try; the lookup by index above them is not.
    ''' </summary>
    Public Shared Function ColumnName(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer)
        Dim Column As GridColumn
        Dim View1 As New DevExpress.XtraGrid.Views.Grid.GridView
        View1 = CType(frmProductsGrid.gcProductList.Views(0), DevExpress.XtraGrid.Views.Grid.GridView)


        Column = View1.Columns(ColNbr)
        Try
            Column.Caption = Caption
            Column.VisibleIndex = Visible
            Column.Width = Width
        Catch ex As Exception
            ' The message includes the index and caption so the failing call can be told apart
            ' from the others.
            MessageBox.Show("Column Nbr:" & ColNbr & " Caption: " & Caption & " " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Does the same three assignments as the four-argument overload; only its error text differs.
    ''' </summary>
    Public Shared Function ColumnName(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer, ByVal Editable As Boolean)
        Dim Column As GridColumn
        Dim View1 As New DevExpress.XtraGrid.Views.Grid.GridView
        View1 = CType(frmProductsGrid.gcProductList.Views(0), DevExpress.XtraGrid.Views.Grid.GridView)
        Column = View1.Columns(ColNbr)
        Try
            Column.Caption = Caption
            Column.VisibleIndex = Visible
            Column.Width = Width
        Catch ex As Exception
            MessageBox.Show("Column " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Same caption, position and width setup, applied to the customers grid's first view.
    ''' </summary>
    Public Shared Function ColumnNameCustomers(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer, ByVal Editable As Boolean)
        Dim Column As GridColumn
        Dim View1 As New DevExpress.XtraGrid.Views.Grid.GridView
        View1 = CType(frmCustomers.gcCustomers.Views(0), DevExpress.XtraGrid.Views.Grid.GridView)
        Column = View1.Columns(ColNbr)
        Try
            Column.Caption = Caption
            Column.VisibleIndex = Visible
            Column.Width = Width
        Catch ex As Exception
            MessageBox.Show("Column " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Same setup again, applied to the orders grid's first view.
    ''' </summary>
    Public Shared Function ColumnNameOrders(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer, ByVal Editable As Boolean)
        Dim Column As GridColumn
        Dim View1 As New DevExpress.XtraGrid.Views.Grid.GridView
        View1 = CType(frmOrders.gcOrders.Views(0), DevExpress.XtraGrid.Views.Grid.GridView)
        Column = View1.Columns(ColNbr)
        Try
            Column.Caption = Caption
            Column.VisibleIndex = Visible
            Column.Width = Width
        Catch ex As Exception
            MessageBox.Show("Column " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Configures one row of the product details vertical grid: caption and height first, then
    ''' read-only state, editor, format or visibility chosen by RowNbr. The choices mirror
    ''' ColumnEditor, with row n matching column colf(n+1). For example, row 14 and colf15 both get
    ''' the tax lookup, and row 0 and colf1 the category lookup.
    ''' </summary>
    Function RowName(ByVal RowNbr As Integer, ByVal Row As String, ByVal Height As Integer)
        Dim Properties As RowProperties
        ' Set the row caption and height
        Properties = frmProductsGrid.vgProductDetails.Rows(RowNbr).Properties
        Dim item As RepositoryItem
        Try
            ' Caption and height come before the branches, so they stay applied even if a later
            ' editor setup throws into the single Catch.
            Properties.Row.Properties.Caption = Row
            Properties.Row.Height = Height
            If RowNbr = 1 Then
                Properties.ReadOnly = True
            End If

            If RowNbr = 4 Then
                Properties.ReadOnly = True
            End If

            If RowNbr = 16 Then
                Properties.ReadOnly = True
            End If
            If RowNbr = 5 Then
                'f5 decimal  point
                Dim textEdit As RepositoryItemTextEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("TextEdit")
                textEdit.DisplayFormat.FormatType = FormatType.Numeric
                ' The three sections cover positive, negative and zero values. For example, 12.5
                ' shows as "12.5", -3.25 as "[3.25]" and 0 as the literal "Zero".
                textEdit.DisplayFormat.FormatString = "#.##;[#.##];Zero"
                Properties.RowEdit = textEdit

            End If

            If RowNbr = 8 Then
                ' The spin buttons step the value by exactly 1.
                Dim textEdit As RepositoryItemSpinEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("SpinEdit")
                textEdit.Increment = 1
                Properties.RowEdit = textEdit
            End If

            If RowNbr = 17 Then
                Dim ma As RepositoryItemMemoExEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("MemoExEdit")
                Properties.RowEdit = ma
            End If
            If RowNbr = 3 Then
                Dim hy As RepositoryItemHyperLinkEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("HyperLinkEdit")
                hy.TextEditStyle = TextEditStyles.Standard
                Properties.RowEdit = hy
            End If
            ' manufacturer repositorybox
            If RowNbr = 15 Then
                Dim cb As RepositoryItemLookUpEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit")
                cb.DataSource = ds.Tables("Manufacturers")
                cb.DisplayMember = "f2"
                cb.ValueMember = "f1"
                Properties.RowEdit = cb
                cb.PopulateColumns()
                Dim i As Integer
                For i = cb.Columns.Count - 1 To 0 Step -1
                    If cb.Columns(i).FieldName <> "f2" Then


                        cb.Columns.Remove(cb.Columns(i))
                    End If
                Next i
                ' Only f2 survives the loop, so index 0 is the manufacturer name column.
                cb.Columns(0).Caption = "Manufacturer"
            End If
            'tax repositorybox
            If RowNbr = 14 Then
                Dim cb As RepositoryItemLookUpEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit")
                cb.DataSource = ds.Tables("Tax")
                cb.DisplayMember = "f2"
                cb.ValueMember = "f1"
                Properties.RowEdit = cb
                cb.PopulateColumns()
                Dim i As Integer
                For i = cb.Columns.Count - 1 To 0 Step -1
                    If cb.Columns(i).FieldName <> "f2" Then


                        cb.Columns.Remove(cb.Columns(i))
                    End If
                Next i
                ' As with manufacturers, index 0 is the remaining f2 column, headed here as tax.
                cb.Columns(0).Caption = "Tax"


            End If

            If RowNbr = 13 Then

                Dim ve As RepositoryItemCheckEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("CheckEdit")
                ve.ValueChecked = "1"
                ve.ValueUnchecked = "0"
                Properties.RowEdit = ve
            End If
            If RowNbr = 21 Then

                Dim ve As RepositoryItemCheckEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("CheckEdit")
                ve.ValueChecked = "1"
                ve.ValueUnchecked = "0"
                Properties.RowEdit = ve
            End If

            If RowNbr = 0 Then
                Dim cb As RepositoryItemLookUpEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit")
                Dim view As DataView = New DataView()
                ' Builds the same language-filtered, f3-sorted category view as ColumnEditor and
                ' overwrites the shared DataViewCategories.
                DataViewCategories = New DataView(ds.Tables("Categories"), "f4 = '" & Language & "'", "f3", DataViewRowState.CurrentRows)
                cb.DataSource = DataViewCategories
                cb.DisplayMember = "f3"
                cb.ValueMember = "f1"
                Properties.RowEdit = cb
                cb.PopulateColumns()
                Dim i As Integer
                For i = cb.Columns.Count - 1 To 0 Step -1
                    If cb.Columns(i).FieldName <> "f3" Then
                        cb.Columns.Remove(cb.Columns(i))
                    End If
                Next i
                cb.Columns(0).Caption = "Category"
            End If

                ' Rows 9, 10, 11 and 20 display in the current culture's long date pattern "D" and
                ' edit with a date picker.
                If RowNbr = 10 Or RowNbr = 11 Or RowNbr = 9 Or RowNbr = 20 Then
                    Try
                        Properties.Format.FormatType = DevExpress.Utils.FormatType.DateTime
                        Properties.Format.FormatString = "D"
                        Dim ve As RepositoryItemDateEdit = frmProductsGrid.vgProductDetails.RepositoryItems.Add("DateEdit")

                        Properties.RowEdit = ve
                    Catch
                        MessageBox.Show("datum")
                    End Try
                End If

                ' Hidden rows stay in the Rows collection, so the indices of the rows after them
                ' do not shift.
                If RowNbr = 18 Then
                    Properties.Row.Visible = False
                End If
                If RowNbr = 22 Then
                    Properties.Row.Visible = False
                End If
        Catch ex As Exception
                MessageBox.Show("ROW " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Replaces the row filter on the details grid's FilteredDataView with ProdID exactly as given;
    ''' the string is the whole filter expression. If the data source is of any other type, the call
    ''' does nothing.
    ''' </summary>
    Public Shared Sub SetFilterStringDetails(ByVal ProdID As String)
        If Not TypeOf frmProductsGrid.vgProductDetails.DataSource Is FilteredDataView Then
        Else
            Dim view As FilteredDataView = CType(frmProductsGrid.vgProductDetails.DataSource, FilteredDataView)
            view.RowFilter = CStr(IIf(True, ProdID, ProdID))
        End If
    End Sub

    Public Shared Sub SetFilterStringOrders(ByVal OrderID As String)
        ' The data source is cast with no type check, so it must already be a FilteredDataView.
        ' Any other type throws InvalidCastException, and an unset source leaves view as Nothing,
        ' which throws on the assignment.
        Dim view As FilteredDataView = CType(frmOrders.vgOrdersDetails.DataSource, FilteredDataView)
        view.RowFilter = CStr(IIf(True, OrderID, OrderID))
    End Sub

    ''' <summary>
    ''' Sets Category as the complete filter expression of the product list's view, and does nothing
    ''' when the grid is bound to something else.
    ''' </summary>
    Public Shared Sub SetFilterString(ByVal Category As String)
        If Not TypeOf frmProductsGrid.gcProductList.DataSource Is FilteredDataView Then
        Else
            Dim view As FilteredDataView = CType(frmProductsGrid.gcProductList.DataSource, FilteredDataView)
            view.RowFilter = CStr(IIf(True, Category, Category))
        End If
    End Sub
    ''' <summary>
    ''' The Language parameter hides the form's own Language member inside this method, so the
    ''' filter uses only the argument.
    ''' </summary>
    Public Shared Sub SetFilterStringTree(ByVal Language As String)
        If Not TypeOf frmProductsGrid.TreeList1.DataSource Is FilteredDataView Then
        Else
            Dim view As FilteredDataView = CType(frmProductsGrid.TreeList1.DataSource, FilteredDataView)
            view.RowFilter = CStr(IIf(True, Language, Language))
        End If
    End Sub

    ''' <summary>
    ''' Wraps tbl in a new FilteredDataView, copies filterString into the shared
    ''' MainForm.filterString (overwriting any earlier value), and returns the view with that filter
    ''' set.
    ''' </summary>
    Public Shared Function CreateFilteredView(ByVal tbl As DataTable, ByVal filterString As String) As FilteredDataView
        Dim view As FilteredDataView = New FilteredDataView(tbl)
        MainForm.filterString = filterString
        view.RowFilter = filterString
        Return view
    End Function
    Private Sub Grid_DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs)
        ' Only the navigator's Remove button is handled here; every other button falls through
        ' untouched.
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            If MessageBox.Show(ResMgr.getstring("ConfirmDeleteRow"), ResMgr.getstring("ConfirmDeleteTitle"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                ' Setting Handled stops the navigator's own removal, so declining the prompt
                ' leaves the row in place.
                e.Handled = True
            Else
                Dim table As String
                Dim findfield As String
                Dim command As String
                Try
                    ' The three delete statements are built from ProductNbr and handed to
                    ' ShowMessages one after another.
                    table = "products"
                    findfield = "products_id"
                    ' The statements run in a fixed order: products, then products_to_categories,
                    ' then products_description. If ProductNbr is not numeric, CLng throws here,
                    ' the Catch below reports it, and none of the three statements is sent.
                    command = "delete from " & table & " where " & findfield & " = " & CLng(ProductNbr)
                    ShowMessages(0, command, "Update", 0)


                    table = "products_to_categories"
                    findfield = "products_id"
                    command = "delete from " & table & " where " & findfield & " = " & CLng(ProductNbr)
                    ShowMessages(0, command, "Update", 0)


                    table = "products_description"
                    findfield = "products_id"
                    command = "delete from " & table & " where " & findfield & " = " & CLng(ProductNbr)
                    ShowMessages(0, command, "Update", 0)

                Catch ex As Exception
                    MessageBox.Show("Deletion error: " & ex.Message)
                    ' On failure the click is marked handled, so the grid keeps the row, and the
                    ' exit skips the in-memory delete below.
                    e.Handled = True
                    Exit Sub
                End Try
                Try
                Catch ex As Exception
                    MessageBox.Show("Deletion error: " & ex.Message)
                End Try

                Try
                    Dim drow As System.Data.DataRow
                    ' Marks every row in the local products table whose f1 equals ProductNbr as
                    ' deleted, so the grid drops it from view.
                    For Each drow In ds.Tables("products").Rows

                        ' AndAlso stops before reading f1 on rows already marked Deleted, because
                        ' reading a field of a deleted DataRow throws.
                        If drow.RowState <> DataRowState.Deleted AndAlso drow("f1") = ProductNbr Then
                            drow.Delete()

                        End If
                    Next
                Catch ex As Exception
                    MessageBox.Show("Error Deleting GC Row: " & ex.Message)
                End Try

            End If
        End If
    End Sub


    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtoSettings.ItemClick


        ' Opens the settings form modally, so the main form waits until it is closed.
        Dim formSettings2 As New settings
        formSettings2.ShowDialog()
    End Sub


    Private Sub BarButtonItem1_ItemClick_1(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Shows the about box modally.
        Dim frmAboutOSC As New AboutOSC
        frmAboutOSC.ShowDialog()


    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Dim client As New Net.WebClient
        client.Headers.Add("Content-Type", "application/x-www-form-urlencoded")

        Try
            'retrieves the response from the server, same as HTML
            Dim reply As Byte() = client.DownloadData("http://updates.example/updater.php?version=" & CStr(Version) & "&rand=" & ISDemo & "&rand2=" & CInt(ISDemo) * 3 & "&rand3=" & CInt(ISDemo) * 135 & "&getcurrentversion=true")

            ' The reply bytes are decoded as ASCII text before being compared as a version number.
            Dim version2 As String = System.Text.Encoding.ASCII.GetString(reply)
            ' The reply must be plain numeric text. CDbl parses it with the current culture and throws
            ' if it cannot, and the handler reports it. For example, a reply of "21" against Version 20 offers
            ' the update.
            If CDbl(version2) > Version Then


                Dim msg As String
                ' Joins the two localized message parts with a carriage return and line feed, so
                ' they appear on separate lines.
                msg = MLString.ml_string(774, "There is a new oscEditor version available. ") + ChrW(13) & ChrW(10) + MLString.ml_string(775, " Click YES to open your webbrowser with the oscEditor download page")
                Dim result As DialogResult = MessageBox.Show(msg, "oscEditor Updates", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If result = DialogResult.Yes Then

                    ' Process.Start with an address hands it to the system's default handler,
                    ' normally the web browser; only Version goes in this query.
                    System.Diagnostics.Process.Start("http://updates.example/updater.php?version=" & Version)
                End If
            Else
                Dim msg As String
                msg = MLString.ml_string(776, "You are running the current oscEditor version")
                ' The server's reply is shown in front of the message, so the user sees the
                ' version the server reported.
                MsgBox(System.Text.Encoding.ASCII.GetString(reply) & " " & msg, MsgBoxStyle.Information, "oscEditor Updater")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "oscEditor Updater")
        End Try
    End Sub

    Private Sub BarButtonSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonSave.ItemClick
        Dim SaveFileDialogX As New Windows.Forms.SaveFileDialog

        ' Each filter entry is a description followed by its pattern, giving two choices: settings
        ' files and all files.
        SaveFileDialogX.Filter = "oscEditor Settings|*.osc|All files (*.*)|*.*"
        SaveFileDialogX.Title = MLString.ml_string(778, "Save oscEditor settings")
        ' The dialog's return value is not checked; cancelling leaves FileName empty, which is
        ' what the check below relies on.
        SaveFileDialogX.ShowDialog()

        ' If the file name is not an empty string open it for saving.
        If SaveFileDialogX.FileName <> "" Then
            SaveXMLSettings(SaveFileDialogX.FileName)
        End If
    End Sub
End Class
