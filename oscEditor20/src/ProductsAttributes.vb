' Edits the attribute rows of the current product in a DevExpress grid and writes each change
' straight to the shop database through MainForm.ShowMessages. On load, the grid is bound to a
' view of the shared ProductsAttributes table filtered to MainForm.ProductNbr. Lookup editors in
' the grid show option and value names in MainForm.Language. Adding a row inserts a database
' record first and copies its new id into the grid. Cell edits become UPDATE statements keyed on
' column 0, and the navigator's Remove button issues a DELETE. A copy button duplicates this
' product's attributes onto another chosen product and then reloads the attribute table.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Public Class ProductsAttributes

    ''' <summary>
    ''' Holds the display text of column 0 (the products_attributes_id) of the last clicked row.
    ''' Deletion sets it from the focused row, and it is cleared after each delete.
    ''' </summary>
    Public Shared AttrNbr As String
    ''' <summary>
    ''' Grid row handle of the last row clicked in gcProductsAttributes, stored as text; it is
    ''' written only by the MouseDown handler.
    ''' </summary>
    Public Shared AttrRowNbr As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Binds the grid and configures its columns and the product picker from tables in MainForm.ds.
    ''' Most setup steps sit in their own Try, so a failure shows a message and the later steps
    ''' still run.
    ''' </summary>
    Private Sub ProductsAttributes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Setting reduced Datanavigator
        AddHandler gcProductsAttributes.EmbeddedNavigator.ButtonClick, New DevExpress.XtraEditors.NavigatorButtonClickEventHandler(AddressOf Grid_DataNavigator1_ButtonClick)
        ' A separate DataView is used so the product filter set further down applies to this grid
        ' only and not to the table's default view.
        Dim dv As DataView = New DataView(MainForm.ds.Tables("ProductsAttributes"))
        Dim dvOptions As DataView
        Dim dvOptionsValues As DataView

        gcProductsAttributes.DataSource = dv

        Dim gcAttrView As New DevExpress.XtraGrid.Columns.GridColumn
        Dim gvAttrView As New DevExpress.XtraGrid.Views.Grid.GridView
        Try
            gvAttrView = gcProductsAttributes.Views(0)
        Catch Excep As Exception
            MessageBox.Show("Error AttrGridView " & Excep.Message)
        End Try
        Try
            ' Column f3 holds options_id (see CellValueChanged); it gets a lookup editor so the
            ' user sees the option name instead of the number.
            gcAttrView = gvAttrView.Columns("f3")
        Catch Excep As Exception
            MessageBox.Show("Error column creation " & Excep.Message)
        End Try
        Try
            gcAttrView.Caption = MLString.ml_string(920, "Attribute")
            gcAttrView.Width = 150
        Catch Excep As Exception
            MessageBox.Show("Column 2 Set Values " & Excep.Message)
        End Try

        dvOptions = New DataView(MainForm.ds.Tables("ProductsOptions"))
        Dim lookupEdt As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        lookupEdt = gcProductsAttributes.RepositoryItems.Add("LookUpEdit")
        ' The cell stores f1 of ProductsOptions (the option id) while the editor displays f3 (the
        ' option name).
        lookupEdt.DataSource = dvOptions
        lookupEdt.DisplayMember = "f3"
        lookupEdt.ValueMember = "f1"


        Try
            gcAttrView.ColumnEdit = lookupEdt
        Catch Excep As Exception
            MessageBox.Show("Editor:: " & Excep.Message)
        End Try

        ' Options exist per language, so only rows whose f2 equals the current language are
        ' offered; the language value is placed inside single quotes in the filter.
        dvOptions.RowFilter = "[f2] = '" & MainForm.Language & "'"
        Try
            ' gcAttrView is reused for column f4 (options_values_id); the caption and the second
            ' lookup editor below apply to this column, not to f3.
            gcAttrView = gvAttrView.Columns("f4")
        Catch Excep As Exception
            MessageBox.Show("column creation " & Excep.Message)
        End Try

        Try
            gcAttrView.Caption = MLString.ml_string(919, "Value")
        Catch Excep As Exception
            MessageBox.Show("Column 2:: " & Excep.Message)
        End Try

        dvOptionsValues = New DataView(MainForm.ds.Tables("ProductsOptionsValues"))
        Dim LookupEditValues As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Dim ii As Integer

        LookupEditValues = gcProductsAttributes.RepositoryItems.Add("LookUpEdit")
        LookupEditValues.DataSource = dvOptionsValues
        LookupEditValues.DisplayMember = "f3"
        LookupEditValues.ValueMember = "f1"
        ' PopulateColumns creates one popup column per source field. The loop then removes every
        ' column except f3, walking backwards so each removal does not shift indices still to be
        ' visited. Afterwards, index 0 is the f3 column.
        LookupEditValues.PopulateColumns()

        For ii = LookupEditValues.Columns.Count - 1 To 0 Step -1
            If LookupEditValues.Columns(ii).FieldName <> "f3" Then
                LookupEditValues.Columns.Remove(LookupEditValues.Columns(ii))
            End If
        Next
        LookupEditValues.Columns(0).Caption = "Wert"

        Try
            gcAttrView.ColumnEdit = LookupEditValues
        Catch Excep As Exception
            MessageBox.Show("Editor:: " & Excep.Message)
        End Try

        Try
            dvOptionsValues.RowFilter = "[f2] = '" & MainForm.Language & "'"
        Catch Excep As Exception
            MessageBox.Show(Excep.Message)
        End Try
        ' Only attributes whose f2 (products_id) matches the product being edited appear in the
        ' grid.
        dv.RowFilter = "[f2] = '" & MainForm.ProductNbr & "'"
        Dim i As Integer
        ' The same trimming as for the value lookup, done here for the option lookup, so its popup
        ' lists only the option name.
        lookupEdt.PopulateColumns()
        For i = lookupEdt.Columns.Count - 1 To 0 Step -1
            If lookupEdt.Columns(i).FieldName <> "f3" Then
                lookupEdt.Columns.Remove(lookupEdt.Columns(i))
            End If
        Next
        lookupEdt.Columns(0).Caption = MLString.ml_string(921, "Attribute")
        ' Columns 0 and 1 (attribute id and product id) are hidden with VisibleIndex -1, while
        ' price and prefix are placed at visible positions 2 and 3.
        ColumnName(0, "", -1, 0)
        ColumnName(1, "", -1, 0)
        ColumnName(4, "Price", 2, 100)
        ColumnName(5, "Prefix +/-", 3, 100)
        Try
            ' The optional columns 6 and 7 are shown only when MainForm marks the matching
            ' additional field as active and gives it a database column name.
            If MainForm.ProductsAddAttrFieldActive(0) = True And MainForm.ProductsAddAttrFieldName(0) <> "" Then
                ColumnName(6, MainForm.ProductsAddAttrFieldCaption(0), 4, 0)
            End If
            If MainForm.ProductsAddAttrFieldActive(1) = True And MainForm.ProductsAddAttrFieldName(1) <> "" Then
                ColumnName(7, MainForm.ProductsAddAttrFieldCaption(1), 5, 0)
            End If
        Catch
            MessageBox.Show("Error Additional Attributes")
        End Try

        Try
            ' Product picker for the copy button: its value is f2 of Products, which the copy
            ' handler writes as the new products_id, and it displays f7.
            LookUpEditProducts.Properties.DataSource = MainForm.ds.Tables("Products")
            LookUpEditProducts.Properties.ValueMember = "f2"
            LookUpEditProducts.Properties.DisplayMember = "f7"
        Catch f As Exception
            MessageBox.Show(f.Message)
        End Try
        With Me.LookUpEditProducts
            With .Properties.Columns
                .Clear()
                .Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("f2", "ID", 0))
                .Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("f7", "Model", 0))
                .Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("f3", "Name", 0))
            End With
            .Properties.BestFit()
            .Properties.PopupWidth = 300
            .Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
            ' AutoComplete searches popup column 1, which is the f7 Model column added above.
            .Properties.AutoSearchColumnIndex = 1

        End With

    End Sub
    ''' <summary>
    ''' Sets caption, visible position and width of a main-view grid column chosen by index; a
    ''' Visible of -1 hides the column. No value is returned.
    ''' </summary>
    Public Function ColumnName(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer)
        Dim gcAttrView As DevExpress.XtraGrid.Columns.GridColumn
        Dim gvAttrView As New DevExpress.XtraGrid.Views.Grid.GridView
        gvAttrView = gcProductsAttributes.Views(0)
        gcAttrView = gvAttrView.Columns(ColNbr)
        Try
            gcAttrView.Caption = Caption
            gcAttrView.VisibleIndex = Visible
            gcAttrView.Width = Width
        Catch Excep As Exception
            MessageBox.Show("Column " & Excep.Message)
        End Try
    End Function

    ''' <summary>
    ''' Runs when the grid starts a new row. The database row is inserted first, with only
    ''' products_id, so the grid row can carry the real products_attributes_id that later UPDATEs
    ''' and DELETEs use.
    ''' </summary>
    Private Sub GridView1_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView1.InitNewRow
        Dim NewID As String = 0
        Dim SaveQuery As String
        Dim NewQuery As String
        Dim tablename As String
        Dim TableColumn As String
        Dim ReturnStr As String

        tablename = MainForm.TablePrefix & "products_attributes"
        ReturnStr = ""

        TableColumn = "products_id"
        Try
            SaveQuery = "INSERT INTO " & tablename & " (" & TableColumn & ") VALUES (" & MainForm.ProductNbr & ")"
            ' LastInsertID is cleared before the insert, so an empty value afterwards is taken as
            ' no id returned, and the new grid row is left without values.
            MainForm.LastInsertID = ""
            MainForm.ShowMessages(0, SaveQuery, "insert", 0)
        Catch excep As Exception
            MessageBox.Show("Error ins 1:" & excep.Message)
        End Try
        If MainForm.LastInsertID = "" Then
            MessageBox.Show("Error ins 1: no id returned")
            Exit Sub
        End If
        Try
            ' Columns 0 and 1 are hidden, so they are filled here in code with the new id and the
            ' current product number.
            GridView1.SetRowCellValue(e.RowHandle, GridView1.Columns.Item(0), Int(MainForm.LastInsertID))
            GridView1.SetRowCellValue(e.RowHandle, GridView1.Columns.Item(1), Int(MainForm.ProductNbr))
        Catch excep As Exception
            MessageBox.Show("Error Set Val:" & excep.Message & MainForm.Language & " CT: " & MainForm.CategoryNbr)
        End Try
    End Sub

    ''' <summary>
    ''' Turns one edited cell into one UPDATE of products_attributes for the row whose id is in
    ''' column 0. Each branch picks the database column and whether the value is quoted. When no
    ''' branch applies, or a numeric check fails, FieldName stays empty and nothing is sent.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Dim attrID As String

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim FieldName As String
        Dim ValueDelimitter As String
        Dim WhereDelimitter As String
        Dim SaveQuery As String
        Dim Prefix As String
        Dim tablename As String
        attrID = GridView1.GetRowCellValue(e.RowHandle, GridView1.Columns(0))
        Try
        Catch Excep As Exception
            MessageBox.Show("Error1:" & Excep.Message)
        End Try
        StatusBar1.Text = MLString.ml_string(787, "Updating Values...")
        'Get fieldname
        If e.Column.Name = "colf3" Then
            If IsNumeric(e.Value) Then
                FieldName = "options_id"
                tablename = "products_attributes"
                ValueDelimitter = ""
                WhereDelimitter = ""
            Else
                MessageBox.Show(MLString.ml_string(785, "Option hast to be numeric"))
            End If
        End If
        If e.Column.Name = "colf4" Then
            If IsNumeric(e.Value) Then
                FieldName = "options_values_id"
                tablename = "products_attributes"
                ValueDelimitter = ""
                WhereDelimitter = ""
            Else
                MessageBox.Show(MLString.ml_string(786, "Option Value hast to be numeric"))
            End If
        End If
        ' Price, prefix and the additional fields are sent as quoted text.
        If e.Column.Name = "colf5" Then
            FieldName = "options_values_price"
            tablename = "products_attributes"
            ValueDelimitter = "'"
            WhereDelimitter = ""
        End If
        If e.Column.Name = "colf6" Then
            FieldName = "price_prefix"
            tablename = "products_attributes"
            ValueDelimitter = "'"
            WhereDelimitter = ""
            If e.Value = "+" Then Prefix = ""
        End If
        If e.Column.Name = "colf7" Then
            ' The database column name for the additional fields comes from
            ' MainForm.AddAttrFieldsRef, which the copy handler below fills in the order of the
            ' active fields.
            FieldName = MainForm.AddAttrFieldsRef(0, 0)

            tablename = "products_attributes"
            ValueDelimitter = "'"
            WhereDelimitter = ""
        End If
        If e.Column.Name = "colf8" Then
            FieldName = MainForm.AddAttrFieldsRef(1, 0)
            tablename = "products_attributes"
            ValueDelimitter = "'"
            WhereDelimitter = ""
        End If


        Try
            If FieldName <> "" Then
                Dim CellValue As String = e.Value & ""
                ' Quoted values get backslashes and single quotes doubled, as in SqlText. For
                ' example, editing colf5 to 12.5 on row id 7 gives: Update
                ' <prefix>products_attributes SET options_values_price = '12.5' where
                ' products_attributes_id = '7'.
                If ValueDelimitter = "'" Then CellValue = Replace(Replace(CellValue, "\", "\\"), "'", "''")
                SaveQuery = "Update " & MainForm.TablePrefix & tablename & " SET " & FieldName & " = " & ValueDelimitter & Prefix & CellValue & ValueDelimitter & " where products_attributes_id = " & SqlText(attrID) & WhereDelimitter
                MainForm.ShowMessages(0, SaveQuery, "Update", 0)
                StatusBar1.Text = "Values updated."
            Else
                StatusBar1.Text = "Nothing updated."

            End If
        Catch excep As Exception
        End Try
        ' Reached even when building or sending the update throws, since those errors are caught
        ' and dropped above.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles navigator button clicks, acting only on Remove. Setting e.Handled stops the grid's
    ''' own removal, so it is set when the user does not confirm or no id is found. Otherwise, the
    ''' grid removes the row and the matching database row is deleted here.
    ''' </summary>
    Private Sub Grid_DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs)
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Both No and Cancel count as not confirmed.
            If MessageBox.Show(MLString.ml_string(232, "Do you want to delete this attribute?"), MLString.ml_string(233, "Confirm deletion"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> DialogResult.Yes Then
                ' User click No button, rollback the confirmation.
                e.Handled = True
            Else
                ' Delete (remove) the current row
                Dim NewQuery As String
                Dim tablename As String
                Dim TableColumn As String
                Dim TableValue As String
                Dim GridView As DevExpress.XtraGrid.Views.Grid.GridView = GridView1
                Try
                    tablename = MainForm.TablePrefix & "products_attributes"
                    TableColumn = "products_attributes_id "
                    ' Column 0 holds products_attributes_id; appending an empty string turns a
                    ' missing value into an empty string, so the check below can catch it.
                    AttrNbr = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)) & ""
                    TableValue = AttrNbr
                    ' The id comes from the focused row, the same row the grid removes.
                    NewQuery = "delete from " & tablename & " where " & TableColumn & " = " & TableValue
                Catch Excep As Exception
                End Try
                'Delete Row in MySQL
                Try
                    ' With no focused row, e.Handled keeps the grid row, so grid and database stay
                    ' in step.
                    If AttrNbr = "" Then
                        MessageBox.Show("Please select attribute by clicking on an attribute row before deleting")
                        e.Handled = True
                    Else
                        ' The id goes into the query unquoted; for example, id 7 gives delete from
                        ' <prefix>products_attributes where products_attributes_id  = 7.
                        MainForm.ShowMessages(0, NewQuery, "Update", 0)
                        StatusBar1.Text = "Product deleted."
                    End If
                Catch excep As Exception
                End Try
                Try
                Catch Excep As Exception
                    MessageBox.Show("Deletion error: " & Excep.Message)
                End Try

                Try
                Catch Excep As Exception
                    MessageBox.Show("Error Deleting GC Row: " & Excep.Message)
                End Try

                AttrNbr = ""

            End If
        End If
    End Sub

    ''' <summary>
    ''' Records which row was clicked. CalcHitInfo maps the mouse point to a row handle, and its
    ''' text form is compared with 0 through VB's implicit conversion, so negative handles leave the
    ''' stored values unchanged.
    ''' </summary>
    Private Sub gcProductsAttributes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcProductsAttributes.MouseDown
        Dim inf As Point = New Point(e.X, e.Y)
        Dim Info2 As Point = inf
        Dim Infs As String = ""
        Dim cv As DevExpress.XtraGrid.Views.Base.ColumnView
        cv = gcProductsAttributes.MainView
        Dim mainViewInfo As New GridHitInfo
        mainViewInfo = GridView1.CalcHitInfo(New Point(e.X, e.Y))
        Dim AttrName As String
        If mainViewInfo.RowHandle.ToString >= 0 Then
            Dim CellNbr As String
            Try
                ' The display text of column 0 is stored, so AttrNbr holds the id as shown in the
                ' grid; an error here leaves the previous values in place.
                CellNbr = cv.GetRowCellDisplayText(mainViewInfo.RowHandle, GridView1.Columns(0))
                AttrRowNbr = mainViewInfo.RowHandle
                AttrNbr = CellNbr
            Catch
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Quotes a value as an SQL string literal: Nothing becomes an empty string, backslashes and
    ''' single quotes are doubled, and the result is wrapped in single quotes. For example, it's\a
    ''' becomes 'it''s\\a'.
    ''' </summary>
    Private Function SqlText(ByVal Value As Object) As String
        Return "'" & Replace(Replace(Value & "", "\", "\\"), "'", "''") & "'"
    End Function

    ''' <summary>
    ''' Copies the current product's attributes to the product picked in LookUpEditProducts, then
    ''' reloads the attribute table from the database.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopy.Click
        Dim rows As DataRow
        Dim SaveQuery As String
        Dim FieldName As String
        Dim TableName As String
        Dim ValueDelim As String
        Dim NewValue As String
        Dim ValueDelimitter As String
        Dim WhereDelimitter As String
        Dim SelectQuery As String
        Dim Attributes As Integer
        Dim ColumnNbr As Integer

        'Loop through new table and insert data
        For Each rows In MainForm.ds.Tables("ProductsAttributes").Rows
            NewValue = 0
            TableName = "products_attributes"
            ValueDelim = ""
            FieldName = "products_id"
            If rows("f2") = MainForm.ProductNbr Then
                Try
                    ' Each copy takes the picked product's id as products_id, and options_id,
                    ' options_values_id, options_values_price and price_prefix from f3 to f6.
                    ' Every value passes through SqlText, so all are sent as quoted text. The
                    ' additional attribute fields are not part of this insert.
                    SaveQuery = "INSERT INTO " & MainForm.TablePrefix & TableName & " (" & FieldName & ",options_id,options_values_id,options_values_price,price_prefix) VALUES (" & SqlText(LookUpEditProducts.EditValue) & "," & SqlText(rows.Item("f3")) & "," & SqlText(rows.Item("f4")) & "," & SqlText(rows.Item("f5")) & "," & SqlText(rows.Item("f6")) & ")"
                    MainForm.ShowMessages(0, SaveQuery, "insert", 0)
                Catch Excep As Exception
                    MessageBox.Show("Error ins 1:" & Excep.Message)
                End Try

                If MainForm.LastInsertID = "" Then
                    MainForm.LastInsertID = 111
                End If

                Try
                Catch excep As Exception
                    MessageBox.Show("Error Set Val:" & excep.Message & MainForm.Language & " CT: " & MainForm.CategoryNbr)
                End Try
            End If
        Next
        Try
            ' The reload query lists the six base columns, then adds each active additional field.
            ' Each such field's name is recorded in MainForm.AddAttrFieldsRef at the next free
            ' slot, so CellValueChanged can map colf7 and colf8 back to database columns.
            SelectQuery = "Select " & MainForm.TablePrefix & "products_attributes.products_attributes_id," & MainForm.TablePrefix & "products_attributes.products_id," & MainForm.TablePrefix & "products_attributes.options_id," & MainForm.TablePrefix & "products_attributes.options_values_id," & MainForm.TablePrefix & "products_attributes.options_values_price," & MainForm.TablePrefix & "products_attributes.price_prefix"
            Attributes = 0
            If MainForm.ProductsAddAttrFieldActive(0) = True And MainForm.ProductsAddAttrFieldName(0) <> "" Then
                SelectQuery = SelectQuery & "," & MainForm.TablePrefix & "products_attributes." & MainForm.ProductsAddAttrFieldName(0) & " "
                MainForm.AddAttrFieldsRef(Attributes, 0) = MainForm.ProductsAddAttrFieldName(0)
                Attributes = Attributes + 1
            End If
            If MainForm.ProductsAddAttrFieldActive(1) = True And MainForm.ProductsAddAttrFieldName(1) <> "" Then
                SelectQuery = SelectQuery & "," & MainForm.TablePrefix & "products_attributes." & MainForm.ProductsAddAttrFieldName(1) & " "
                MainForm.AddAttrFieldsRef(Attributes, 0) = MainForm.ProductsAddAttrFieldName(1)
                Attributes = Attributes + 1
            End If
            SelectQuery = SelectQuery & " from " & MainForm.TablePrefix & "products_attributes"
            ' ColumnNbr counts the selected columns: six base columns plus one per active extra,
            ' so with both extras active the reload passes 8.
            ColumnNbr = 6 + Attributes
            MainForm.ShowMessages(0, SelectQuery, "ProductsAttributes", ColumnNbr)
            MainForm.CreateProductsAttributesList(MainForm.XMLRes, "ProductsAttributes")
            StatusBar1.Text = "Attributes Re-Loaded"

        Catch Excep As Exception
            MessageBox.Show("Error Reloading Attributes:" & Excep.Message)
        End Try


    End Sub
End Class
