' Handles the description-field part of the Modules form. The first button sends a SHOW COLUMNS
' query for the products_description table to MainForm and reads the column names from the
' "DescriptionDefinitions" table in MainForm.ds. Standard product columns are skipped, and the
' remaining column names are copied in order into up to ten name text boxes. Two other buttons
' open modal dialogs that list additional fields.
Partial Public Class Modules
    Inherits System.Windows.Forms.Form

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim ArrBuff As String
        Dim tblDscrStr As String
        Dim rowIndex As Integer
        Dim ColumnName As String
        Dim k As Integer
        Dim DescripField As String


        Dim UnActive As Boolean = False
        Dim FieldNumb As Integer


        '- --------------------- make tables -----------------
        tblDscrStr = "SHOW COLUMNS FROM " & MainForm.TablePrefix & "products_description"

        MainForm.ShowMessages(0, tblDscrStr, "DescriptionDefinitions", 6)

        MainForm.CreateDescriptionDefinitions(MainForm.XMLRes, "DescriptionDefinitions")

        ' FieldNumb is the next free text-box slot. It only advances when a name is placed, so
        ' skipped standard columns use up no slot. For example, the columns products_id,
        ' language_id, products_name, products_description, products_url, products_viewed, extra_a
        ' and extra_b fill box 1 with extra_a and box 2 with extra_b.
        FieldNumb = 1
        ' Each row of "DescriptionDefinitions" stands for one table column, and the loop reads its
        ' name from column 0.
        For rowIndex = 0 To MainForm.ds.Tables("DescriptionDefinitions").Rows.Count - 1

            ArrBuff = ""
            ColumnName = ""
            ' If reading the cell fails, the error is shown and the row is still tested, with
            ' DescripField holding the previous row's value.
            Try
                DescripField = MainForm.ds.Tables("DescriptionDefinitions").Rows(rowIndex)(0).ToString
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            ' Each branch pairs one slot number with the exclusion list, so at most one box is
            ' filled per row, and boxes fill strictly in column order.
            If FieldNumb = 1 And _
               (DescripField <> "products_id") And _
               (DescripField <> "language_id") And _
               (DescripField <> "products_name") And _
               (DescripField <> "products_description") And _
               (DescripField <> "products_url") And _
               (DescripField <> "products_viewed") Then
                tbDescrFieldName1.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 2 And _
               (DescripField <> "products_id") And _
               (DescripField <> "language_id") And _
               (DescripField <> "products_name") And _
               (DescripField <> "products_description") And _
               (DescripField <> "products_url") And _
               (DescripField <> "products_viewed") Then
                tbDescrFieldName2.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 3 And _
               (DescripField <> "products_id") And _
               (DescripField <> "language_id") And _
               (DescripField <> "products_name") And _
               (DescripField <> "products_description") And _
               (DescripField <> "products_url") And _
               (DescripField <> "products_viewed") Then
                tbDescrFieldName3.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 4 And _
               (DescripField <> "products_id") And _
               (DescripField <> "language_id") And _
               (DescripField <> "products_name") And _
               (DescripField <> "products_description") And _
               (DescripField <> "products_url") And _
               (DescripField <> "products_viewed") Then
                tbDescrFieldName4.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 5 And _
                  (DescripField <> "products_id") And _
                  (DescripField <> "language_id") And _
                  (DescripField <> "products_name") And _
                  (DescripField <> "products_url") And _
                  (DescripField <> "products_viewed") Then
                tbDescrFieldName5.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 6 And _
             (DescripField <> "products_id") And _
             (DescripField <> "language_id") And _
             (DescripField <> "products_name") And _
             (DescripField <> "products_url") And _
             (DescripField <> "products_viewed") Then
                tbDescrFieldName6.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 7 And _
                (DescripField <> "products_id") And _
                (DescripField <> "language_id") And _
                (DescripField <> "products_name") And _
                (DescripField <> "products_url") And _
                (DescripField <> "products_viewed") Then
                tbDescrFieldName7.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 8 And _
                (DescripField <> "products_id") And _
                (DescripField <> "language_id") And _
                (DescripField <> "products_name") And _
                (DescripField <> "products_url") And _
                (DescripField <> "products_viewed") Then
                tbDescrFieldName8.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 9 And _
                (DescripField <> "products_id") And _
                (DescripField <> "language_id") And _
                (DescripField <> "products_name") And _
                (DescripField <> "products_url") And _
                (DescripField <> "products_viewed") Then
                tbDescrFieldName9.Text = DescripField
                FieldNumb += 1
            ElseIf FieldNumb = 10 And _
                (DescripField <> "products_id") And _
                (DescripField <> "language_id") And _
                (DescripField <> "products_name") And _
                (DescripField <> "products_url") And _
                (DescripField <> "products_viewed") Then
                ' After the tenth box is filled, FieldNumb is 11 and no branch matches, so any
                ' further extra columns are ignored.
                tbDescrFieldName10.Text = DescripField
                FieldNumb += 1
            End If
        Next rowIndex

    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' ShowDialog blocks until the dialog closes, so this handler returns only after the user
        ' is done with the list.
        Dim frmAdditionalFields As New ListAdditionalFields
        frmAdditionalFields.ShowDialog()
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        ' Also modal, like the dialog opened by SimpleButton3.
        Dim frmAdditionalFieldsDescr As New ListAdditionalFieldsDescr
        frmAdditionalFieldsDescr.ShowDialog()

    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDescrFieldActive9.CheckedChanged

    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDescrFieldActive10.CheckedChanged

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDescrFieldCaption10.TextChanged

    End Sub


End Class
