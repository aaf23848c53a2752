''' <summary>
''' Read-only dialog that lists the columns of the shop's products table and marks each one as
''' standard or additional, as ListAdditionalFieldsDescr does for products_description.
''' </summary>
Public Class ListAdditionalFields
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Names are matched exactly and case-sensitively; any column not listed here is shown as
    ''' additional.
    ''' </summary>
    Private Shared ReadOnly StandardFields() As String = {"products_id", "products_quantity", "products_model", "products_image", "products_price", "products_date_added", "products_last_modified", "products_date_available", "products_weight", "products_status", "products_tax_class_id", "manufacturers_id", "products_ordered"}

    Friend WithEvents lstRemote As New ListView
    Friend WithEvents btOK As New Button

    Public Sub New()
        MyBase.New()
        Text = "Products fields"
        ClientSize = New Size(460, 320)
        StartPosition = FormStartPosition.CenterParent
        lstRemote.Dock = DockStyle.Fill
        lstRemote.View = View.Details
        lstRemote.Columns.Add("Field Name", 180)
        lstRemote.Columns.Add("Standard / Additional", 130)
        lstRemote.Columns.Add("Type", 120)
        btOK.Text = "OK"
        btOK.Dock = DockStyle.Bottom
        Controls.Add(lstRemote)
        Controls.Add(btOK)
        AcceptButton = btOK
    End Sub

    Private Sub ListAdditionalFields_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim row As DataRow
        Dim lvItem As ListViewItem
        ' The column query runs first and ProductsDefinitions is then built from MainForm.XMLRes,
        ' so these two calls must stay in this order.
        MainForm.ShowMessages(0, "SHOW COLUMNS FROM " & MainForm.TablePrefix & "products", "ProductsDefinitions", 6)
        MainForm.CreateProductsDefinitions(MainForm.XMLRes, "ProductsDefinitions")
        For Each row In MainForm.ds.Tables("ProductsDefinitions").Rows
            ' Column 0 of each row is read as the field name and column 1 as its type, following
            ' the order in which SHOW COLUMNS returns them.
            lvItem = lstRemote.Items.Add(row(0).ToString)
            If Array.IndexOf(StandardFields, row(0).ToString) < 0 Then
                'Additional Field, to be filled by the user
                lvItem.SubItems.Add(">>Additional Field<<")
            Else
                lvItem.SubItems.Add("Standard Field")
            End If
            lvItem.SubItems.Add(row(1).ToString)
        Next
    End Sub

    Private Sub btOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btOK.Click
        ' OK only closes the dialog; the list is never written back.
        Me.Close()
    End Sub
End Class
