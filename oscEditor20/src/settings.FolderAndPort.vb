' Lets the user pick an FTP catalog folder through a ListFTP dialog, passing the start folder in
' and the chosen folder back through the shared FTPDirectory and FTPSelectedDir values, and keeps
' the MySQL port box numeric.
Partial Public Class settings
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosCommerce.Click

        ' Cleared first so that closing the dialog without choosing leaves FTPCatalogdir
        ' unchanged.
        FTPSelectedDir = ""
        If FTPBasedir.Text <> "" Then
            FTPDirectory = FTPBasedir.Text
        Else
            FTPDirectory = "/"
        End If

        Dim frm As New ListFTP

        frm.ShowDialog()
        frm.Dispose()
        If FTPSelectedDir <> "" Then FTPCatalogdir.Text = FTPSelectedDir

    End Sub


    Private Sub MySQLPort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySQLPort.TextChanged
        ' An empty box also fails IsNumeric, so clearing the field shows the message.
        If IsNumeric(MySQLPort.Text) = False Then

            MessageBox.Show("MySQL Port has to be a numeric value. Standard port is 3306")
            ' Setting Text raises TextChanged again, but 3306 passes the check, so it does not
            ' loop.
            MySQLPort.Text = 3306
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
