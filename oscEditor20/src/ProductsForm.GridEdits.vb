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


    Private Sub gcProductList_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) _
        Handles GridView1.CellValueChanged

        Cursor.Current = Cursors.WaitCursor

        Dim taxClassId As Integer

        Try
            taxClassId = CType(GridView1.GetRowCellValue(e.RowHandle, GridView1.Columns(14)), Integer)
        Catch ex As Exception
        End Try
        
        Dim strProductID As String
        Dim temp2 As String = ""
        Dim temp3 As String
        Dim temp4 As String
        Dim temp5 As String
        Dim temp12 As String

        If MainForm.InsertingNewRow = False Then


            strProductID = CType(GridView1.GetRowCellValue(e.RowHandle, GridView1.Columns(1)), String)


            Dim strSpecialsID As String
            Try
                strSpecialsID = CType(GridView1.GetRowCellValue(e.RowHandle, GridView1.Columns(22)), String)
            Catch ex As Exception
            End Try

            StatusBar1.Caption = ml_string(787, "Updating Values...")

            temp5 = e.Value

            If e.Column.Name = "colf1" Then
                temp2 = "categories_id"
                temp12 = "" & TablePrefix & "products_to_categories"
                temp3 = ""
                UpdateGC("Products", "f2", strProductID, "f1", temp5)
            End If

            'Artikelname
            If e.Column.Name = "colf3" Then
                temp2 = "products_name"
                temp12 = "" & TablePrefix & "products_description"
                temp3 = "'"
                temp4 = " and language_id=" & MainForm.Language
            End If

            'ProductURL-Link
            If e.Column.Name = "colf4" Then
                temp2 = "products_url"
                temp12 = "" & TablePrefix & "products_description"
                temp3 = "'"
                temp4 = " and language_id=" & MainForm.Language
            End If

            'ProductPrice

            If e.Column.Name = "colf6" Then
                If IsNumeric(e.Value) = True Then
                    temp2 = "products_price"
                    temp12 = "" & TablePrefix & "products"
                    temp3 = ""
                    temp4 = ""
                    UpdateGC("Products", "f2", strProductID, "f6", CType(e.Value, String))

                    temp5 = FixNumber(temp5)
                    If TaxInc = True Then
                        temp5 = CalculateGrossPrice(CType(e.Value, Decimal), taxClassId)
                        temp5 = FixNumber(temp5)
                    End If
                Else
                    MessageBox.Show(ml_string(221, "Price hast to be numeric"))
                End If
            End If
            'Model
            If e.Column.Name = "colf7" Then
                Dim strTemp As String
                strTemp = e.Value
                If strTemp.Length <= 12 Then
                    temp2 = "products_model"
                    temp12 = "" & TablePrefix & "products"
                    temp3 = "'"
                    temp4 = ""
                    UpdateGC("Products", "f2", strProductID, "f7", CType(e.Value, String))
                Else
                    MessageBox.Show(ml_string(803, "12 characters is the maximum for the model field. Your Name has ") & _
                                    strTemp.Length & ml_string(804, "characters. Please use shorter model name and try again."))
                End If
            End If

            'Image
            If e.Column.Name = "colf8" Then
                temp2 = "products_image"
                temp12 = "" & TablePrefix & "products"
                temp3 = "'"
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f8", CType(e.Value, String))
            End If

            'Stock
            If e.Column.Name = "colf9" Then
                temp2 = "products_quantity"
                temp12 = "" & TablePrefix & "products"
                temp3 = ""
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f9", CType(e.Value, String))
            End If

            'ProductsAdded
            If e.Column.Name = "colf10" Then
                temp2 = "products_date_added"
                Dim strDate As String
                strDate = CType(e.Value, String)
                temp5 = ConvertDateToMySQL(strDate)
                temp12 = "" & TablePrefix & "products"
                temp3 = "'"
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f10", temp5)
            End If

            'ProductsLastModified
            If e.Column.Name = "colf11" Then
                temp2 = "products_last_modified"
                Dim strDate As String
                strDate = CType(e.Value, String)
                temp5 = ConvertDateToMySQL(strDate)
                temp12 = "" & TablePrefix & "products"
                temp3 = "'"
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f11", temp5)
            End If

            'ProductsDateAvailable
            If e.Column.Name = "colf12" Then
                temp2 = "products_date_available"
                Dim strDate As String
                strDate = CType(e.Value, String)
                temp5 = ConvertDateToMySQL(strDate)
                temp12 = "" & TablePrefix & "products"
                temp3 = "'"
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f12", temp5)
            End If

            'Weight
            If e.Column.Name = "colf13" Then
                If IsNumeric(e.Value) = True Then
                    temp2 = "products_weight"
                    temp12 = "" & TablePrefix & "products"
                    temp3 = ""
                    temp4 = ""
                    UpdateGC("Products", "f2", strProductID, "f13", temp5)
                Else
                    MessageBox.Show(ml_string(222, "Weight has to be numeric"))
                End If

            End If

            'ProductStatus
            If e.Column.Name = "colf14" Then
                temp2 = "products_status"
                temp12 = "" & TablePrefix & "products"
                temp3 = ""
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f14", temp5)
            End If

            'TaxClass
            If e.Column.Name = "colf15" Then
                temp2 = "products_tax_class_id"
                temp12 = "" & TablePrefix & "products"
                temp3 = ""
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f15", temp5)
            End If

            'Manufacturer
            If e.Column.Name = "colf16" Then
                temp2 = "manufacturers_id"
                temp12 = "" & TablePrefix & "products"
                temp3 = ""
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f16", temp5)
            End If

            'ProductDescription
            If e.Column.Name = "colf18" Then
                temp2 = "products_description"
                temp12 = "" & TablePrefix & "products_description"
                temp3 = "'"
                temp4 = " and language_id=" & MainForm.Language
            End If


            'SpecialsNewProductsPrice
            If e.Column.Name = "colf20" Then
                temp2 = "specials_new_products_price"
                temp12 = "" & TablePrefix & "specials"
                temp3 = ""
                temp4 = ""
                UpdateGC("Products", "f2", strProductID, "f20", CType(e.Value, String))

                temp5 = FixNumber(temp5)
                If TaxInc = True Then
                    temp5 = CalculateGrossPrice(CType(e.Value, Decimal), taxClassId)
                    temp5 = FixNumber(temp5)
                End If

            End If


            'Specials Date
            If e.Column.Name = "colf21" And strSpecialsID <> "" Then
                temp2 = "expires_date"
                temp12 = "" & TablePrefix & "specials"
                temp3 = ""
                temp4 = ""
                temp5 = ConvertDateToMySQL(CType(e.Value, String))
                UpdateGC("Products", "f2", strProductID, "f21", e.Value)

            End If

            'Specials Status
            If e.Column.Name = "colf22" Then
                If strSpecialsID = "" Then
                    InsertSpecial()
                    GridView1.SetRowCellValue(e.RowHandle, GridView1.Columns(22), LastInsertID)
                    strSpecialsID = LastInsertID


                End If
                temp2 = "status"
                temp12 = "" & TablePrefix & "specials"
                temp3 = ""
                temp4 = ""

                UpdateGC("Products", "f2", strProductID, "f22", CType(e.Value, String))
                Dim strquery As String
                strquery = "Update " & temp12 & " SET " & temp2 & " = " & FormatSqlValue(CType(e.Value, String), temp3) & _
                    " where specials_id = " & strSpecialsID & temp4
                ShowMessages(0, strquery, "Update", 0)
                StatusBar1.Caption = ml_string(228, "Values updated.")

            End If

            AddFieldsRefCountCounter = 0
            AddDescrFieldsRefCountCounter = 0
            'AddField 1


            If e.Column.Name = "colf24" Then
                If AddFieldsRefCount > 0 Then
                    temp2 = AddFieldsRef(0, 0)

                    UpdateGC("Products", "f2", strProductID, "f24", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If

                temp3 = "'"

            End If


            'AddField 2
            If e.Column.Name = "colf25" Then
                If AddFieldsRefCount > 1 Then
                    temp2 = AddFieldsRef(1, 0)

                    UpdateGC("Products", "f2", strProductID, "f25", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1

                    temp12 = "" & TablePrefix & "products"

                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 1, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 3
            If e.Column.Name = "colf26" Then
                If AddFieldsRefCount > 2 Then
                    temp2 = AddFieldsRef(2, 0)

                    UpdateGC("Products", "f2", strProductID, "f26", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1

                    temp12 = "" & TablePrefix & "products"

                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 2, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 4
            If e.Column.Name = "colf27" Then
                If AddFieldsRefCount > 3 Then
                    temp2 = AddFieldsRef(3, 0)

                    UpdateGC("Products", "f2", strProductID, "f27", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1

                    temp12 = "" & TablePrefix & "products"

                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 3, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 5
            If e.Column.Name = "colf28" Then
                If AddFieldsRefCount > 4 Then
                    temp2 = AddFieldsRef(4, 0)

                    UpdateGC("Products", "f2", strProductID, "f28", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 4, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 6
            If e.Column.Name = "colf29" Then
                If AddFieldsRefCount > 5 Then
                    temp2 = AddFieldsRef(5, 0)

                    UpdateGC("Products", "f2", strProductID, "f29", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 5, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 7
            If e.Column.Name = "colf30" Then
                If AddFieldsRefCount > 6 Then
                    temp2 = AddFieldsRef(6, 0)

                    UpdateGC("Products", "f2", strProductID, "f30", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 6, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 8
            If e.Column.Name = "colf31" Then
                If AddFieldsRefCount > 7 Then
                    temp2 = AddFieldsRef(7, 0)

                    UpdateGC("Products", "f2", strProductID, "f31", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 7, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 9
            If e.Column.Name = "colf32" Then
                If AddFieldsRefCount > 8 Then
                    temp2 = AddFieldsRef(8, 0)

                    UpdateGC("Products", "f2", strProductID, "f32", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 8, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 10
            If e.Column.Name = "colf33" Then
                If AddFieldsRefCount > 9 Then
                    temp2 = AddFieldsRef(9, 0)

                    UpdateGC("Products", "f2", strProductID, "f33", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 9, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

                MessageBox.Show("None; " & strProductID)
            End If

            'AddField 11
            If e.Column.Name = "colf34" Then
                If AddFieldsRefCount > 10 Then
                    temp2 = AddFieldsRef(10, 0)

                    UpdateGC("Products", "f2", strProductID, "f34", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 10, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 12
            If e.Column.Name = "colf35" Then
                If AddFieldsRefCount > 11 Then
                    temp2 = AddFieldsRef(11, 0)

                    UpdateGC("Products", "f2", strProductID, "f35", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 11, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 13
            If e.Column.Name = "colf36" Then
                If AddFieldsRefCount > 12 Then
                    temp2 = AddFieldsRef(12, 0)

                    UpdateGC("Products", "f2", strProductID, "f36", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 12, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 14
            If e.Column.Name = "colf37" Then
                If AddFieldsRefCount > 13 Then
                    temp2 = AddFieldsRef(13, 0)

                    UpdateGC("Products", "f2", strProductID, "f37", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 13, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 15
            If e.Column.Name = "colf38" Then
                If AddFieldsRefCount > 14 Then
                    temp2 = AddFieldsRef(14, 0)

                    UpdateGC("Products", "f2", strProductID, "f38", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 14, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 16
            If e.Column.Name = "colf39" Then
                If AddFieldsRefCount > 15 Then
                    temp2 = AddFieldsRef(15, 0)

                    UpdateGC("Products", "f2", strProductID, "f39", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 15, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 17
            If e.Column.Name = "colf40" Then
                If AddFieldsRefCount > 16 Then
                    temp2 = AddFieldsRef(16, 0)


                    UpdateGC("Products", "f2", strProductID, "f40", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 16, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 18
            If e.Column.Name = "colf41" Then
                If AddFieldsRefCount > 17 Then
                    temp2 = AddFieldsRef(17, 0)


                    UpdateGC("Products", "f2", strProductID, "f41", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 17, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 19
            If e.Column.Name = "colf42" Then
                If AddFieldsRefCount > 18 Then
                    temp2 = AddFieldsRef(18, 0)


                    UpdateGC("Products", "f2", strProductID, "f42", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 18, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 20
            If e.Column.Name = "colf43" Then
                If AddFieldsRefCount > 19 Then
                    temp2 = AddFieldsRef(19, 0)


                    UpdateGC("Products", "f2", strProductID, "f43", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 19, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"


            End If

            'AddField 21
            If e.Column.Name = "colf44" Then
                If AddFieldsRefCount > 20 Then
                    temp2 = AddFieldsRef(20, 0)


                    UpdateGC("Products", "f2", strProductID, "f44", CType(e.Value, String))

                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 20, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

            'AddField 22
            If e.Column.Name = "colf45" Then
                If AddFieldsRefCount > 21 Then
                    temp2 = AddFieldsRef(21, 0)


                    UpdateGC("Products", "f2", strProductID, "f45", CType(e.Value, String))


                    AddFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products"
                    temp4 = ""
                Else
                    temp2 = AddDescrFieldsRef(-AddFieldsRefCount + 21, 0)
                    AddDescrFieldsRefCountCounter += 1
                    temp12 = "" & TablePrefix & "products_description"
                    temp4 = " and language_id=" & MainForm.Language
                End If
                temp3 = "'"

            End If

        End If
        Try

            Dim strquery As String
            If temp2 <> "" Then
                Dim strValue As String = FormatSqlValue(temp5, temp3)
                If TaxInc = True And (e.Column.Name = "colf6" Or e.Column.Name = "colf20") Then
                    strquery = "Update " & temp12 & " SET " & temp2 & " = " & strValue & _
                        " where products_id = " & strProductID & temp4
                ElseIf e.Column.Name = "colf10" Or e.Column.Name = "colf21" Or e.Column.Name = "colf12" Or _
                    e.Column.Name = "colf21" Then

                    strquery = "Update " & temp12 & " SET " & temp2 & " = " & strValue & _
                        " where products_id = " & strProductID & temp4

                Else
                    strquery = "Update " & temp12 & " SET " & temp2 & " = " & strValue & _
                        " where products_id = " & strProductID & temp4
                End If
                ShowMessages(0, strquery, "Update", 0)
                StatusBar1.Caption = ml_string(223, "Values updated (") & temp2 & ")" & strquery

            Else
                StatusBar1.Caption = ml_string(224, "Nothing updated.")
            End If

        Catch ex As Exception
        End Try

        Cursor.Current = Cursors.Default

    End Sub

    Private Shared Function FormatSqlValue(ByVal value As String, ByVal quote As String) As String
        Dim number As Decimal
        If quote = "" AndAlso Not String.IsNullOrEmpty(value) AndAlso _
            Not String.Equals(value, "True", StringComparison.OrdinalIgnoreCase) AndAlso _
            Not String.Equals(value, "False", StringComparison.OrdinalIgnoreCase) AndAlso _
            Not Decimal.TryParse(value, System.Globalization.NumberStyles.Float, _
                                 System.Globalization.CultureInfo.InvariantCulture, number) Then
            quote = "'"
        End If
        If quote = "'" Then
            value = Replace(Replace(value, "\", "\\"), "'", "''")
        End If
        Return quote & value & quote
    End Function

End Class
