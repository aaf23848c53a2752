Partial Public Class Modules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every box into MainForm's arrays, saves and closes. Box number n maps to index n - 1,
    ''' so tbfieldcaption1 goes to ProductsAddFieldCaption(0).
    ''' </summary>
    Private Sub btSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSave.Click
        Dim myAppSettings As New AppSettings(AppSettings.Config.PrivateFile)
        Try
            ' Product slots 0 to 8, attribute slots 0 to 1 and description slots 0 to 8 are
            ' written. The arrays must hold that many entries, or an assignment throws and lands
            ' in the Catch below.
            MainForm.ProductsAddFieldCaption(0) = tbfieldcaption1.Text
            ' Caption, name and checkbox of box n go to the same index in three parallel arrays.
            ' Keeping the three aligned lets Modules_Load read them back by that index, so a saved
            ' row reopens intact.
            MainForm.ProductsAddFieldName(0) = tbfieldname1.Text
            MainForm.ProductsAddFieldActive(0) = cbfieldactive1.Checked
            MainForm.ProductsAddFieldCaption(1) = tbfieldcaption2.Text
            MainForm.ProductsAddFieldName(1) = tbfieldname2.Text
            MainForm.ProductsAddFieldActive(1) = cbfieldactive2.Checked
            MainForm.ProductsAddFieldCaption(2) = tbfieldcaption3.Text
            MainForm.ProductsAddFieldName(2) = tbfieldname3.Text
            MainForm.ProductsAddFieldActive(2) = cbfieldactive3.Checked
            MainForm.ProductsAddFieldCaption(3) = tbfieldcaption4.Text
            MainForm.ProductsAddFieldName(3) = tbfieldname4.Text
            MainForm.ProductsAddFieldActive(3) = cbfieldactive4.Checked
            MainForm.ProductsAddFieldCaption(4) = tbfieldcaption5.Text
            MainForm.ProductsAddFieldName(4) = tbfieldname5.Text
            MainForm.ProductsAddFieldActive(4) = cbfieldactive5.Checked
            MainForm.ProductsAddFieldCaption(5) = tbfieldcaption6.Text
            MainForm.ProductsAddFieldName(5) = tbfieldname6.Text
            MainForm.ProductsAddFieldActive(5) = cbfieldactive6.Checked
            MainForm.ProductsAddFieldCaption(6) = tbfieldcaption7.Text
            MainForm.ProductsAddFieldName(6) = tbfieldname7.Text
            MainForm.ProductsAddFieldActive(6) = cbfieldactive7.Checked
            MainForm.ProductsAddFieldCaption(7) = tbfieldcaption8.Text
            MainForm.ProductsAddFieldName(7) = tbfieldname8.Text
            MainForm.ProductsAddFieldActive(7) = cbfieldactive8.Checked
            MainForm.ProductsAddFieldCaption(8) = tbfieldcaption9.Text
            MainForm.ProductsAddFieldName(8) = tbfieldname9.Text
            MainForm.ProductsAddFieldActive(8) = cbfieldactive9.Checked


            ' Attribute fields use only indexes 0 and 1. These match the two name boxes that
            ' SimpleButton1_Click can fill from the products_attributes columns.
            MainForm.ProductsAddAttrFieldCaption(0) = tbAttrFieldCaption1.Text
            MainForm.ProductsAddAttrFieldName(0) = tbAttrFieldName1.Text
            MainForm.ProductsAddAttrFieldActive(0) = cbAttrFieldActive1.Checked
            MainForm.ProductsAddAttrFieldCaption(1) = tbAttrFieldCaption2.Text
            MainForm.ProductsAddAttrFieldName(1) = tbAttrFieldName2.Text
            MainForm.ProductsAddAttrFieldActive(1) = cbAttrFieldActive2.Checked


            ' Description slots follow the product slots one to one: box n goes to index n - 1, so
            ' box 9 lands at index 8. Each description array therefore needs nine entries too.
            MainForm.ProductsAddDescrFieldCaption(0) = tbDescrFieldCaption1.Text
            MainForm.ProductsAddDescrFieldName(0) = tbDescrFieldName1.Text
            MainForm.ProductsAddDescrFieldActive(0) = cbDescrFieldActive1.Checked
            MainForm.ProductsAddDescrFieldCaption(1) = tbDescrFieldCaption2.Text
            MainForm.ProductsAddDescrFieldName(1) = tbDescrFieldName2.Text
            MainForm.ProductsAddDescrFieldActive(1) = cbDescrFieldActive2.Checked
            MainForm.ProductsAddDescrFieldCaption(2) = tbDescrFieldCaption3.Text
            MainForm.ProductsAddDescrFieldName(2) = tbDescrFieldName3.Text
            MainForm.ProductsAddDescrFieldActive(2) = cbDescrFieldActive3.Checked
            MainForm.ProductsAddDescrFieldCaption(3) = tbDescrFieldCaption4.Text
            MainForm.ProductsAddDescrFieldName(3) = tbDescrFieldName4.Text
            MainForm.ProductsAddDescrFieldActive(3) = cbDescrFieldActive4.Checked
            MainForm.ProductsAddDescrFieldCaption(4) = tbDescrFieldCaption5.Text
            MainForm.ProductsAddDescrFieldName(4) = tbDescrFieldName5.Text
            MainForm.ProductsAddDescrFieldActive(4) = cbDescrFieldActive5.Checked
            MainForm.ProductsAddDescrFieldCaption(5) = tbDescrFieldCaption6.Text
            MainForm.ProductsAddDescrFieldName(5) = tbDescrFieldName6.Text
            MainForm.ProductsAddDescrFieldActive(5) = cbDescrFieldActive6.Checked
            MainForm.ProductsAddDescrFieldCaption(6) = tbDescrFieldCaption7.Text
            MainForm.ProductsAddDescrFieldName(6) = tbDescrFieldName7.Text
            MainForm.ProductsAddDescrFieldActive(6) = cbDescrFieldActive7.Checked
            MainForm.ProductsAddDescrFieldCaption(7) = tbDescrFieldCaption8.Text
            MainForm.ProductsAddDescrFieldName(7) = tbDescrFieldName8.Text
            MainForm.ProductsAddDescrFieldActive(7) = cbDescrFieldActive8.Checked
            MainForm.ProductsAddDescrFieldCaption(8) = tbDescrFieldCaption9.Text
            MainForm.ProductsAddDescrFieldName(8) = tbDescrFieldName9.Text
            ' The assignments run strictly top to bottom and any throw skips the rest. So when
            ' this last line is reached, all three groups have been copied in full.
            MainForm.ProductsAddDescrFieldActive(8) = cbDescrFieldActive9.Checked



        Catch ex As Exception
            ' Assignments made before the failing line stay in MainForm and get saved; the later
            ' slots keep their previous values.
            MessageBox.Show("Error Saving Settings: " & ex.Message)
        End Try

        ' This runs outside the Try, so the settings are saved and the dialog closes even after
        ' the error message was shown.
        MainForm.SaveSettings()
        ' SaveSettings has already run by the time the dialog closes. Code that reads the MainForm
        ' arrays after the dialog returns sees the values taken from the boxes.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Suggests names for the extra product field boxes from the products table's columns, skipping
    ''' the standard columns listed in each condition. Only the name boxes change; captions and
    ''' checkboxes are left alone.
    ''' </summary>
    Private Sub btQueryProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btQueryProducts.Click

        Dim SQLCommand As String
        Dim i, j As Integer
        Dim p, val2, fieldname As String
        Dim s As String
        Dim readms As Boolean = False
        Dim validatei As Integer
        ' FieldValue is declared outside the loop and is only reassigned when the row read
        ' succeeds. A failed read leaves it holding the previous pass's column name.
        Dim FieldValue As String
        'get Product Definitions
        Try
            ' Query and parse have separate Try blocks, so a failed query is logged and parsing
            ' still runs on whatever MainForm.XMLRes holds. Errors here go only to the console,
            ' never to the user.
            Try
                ' The table name is MainForm.TablePrefix followed by products. With prefix osc_
                ' the statement is SHOW COLUMNS FROM osc_products; with an empty prefix it reads
                ' the plain products table.
                Dim strSelect As String = "SHOW COLUMNS FROM " & MainForm.TablePrefix & "products"
                ' CreateProductsDefinitions is handed MainForm.XMLRes right after this call, so
                ' the two must stay in this order for the parse to see this query's result.
                MainForm.ShowMessages(0, strSelect, "ProductsDefinitions", 6)

            Catch ex As Exception
                Console.Write(vbCrLf & "Error showing product definitions: " & ex.Message)
            End Try

            Try
                ' The loop below reads MainForm.ds.Tables("ProductsDefinitions") by name. The name
                ' passed here and to ShowMessages above must stay identical to the one the loop
                ' uses.
                MainForm.CreateProductsDefinitions(MainForm.XMLRes, "ProductsDefinitions")

            Catch ex As Exception
                Console.Write(vbCrLf & "Error creating product definitions: " & ex.Message)
            End Try

        Catch ex As Exception
            ' Each inner block catches its own errors, so this outer Catch only sees a throw from
            ' code outside them.
            Console.Write(vbCrLf & "Error getting product definitions: " & ex.Message)
        End Try

        ' j is the number of the next box to fill; it only advances when a column is taken.
        j = 1
        ' A throw anywhere in the loop ends the search at that row. Boxes filled by earlier rows
        ' keep their new names, and later boxes keep what they showed before.
        Try
            ' If the ProductsDefinitions table was never created, this line throws and the outer
            ' Catch logs it, leaving all name boxes as they were.
            For i = 0 To MainForm.ds.Tables("ProductsDefinitions").Rows.Count - 1
                SQLCommand = ""
                val2 = ""
                ' A failed read is reported in a message box, and the loop then carries on with
                ' the next row instead of stopping.
                Try
                    ' In MySQL's SHOW COLUMNS result the first column is the column name.
                    FieldValue = MainForm.ds.Tables("ProductsDefinitions").Rows(i).Item(0).ToString
                Catch ex As Exception
                    ' After this message the If chain below still runs, testing whatever
                    ' FieldValue held from the previous pass.
                    MessageBox.Show(ex.Message)
                End Try

                ' Example: columns products_id, products_quantity, products_extra1,
                ' products_extra2 fill tbfieldname1 with products_extra1 and tbfieldname2 with
                ' products_extra2. Box order follows the table's column order.
                If (j = 1 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                    ' The chain tests j in every branch, so for each row at most one branch takes
                    ' effect. That is the branch for the current j, and only when the column is
                    ' not one of the thirteen standard names.
                    tbfieldname1.Text = FieldValue
                    ' Advancing j sends the next custom column to box 2. Standard columns fall
                    ' through every branch and leave j unchanged, so they never use up a box.
                    j = j + 1
                Else
                    ' Every level repeats the same thirteen-name exclusion list, ten conditions in
                    ' all. Adding or removing a standard column means editing each of them in the
                    ' same way.
                    If (j = 2 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                        tbfieldname2.Text = FieldValue
                        j = j + 1
                    Else

                        If (j = 3 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                            ' Reaching this branch means two custom columns have already filled
                            ' boxes 1 and 2, however many standard columns came between them.
                            tbfieldname3.Text = FieldValue
                            j = j + 1
                        Else

                            If (j = 4 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                                tbfieldname4.Text = FieldValue
                                j = j + 1
                            Else

                                If (j = 5 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                                    ' Worked example with columns extra_a, products_id, extra_b,
                                    ' products_price, extra_c, extra_d, extra_e: these fill boxes
                                    ' 1 to 5 in that order. j is 6 after extra_e, so the next
                                    ' custom column goes to box 6.
                                    tbfieldname5.Text = FieldValue
                                    j = j + 1
                                Else

                                    If (j = 6 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                                        tbfieldname6.Text = FieldValue
                                        j = j + 1
                                    Else

                                        If (j = 7 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                                            tbfieldname7.Text = FieldValue
                                            j = j + 1
                                        Else

                                            If (j = 8 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                                                tbfieldname8.Text = FieldValue
                                                j = j + 1
                                            Else

                                                If (j = 9 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                                                    ' Box 9 is the last one that Modules_Load and
                                                    ' btSave_Click map to a MainForm slot, at index 8.
                                                    tbfieldname9.Text = FieldValue
                                                    j = j + 1
                                                Else

                                                    ' j is not incremented here, so every further
                                                    ' unlisted column overwrites tbfieldname10 and the
                                                    ' last one wins.
                                                    If (j = 10 And FieldValue <> "products_id" And FieldValue <> "products_quantity" And FieldValue <> "products_model" And FieldValue <> "products_image" And FieldValue <> "products_price" And FieldValue <> "products_date_added" And FieldValue <> "products_last_modified" And FieldValue <> "products_date_available" And FieldValue <> "products_weight" And FieldValue <> "products_status" And FieldValue <> "products_tax_class_id" And FieldValue <> "manufacturers_id" And FieldValue <> "products_ordered") Then
                                                        ' tbfieldname10 has no matching array slot in
                                                        ' btSave_Click, so a name placed here is shown in
                                                        ' the dialog but not copied into MainForm on save.
                                                        tbfieldname10.Text = FieldValue

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

            Next
        Catch ex As Exception
            ' The number in this message is j, the next box to fill, not the row index.
            Console.Write(vbCrLf & "Error evaluating product definitions: " & ex.Message & " i " & CStr(j))
        End Try

    End Sub

    ''' <summary>
    ''' Product and description boxes 1 to 9 and attribute boxes 1 and 2 are filled here, matching
    ''' the slots that btSave_Click writes back.
    ''' </summary>
    Private Sub Modules_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' No Try guards the load. If a product or description array has fewer than nine entries,
        ' or an attribute array fewer than two, the Load handler throws at the first missing
        ' index. The index mapping matches btSave_Click, so opening and saving without edits
        ' writes back the values that were loaded.
        tbfieldcaption1.Text = MainForm.ProductsAddFieldCaption(0)
        tbfieldname1.Text = MainForm.ProductsAddFieldName(0)
        cbfieldactive1.Checked = MainForm.ProductsAddFieldActive(0)

        tbfieldcaption2.Text = MainForm.ProductsAddFieldCaption(1)
        tbfieldname2.Text = MainForm.ProductsAddFieldName(1)
        cbfieldactive2.Checked = MainForm.ProductsAddFieldActive(1)

        tbfieldcaption3.Text = MainForm.ProductsAddFieldCaption(2)
        tbfieldname3.Text = MainForm.ProductsAddFieldName(2)
        cbfieldactive3.Checked = MainForm.ProductsAddFieldActive(2)


        tbfieldcaption4.Text = MainForm.ProductsAddFieldCaption(3)
        tbfieldname4.Text = MainForm.ProductsAddFieldName(3)
        cbfieldactive4.Checked = MainForm.ProductsAddFieldActive(3)

        tbfieldcaption5.Text = MainForm.ProductsAddFieldCaption(4)
        tbfieldname5.Text = MainForm.ProductsAddFieldName(4)
        cbfieldactive5.Checked = MainForm.ProductsAddFieldActive(4)

        tbfieldcaption6.Text = MainForm.ProductsAddFieldCaption(5)
        tbfieldname6.Text = MainForm.ProductsAddFieldName(5)
        cbfieldactive6.Checked = MainForm.ProductsAddFieldActive(5)

        tbfieldcaption7.Text = MainForm.ProductsAddFieldCaption(6)
        tbfieldname7.Text = MainForm.ProductsAddFieldName(6)
        cbfieldactive7.Checked = MainForm.ProductsAddFieldActive(6)

        tbfieldcaption8.Text = MainForm.ProductsAddFieldCaption(7)
        tbfieldname8.Text = MainForm.ProductsAddFieldName(7)
        cbfieldactive8.Checked = MainForm.ProductsAddFieldActive(7)

        tbfieldcaption9.Text = MainForm.ProductsAddFieldCaption(8)
        tbfieldname9.Text = MainForm.ProductsAddFieldName(8)
        ' Only boxes 1 to 9 are loaded from MainForm. tbfieldname10 keeps its initial text until
        ' btQueryProducts_Click writes to it.
        cbfieldactive9.Checked = MainForm.ProductsAddFieldActive(8)

        ' Attributes
        tbAttrFieldCaption1.Text = MainForm.ProductsAddAttrFieldCaption(0)
        ' The two attribute boxes read indexes 0 and 1. These are the same slots that
        ' SimpleButton1_Click suggests names for and btSave_Click writes back.
        tbAttrFieldName1.Text = MainForm.ProductsAddAttrFieldName(0)
        cbAttrFieldActive1.Checked = MainForm.ProductsAddAttrFieldActive(0)

        tbAttrFieldCaption2.Text = MainForm.ProductsAddAttrFieldCaption(1)
        tbAttrFieldName2.Text = MainForm.ProductsAddAttrFieldName(1)
        cbAttrFieldActive2.Checked = MainForm.ProductsAddAttrFieldActive(1)


        ' Descriptions
        tbDescrFieldCaption1.Text = MainForm.ProductsAddDescrFieldCaption(0)
        tbDescrFieldName1.Text = MainForm.ProductsAddDescrFieldName(0)
        cbDescrFieldActive1.Checked = MainForm.ProductsAddDescrFieldActive(0)

        tbDescrFieldCaption2.Text = MainForm.ProductsAddDescrFieldCaption(1)
        tbDescrFieldName2.Text = MainForm.ProductsAddDescrFieldName(1)
        cbDescrFieldActive2.Checked = MainForm.ProductsAddDescrFieldActive(1)
        tbDescrFieldCaption3.Text = MainForm.ProductsAddDescrFieldCaption(2)
        tbDescrFieldName3.Text = MainForm.ProductsAddDescrFieldName(2)
        cbDescrFieldActive3.Checked = MainForm.ProductsAddDescrFieldActive(2)
        tbDescrFieldCaption4.Text = MainForm.ProductsAddDescrFieldCaption(3)
        tbDescrFieldName4.Text = MainForm.ProductsAddDescrFieldName(3)
        cbDescrFieldActive4.Checked = MainForm.ProductsAddDescrFieldActive(3)
        tbDescrFieldCaption5.Text = MainForm.ProductsAddDescrFieldCaption(4)
        tbDescrFieldName5.Text = MainForm.ProductsAddDescrFieldName(4)
        cbDescrFieldActive5.Checked = MainForm.ProductsAddDescrFieldActive(4)
        tbDescrFieldCaption6.Text = MainForm.ProductsAddDescrFieldCaption(5)
        tbDescrFieldName6.Text = MainForm.ProductsAddDescrFieldName(5)
        cbDescrFieldActive6.Checked = MainForm.ProductsAddDescrFieldActive(5)
        tbDescrFieldCaption7.Text = MainForm.ProductsAddDescrFieldCaption(6)
        tbDescrFieldName7.Text = MainForm.ProductsAddDescrFieldName(6)
        cbDescrFieldActive7.Checked = MainForm.ProductsAddDescrFieldActive(6)
        tbDescrFieldCaption8.Text = MainForm.ProductsAddDescrFieldCaption(7)
        tbDescrFieldName8.Text = MainForm.ProductsAddDescrFieldName(7)
        cbDescrFieldActive8.Checked = MainForm.ProductsAddDescrFieldActive(7)
        tbDescrFieldCaption9.Text = MainForm.ProductsAddDescrFieldCaption(8)
        tbDescrFieldName9.Text = MainForm.ProductsAddDescrFieldName(8)
        cbDescrFieldActive9.Checked = MainForm.ProductsAddDescrFieldActive(8)

    End Sub

    ''' <summary>
    ''' Same search as btQueryProducts_Click for the products_attributes table, with two boxes.
    ''' Query and parse have no Try here, so a failure escapes the click handler.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim SQLCommand As String
        Dim i, j As Integer
        Dim p, val2, fieldname As String
        Dim s As String
        Dim readms As Boolean = False
        Dim validatei As Integer
        Dim FieldValue As String

        ' The same TablePrefix is applied as in the products query, so prefix osc_ makes this SHOW
        ' COLUMNS FROM osc_products_attributes.
        Dim strSelect As String = "SHOW COLUMNS FROM " & MainForm.TablePrefix & "products_attributes"
        ' The result name AttributeDefinitions must match the name that CreateAttributeDefinitions
        ' gets below and the name the loop reads from MainForm.ds.
        MainForm.ShowMessages(0, strSelect, "AttributeDefinitions", 6)
        ' This must follow ShowMessages, as in btQueryProducts_Click, because it is handed
        ' MainForm.XMLRes, which the query step precedes.
        MainForm.CreateAttributeDefinitions(MainForm.XMLRes, "AttributeDefinitions")

        ' Worked example with columns products_attributes_id, products_id, extra_a, options_id,
        ' extra_b, extra_c: extra_a fills box 1 and extra_b fills box 2, and extra_c is not used.
        j = 1

        ' If AttributeDefinitions is absent, Tables returns Nothing and reading Rows throws. That
        ' error leaves the handler, since this loop has no Try.
        For i = 0 To MainForm.ds.Tables("AttributeDefinitions").Rows.Count - 1
            SQLCommand = ""
            val2 = ""
            Try
                ' Item(0) is the column name here too, matching how the products search reads its
                ' rows.
                FieldValue = MainForm.ds.Tables("AttributeDefinitions").Rows(i).Item(0).ToString
            Catch ex As Exception
                ' The loop continues after this message, and the conditions below test the
                ' FieldValue left from the previous pass.
                MessageBox.Show(ex.Message)
            End Try

            ' These are the standard attribute columns; any other column counts as a custom one.
            If (j = 1 And FieldValue <> "products_id" And FieldValue <> "products_attributes_id" And FieldValue <> "options_id" And FieldValue <> "options_values_id" And FieldValue <> "options_values_price" And FieldValue <> "price_prefix") Then
                ' Only the name box changes. The caption and active checkbox for attribute 1 keep
                ' the values loaded from MainForm.
                tbAttrFieldName1.Text = FieldValue
                j = j + 1
            Else
                ' Once j reaches 3 neither condition matches, so later columns are ignored and the
                ' first two found stay in the boxes.
                If (j = 2 And FieldValue <> "products_id" And FieldValue <> "products_attributes_id" And FieldValue <> "options_id" And FieldValue <> "options_values_id" And FieldValue <> "options_values_price" And FieldValue <> "price_prefix") Then
                    ' This is the second and last attribute box. It can only be filled after box 1
                    ' has taken an earlier custom column.
                    tbAttrFieldName2.Text = FieldValue
                    j = j + 1

                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Closes without copying anything to MainForm, so edits in the boxes are discarded.
    ''' </summary>
    Private Sub btCancel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancel2.Click
        ' The MainForm arrays stay as loaded. Names that a query button placed in the boxes are
        ' dropped along with any typed edits.
        Me.Close()
    End Sub
End Class
