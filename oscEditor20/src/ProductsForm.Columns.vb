' Sets up product editing in ProductsForm. A new-row handler writes a product and its related
' records through MainForm.ShowMessages, and helpers configure the product list grid's columns and
' the detail vertical grid's rows. The column and row helpers choose an in-place editor by column
' name or row index. They register each new repository item in the vgProductDetails collection of
' MainForm.frmProductsGrid, and they fill lookups from tables in MainForm.ds. The new-row handler
' depends on shared MainForm state (TablePrefix, CategoryNbr, Language, LastInsertID, ProductNbr)
' and on LastInsertID holding the new product id after the first insert. UpdateGC is shared and
' overwrites cached rows in MainForm.ds without touching the grids.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Design
Imports DevExpress.XtraVerticalGrid.Tools
Imports DevExpress.XtraEditors.Repository

Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the insert text for a new product, its descriptions and its category link, and passes
    ''' it to MainForm.ShowMessages. Each step has its own Try, so one failure shows a message and
    ''' the remaining steps still run, except that a failed product insert or a missing product id
    ''' stops the handler.
    ''' </summary>
    Private Sub GridView1_InitNewRow2(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs)
        Dim FDV As FilteredDataView = CType(Me.gcProductList.DataSource, FilteredDataView)
        ' The flag stays True while the inserts and cell assignments run. Each exit path of the
        ' handler resets it: the two early Exit Subs, the normal end and the outer Catch.
        Me.InsertingNewRow = True
        'new product adds always to categoryNbr (selected category!)

        Dim SqlStr, SCols, SVals As String

        Dim CategoryCount As String
        Dim LangCount As String
        Dim TableName As String

        'insert new row into products, insert 0 values for fields numeric and not null 
        Try
            LangCount = 0
            TableName = MainForm.TablePrefix & "products"
            SVals = ""
            SCols = "products_weight,products_status,products_price,products_quantity"
            Try
                ' The four listed columns get zero so the row can be created before any real
                ' values exist. Every other products column is left to the database.
                SqlStr = "INSERT INTO " & TableName & " (" & SCols & ") VALUES (0,0,0,0)"
                ' LastInsertID is cleared before the insert so that an id left over from an
                ' earlier insert cannot pass the empty check in step 2. The handler treats a
                ' non-empty value after ShowMessages returns as the new product's id.
                MainForm.LastInsertID = ""
                MainForm.ShowMessages(0, SqlStr, "insert", 0)
            Catch ex As Exception
                MessageBox.Show("Error insert part 1:" & ex.Message)
                Me.InsertingNewRow = False
                Exit Sub
            End Try

            Try
                If MainForm.LastInsertID = "" Then ' no product id, so nothing may be attached to another product
                    MessageBox.Show("Error insert part 2: no product id")
                    Me.InsertingNewRow = False
                    Exit Sub
                End If
                ' ProductNbr is captured here because the language loop below uses it as f2 for
                ' the extra local rows. It must therefore be set before that loop runs.
                MainForm.ProductNbr = MainForm.LastInsertID
            Catch ex As Exception
                MsgBox("Error insert part 2:" & ex.Message)
            End Try

            Try
            Catch ex As Exception
                MessageBox.Show("1 Error Set Val Cat try: " & ex.Message & " Language: " & MainForm.Language & " CT: " & MainForm.CategoryNbr)
            End Try

            Try
                ' Column 0 of the new grid row gets the selected category. Int converts the stored
                ' string and truncates it, so "12" becomes 12. A non-numeric or empty value
                ' throws, shows the message and leaves the cell unset.
                Me.GridView1.SetRowCellValue(e.RowHandle, Me.GridView1.Columns(0), Int(MainForm.CategoryNbr))
            Catch ex As Exception
                MessageBox.Show("1 Error Set Val Cat: " & ex.Message & " Language: " & MainForm.Language & " CT: " & MainForm.CategoryNbr)
            End Try
            Try
                ' f19 on the new row is set to the current language, so the row being initialized
                ' stands for that language's description.
                Me.GridView1.SetRowCellValue(e.RowHandle, Me.GridView1.Columns("f19"), Int(MainForm.Language))
            Catch ex As Exception
                MessageBox.Show("2 Error Set Val Language: " & ex.Message & " Language: " & MainForm.Language & " CT: " & MainForm.CategoryNbr)
            End Try
            ' Column 1 receives the new product id. This ties the grid row to the record inserted
            ' in step 1.
            Try
                ' ok so wverything below that is then done as continuation on exisitng record
                Me.GridView1.SetRowCellValue(e.RowHandle, Me.GridView1.Columns(1), Int(MainForm.LastInsertID))
            Catch ex As Exception
                MessageBox.Show("3 Error Set Val LID Col 1: " & ex.Message & MainForm.Language & " CT: " & MainForm.CategoryNbr)
            End Try

            ' This step adds one description per language. The product name is the literal 'New
            ' Product' until the user edits it.
            LangCount = 0
            TableName = MainForm.TablePrefix & "products_description"
            SVals = ""
            SCols = "products_id,language_id,products_name"
            Try
                ' Each row of the Languages table yields one description insert, using that row's
                ' first column as language_id. If one insert fails, its message is shown and the
                ' loop moves on to the next language. If Languages has no rows, no descriptions
                ' are inserted.
                For Each row As DataRow In MainForm.ds.Tables("Languages").Rows
                    Try
                        ' The product id and language id are joined into the statement text as
                        ' they are, and only the name is quoted.
                        SqlStr = "INSERT INTO " & TableName & " (" & SCols & ") VALUES (" & MainForm.LastInsertID & "," & row(0) & ",'New Product')"
                        MainForm.ShowMessages(0, SqlStr, "insert", 0)
                    Catch ex As Exception
                        MessageBox.Show("Error ins 3 ProductDescription:" & ex.Message)
                    End Try
                    'achtung hier listener falls dadurch changed event auch performed wird !!!!!!!!!!!!!!!!!!!!!!!!!
                    'die zeile hinzufügen auch für die anderen sprachen
                    If row(0) <> MainForm.Language Then
                        Dim CatRow As DataRow
                        Dim DTCat As DataTable
                        ' The grid's new row covers the current language only. For every other
                        ' language, a matching row with the same category (f1), product (f2) and
                        ' that language (f19) is added straight to the local Products table. This
                        ' keeps the cached table aligned with the descriptions just inserted.
                        DTCat = MainForm.ds.Tables("Products")
                        CatRow = DTCat.NewRow
                        CatRow("f1") = MainForm.CategoryNbr
                        CatRow("f2") = MainForm.ProductNbr
                        CatRow("f19") = row(0)
                        DTCat.Rows.Add(CatRow)
                    End If

                Next
            Catch ex As Exception
                MessageBox.Show("Error looping Languages: " & ex.Message)
            End Try

            'products to categories extra insert
            TableName = MainForm.TablePrefix & "products_to_categories"
            SVals = ""
            SCols = "products_id,categories_id"
            Try
                ' The category link uses the same LastInsertID and the CategoryNbr selected when
                ' the handler started. Without this row the product would belong to no category.
                SqlStr = "INSERT INTO " & TableName & " (" & SCols & ") VALUES (" & MainForm.LastInsertID & "," & MainForm.CategoryNbr & ")"
                MainForm.ShowMessages(0, SqlStr, "insert", 0)
            Catch ex As Exception
                MessageBox.Show("Error ins 4:" & ex.Message)
            End Try
            ' The flag is reset here even when steps 2 to 4 reported errors, because their Catch
            ' blocks show a message and continue.
            Me.InsertingNewRow = False
        Catch ex As Exception
            MessageBox.Show("Function OnInit Error:" & ex.Message)
            Me.InsertingNewRow = False
        End Try
    End Sub

    ''' <summary>
    ''' Only the column's Name decides which editor is attached; ColNbr just picks the column from
    ''' the first view of gcProductList. Each call adds a new repository item. Calling it again for
    ''' the same column therefore registers another item and replaces the column's editor. The
    ''' function returns Nothing.
    ''' </summary>
    Public Function ColumnEditor(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer)
        Dim ProductGridView As New DevExpress.XtraGrid.Views.Grid.GridView
        ProductGridView = CType(Me.gcProductList.Views(0), DevExpress.XtraGrid.Views.Grid.GridView)

        Dim GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
        GridColumn1 = ProductGridView.Columns(ColNbr)

        ' This only writes a trace line. IndexOf returns 0 for a caption that begins with "ate",
        ' so such captions are not logged. Captions without the text return -1 and are not logged
        ' either.
        If Caption.IndexOf("ate") > 0 Then
            Console.Write(Chr(13) + Chr(10) + "Kategorie " & ColNbr & " " & GridColumn1.Name & " " & Caption & " Lang " & MainForm.Language)
        End If

        ' The category column lookup shows f3 and stores f1. Unlike row 0 of the detail grid, it
        ' binds the whole Categories table without a language filter, so entries of every language
        ' appear.
        If GridColumn1.Name = "colf1" Then
            Dim LookupCategory As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
            LookupCategory = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit"), RepositoryItemLookUpEdit)
            Dim dv As New DataView
            LookupCategory.DataSource = MainForm.ds.Tables("Categories")
            LookupCategory.DisplayMember = "f3"
            LookupCategory.ValueMember = "f1"
            GridColumn1.ColumnEdit = LookupCategory
            LookupCategory.PopulateColumns()
            ' PopulateColumns creates one lookup column per table field. The loop removes every
            ' column except the display field, working backwards so that removing one does not
            ' shift the indexes still to be checked.
            For index As Integer = (LookupCategory.Columns.Count - 1) To 0 Step -1
                If LookupCategory.Columns.Item(index).FieldName <> "f3" Then
                    Try
                        LookupCategory.Columns.Remove(LookupCategory.Columns.Item(index))
                        Console.Write(Chr(13) + Chr(10) + " removed: " + CStr(index) + " name " + LookupCategory.Columns.Item(index).FieldName)
                    Catch ex As Exception
                        Console.Write(Chr(13) + Chr(10) + CStr(index) + " " + ex.Message)
                    End Try
                End If
            Next

        End If

        ' colf2, colf5 and colf17 are made read-only in the list grid, so those cells can only
        ' change through code or the detail grid.
        If GridColumn1.Name = "colf2" Then
            GridColumn1.OptionsColumn.ReadOnly = True
        End If

        If GridColumn1.Name = "colf5" Then
            GridColumn1.OptionsColumn.ReadOnly = True
        End If

        If GridColumn1.Name = "colf17" Then
            GridColumn1.OptionsColumn.ReadOnly = True
        End If

        ' The hyperlink editor uses the Standard text style so the value can still be typed, not
        ' only clicked.
        If GridColumn1.Name = "colf4" Then
            Dim HyperLinkRepository As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
            HyperLinkRepository = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("HyperLinkEdit"), DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit)
            HyperLinkRepository.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
            GridColumn1.ColumnEdit = HyperLinkRepository
        End If

        ' The checkbox maps its checked and unchecked states to the strings "1" and "0". colf22
        ' below is set up the same way.
        If GridColumn1.Name = "colf14" Then
            Dim CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            CheckEdit = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("CheckEdit"), DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit)
            CheckEdit.ValueChecked = "1"
            CheckEdit.ValueUnchecked = "0"
            GridColumn1.ColumnEdit = CheckEdit
        End If

        ' The tax lookup shows f2 of the Tax table and writes f1 into the cell.
        If GridColumn1.Name = "colf15" Then
            Dim LookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
            LookUpEdit = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit"), DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)

            LookUpEdit.DataSource = MainForm.ds.Tables("Tax")
            LookUpEdit.DisplayMember = "f2"
            LookUpEdit.ValueMember = "f1"
            GridColumn1.ColumnEdit = LookUpEdit
            LookUpEdit.PopulateColumns()
            For index As Integer = (LookUpEdit.Columns.Count - 1) To 0 Step -1
                If LookUpEdit.Columns.Item(index).FieldName <> "f2" Then
                    LookUpEdit.Columns.Remove(LookUpEdit.Columns.Item(index))
                End If
            Next
        End If

        ' The manufacturer lookup works like the tax one. After the loop only the f2 column
        ' remains, which is why index 0 can be given the localized caption.
        If GridColumn1.Name = "colf16" Then
            Dim LookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
            LookUpEdit = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit"), DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)

            LookUpEdit.DataSource = MainForm.ds.Tables("Manufacturers")
            LookUpEdit.DisplayMember = "f2"
            LookUpEdit.ValueMember = "f1"
            GridColumn1.ColumnEdit = LookUpEdit
            LookUpEdit.PopulateColumns()
            For index As Integer = (LookUpEdit.Columns.Count - 1) To 0 Step -1
                If LookUpEdit.Columns.Item(index).FieldName <> "f2" Then
                    LookUpEdit.Columns.Remove(LookUpEdit.Columns.Item(index))
                End If
            Next
            ' If PopulateColumns produced no f2 column, nothing remains at index 0 and this line
            ' throws. No Try surrounds it, so the exception goes to the caller.
            LookUpEdit.Columns.Item(0).Caption = ResMgr.GetString("Manufacturer")
        End If

        ' A MemoExEdit lets long text be edited in a drop-down box instead of within the cell
        ' height.
        If GridColumn1.Name = "colf18" Then
            Dim MemoEx As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
            MemoEx = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("MemoExEdit"), DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit)
            GridColumn1.ColumnEdit = MemoEx
        End If

        If GridColumn1.Name = "colf22" Then
            Dim CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            CheckEdit = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("CheckEdit"), DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit)
            CheckEdit.ValueChecked = "1"
            CheckEdit.ValueUnchecked = "0"
            GridColumn1.ColumnEdit = CheckEdit
        End If

        ' These four columns get a date editor. Any failure while creating or assigning it is
        ' caught and reported only as "datum".
        If GridColumn1.Name = "colf10" Or GridColumn1.Name = "colf11" Or GridColumn1.Name = "colf12" Or GridColumn1.Name = "colf21" Then
            Try
                Dim DateTimeRepository As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
                DateTimeRepository = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("DateEdit"), DevExpress.XtraEditors.Repository.RepositoryItemDateEdit)
                GridColumn1.ColumnEdit = DateTimeRepository
            Catch
                System.Windows.Forms.MessageBox.Show("datum")
            End Try
        End If

    End Function

    ''' <summary>
    ''' This overload sets caption, position and width for the column at ColNbr in the first view.
    ''' With DevExpress a negative VisibleIndex hides the column. Errors are shown with the column
    ''' number and caption, and the function returns Nothing.
    ''' </summary>
    Public Function ColumnName(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer)
        Dim ProductGridView As New DevExpress.XtraGrid.Views.Grid.GridView
        ProductGridView = CType(Me.gcProductList.Views(0), DevExpress.XtraGrid.Views.Grid.GridView)
        Dim GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
        GridColumn1 = ProductGridView.Columns(ColNbr)

        Try
            GridColumn1.Caption = Caption
            GridColumn1.VisibleIndex = Visible
            GridColumn1.Width = Width
        Catch ex As Exception
            MessageBox.Show("Column Nbr:" + CStr(ColNbr) + " Caption: " + Caption + " " + ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' This overload does the same work as the four-argument version, but its error message omits
    ''' the column number and caption.
    ''' </summary>
    Public Function ColumnName(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer, ByVal Editable As Boolean)
        Dim ProductGridView As New DevExpress.XtraGrid.Views.Grid.GridView
        ProductGridView = CType(Me.gcProductList.Views(0), DevExpress.XtraGrid.Views.Grid.GridView)

        Dim GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
        GridColumn1 = ProductGridView.Columns(ColNbr)

        Try
            GridColumn1.Caption = Caption
            GridColumn1.VisibleIndex = Visible
            GridColumn1.Width = Width
        Catch ex As Exception
            MessageBox.Show("Column " + ex.Message)
        End Try


    End Function

    ''' <summary>
    ''' This helper configures row RowNbr of the detail vertical grid on MainForm.frmProductsGrid.
    ''' It sets the caption and height, then attaches an editor or flags chosen by index. The
    ''' indexes are fixed positions, so reordering rows in vgProductDetails changes which row gets
    ''' which editor. Errors inside the Try are shown as "ROW …".
    ''' </summary>
    Public Function RowName(ByVal RowNbr As Integer, ByVal Row As String, ByVal Height As Integer)
        Dim RowProps As DevExpress.XtraVerticalGrid.Rows.RowProperties

        ' The row lookup sits outside the Try. An index past the last row therefore throws to the
        ' caller instead of showing the "ROW" message.
        RowProps = MainForm.frmProductsGrid.vgProductDetails.Rows(RowNbr).Properties
        Try
            RowProps.Row.Properties.Caption = Row
            RowProps.Row.Height = Height

            ' Rows 1, 4 and 16 become read-only.
            If RowNbr = 1 Then
                RowProps.ReadOnly = True
            End If
            If RowNbr = 4 Then
                RowProps.ReadOnly = True
            End If
            If RowNbr = 16 Then
                RowProps.ReadOnly = True
            End If
            If RowNbr = 5 Then
                Dim SpinEditricePrimo As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
                SpinEditricePrimo = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("TextEdit"), DevExpress.XtraEditors.Repository.RepositoryItemTextEdit)
                SpinEditricePrimo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ' The format has three sections, for positive, negative and zero values, each
                ' showing at most two decimals. For example, -3 is displayed as "[3]".
                SpinEditricePrimo.DisplayFormat.FormatString = "#.##;[#.##];Zero"
                RowProps.RowEdit = SpinEditricePrimo
            End If
            ' The spin editor steps by 1 on each arrow or wheel step.
            If RowNbr = 8 Then
                Dim SpinEditricePrimo As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
                SpinEditricePrimo = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("SpinEdit"), DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit)
                SpinEditricePrimo.Increment = 1
                RowProps.RowEdit = SpinEditricePrimo
            End If

            If RowNbr = 17 Then
                Dim MemoEdit As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
                MemoEdit = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("MemoExEdit"), DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit)
                RowProps.RowEdit = MemoEdit
            End If

            If RowNbr = 3 Then
                Dim HyperLinkEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
                HyperLinkEditRepository = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("HyperLinkEdit"), DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit)
                HyperLinkEditRepository.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
                RowProps.RowEdit = HyperLinkEditRepository
            End If

            If RowNbr = 15 Then
                Dim LookupManufacturer As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
                LookupManufacturer = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit"), DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)
                LookupManufacturer.DataSource = MainForm.ds.Tables("Manufacturers")
                LookupManufacturer.DisplayMember = "f2"
                LookupManufacturer.ValueMember = "f1"
                RowProps.RowEdit = LookupManufacturer
                LookupManufacturer.PopulateColumns()
                For index As Integer = (LookupManufacturer.Columns.Count - 1) To 0 Step -1
                    If LookupManufacturer.Columns.Item(index).FieldName <> "f2" Then
                        LookupManufacturer.Columns.Remove(LookupManufacturer.Columns.Item(index))
                    End If
                Next
                LookupManufacturer.Columns.Item(0).Caption = ResMgr.GetString("Manufacturer")
            End If

            If RowNbr = 14 Then
                Dim LookupTax As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
                LookupTax = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit"), DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)
                LookupTax.DataSource = MainForm.ds.Tables("Tax")
                LookupTax.DisplayMember = "f2"
                LookupTax.ValueMember = "f1"
                RowProps.RowEdit = LookupTax
                LookupTax.PopulateColumns()
                For index As Integer = (LookupTax.Columns.Count - 1) To 0 Step -1
                    If LookupTax.Columns.Item(index).FieldName <> "f2" Then
                        LookupTax.Columns.Remove(LookupTax.Columns.Item(index))
                    End If
                Next
                LookupTax.Columns.Item(0).Caption = ResMgr.GetString("Tax")
            End If

            ' Rows 13 and 21 store the strings "1" and "0" for the checked and unchecked states,
            ' matching the list grid's checkbox columns.
            If RowNbr = 13 Then ' checkboxes
                Dim CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
                CheckEdit = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("CheckEdit"), DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit)
                CheckEdit.ValueChecked = "1"
                CheckEdit.ValueUnchecked = "0"
                RowProps.RowEdit = CheckEdit
            End If

            If RowNbr = 21 Then ' checkboxes
                Dim CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
                CheckEdit = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("CheckEdit"), DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit)
                CheckEdit.ValueChecked = "1"
                CheckEdit.ValueUnchecked = "0"
                RowProps.RowEdit = CheckEdit
            End If

            ' Row 0 is the category lookup. It shows f3, stores f1, and reads from the filtered
            ' DataViewCategories rather than the whole table.
            If RowNbr = 0 Then
                Dim LookupCategory As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
                LookupCategory = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("LookUpEdit"), DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)
                Dim dv As New DataView
                ' Only categories whose f4 matches the current language are shown, sorted by name.
                ' The view is built when this runs, so a later language change is not reflected
                ' until row 0 is set up again.
                ' This is kept in the shared field, so every ProductsForm sees the same view, and
                ' each setup of row 0 replaces it.
                DataViewCategories = New DataView(MainForm.ds.Tables("Categories"), "f4 = '" + MainForm.Language + "'", "f3", DataViewRowState.CurrentRows)
                LookupCategory.DataSource = DataViewCategories
                LookupCategory.DisplayMember = "f3"
                LookupCategory.ValueMember = "f1"
                RowProps.RowEdit = LookupCategory
                LookupCategory.PopulateColumns()

                ' Only the f3 column is kept, so the drop-down lists category names only. Index 0
                ' then refers to it for the localized caption.
                For index As Integer = (LookupCategory.Columns.Count - 1) To 0 Step -1
                    If LookupCategory.Columns.Item(index).FieldName <> "f3" Then
                        LookupCategory.Columns.Remove(LookupCategory.Columns.Item(index))
                    End If
                Next
                LookupCategory.Columns.Item(0).Caption = ResMgr.GetString("Category")
            End If
            ' date boxes
            If RowNbr = 10 Or RowNbr = 11 Or RowNbr = 9 Or RowNbr = 20 Then
                Try
                    ' Rows 9, 10, 11 and 20 show dates with the standard long date pattern "D" and
                    ' are edited with a date picker.
                    RowProps.Format.FormatType = DevExpress.Utils.FormatType.DateTime
                    RowProps.Format.FormatString = "D"
                    Dim DateTimeRepository As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
                    DateTimeRepository = CType(MainForm.frmProductsGrid.vgProductDetails.RepositoryItems.Add("DateEdit"), DevExpress.XtraEditors.Repository.RepositoryItemDateEdit)
                    RowProps.RowEdit = DateTimeRepository
                Catch
                    System.Windows.Forms.MessageBox.Show("datum")
                End Try
            End If

            ' Rows 18 and 22 remain in the grid but are hidden, so their values stay bound without
            ' being shown.
            If RowNbr = 18 Then
                RowProps.Row.Visible = False
            End If

            If RowNbr = 22 Then
                RowProps.Row.Visible = False
            End If

        Catch ex As Exception
            MessageBox.Show("ROW " + ex.Message)
        End Try


    End Function

    ''' <summary>
    ''' Scans every row of the named table in MainForm.ds and sets ColumnUpdate to UpdateValue on
    ''' each row whose ColumnSearch equals SearchValue. Rows holding DBNull in the search column are
    ''' skipped. Several matches are all updated, and no match changes nothing. An unknown table or
    ''' column name ends up in the Catch and shows a message.
    ''' </summary>
    Public Shared Sub UpdateGC(ByVal TableName As String, ByVal ColumnSearch As String, ByVal SearchValue As String, ByVal ColumnUpdate As String, ByVal UpdateValue As String)
        Dim Row As DataRow
        Try
            For Each Row In MainForm.ds.Tables(TableName).Rows
                ' AndAlso makes the null check run first, so the equality test is never applied to
                ' a DBNull value.
                If Not IsDBNull(Row.Item(ColumnSearch)) AndAlso Row.Item(ColumnSearch) = SearchValue Then
                    Row.Item(ColumnUpdate) = UpdateValue
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("Error Function UpdateGC: " + ex.Message)
        End Try

    End Sub
End Class
