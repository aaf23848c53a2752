' Drives the product list grid. A mouse press on a data row loads that product into the detail
' vertical grid and the picture controls, the navigator's Remove button deletes the product, and a
' new grid row becomes one product row per language. The mouse handler stores the clicked product
' number on MainForm. The delete handler reads that same MainForm.ProductNbr, so Remove acts on
' whichever product was last stored there. New rows take their category, id and language from
' MainForm and their other values from ProductDetailsForm.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports System.xml
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on every mouse press over the list grid. CalcHitInfo maps the press point to a row
    ''' handle. Only a data row refreshes the detail pane. The toolbar buttons at the end are
    ''' enabled on any press, including one on a header or an empty area.
    ''' </summary>
    Private Sub gcProductList_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcProductList.MouseDown
        Dim pos As New System.Drawing.Point(e.X, e.Y)
        Dim mouseLocation As Point = pos
        Dim newText2 = ""
        Dim View = CType(gcProductList.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo()
        ghi = GridView1.CalcHitInfo(pos)
        ' The handle is turned into text and then compared with zero, which VB evaluates
        ' numerically. A negative handle, such as a press outside any data row, therefore skips
        ' the whole block.
        If ghi.RowHandle.ToString >= 0 Then
            MainForm.frmProductsGrid.vgProductDetails.Visible = True

            Try
                ' Column 1 holds the product number that acts as the key. It is stored on MainForm
                ' for the delete handler and becomes the f2 value in the detail filter.
                Dim modelno As String = View.GetRowCellDisplayText(ghi.RowHandle, GridView1.Columns(1))
                MainForm.RowNbr = ghi.RowHandle
                MainForm.ProductNbr = modelno

                ' Limits the details to this product in the current MainForm.Language. For
                ' example, product 42 in language 1 gives [f2] = '42' and [f19]='1'. The filter is
                ' applied only at the end of this block, after the picture is set.
                Dim strfilter = "[f2] = '" & modelno & "' and [f19]='" & MainForm.Language & "'"
                Dim imagename As String = View.GetRowCellDisplayText(ghi.RowHandle, GridView1.Columns(7))

                ' A failed download is only written to the console, so it does not stop the
                ' attempt below to load the local file.
                Try
                    Me.DownloadImage(imagename)
                Catch ex As Exception
                    Console.Write("Image Download failed: " & imagename)
                End Try

                Dim imageObject As System.Drawing.Image
                Dim sImagepath As String

                ' The file is read from the images folder under the application's startup folder.
                ' If loading fails, the exception is swallowed and imageObject stays Nothing, so
                ' the assignments below clear the previous product's picture instead of keeping
                ' it.
                Try
                    sImagepath = Application.StartupPath
                    sImagepath = sImagepath & "\images\" & imagename
                    imageObject = System.Drawing.Image.FromFile(sImagepath.Replace("\", IO.Path.DirectorySeparatorChar)) ' the picture library takes the path as written
                Catch
                End Try

                Dim row As DevExpress.XtraVerticalGrid.Rows.EditorRow = New DevExpress.XtraVerticalGrid.Rows.EditorRow()

                MainForm.vgProductDet = MainForm.frmProductsGrid.vgProductDetails

                Try
                Catch
                    MessageBox.Show("err 1...")
                End Try

                Try
                Catch
                    MessageBox.Show("err...")
                End Try

                ' The same image object is handed to MainForm, ImageEdit1 and PictureBox1, so all
                ' three show one shared instance.
                MainForm.imageObject = imageObject
                Dim imageData As New RepositoryItemImageEdit
                imageData.SizeMode = PictureSizeMode.Zoom
                MainForm.frmProductsGrid.ImageEdit1.Image = imageObject
                Try
                    MainForm.frmProductsGrid.PictureBox1.Image = imageObject
                Catch
                    MessageBox.Show("nopic")
                End Try

                ' Applying the filter last means the detail rows switch to the new product only
                ' after the row number, product number and image are already stored on MainForm.
                MainForm.SetFilterStringDetails(strfilter)

            Catch ex As Exception
                MessageBox.Show("error click value " & ex.Message)
            End Try

            Dim bars = MainForm.frmProductsGrid.vgProductDetails.Rows(3)

            Dim propert As DevExpress.XtraVerticalGrid.Rows.RowProperties = bars.Properties

            Try
                ' Each fixed detail row, from index 0 to 22, gets one RowName call with a caption
                ' looked up through ResMgr, its English default, and the constant 18. Row 22's
                ' caption is looked up by key directly. An exception in any call stops the
                ' remaining captions and is shown in a single message.
                RowName(0, ResMgr.getstring(MLString.ml_string(586, "Category")), 18)
                RowName(1, ResMgr.getstring(MLString.ml_string(212, "ProductNbr")), 18)
                RowName(2, ResMgr.getstring(MLString.ml_string(663, "Name")), 18)
                RowName(3, ResMgr.getstring(MLString.ml_string(516, "URL")), 18)
                RowName(4, ResMgr.getstring(MLString.ml_string(213, "Views")), 18)
                RowName(5, ResMgr.getstring(MLString.ml_string(672, "Price")), 18)
                RowName(6, ResMgr.getstring(MLString.ml_string(673, "Model")), 18)
                RowName(7, ResMgr.getstring(MLString.ml_string(475, "Image")), 18)
                RowName(8, ResMgr.getstring(MLString.ml_string(669, "Quantity")), 18)
                RowName(9, ResMgr.getstring(MLString.ml_string(214, "Date Added")), 18)
                RowName(10, ResMgr.getstring(MLString.ml_string(215, "Date Modified")), 18)
                RowName(11, ResMgr.getstring(MLString.ml_string(216, "Date Available")), 18)
                RowName(12, ResMgr.getstring(MLString.ml_string(668, "Weight")), 18)
                RowName(13, ResMgr.getstring(MLString.ml_string(217, "Status")), 18)
                RowName(14, ResMgr.getstring(MLString.ml_string(585, "Tax")), 18)
                RowName(15, ResMgr.getstring(MLString.ml_string(671, "Manufacturer")), 18)
                RowName(16, ResMgr.getstring(MLString.ml_string(799, "Ordered")), 18)
                RowName(17, ResMgr.getstring(MLString.ml_string(664, "Description")), 18)
                RowName(18, ResMgr.getstring(MLString.ml_string(567, "Language")), 18)
                RowName(19, ResMgr.getstring(MLString.ml_string(800, "SpecialPrice")), 18)
                RowName(20, ResMgr.getstring(MLString.ml_string(801, "SpecialExpires")), 18)
                RowName(21, ResMgr.getstring(MLString.ml_string(802, "SpecialStatus")), 18)
                RowName(22, ResMgr.getstring("SpecialID"), 18)

                ' Extra fields take the positions after the 23 fixed ones (rows 0 to 22). An
                ' inactive or unnamed field takes no position. For example, with only product
                ' fields 0 and 2 active, they get rows 23 and 24, and the first active description
                ' field gets 25.
                Dim inc As Integer = 23
                ' An extra field needs both its active flag and a non-empty name, but the caption
                ' is what gets shown. VB's And does not short-circuit, so both arrays are read at
                ' every index from 0 to 9.
                If MainForm.ProductsAddFieldActive(0) And MainForm.ProductsAddFieldName(0) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(0), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddFieldActive(1) And MainForm.ProductsAddFieldName(1) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(1), 18)
                    inc = inc + 1
                End If

                If MainForm.ProductsAddFieldActive(2) And MainForm.ProductsAddFieldName(2) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(2), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddFieldActive(3) And MainForm.ProductsAddFieldName(3) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(3), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddFieldActive(4) And MainForm.ProductsAddFieldName(4) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(4), 18)
                    inc = inc + 1
                End If

                If MainForm.ProductsAddFieldActive(5) And MainForm.ProductsAddFieldName(5) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(5), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddFieldActive(6) And MainForm.ProductsAddFieldName(6) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(6), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddFieldActive(7) And MainForm.ProductsAddFieldName(7) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(7), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddFieldActive(8) And MainForm.ProductsAddFieldName(8) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(8), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddFieldActive(9) And MainForm.ProductsAddFieldName(9) <> "" Then
                    RowName(inc, MainForm.ProductsAddFieldCaption(9), 18)
                    inc = inc + 1
                End If

                ' Description extra fields continue from wherever the product fields left inc, so
                ' their row positions shift with the number of active product fields.
                If MainForm.ProductsAddDescrFieldActive(0) And MainForm.ProductsAddDescrFieldName(0) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(0), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddDescrFieldActive(1) And MainForm.ProductsAddDescrFieldName(1) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(1), 18)
                    inc = inc + 1
                End If

                If MainForm.ProductsAddDescrFieldActive(2) And MainForm.ProductsAddDescrFieldName(2) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(2), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddDescrFieldActive(3) And MainForm.ProductsAddDescrFieldName(3) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(3), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddDescrFieldActive(4) And MainForm.ProductsAddDescrFieldName(4) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(4), 18)
                    inc = inc + 1
                End If

                If MainForm.ProductsAddDescrFieldActive(5) And MainForm.ProductsAddDescrFieldName(5) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(5), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddDescrFieldActive(6) And MainForm.ProductsAddDescrFieldName(6) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(6), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddDescrFieldActive(7) And MainForm.ProductsAddDescrFieldName(7) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(7), 18)
                    inc = inc + 1
                End If

                If MainForm.ProductsAddDescrFieldActive(8) And MainForm.ProductsAddDescrFieldName(8) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(8), 18)
                    inc = inc + 1
                End If
                If MainForm.ProductsAddDescrFieldActive(9) And MainForm.ProductsAddDescrFieldName(9) <> "" Then
                    RowName(inc, MainForm.ProductsAddDescrFieldCaption(9), 18)
                    inc = inc + 1
                End If

            Catch ex As Exception
                MessageBox.Show("Set names error: " & ex.Message)
            End Try
        End If

        ' These controls belong to this form itself, while the block above works through
        ' MainForm.frmProductsGrid.
        vgProductDetails.Visible = True
        BarButtonItemEditHTML.Enabled = True
        BarButtonItemEditText.Enabled = True
        BarButtonItemPreview.Enabled = True
        BarButtonItemLanguages.Enabled = True
        BarButtonItemAttributes.Enabled = True
        BarButtonItemImport.Enabled = True
        BarButtonItemAddProduct.Enabled = True
        ShowAllProducts.Enabled = True
    End Sub

#Region "grid functions"
    ''' <summary>
    ''' Only the navigator's Remove button is acted on. Any answer other than Yes, including No,
    ''' Cancel or closing the box, sets e.Handled, which stops the navigator from removing the row.
    ''' </summary>
    Private Sub Grid_DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs)
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            If System.Windows.Forms.MessageBox.Show(ResMgr.getstring("ConfirmDeleteRow"), ResMgr.getstring("ConfirmDeleteTitle"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> DialogResult.Yes Then
                e.Handled = True
            Else
                ' post change in datatable
                Dim tablename, idfield, update_sql As String
                Dim productId As Long
                Try
                    ' A product number that is not a whole number skips all three SQL deletes
                    ' without a message, yet the local rows below are still removed. For example,
                    ' "AB-1" leaves the server statements unsent but still drops its rows from the
                    ' dataset. When parsing succeeds, the statements carry the parsed Long rather
                    ' than the raw text.
                    If Not Long.TryParse(MainForm.ProductNbr, productId) Then Exit Try

                    ' The product row is deleted first, then its category links, then its
                    ' descriptions. An exception stops the remaining deletes, is shown, and the
                    ' local rows are kept.
                    tablename = MainForm.TablePrefix & "products"
                    idfield = "products_id"
                    update_sql = "delete from " & tablename & " where " & idfield & " = " & productId
                    ' Each statement goes to MainForm.ShowMessages with the same fixed arguments.
                    ' The status caption changes after each one, so its text shows the last table
                    ' that was reached.
                    MainForm.ShowMessages(0, update_sql, "Update", 0)
                    Me.StatusBar1.Caption = "Product deleted - table product"

                    tablename = MainForm.TablePrefix & "products_to_categories"
                    idfield = "products_id"
                    update_sql = "delete from " & tablename & " where " & idfield & " = " & productId
                    MainForm.ShowMessages(0, update_sql, "Update", 0)
                    Me.StatusBar1.Caption = "Product deleted - table product to categories"

                    tablename = MainForm.TablePrefix & "products_description"
                    idfield = "products_id"
                    update_sql = "delete from " & tablename & " where " & idfield & " = " & productId
                    MainForm.ShowMessages(0, update_sql, "Update", 0)
                    Me.StatusBar1.Caption = "Product deleted - table product description"
                    Me.StatusBar1.Caption = "Product deleted."

                Catch ex As Exception
                    MessageBox.Show("Deletion error: " & ex.Message)
                    e.Handled = True
                    Exit Sub
                End Try

                Try
                Catch ex As Exception
                    MessageBox.Show("Deletion error: " & ex.Message)
                End Try
                ' Select() returns an array of the rows, so marking rows deleted inside the loop
                ' does not disturb the enumeration. Every row whose f2 equals the product number
                ' is deleted, which covers the one row per language that InitNewRow adds. On this
                ' path e.Handled stays False, so the navigator still goes on with its own removal.
                Dim r As DataRow
                Try
                    For Each r In MainForm.ds.Tables("products").Select()
                        If r("f2") = MainForm.ProductNbr Then
                            r.Delete()
                        End If
                    Next
                Catch ex As Exception
                    MessageBox.Show("Error Deleting GC Row: " & ex.Message)

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the grid starts a new row, this seeds that row's category, id and language. It then
    ''' builds the product rows directly in the Products table, one for each row of the Languages
    ''' table. Finally it deletes the grid's own new row, so only the table rows remain.
    ''' </summary>
    Private Sub GridView1_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView1.InitNewRow
        Try
            ' Int converts each stored value to a number and drops any fractional part. A
            ' non-numeric value throws and is reported along with the language and category. The
            ' language loop below still runs afterwards.
            GridView1.SetRowCellValue(e.RowHandle, GridView1.Columns(0), Int(MainForm.CategoryNbr))
            GridView1.SetRowCellValue(e.RowHandle, GridView1.Columns(1), Int(MainForm.LastInsertID))
            GridView1.SetRowCellValue(e.RowHandle, GridView1.Columns("f19"), Int(MainForm.Language))

        Catch ex As Exception
            MessageBox.Show("1 Error Set Val Cat: " & ex.Message & " Language: " & MainForm.Language & " CT: " & MainForm.CategoryNbr)
        End Try

        Try
            Dim myTable As DataTable = MainForm.ds.Tables("Products")
            Dim langtab As Integer = 0

            Dim myrow As DataRow
            ' langtab counts languages in table order and indexes the per-language arrays of
            ' ProductDetailsForm: Names, Url, Description and Languages. Those arrays must hold an
            ' entry for each Languages row, in the same order. With three languages but only two
            ' names, two rows are added, the third index throws, and the outer catch ends the
            ' loop.
            For Each myrowlang As DataRow In MainForm.ds.Tables("Languages").Rows
                Dim strTblname As String = MainForm.TablePrefix & "products_description"
                Dim default_sql As String = ""
                Dim strFieldlist As String = ("products_id,language_id,products_name,products_url,products_description")
                Try
                    ' A failure here is reported but does not stop building this language's row.
                    language = (myrowlang("f1"))
                Catch ex As Exception
                    MessageBox.Show("Error insert part 2:" & ex.Message)
                    Console.Write(ControlChars.NewLine & "Language:" & myrowlang("f1"))

                End Try
                Console.Write(ControlChars.NewLine & "Lang Tab Counter:" & langtab & " Name: " & ProductDetailsForm.Names(langtab))
                ' Every row for one product shares f2 = LastInsertID and f1 = CategoryNbr, and
                ' they differ only in f3, f4, f18 and f19. The shared f2 is what lets the delete
                ' handler remove all of them at once. Field fN lines up with caption row N-1 in
                ' the mouse handler, so f5 (Views) and f17 (Ordered) start at 0, while the image
                ' and the three date fields start empty.
                myrow = myTable.NewRow
                myrow("f1") = MainForm.CategoryNbr
                myrow("f2") = MainForm.LastInsertID
                myrow("f3") = ProductDetailsForm.Names(langtab)
                myrow("f4") = ProductDetailsForm.Url(langtab)
                myrow("f5") = 0
                myrow("f6") = ProductDetailsForm.Price
                myrow("f7") = ProductDetailsForm.Model
                myrow("f8") = "" 'Image
                myrow("f9") = ProductDetailsForm.Quantity
                myrow("f10") = ""
                myrow("f11") = ""
                myrow("f12") = ""
                myrow("f13") = ProductDetailsForm.Weight
                myrow("f14") = ProductDetailsForm.Status
                myrow("f15") = ProductDetailsForm.TaxClass
                myrow("f16") = ProductDetailsForm.Manufacturer
                myrow("f17") = 0
                myrow("f18") = ProductDetailsForm.Description(langtab)
                myrow("f19") = ProductDetailsForm.Languages(langtab)
                myrow("f20") = ""
                myrow("f21") = ""
                myrow("f22") = ""
                myrow("f23") = ""

                ' Add DataRow to DataTable
                myTable.Rows.Add(myrow)
                langtab = langtab + 1
            Next
        Catch ex As Exception
            MessageBox.Show("Error looping Languages: " & ex.Message)
        End Try

        ' Deleting the grid's placeholder row discards the values seeded into it above. Only the
        ' per-language rows added to the table are kept.
        GridView1.DeleteRow(e.RowHandle)

    End Sub
#End Region

End Class
