''' <summary>
''' Shows the columns of the shop's products_description table in a list view and marks each as a
''' standard or an additional field. On load it builds a SHOW COLUMNS query, hands it to MainForm,
''' and has MainForm fill the "ProductsDefinitions" table of its shared DataSet. It then walks that
''' table one row per column. The OK button only closes the form.
''' </summary>
Public Class ListAdditionalFieldsDescr
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub ListAdditionalFieldsDescr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tsql As String
        Dim i As Integer
        Dim FieldFlag As String = ""
        Dim DbType As String = ""
        Dim ColName As String
        Dim AddField As Boolean = False

        ' The table prefix from MainForm is put in front so that installations with prefixed table
        ' names are queried by their real name.
        tsql = "SHOW COLUMNS FROM " & MainForm.TablePrefix & "products_description"
        MainForm.ShowMessages(0, tsql, "ProductsDefinitions", 6)
        ' The loop below reads ds.Tables("ProductsDefinitions"), so this call has to come before
        ' it.
        MainForm.CreateProductsDefinitions(MainForm.XMLRes, "ProductsDefinitions")

        Dim lvItem As ListViewItem

        Dim fieldNum As Integer = 1
        For i = 0 To MainForm.ds.Tables("ProductsDefinitions").Rows.Count - 1

            FieldFlag = ""
            DbType = ""

            Try
                ColName = MainForm.ds.Tables("ProductsDefinitions").Rows(i).Item(0).ToString
            Catch exc As Exception
                MessageBox.Show(exc.Message)
            End Try
            ' One list row is added per column, whatever its kind.
            lvItem = lstRemote.Items.Add(ColName)

            'Check for an additional Field to be filled
            If ColName <> "products_id" And ColName <> "language_id" And _
               ColName <> "products_name" And ColName <> "products_description" And _
               ColName <> "products_url" And ColName <> "products_viewed" Then
                'Additional Field, to be filled by the user
                lvItem.SubItems.Add(fieldNum).Text = ">>Additional Field<<"
            Else
                'Others are standard fields
                lvItem.SubItems.Add(fieldNum).Text = "Standard Field"
                Try
                    ' fieldNum only gives the first text of the new subitem, and the assignment
                    ' then replaces it. A standard row therefore ends with three subitems: the
                    ' label, then the Type and Null values of the SHOW COLUMNS row.
                    lvItem.SubItems.Add(fieldNum).Text = MainForm.ds.Tables("ProductsDefinitions").Rows(i).Item(1).ToString
                Catch exc As Exception
                End Try
                ' An empty Catch means a missing value simply leaves out that subitem, and the
                ' loop goes on.
                Try
                    lvItem.SubItems.Add(fieldNum + 1).Text = MainForm.ds.Tables("ProductsDefinitions").Rows(i).Item(2).ToString
                Catch exc As Exception
                End Try
            End If
        Next i


    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' Nothing is saved here, since the form only displays the columns.
        Me.Close()
    End Sub
End Class
