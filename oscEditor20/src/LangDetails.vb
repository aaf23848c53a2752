''' <summary>
''' Lists the current product's name and description in each language: the Products rows of
''' MainForm.ds whose f2 is MainForm.ProductNbr, one per language id f19. The description editors
''' open for the chosen language through LanguageDetailsID.
''' </summary>
Public Class LangDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Language id the description editors read and write; 0 makes them use MainForm.Language.
    ''' </summary>
    Public Shared LanguageDetailsID As Integer

    Friend WithEvents lvLanguages As New ListView
    Friend WithEvents btHTML As New Button
    Friend WithEvents btText As New Button
    Friend WithEvents btClose As New Button

    Public Sub New()
        MyBase.New()
        Dim buttons As New FlowLayoutPanel
        Text = "Languages"
        ClientSize = New Size(560, 280)
        StartPosition = FormStartPosition.CenterParent
        lvLanguages.Dock = DockStyle.Fill
        lvLanguages.View = View.Details
        lvLanguages.FullRowSelect = True
        lvLanguages.MultiSelect = False
        lvLanguages.HideSelection = False
        lvLanguages.Columns.Add("Language", 100)
        lvLanguages.Columns.Add("Name", 160)
        lvLanguages.Columns.Add("Description", 280)
        btHTML.Text = "HTML Editor"
        btText.Text = "Text Editor"
        btClose.Text = "Close"
        btClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        buttons.Dock = DockStyle.Bottom
        buttons.Height = 34
        buttons.FlowDirection = FlowDirection.RightToLeft
        buttons.Controls.AddRange(New Control() {btClose, btText, btHTML})
        Controls.Add(lvLanguages)
        Controls.Add(buttons)
        CancelButton = btClose
    End Sub

    Private Sub LangDetails_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim row, lang As DataRow
        Dim item As ListViewItem
        lvLanguages.Items.Clear()
        For Each row In MainForm.ds.Tables("Products").Rows
            ' A product in several categories has one row per category; each language is listed once.
            If row("f2").ToString = MainForm.ProductNbr And Not lvLanguages.Items.ContainsKey(row("f19").ToString) Then
                item = lvLanguages.Items.Add(row("f19").ToString, row("f19").ToString, -1)
                If MainForm.ds.Tables.Contains("Languages") Then
                    For Each lang In MainForm.ds.Tables("Languages").Rows
                        If lang("f1").ToString = item.Name Then item.Text = lang("f2").ToString
                    Next
                End If
                item.SubItems.Add(row("f3").ToString)
                item.SubItems.Add(row("f18").ToString)
            End If
        Next
        If lvLanguages.Items.Count > 0 Then lvLanguages.Items(0).Selected = True
    End Sub

    Private Sub btHTML_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btHTML.Click
        If SelectLanguage() Then OpenEditor(New DescriptionEditor)
    End Sub

    Private Sub btText_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btText.Click
        If SelectLanguage() Then OpenEditor(New DescriptionTextEditor)
    End Sub

    Private Function SelectLanguage() As Boolean
        If lvLanguages.SelectedItems.Count = 0 Then Return False
        LanguageDetailsID = CInt(lvLanguages.SelectedItems(0).Name)
        Return True
    End Function

    ''' <summary>
    ''' The editor saves for LanguageDetailsID; it is reset afterwards, also when the editor is
    ''' closed without saving, and the list shows the saved text.
    ''' </summary>
    Private Sub OpenEditor(ByVal editor As Form)
        Try
            editor.ShowDialog()
        Finally
            LanguageDetailsID = 0
            editor.Dispose()
        End Try
        LangDetails_Load(Me, EventArgs.Empty)
    End Sub
End Class
