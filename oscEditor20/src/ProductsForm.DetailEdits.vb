' Writes edits made in the product detail vertical grid back to the shop database and mirrors them
' into the in-memory product list. One change handler maps the name of the edited grid row to a
' target table, column and key clause, and calls UpdateGC to update the matching row of the
' "Products" DataTable, keyed by its f2 column. It then builds an UPDATE statement and passes it
' to MainForm.ShowMessages together with the operation name "Update". Special-price rows first
' make sure a specials record exists, creating one through InsertSpecial and storing
' MainForm.LastInsertID in list column 22. Rows rowf24 to rowf44 are mapped onto MainForm's
' configured extra product or description columns, and QuoteSqlValue escapes each value placed
' after SET.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Resources
Imports CoreLab.MySql
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Runs once per changed cell in vgProductDetails. The work has two phases. First, one branch
    ''' picked by e.Row.Name fills dbColumn, tName and languageClause, and may write to the list or
    ''' the specials table straight away. Then the common tail at the end turns those locals into a
    ''' single UPDATE keyed by products_id. The product is identified by MainForm.ProductNbr, and
    ''' the list row by MainForm.RowNbr, so both must point at the product shown in the detail grid
    ''' before the edit happens.
    ''' </summary>
    Private Sub vgProductDetails_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs) Handles vgProductDetails.CellValueChanged
        ' These strings start as Nothing. The later code depends on that: an unset languageClause
        ' adds no text when it is concatenated, and an unset dbColumn fails the final dbColumn <>
        ' "" test, so nothing is sent.
        Dim dbColumn As String, dbValue As String, tName As String, sqlQuote As String, languageClause As String
        Dim sql_query1 As String, ProductNbr, SpecialNbr As String
        Dim newvalue As String, newvalueh As String
        Dim taxClassId As Integer

        With GridView1
            Try
                ' Column 14 of the current list row is passed to CalculateGrossPrice. If it cannot
                ' be read, the exception is swallowed and taxClassId stays 0.
                taxClassId = CType(.GetRowCellValue(MainForm.RowNbr, .Columns(14)), Integer)
            Catch ex As Exception
            End Try
        End With

        ' While MainForm is inserting a new row, no list or database write happens here. Only the
        ' cursor is reset at the end of the method.
        If Not MainForm.InsertingNewRow Then
            StatusBar1.Caption = MLString.ml_string(225, "Updating Values")
            ' The wait cursor set here is put back at the end of the method, on every path through
            ' it, including the new-row path.
            Cursor.Current = Cursors.WaitCursor
            With GridView1
                Try
                    ' Column 22 of the list row holds the specials_id of the product's special. If
                    ' the read throws, SpecialNbr stays Nothing, and Nothing equals "" in Visual
                    ' Basic, so the specials branches then create a new special.
                    SpecialNbr = CType(.GetRowCellValue(MainForm.RowNbr, .Columns(22)), String)
                Catch ex As Exception
                End Try
            End With
            Try
                ' dbValue holds the new cell value. Later branches may replace it with a fixed
                ' number or a converted date before it is written.
                dbValue = e.Value
            Catch ex As Exception
                ' If the conversion fails, the message is shown and the method carries on with
                ' dbValue still Nothing. The later statement then writes '' through QuoteSqlValue.
                MessageBox.Show("No ValueToUpdate Error:" + ex.Message)
            End Try
            Try
                ' ProductNbr serves as the key in two places. It matches the f2 column for
                ' UpdateGC and the Products filter, and it is placed unquoted after "products_id
                ' =" in every general UPDATE.
                ProductNbr = MainForm.ProductNbr
            Catch ex As Exception
                MessageBox.Show("ProdNbr Error:" + ex.Message)
            End Try

            ' Each If below is tested on its own, but row names are distinct, so at most one of
            ' these branches applies to a given edit. Whatever locals that branch leaves set
            ' decide the statement built at the end.
            If e.Row.Name = "rowf1" Then
                dbColumn = "categories_id"
                ' A product linked to several categories has one row per category here, and only
                ' its link to the category being browsed is moved.
                tName = "" + MainForm.TablePrefix + "products_to_categories"
                sqlQuote = ""
                ' The filter counts the rows for this product in the current language. For
                ' example, a product filed under two categories yields 2 rows, so the clause gains
                ' "and categories_id=" plus MainForm.CategoryNbr. With one row, languageClause
                ' stays Nothing and the update is keyed by products_id alone.
                If MainForm.ds.Tables("Products").Select("[f2] = '" & ProductNbr & "' and [f19] = '" & MainForm.Language & "'").Length > 1 Then languageClause = " and categories_id=" & MainForm.CategoryNbr
                ' UpdateGC is called with the list table name, the key column f2, the key value,
                ' the target column and the new value. The f-number of the target column matches
                ' the suffix of the row name.
                UpdateGC("Products", "f2", ProductNbr, "f1", dbValue)
            End If

            If e.Row.Name = "rowf3" Then
                dbColumn = "products_name"
                tName = "" + MainForm.TablePrefix + "products_description"
                sqlQuote = "'"
                ' A description row exists per language, so the language clause limits the update
                ' to the text in the language currently being edited.
                languageClause = " and language_id=" & MainForm.Language
            End If
            If e.Row.Name = "rowf4" Then
                dbColumn = "products_url"
                tName = "" + MainForm.TablePrefix + "products_description"
                sqlQuote = "'"
                languageClause = " and language_id=" & MainForm.Language
            End If

            If e.Row.Name = "rowf6" Then
                ' A non-numeric price leaves dbColumn unset and skips UpdateGC, so neither the
                ' list nor the database changes.
                If IsNumeric(e.Value) Then
                    dbColumn = "products_price"
                    tName = "" + MainForm.TablePrefix + "products"
                    ' The list is refreshed before its price cell is changed. The FixNumber result
                    ' computed next is what both the list and, without TaxInc, the database
                    ' receive.
                    gcProductList.Refresh()
                    dbValue = MainForm.FixNumber(dbValue)
                    UpdateGC("Products", "f2", ProductNbr, "f6", dbValue)
                    If MainForm.TaxInc Then
                        'since price excl tax has been changed, calculate and update to gross price also
                        newvalueh = MainForm.CalculateGrossPrice(CType(e.Value, Decimal), taxClassId)
                        newvalueh = MainForm.FixNumber(newvalueh)
                    End If
                Else

                    ' No dbColumn is set on this path, so the tail reports "Nothing updated."
                    ' after the message box closes.
                    MessageBox.Show(MLString.ml_string(226, "Price has to be numeric"))
                End If
            End If

            If e.Row.Name = "rowf7" Then
                dbColumn = "products_model"
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                UpdateGC("Products", "f2", ProductNbr, "f7", dbValue)
            End If

            If e.Row.Name = "rowf8" Then
                dbColumn = "products_image"
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                UpdateGC("Products", "f2", ProductNbr, "f8", dbValue)
            End If

            If e.Row.Name = "rowf9" Then
                If IsNumeric(e.Value) Then
                    dbColumn = "products_quantity"
                    tName = "" + MainForm.TablePrefix + "products"
                    ' The quantity goes to the list as typed. The database gets the same string,
                    ' quoted by QuoteSqlValue.
                    UpdateGC("Products", "f2", ProductNbr, "f9", dbValue)
                Else
                    MessageBox.Show(MLString.ml_string(227, "Quantity has to be numeric"))
                End If
            End If

            If e.Row.Name = "rowf10" Then
                dbColumn = "products_date_added"
                newvalue = dbValue
                ' Unlike the special expiry date, this date reaches both the list and the database
                ' in the ConvertDateToMySQL form.
                dbValue = ConvertDateToMySQL(newvalue)
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""
                UpdateGC("Products", "f2", ProductNbr, "f10", dbValue)
            End If
            If e.Row.Name = "rowf11" Then
                dbColumn = "products_last_modified"
                newvalue = dbValue
                dbValue = ConvertDateToMySQL(newvalue)
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""
                UpdateGC("Products", "f2", ProductNbr, "f11", dbValue)
            End If

            If e.Row.Name = "rowf12" Then
                dbColumn = "products_date_available"
                newvalue = dbValue
                dbValue = ConvertDateToMySQL(newvalue)
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""
                UpdateGC("Products", "f2", ProductNbr, "f12", dbValue)
            End If

            If e.Row.Name = "rowf13" Then
                If IsNumeric(e.Value) Then
                    dbColumn = "products_weight"
                    tName = "" + MainForm.TablePrefix + "products"
                    sqlQuote = ""
                    languageClause = ""
                    UpdateGC("Products", "f2", ProductNbr, "f13", dbValue)
                Else
                    MessageBox.Show(MLString.ml_string(222, "Weight has to be numeric"))
                End If
            End If

            'rowf14 ProductsStatus

            If e.Row.Name = "rowf14" Then
                dbColumn = "products_status"
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = ""
                languageClause = ""
                ' The status is not checked here. Whatever value the grid cell holds is written to
                ' both the list and the database.
                UpdateGC("Products", "f2", ProductNbr, "f14", dbValue)
            End If

            'rowf15 ProductsTaxClass
            If e.Row.Name = "rowf15" Then
                dbColumn = "products_tax_class_id"
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = ""
                languageClause = ""
                UpdateGC("Products", "f2", ProductNbr, "f15", dbValue)
            End If

            'rowf16 ProductsManufacturer
            If e.Row.Name = "rowf16" Then
                dbColumn = "manufacturers_id"
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = ""
                languageClause = ""
                UpdateGC("Products", "f2", ProductNbr, "f16", dbValue)
            End If

            'rowf18 ProductsDescription
            If e.Row.Name = "rowf18" Then
                dbColumn = "products_description"
                tName = "" + MainForm.TablePrefix + "products_description"
                sqlQuote = "'"
                languageClause = " and language_id=" & MainForm.Language
            End If

            'rowf20 SpecialsNewProductsPrice
            If e.Row.Name = "rowf20" Then
                ' No special exists yet for this product, so one is inserted first. The price
                ' update then needs the specials_id that insert produces.
                If SpecialNbr = "" Then
                    InsertSpecial()
                    ' Storing the new id in list column 22 means the next edit of a special row
                    ' reads it at the top of the method and does not insert a second special.
                    GridView1.SetRowCellValue(MainForm.RowNbr, GridView1.Columns(22), MainForm.LastInsertID)
                    SpecialNbr = MainForm.LastInsertID
                    StatusBar1.Caption = "Value Special Price inserted."
                End If
                If IsNumeric(e.Value) Then
                    dbColumn = "specials_new_products_price"
                    tName = "" + MainForm.TablePrefix + "specials"
                    sqlQuote = ""
                    languageClause = ""
                    ' The list receives the value as typed. Neither FixNumber nor the gross price
                    ' calculation is applied to it.
                    UpdateGC("Products", "f2", ProductNbr, "f20", CStr(e.Value))

                    'convert to gross
                    If MainForm.TaxInc Then
                        'since price excl tax has been changed, calculate and update to gross price also
                        newvalueh = MainForm.CalculateGrossPrice(CType(e.Value, Decimal), taxClassId)
                        newvalueh = MainForm.FixNumber(newvalueh)
                    Else
                        ' Without TaxInc, this specials_id update writes the FixNumber form of the
                        ' value. The general update at the end writes dbValue unchanged.
                        newvalueh = MainForm.FixNumber(dbValue)
                    End If
                    ' This update is keyed by specials_id. dbColumn stays set, so the general
                    ' update below also runs against the specials table, keyed by products_id and
                    ' with the same value.
                    sql_query1 = "Update " & tName & " SET " & dbColumn & " = " & QuoteSqlValue(newvalueh) & " where specials_id = " & SpecialNbr & languageClause
                    MainForm.ShowMessages(0, sql_query1, "Update", 0)
                    StatusBar1.Caption = "Value Special Price updated."
                Else
                    MessageBox.Show(MLString.ml_string(805, "Special Price has to be numeric"))
                End If
            End If

            'rowf21 SpecialsPriceExpires
            If e.Row.Name = "rowf21" Then
                If SpecialNbr = "" Then
                    InsertSpecial()
                    GridView1.SetRowCellValue(MainForm.RowNbr, GridView1.Columns(22), MainForm.LastInsertID)
                    SpecialNbr = MainForm.LastInsertID
                End If
                ' dbColumn is set here as well, so after the specials_id update below, the general
                ' update also writes expires_date into the specials table, keyed by products_id.
                dbColumn = "expires_date"
                tName = "" + MainForm.TablePrefix + "specials"
                sqlQuote = ""
                languageClause = ""
                newvalue = dbValue
                dbValue = ConvertDateToMySQL(newvalue)
                ' The list receives the unconverted e.Value, while both database updates use the
                ' ConvertDateToMySQL result held in dbValue.
                UpdateGC("Products", "f2", ProductNbr, "f21", e.Value)
                sql_query1 = "Update " & tName & " SET " & dbColumn & " = " & QuoteSqlValue(dbValue) & " where specials_id = " & SpecialNbr & languageClause
                ' The built statement is echoed to the console before it is passed on.
                Console.Write("SQL Special Date: " + sql_query1)
                MainForm.ShowMessages(0, sql_query1, "Update", 0)
                StatusBar1.Caption = "Value Special Price updated."
            End If

            'rowf22 SpecialsStatus
            If e.Row.Name = "rowf22" Then
                If SpecialNbr = "" Then
                    InsertSpecial()
                    GridView1.SetRowCellValue(MainForm.RowNbr, GridView1.Columns(22), MainForm.LastInsertID)
                    SpecialNbr = MainForm.LastInsertID
                End If
                dbColumn = "status"
                tName = "" + MainForm.TablePrefix + "specials"
                sqlQuote = ""
                languageClause = ""

                UpdateGC("Products", "f2", ProductNbr, "f22", CStr(e.Value))

                ' The status is written as the raw e.Value. Because dbColumn is set, the general
                ' update at the end repeats the same write keyed by products_id.
                sql_query1 = "Update " & tName & " SET " & dbColumn & " = " & QuoteSqlValue(e.Value) & " where specials_id = " & SpecialNbr & languageClause
                MainForm.ShowMessages(0, sql_query1, "Update", 0)
                StatusBar1.Caption = MLString.ml_string(228, "Values updated.")
            End If

            ' These counters are reset on every edit. Only the extra-field branch below may raise
            ' them, so a value left over from an earlier edit cannot switch the target table at
            ' the end.
            MainForm.AddFieldsRefCountCounter = 0
            MainForm.AddDescrFieldsRefCountCounter = 0

            'rowf24 ProductsAddField
            If e.Row.Name = "rowf24" Then
                If MainForm.AddFieldsRefCount > 0 Then
                    dbColumn = MainForm.AddFieldsRef(0, 0)
                    ' Only product extras are mirrored into the list. Description extras are
                    ' written to the database alone.
                    UpdateGC("Products", "f2", ProductNbr, "f24", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products"
                    languageClause = ""
                Else
                    ' The description index is the slot number minus the count of product extras.
                    ' With AddFieldsRefCount = 0, rowf24 uses AddDescrFieldsRef(0, 0).
                    dbColumn = MainForm.AddDescrFieldsRef(0 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            ElseIf e.Row.Name = "rowf25" Then
                If MainForm.AddFieldsRefCount > 1 Then
                    dbColumn = MainForm.AddFieldsRef(1, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f25", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products"
                    languageClause = ""
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(1 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            ElseIf e.Row.Name = "rowf26" Then
                If MainForm.AddFieldsRefCount > 2 Then
                    dbColumn = MainForm.AddFieldsRef(2, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f26", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products"
                    languageClause = ""
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(2 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            ElseIf e.Row.Name = "rowf27" Then
                If MainForm.AddFieldsRefCount > 3 Then
                    dbColumn = MainForm.AddFieldsRef(3, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f27", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products"
                    languageClause = ""
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(3 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            ElseIf e.Row.Name = "rowf28" Then
                If MainForm.AddFieldsRefCount > 4 Then
                    dbColumn = MainForm.AddFieldsRef(4, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f28", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products"
                    languageClause = ""
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(4 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                    tName = "" + MainForm.TablePrefix + "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            ElseIf e.Row.Name = "rowf29" Then
                If MainForm.AddFieldsRefCount > 5 Then
                    dbColumn = MainForm.AddFieldsRef(5, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f29", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    ' From rowf29 onward, the else path leaves tName as products. The counter
                    ' raised here switches it to products_description and adds the language clause
                    ' once the chain ends.
                    dbColumn = MainForm.AddDescrFieldsRef(5 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf30" Then
                If MainForm.AddFieldsRefCount > 6 Then
                    dbColumn = MainForm.AddFieldsRef(6, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f30", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(6 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf31" Then
                If MainForm.AddFieldsRefCount > 7 Then
                    dbColumn = MainForm.AddFieldsRef(7, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f31", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(7 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf32" Then
                If MainForm.AddFieldsRefCount > 8 Then
                    dbColumn = MainForm.AddFieldsRef(8, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f32", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(8 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf33" Then
                If MainForm.AddFieldsRefCount > 9 Then
                    dbColumn = MainForm.AddFieldsRef(9, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f33", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(9 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf34" Then
                If MainForm.AddFieldsRefCount > 10 Then
                    dbColumn = MainForm.AddFieldsRef(10, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f34", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(10 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf35" Then
                If MainForm.AddFieldsRefCount > 11 Then
                    dbColumn = MainForm.AddFieldsRef(11, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f35", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(11 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf36" Then
                If MainForm.AddFieldsRefCount > 12 Then
                    dbColumn = MainForm.AddFieldsRef(12, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f36", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(12 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf37" Then
                If MainForm.AddFieldsRefCount > 13 Then
                    dbColumn = MainForm.AddFieldsRef(13, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f37", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(13 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf38" Then
                If MainForm.AddFieldsRefCount > 14 Then
                    dbColumn = MainForm.AddFieldsRef(14, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f38", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(14 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf39" Then
                If MainForm.AddFieldsRefCount > 15 Then
                    dbColumn = MainForm.AddFieldsRef(15, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f39", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(15 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf40" Then
                If MainForm.AddFieldsRefCount > 16 Then
                    dbColumn = MainForm.AddFieldsRef(16, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f40", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(16 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf41" Then
                If MainForm.AddFieldsRefCount > 17 Then
                    dbColumn = MainForm.AddFieldsRef(17, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f41", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(17 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf42" Then
                If MainForm.AddFieldsRefCount > 18 Then
                    dbColumn = MainForm.AddFieldsRef(18, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f42", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(18 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf43" Then
                If MainForm.AddFieldsRefCount > 19 Then
                    dbColumn = MainForm.AddFieldsRef(19, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f43", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(19 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""

            ElseIf e.Row.Name = "rowf44" Then
                If MainForm.AddFieldsRefCount > 20 Then
                    dbColumn = MainForm.AddFieldsRef(20, 0)
                    UpdateGC("Products", "f2", ProductNbr, "f44", e.Value) 'prod models added 24072006
                    MainForm.AddFieldsRefCountCounter += 1
                Else
                    dbColumn = MainForm.AddDescrFieldsRef(20 - MainForm.AddFieldsRefCount, 0)
                    MainForm.AddDescrFieldsRefCountCounter += 1
                End If
                tName = "" + MainForm.TablePrefix + "products"
                sqlQuote = "'"
                languageClause = ""
            End If
            ' A description extra (counter raised above) lives per language in products_description.
            If MainForm.AddDescrFieldsRefCountCounter > 0 Then tName = "" + MainForm.TablePrefix + "products_description" : languageClause = " and language_id=" & MainForm.Language

            ' dbColumn is still Nothing when the row name matched no branch or a numeric check
            ' failed. In Visual Basic, Nothing compares equal to "", so those cases end here with
            ' "Nothing updated." and no statement is built.
            If dbColumn <> "" Then
                Try
                    ' With TaxInc set, the price or special price written is newvalueh, the result
                    ' of CalculateGrossPrice after FixNumber, while the product list got dbValue after
                    ' FixNumber (rowf6) or the value as typed (rowf20).
                    If MainForm.TaxInc And (e.Row.Name = "rowf6" Or e.Row.Name = "rowf20") Then
                        'value is already converted above with pseudo number update
                        sql_query1 = "Update " & tName & " SET " & dbColumn & " = " & QuoteSqlValue(newvalueh) & " where products_id = " & ProductNbr & languageClause

                    Else
                        ' Example for rowf7, typing ABC'1 for product 42: Update <prefix>products
                        ' SET products_model = 'ABC''1' where products_id = 42. An empty
                        ' languageClause adds nothing to the statement.
                        sql_query1 = "Update " & tName & " SET " & dbColumn & " = " & QuoteSqlValue(dbValue) & " where products_id = " & ProductNbr & languageClause
                    End If

                    ' The statement is handed to ShowMessages along with the operation name
                    ' "Update" and the two 0 arguments. The caption below is set only if neither
                    ' building the statement nor this call throws.
                    MainForm.ShowMessages(0, sql_query1, "Update", 0)

                    ' The caption names the column that was written, so the user can see which
                    ' field changed.
                    StatusBar1.Caption = MLString.ml_string(223, "Values updated (") & dbColumn & ")"
                Catch
                    ' Any exception raised while building or passing on the statement lands here.
                    ' The list may already hold the new value by this point.
                    StatusBar1.Caption = MLString.ml_string(253, "Error: Nothing updated.")
                End Try
            Else
                StatusBar1.Caption = MLString.ml_string(224, "Nothing updated.")
            End If
        End If
        ' This runs on both the new-row path and the update path, so the wait cursor set earlier
        ' never outlives the handler.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Turns any value into a single-quoted SQL string literal. Convert.ToString returns an empty
    ''' string for Nothing, so a missing value becomes ''.
    ''' </summary>
    Private Shared Function QuoteSqlValue(ByVal value As Object) As String
        ' Backslashes are doubled and single quotes are doubled inside the quotes. For example,
        ' a\b'c becomes 'a\\b''c'. Numbers are quoted as well, so prices and quantities also reach
        ' the statement as string literals.
        Return "'" & Replace(Replace(Convert.ToString(value), "\", "\\"), "'", "''") & "'"
    End Function

End Class
