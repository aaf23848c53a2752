''' <summary>
''' Lets the user pick CSV files, parses each one through a single shared CSVData instance and shows
''' the parsed rows in the lvDemo grid. On load, the preview and import buttons are switched off in
''' beta builds unless debug mode is on.
''' </summary>
Public Class Import
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' One parser is reused for every file loaded on this form, so its separator and qualifier
    ''' settings carry over between loads.
    ''' </summary>
    Dim mCSV As New CSVData

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        Dim mf2 As New System.Windows.Forms.OpenFileDialog
        mf2.DefaultExt = "csv"
        mf2.Filter = "CSV Files (*.csv)|*.csv|CSV Files (*.txt)|*.txt"

        '
        '* Show the dialog
        '
        mf2.ShowDialog()
        Dim strFilename As String

        '
        ' Load every selected file
        '
        If mf2.FileNames.Length > 0 Then
            ' Files load in selection order, and each load rebinds the grid, so the grid ends up
            ' on whatever the last load left in table 0.
            For Each strFilename In mf2.FileNames

                LoadCSV(strFilename)

            Next strFilename
        End If
    End Sub
    ''' <summary>
    ''' Parses with ';' as separator and a double quote as text qualifier. The header checkbox
    ''' decides whether the first row is a header. Returns no value.
    ''' </summary>
    Function LoadCSV(ByVal file As String)

        ' Set separator
        mCSV.Separator = ";"

        ' Set text Qualifier
        mCSV.TextQualifier = """"

        ' Load the file
        mCSV.LoadCSV(file, chkHeader.Checked)

        ' bind the datagrid
        lvDemo.DataSource = mCSV.CSVDataSet.Tables(0)

    End Function

    Private Sub Import_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Debug mode overrides the beta lock, so developers can still use the import buttons in
        ' beta builds.
        If MainForm.Beta = True And MainForm.DebugModus = False Then
            MessageBox.Show(ml_string(888, "This Function does not yet work in Beta Version"))
            BtPreviewImport.Enabled = False
            btStartImport.Enabled = False
        End If
    End Sub
End Class
