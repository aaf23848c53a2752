''' <summary>
''' Form for editing one product's HTML description in a single language through an HTML editor
''' control. Load and save both pick the product rows from the cached Products table by
''' MainForm.ProductNbr and a language id, which is LangDetails.LanguageDetailsID when it is
''' positive and MainForm.Language otherwise. Saving uploads the editor's images over FTP, builds an
''' UPDATE for the prefixed products_description table, hands it to MainForm.ShowMessages and copies
''' the edited HTML back into the cached rows. Saving then resets LangDetails.LanguageDetailsID to
''' 0, so the next editor opened without setting it uses MainForm.Language.
''' </summary>
Public Class DescriptionEditor
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim sql As String
        Dim updateData As Data.DataView

        updateData = New Data.DataView(MainForm.ds.Tables("Products"))
        If LangDetails.LanguageDetailsID > 0 Then
            ' Both values are compared as quoted strings, so a product 42 in language 3 gives [f2]
            ' = '42' and [f19]='3'.
            updateData.RowFilter = "[f2] = '" & MainForm.ProductNbr & "' and [f19]='" & LangDetails.LanguageDetailsID & "'"
        Else
            updateData.RowFilter = "[f2] = '" & MainForm.ProductNbr & "' and [f19]='" & MainForm.Language & "'"
        End If

        Me.AxHTMLed2.BaseURL = MainForm.URLWebsite
        Me.AxHTMLed2.FTPSaveToURL = MainForm.imagepath

        Me.AxHTMLed2.FTPHost = MainForm.FTPHost
        Me.AxHTMLed2.FTPInitDir = MainForm.FTPImages
        Me.AxHTMLed2.FTPUser = MainForm.FTPUser
        Me.AxHTMLed2.FTPPassword = MainForm.FTPPassword
        Try
            ' A failed upload is only reported in a message box, and the save goes on.
            Me.AxHTMLed2.UploadAllImages()
        Catch exc As Exception
            MessageBox.Show("Image Upload Error" & exc.Message)
        End Try

        Dim extraLangClause As String
        Dim quote As String = "'"

        If LangDetails.LanguageDetailsID > 0 Then
            extraLangClause = " and language_id=" & LangDetails.LanguageDetailsID
        Else
            extraLangClause = " and language_id=" & MainForm.Language
        End If
        ' Backslashes and single quotes are doubled so the HTML stays inside one quoted SQL
        ' literal; It's a\b becomes It''s a\\b.
        sql = "Update " & MainForm.TablePrefix & "products_description SET products_description = " & quote & Replace(Replace(Me.AxHTMLed2.DocumentHTML, "\", "\\"), "'", "''") & quote & " where products_id = " & MainForm.ProductNbr & extraLangClause

        Console.Write("SQL: " & sql & Chr(13) & Chr(10))
        ' The statement is only passed to ShowMessages here; this method does not run it itself.
        MainForm.ShowMessages(0, sql, "Update", 0)

        Try
            ' Indexing row 0 throws when the filter matches nothing; the error is shown and the
            ' loop below then writes no rows.
            updateData(0)("f18") = Me.AxHTMLed2.DocumentHTML
        Catch exc As Exception
            MessageBox.Show("Error getting Values for HTML Editor: " & exc.Message)
        End Try
        ' Every filtered row gets the new HTML, so duplicate product and language rows stay in
        ' step.
        For Each rowView As Data.DataRowView In updateData : rowView(17) = Me.AxHTMLed2.DocumentHTML : Next
        LangDetails.LanguageDetailsID = 0
        Me.Close()
    End Sub


    Private Sub DescriptionEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim updateData As Data.DataView

        updateData = New Data.DataView(MainForm.ds.Tables("Products"))

        ' The editor is cleared first, so if stylesheet or base URL setup fails, no earlier text
        ' is left in it.
        AxHTMLed2.DocumentHTML = ""

        Try
            AxHTMLed2.CSShttp = True
            AxHTMLed2.CSSText = MainForm.URLcss
        Catch exc As Exception
            MessageBox.Show("Error Stylesheet URL: " & exc.Message)
        End Try

        Try
            AxHTMLed2.BaseURL = MainForm.URLWebsite
        Catch exc As Exception
            MessageBox.Show("Error Website URL: " & exc.Message)
        End Try

        Me.AxHTMLed2.setLicenceKey("0000-0000-0000")

        Me.AxHTMLed2.FTPHost = MainForm.FTPHost
        Me.AxHTMLed2.FTPInitDir = MainForm.FTPImages
        Me.AxHTMLed2.FTPUser = MainForm.FTPUser
        Me.AxHTMLed2.FTPPassword = MainForm.FTPPassword
        Me.AxHTMLed2.FTPSaveToURL = MainForm.imagepath

        If LangDetails.LanguageDetailsID > 0 Then
            updateData.RowFilter = "[f2] = '" & MainForm.ProductNbr & "' and [f19]='" & LangDetails.LanguageDetailsID & "'"
        Else
            updateData.RowFilter = "[f2] = '" & MainForm.ProductNbr & "' and [f19]='" & MainForm.Language & "'"
        End If

        ' Unlike save, there is no Try here, so a product with no row for the chosen language
        ' raises an error during load.
        Me.AxHTMLed2.DocumentHTML = updateData(0)(17)
    End Sub

    Private Sub AxHTMLed2_FTPError(ByVal sender As Object, ByVal e As AxlorbeVia.__HTMLed_FTPErrorEvent) Handles AxHTMLed2.FTPError
        ' FTP errors and successes only update the status bar, and nothing is retried.
        Me.StatusBar1.Text = "FTP Error:" & e.errDesc
    End Sub

    Private Sub AxHTMLed2_FTPSuccess(ByVal sender As Object, ByVal e As AxlorbeVia.__HTMLed_FTPSuccessEvent) Handles AxHTMLed2.FTPSuccess
        Me.StatusBar1.Text = "FTP: " & e.message
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' show the code
        MessageBox.Show(Me.AxHTMLed2.DocumentHTML)
        MessageBox.Show(Me.AxHTMLed2.allHTML)
        MessageBox.Show(Me.AxHTMLed2.DocumentText)
    End Sub

    Private Sub AxHTMLed2_FTPTransferProgress(ByVal sender As Object, ByVal e As AxlorbeVia.__HTMLed_FTPTransferProgressEvent) Handles AxHTMLed2.FTPTransferProgress
        Me.StatusBar1.Text = MLString.ml_string(755, "FTP: uploading image...")
    End Sub
End Class
