Imports System.Security.Cryptography


Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraPrinting.Native
Imports CoreLab.MySql



Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Runs after a cell in GridView1 is edited. The column name picks the target table, database
    ''' column, quoting and optional language filter, and most branches also pass the new value to
    ''' UpdateGC. A single UPDATE keyed by products_id is then built in the shared block at the end.
    ''' Only one column matches per event, so at most one branch sets dbColumn; an empty dbColumn
    ''' means nothing is written.
    ''' </summary>
    Private Sub gcProductList_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) _
        Handles GridView1.CellValueChanged

        ' The wait cursor is set back to the default as the last step of the handler.
        Cursor.Current = Cursors.WaitCursor

        ' Stays 0 if the read below fails. It is used only when TaxInc is set, as the tax class
        ' for the gross price of the product or special price.
        Dim taxClassId As Integer

        Try
            ' Reads by position, column index 14 of the view's Columns collection. The empty Catch
            ' covers a null or non-integer cell, leaving taxClassId at 0.
            taxClassId = CType(GridView1.GetRowCellValue(e.RowHandle, GridView1.Columns(14)), Integer)
        Catch ex As Exception
        End Try
        
        Dim strProductID As String
        ' An empty dbColumn marks "no write". Each branch sets it only after its own checks pass,
        ' so a failed check leaves it empty.
        Dim dbColumn As String = ""
        Dim sqlQuote As String
        ' Branches that never assign languageClause leave it Nothing, which VB concatenates as an
        ' empty string. A missing assignment therefore just drops the language filter from the
        ' WHERE clause.
        Dim languageClause As String
        Dim dbValue As String
        Dim dbTable As String

        ' While MainForm is inserting a new row, the whole mapping is skipped. dbColumn stays
        ' empty, so the shared block only reports "Nothing updated."
        If MainForm.InsertingNewRow = False Then


            ' The product id comes from column index 1. It goes unquoted into every WHERE clause
            ' and is passed to UpdateGC together with the key field name "f2".
            strProductID = CType(GridView1.GetRowCellValue(e.RowHandle, GridView1.Columns(1)), String)


            Dim strSpecialsID As String
            Try
                ' The specials id comes from column index 22. If the read fails it stays Nothing.
                ' VB string comparison treats Nothing like "", so the checks below treat a missing
                ' id the same as an empty one.
                strSpecialsID = CType(GridView1.GetRowCellValue(e.RowHandle, GridView1.Columns(22)), String)
            Catch ex As Exception
            End Try

            StatusBar1.Caption = ml_string(787, "Updating Values...")

            ' Implicit conversion of the edited value to text. This is the default value to write;
            ' the price and date branches replace it with a converted form.
            dbValue = e.Value

            ' The category goes to products_to_categories with no quote. FormatSqlValue will still
            ' add quotes if the text is not a number.
            If e.Column.Name = "colf1" Then
                dbColumn = "categories_id"
                dbTable = "" & TablePrefix & "products_to_categories"
                sqlQuote = ""
                UpdateGC("Products", "f2", strProductID, "f1", dbValue)
            End If

            'Artikelname
            If e.Column.Name = "colf3" Then
                ' Product name, stored per language in products_description. This branch does not
                ' call UpdateGC, so only the database is changed.
                dbColumn = "products_name"
                dbTable = "" & TablePrefix & "products_description"
                sqlQuote = "'"
                languageClause = " and language_id=" & MainForm.Language
            End If

            'ProductURL-Link
            If e.Column.Name = "colf4" Then
                dbColumn = "products_url"
                dbTable = "" & TablePrefix & "products_description"
                sqlQuote = "'"
                languageClause = " and language_id=" & MainForm.Language
            End If

            'ProductPrice

            If e.Column.Name = "colf6" Then
                ' Non-numeric input shows a message and sets no dbColumn, so nothing is written
                ' for this edit.
                If IsNumeric(e.Value) = True Then
                    dbColumn = "products_price"
                    dbTable = "" & TablePrefix & "products"
                    sqlQuote = ""
                    languageClause = ""
                    ' UpdateGC gets the value as typed. The database may get the converted gross
                    ' value computed below.
                    UpdateGC("Products", "f2", strProductID, "f6", CType(e.Value, String))

                    ' Without TaxInc the number is only passed through FixNumber. With TaxInc the
                    ' value is recomputed from e.Value and taxClassId and passed through FixNumber
                    ' again, so the first result is replaced.
                    dbValue = FixNumber(dbValue)
                    If TaxInc = True Then
                        dbValue = CalculateGrossPrice(CType(e.Value, Decimal), taxClassId)
                        dbValue = FixNumber(dbValue)
                    End If
                Else
                    MessageBox.Show(ml_string(221, "Price hast to be numeric"))
                End If
            End If
            'Model
            If e.Column.Name = "colf7" Then
                Dim strTemp As String
                strTemp = e.Value
                ' The limit is inclusive. A 12-character model such as "ABCD-1234567" is saved; a
                ' 13-character one shows the message with its length and writes nothing.
                If strTemp.Length <= 12 Then
                    dbColumn = "products_model"
                    dbTable = "" & TablePrefix & "products"
                    sqlQuote = "'"
                    languageClause = ""
                    UpdateGC("Products", "f2", strProductID, "f7", CType(e.Value, String))
                Else
                    MessageBox.Show(ml_string(803, "12 characters is the maximum for the model field. Your Name has ") & _
                                    strTemp.Length & ml_string(804, "characters. Please use shorter model name and try again."))
                End If
            End If

            'Image
            If e.Column.Name = "colf8" Then
                ' The image value is quoted and stored in the products table as given.
                dbColumn = "products_image"
                dbTable = "" & TablePrefix & "products"
                sqlQuote = "'"
                languageClause = ""
                UpdateGC("Products", "f2", strProductID, "f8", CType(e.Value, String))
            End If

            'Stock
            If e.Column.Name = "colf9" Then
                ' Stock is written unquoted only when FormatSqlValue sees a valid number; other
                ' text is quoted.
                dbColumn = "products_quantity"
                dbTable = "" & TablePrefix & "products"
                sqlQuote = ""
                languageClause = ""
                UpdateGC("Products", "f2", strProductID, "f9", CType(e.Value, String))
            End If

            'ProductsAdded
            If e.Column.Name = "colf10" Then
                ' All three date columns follow the same steps. The edited value is converted by
                ' ConvertDateToMySQL, and that converted text goes both to the database and to
                ' UpdateGC.
                dbColumn = "products_date_added"
                Dim strDate As String
                strDate = CType(e.Value, String)
                dbValue = ConvertDateToMySQL(strDate)
                dbTable = "" & TablePrefix & "products"
                sqlQuote = "'"
                languageClause = ""
                UpdateGC("Products", "f2", strProductID, "f10", dbValue)
            End If

            'ProductsLastModified
            If e.Column.Name = "colf11" Then
                dbColumn = "products_last_modified"
                Dim strDate As String
                strDate = CType(e.Value, String)
                dbValue = ConvertDateToMySQL(strDate)
                dbTable = "" & TablePrefix & "products"
                sqlQuote = "'"
                languageClause = ""
                UpdateGC("Products", "f2", strProductID, "f11", dbValue)
            End If

            'ProductsDateAvailable
            If e.Column.Name = "colf12" Then
                dbColumn = "products_date_available"
                Dim strDate As String
                strDate = CType(e.Value, String)
                dbValue = ConvertDateToMySQL(strDate)
                dbTable = "" & TablePrefix & "products"
                sqlQuote = "'"
                languageClause = ""
                UpdateGC("Products", "f2", strProductID, "f12", dbValue)
            End If

            'Weight
            If e.Column.Name = "colf13" Then
                ' Same rule as price, but there is no tax or FixNumber step. The raw edited text
                ' is written as is.
                If IsNumeric(e.Value) = True Then
                    dbColumn = "products_weight"
                    dbTable = "" & TablePrefix & "products"
                    sqlQuote = ""
                    languageClause = ""
                    UpdateGC("Products", "f2", strProductID, "f13", dbValue)
                Else
                    MessageBox.Show(ml_string(222, "Weight has to be numeric"))
                End If

            End If

            'ProductStatus
            If e.Column.Name = "colf14" Then
                ' Status, tax class and manufacturer are unquoted ids or flags. A Boolean cell
                ' converts to "True" or "False", which FormatSqlValue leaves unquoted so MySQL
                ' reads it as 1 or 0.
                dbColumn = "products_status"
                dbTable = "" & TablePrefix & "products"
                sqlQuote = ""
                languageClause = ""
                UpdateGC("Products", "f2", strProductID, "f14", dbValue)
            End If

            'TaxClass
            If e.Column.Name = "colf15" Then
                dbColumn = "products_tax_class_id"
                dbTable = "" & TablePrefix & "products"
                sqlQuote = ""
                languageClause = ""
                UpdateGC("Products", "f2", strProductID, "f15", dbValue)
            End If

            'Manufacturer
            If e.Column.Name = "colf16" Then
                dbColumn = "manufacturers_id"
                dbTable = "" & TablePrefix & "products"
                sqlQuote = ""
                languageClause = ""
                UpdateGC("Products", "f2", strProductID, "f16", dbValue)
            End If

            'ProductDescription
            If e.Column.Name = "colf18" Then
                ' The description is stored per language like the name. No UpdateGC call is made
                ' for it.
                dbColumn = "products_description"
                dbTable = "" & TablePrefix & "products_description"
                sqlQuote = "'"
                languageClause = " and language_id=" & MainForm.Language
            End If


            'SpecialsNewProductsPrice
            If e.Column.Name = "colf20" Then
                ' Follows the same numeric check, FixNumber and TaxInc recomputation as colf6. The
                ' target is the specials table, still matched on products_id in the shared block.
                If IsNumeric(e.Value) = True Then
                    dbColumn = "specials_new_products_price"
                    dbTable = "" & TablePrefix & "specials"
                    sqlQuote = ""
                    languageClause = ""
                    UpdateGC("Products", "f2", strProductID, "f20", CType(e.Value, String))

                    dbValue = FixNumber(dbValue)
                    If TaxInc = True Then
                        dbValue = CalculateGrossPrice(CType(e.Value, Decimal), taxClassId)
                        dbValue = FixNumber(dbValue)
                    End If
                Else
                    MessageBox.Show(ml_string(805, "Special Price has to be numeric"))
                End If

            End If


            'Specials Date
            If e.Column.Name = "colf21" And strSpecialsID <> "" Then
                dbColumn = "expires_date"
                dbTable = "" & TablePrefix & "specials"
                sqlQuote = ""
                languageClause = ""
                dbValue = ConvertDateToMySQL(CType(e.Value, String))
                UpdateGC("Products", "f2", strProductID, "f21", e.Value)

            End If

            'Specials Status
            If e.Column.Name = "colf22" Then
                ' With no special yet, InsertSpecial runs first. LastInsertID is read only after
                ' that call, so the new id can be put back into the grid and used as the key for
                ' the status update.
                If strSpecialsID = "" Then
                    InsertSpecial()
                    GridView1.SetRowCellValue(e.RowHandle, GridView1.Columns(22), LastInsertID)
                    strSpecialsID = LastInsertID


                End If
                ' dbColumn stays "status" after this branch. The shared block below therefore also
                ' builds an UPDATE on the specials table, keyed by products_id.
                dbColumn = "status"
                dbTable = "" & TablePrefix & "specials"
                sqlQuote = ""
                languageClause = ""

                UpdateGC("Products", "f2", strProductID, "f22", CType(e.Value, String))
                Dim strquery As String
                ' Unlike the other columns, the status is written here right away, keyed by
                ' specials_id. FormatSqlValue leaves a "True" or "False" check value unquoted.
                strquery = "Update " & dbTable & " SET " & dbColumn & " = " & FormatSqlValue(CType(e.Value, String), sqlQuote) & _
                    " where specials_id = " & strSpecialsID & languageClause
                ShowMessages(0, strquery, "Update", 0)
                StatusBar1.Caption = ml_string(228, "Values updated.")

            End If

            ' Both counters are reset on every edit. At most one added-field branch runs per edit,
            ' so each counter ends at 0 or 1.
            AddFieldsRefCountCounter = 0
            AddDescrFieldsRefCountCounter = 0
            'AddField 1


            If e.Column.Name = "colf24" Then
                If AddFieldsRefCount > 0 Then
                    dbColumn = AddFieldsRef(0, 0)

                    ' Only added fields stored in the products table are passed to UpdateGC. The
                    ' description-table branch skips it.
                    UpdateGC("Products", "f2", strProductID, "f24", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    ' With AddFieldsRefCount = 0 the index is 0, so the first added grid column
                    ' maps to the first description field.
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If

                ' Added fields are always quoted, so FormatSqlValue escapes backslashes and single
                ' quotes whatever the value is.
                sqlQuote = "'"

            End If


            'AddField 2
            If e.Column.Name = "colf25" Then
                ' The second added column is in products only if at least two product fields are
                ' defined. With AddFieldsRefCount = 1 it maps to AddDescrFieldsRef(-1+1) = 0.
                If AddFieldsRefCount > 1 Then
                    dbColumn = AddFieldsRef(1, 0)

                    UpdateGC("Products", "f2", strProductID, "f25", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1

                    dbTable = "" & TablePrefix & "products"

                    languageClause = ""
                Else
                    ' The description index is the column's position among the added columns minus
                    ' the number of product fields. Position 1 with one product field gives 0.
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 1, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 3
            If e.Column.Name = "colf26" Then
                If AddFieldsRefCount > 2 Then
                    dbColumn = AddFieldsRef(2, 0)

                    UpdateGC("Products", "f2", strProductID, "f26", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1

                    dbTable = "" & TablePrefix & "products"

                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 2, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 4
            If e.Column.Name = "colf27" Then
                If AddFieldsRefCount > 3 Then
                    dbColumn = AddFieldsRef(3, 0)

                    UpdateGC("Products", "f2", strProductID, "f27", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1

                    dbTable = "" & TablePrefix & "products"

                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 3, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 5
            If e.Column.Name = "colf28" Then
                If AddFieldsRefCount > 4 Then
                    dbColumn = AddFieldsRef(4, 0)

                    UpdateGC("Products", "f2", strProductID, "f28", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 4, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 6
            If e.Column.Name = "colf29" Then
                If AddFieldsRefCount > 5 Then
                    dbColumn = AddFieldsRef(5, 0)

                    UpdateGC("Products", "f2", strProductID, "f29", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 5, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 7
            If e.Column.Name = "colf30" Then
                If AddFieldsRefCount > 6 Then
                    dbColumn = AddFieldsRef(6, 0)

                    UpdateGC("Products", "f2", strProductID, "f30", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 6, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 8
            If e.Column.Name = "colf31" Then
                If AddFieldsRefCount > 7 Then
                    dbColumn = AddFieldsRef(7, 0)

                    UpdateGC("Products", "f2", strProductID, "f31", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 7, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 9
            If e.Column.Name = "colf32" Then
                If AddFieldsRefCount > 8 Then
                    dbColumn = AddFieldsRef(8, 0)

                    UpdateGC("Products", "f2", strProductID, "f32", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 8, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 10
            If e.Column.Name = "colf33" Then
                ' The tenth added column uses AddFieldsRef index 9 when ten or more product fields
                ' exist. Otherwise it uses description index 9 minus AddFieldsRefCount.
                If AddFieldsRefCount > 9 Then
                    dbColumn = AddFieldsRef(9, 0)

                    UpdateGC("Products", "f2", strProductID, "f33", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 9, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

                MessageBox.Show("None; " & strProductID)
            End If

            'AddField 11
            If e.Column.Name = "colf34" Then
                If AddFieldsRefCount > 10 Then
                    dbColumn = AddFieldsRef(10, 0)

                    UpdateGC("Products", "f2", strProductID, "f34", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 10, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 12
            If e.Column.Name = "colf35" Then
                ' From here on, each block moves the threshold and both indexes up by one. A new
                ' added column needs the next colf name and index, or its edits will write
                ' nothing.
                If AddFieldsRefCount > 11 Then
                    dbColumn = AddFieldsRef(11, 0)

                    UpdateGC("Products", "f2", strProductID, "f35", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 11, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 13
            If e.Column.Name = "colf36" Then
                If AddFieldsRefCount > 12 Then
                    dbColumn = AddFieldsRef(12, 0)

                    UpdateGC("Products", "f2", strProductID, "f36", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 12, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 14
            If e.Column.Name = "colf37" Then
                If AddFieldsRefCount > 13 Then
                    dbColumn = AddFieldsRef(13, 0)

                    UpdateGC("Products", "f2", strProductID, "f37", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 13, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 15
            If e.Column.Name = "colf38" Then
                If AddFieldsRefCount > 14 Then
                    dbColumn = AddFieldsRef(14, 0)

                    UpdateGC("Products", "f2", strProductID, "f38", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 14, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 16
            If e.Column.Name = "colf39" Then
                If AddFieldsRefCount > 15 Then
                    dbColumn = AddFieldsRef(15, 0)

                    UpdateGC("Products", "f2", strProductID, "f39", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 15, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 17
            If e.Column.Name = "colf40" Then
                If AddFieldsRefCount > 16 Then
                    dbColumn = AddFieldsRef(16, 0)


                    UpdateGC("Products", "f2", strProductID, "f40", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 16, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 18
            If e.Column.Name = "colf41" Then
                If AddFieldsRefCount > 17 Then
                    dbColumn = AddFieldsRef(17, 0)


                    UpdateGC("Products", "f2", strProductID, "f41", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 17, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 19
            If e.Column.Name = "colf42" Then
                If AddFieldsRefCount > 18 Then
                    dbColumn = AddFieldsRef(18, 0)


                    UpdateGC("Products", "f2", strProductID, "f42", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 18, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 20
            If e.Column.Name = "colf43" Then
                If AddFieldsRefCount > 19 Then
                    dbColumn = AddFieldsRef(19, 0)


                    UpdateGC("Products", "f2", strProductID, "f43", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 19, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"


            End If

            'AddField 21
            If e.Column.Name = "colf44" Then
                If AddFieldsRefCount > 20 Then
                    dbColumn = AddFieldsRef(20, 0)


                    UpdateGC("Products", "f2", strProductID, "f44", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 20, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

            'AddField 22
            If e.Column.Name = "colf45" Then
                ' colf45 is the last mapped column, index 21, which makes 22 added columns in all.
                ' Edits to any higher-numbered column leave dbColumn empty.
                If AddFieldsRefCount > 21 Then
                    dbColumn = AddFieldsRef(21, 0)


                    UpdateGC("Products", "f2", strProductID, "f45", CType(e.Value, String))


                    AddFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products"
                    languageClause = ""
                Else
                    dbColumn = AddDescrFieldsRef(-AddFieldsRefCount + 21, 0)
                    AddDescrFieldsRefCountCounter += 1
                    dbTable = "" & TablePrefix & "products_description"
                    languageClause = " and language_id=" & MainForm.Language
                End If
                sqlQuote = "'"

            End If

        End If
        ' The empty Catch covers building the statement and the ShowMessages call. If either
        ' throws, the status caption keeps "Updating Values...".
        Try

            Dim strquery As String
            ' dbColumn is empty when no column matched, when an input check failed, or when a new
            ' row is being inserted.
            If dbColumn <> "" Then
                ' Quoting is decided only here. An unquoted branch still gets quotes when its
                ' value is not a number, an empty value or a True/False flag.
                Dim strValue As String = FormatSqlValue(dbValue, sqlQuote)
                ' All three branches build the same text: the table, column and value, filtered by
                ' products_id plus the language clause when one was set.
                If TaxInc = True And (e.Column.Name = "colf6" Or e.Column.Name = "colf20") Then
                    strquery = "Update " & dbTable & " SET " & dbColumn & " = " & strValue & _
                        " where products_id = " & strProductID & languageClause
                ElseIf e.Column.Name = "colf10" Or e.Column.Name = "colf21" Or e.Column.Name = "colf12" Or _
                    e.Column.Name = "colf21" Then

                    strquery = "Update " & dbTable & " SET " & dbColumn & " = " & strValue & _
                        " where products_id = " & strProductID & languageClause

                Else
                    strquery = "Update " & dbTable & " SET " & dbColumn & " = " & strValue & _
                        " where products_id = " & strProductID & languageClause
                End If
                ' The finished UPDATE text is passed to ShowMessages, the same call the
                ' special-status branch uses.
                ShowMessages(0, strquery, "Update", 0)
                ' The caption ends with the column name and the full statement, so the exact SQL
                ' sent can be seen after each edit.
                StatusBar1.Caption = ml_string(223, "Values updated (") & dbColumn & ")" & strquery

            Else
                StatusBar1.Caption = ml_string(224, "Nothing updated.")
            End If

        Catch ex As Exception
        End Try

        ' Set back to the default here, after both the mapping and the write have finished.
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Renders a value for an SQL SET clause. With no quote requested, the value stays bare only if
    ''' it is empty, "True" or "False" in any case, or a decimal in the invariant culture. Anything
    ''' else is forced into single quotes. Examples: ("12.5", "") gives 12.5, ("1e3", "") stays
    ''' bare, ("12,5", "") gives '12,5', and ("O'Brien", "'") gives 'O''Brien'.
    ''' </summary>
    Private Shared Function FormatSqlValue(ByVal value As String, ByVal quote As String) As String
        Dim number As Decimal
        ' NumberStyles.Float allows a sign, a decimal point, an exponent and surrounding spaces,
        ' but no thousands separator. Text like "1,200" therefore fails TryParse and gets quoted.
        If quote = "" AndAlso Not String.IsNullOrEmpty(value) AndAlso _
            Not String.Equals(value, "True", StringComparison.OrdinalIgnoreCase) AndAlso _
            Not String.Equals(value, "False", StringComparison.OrdinalIgnoreCase) AndAlso _
            Not Decimal.TryParse(value, System.Globalization.NumberStyles.Float, _
                                 System.Globalization.CultureInfo.InvariantCulture, number) Then
            quote = "'"
        End If
        If quote = "'" Then
            ' Backslashes are doubled first, then each single quote is doubled. "C:\img" becomes
            ' C:\\img, which keeps MySQL from reading the backslash as an escape.
            value = Replace(Replace(value, "\", "\\"), "'", "''")
        End If
        ' An empty value with no quote returns an empty string. The SET clause then ends right
        ' after the equals sign.
        Return quote & value & quote
    End Function

End Class
