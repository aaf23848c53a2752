Partial Public Class OrdersForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' CreateInvoice builds a report in code and opens it in the designer. Orders drives the main
    ''' detail band. A DetailReportBand nested under it lists the ordered products, and a further
    ''' DetailReportBand nested inside that lists their attributes. Each step that fails shows a
    ''' message box, and the method goes on to the next step.
    ''' </summary>
    Private Sub CreateInvoice()

        Dim myrpt As New DevExpress.XtraReports.UI.XtraReport
        myrpt.DataSource = MainForm.ds.Tables("Orders")
        ' An empty DataMember makes the Orders table itself the data member, so the main detail
        ' band repeats once per Orders row.
        myrpt.DataMember = ""

        Dim bncustomer As New DevExpress.XtraReports.UI.DetailBand
        bncustomer.Name = "DetailsOrder"
        Try
            myrpt.Bands.Add(bncustomer)
            ' The band is looked up by the name set just above, so that name must be set before
            ' Add.
            myrpt.Bands.Item("DetailsOrder").Height = 30
        Catch ex As Exception
            MessageBox.Show("Add Bands: " & ex.Message)
        End Try

        Dim bnorders As New DevExpress.XtraReports.UI.DetailReportBand
        bnorders.Name = "DetailsProducts"
        bnorders.DataSource = MainForm.ds.Tables("OrderedProducts")
        ' DataMember names a relation in MainForm.ds, and that relation links each product row to
        ' the order printed above it. The name has to match the relation in the DataSet exactly.
        bnorders.DataMember = "RelOrderProducts"
        Try
            myrpt.Bands.Add(bnorders)
        Catch ex As Exception
            MessageBox.Show("Add Det Bands: " & ex.Message)
        End Try
        Dim bndetail As New DevExpress.XtraReports.UI.DetailBand
        bndetail.Name = "DetailsProductsD"
        Try
            ' This band is added to the DetailReportBand, not to the report, so its labels repeat
            ' once for each product of the current order.
            bnorders.Bands.Add(bndetail)
        Catch ex As Exception
            MessageBox.Show("Add Bands Det Attr: " & ex.Message)
        End Try


        Dim bnorderattributes As New DevExpress.XtraReports.UI.DetailReportBand
        bnorderattributes.Name = "DetailsAttributes"
        bnorderattributes.DataSource = MainForm.ds.Tables("OrderedAttributes")
        bnorderattributes.DataMember = "ProductAttributes"
        Try
            ' Nesting inside bnorders places the attribute rows under each product, and the
            ' ProductAttributes relation links them to that product.
            bnorders.Bands.Add(bnorderattributes)
            bnorders.Bands.Item("DetailsAttributes").Height = 30
        Catch ex As Exception
            MessageBox.Show("Add Det Bands: " & ex.Message)
        End Try
        Dim bntax As New DevExpress.XtraReports.UI.DetailBand
        bntax.Name = "DetailsAttributesD"
        Try
            bnorderattributes.Bands.Add(bntax)
        Catch ex As Exception
            MessageBox.Show("Add Bands Det Attr: " & ex.Message)
        End Try
        Try
        Catch ex As Exception
            MessageBox.Show("Add Bands Det Attr Height: " & ex.Message)
        End Try
        ' Both bands are added with no controls, so they start empty in the designer.
        Dim bnTop As New DevExpress.XtraReports.UI.PageHeaderBand
        Dim bnbottom As New DevExpress.XtraReports.UI.PageFooterBand
        Try
            myrpt.Bands.Add(bnTop)
            myrpt.Bands.Add(bnbottom)
        Catch ex As Exception
            MessageBox.Show("Add Bands HF: " & ex.Message)
        End Try


        Try
            ' The X positions chain together: each label starts where the previous one ends.
            ' Quantity covers 0 to 50, Model 50 to 150, Product 150 to 400, Tax 400 to 450 and
            ' Price 450 to 530. TotalPrice then covers 530 to 610, and every label sits at top 1.
            bndetail.Controls.Add(CreateBoundLabel("Quantity", "OrderedProducts", "f9", 0, 1, 50))
            bndetail.Controls.Add(CreateBoundLabel("Model", "OrderedProducts", "f4", 50, 1, 100))
            bndetail.Controls.Add(CreateBoundLabel("Product", "OrderedProducts", "f5", 150, 1, 250))
            bndetail.Controls.Add(CreateBoundLabel("Tax", "OrderedProducts", "f8", 400, 1, 50))
            bndetail.Controls.Add(CreateBoundLabel("Price", "OrderedProducts", "f6", 450, 1, 80))
            bndetail.Controls.Add(CreateBoundLabel("TotalPrice", "OrderedProducts", "f7", 530, 1, 80))

        Catch ex As Exception
            MessageBox.Show("Add Labels: " & ex.Message)
        End Try
        Try
        Catch ex As Exception
            MessageBox.Show("Add Labels: " & ex.Message)
        End Try
        Try
            ' The single attribute label sits at x 450 with width 80, directly under the Price
            ' column of the product rows.
            bntax.Controls.Add(CreateBoundLabel("AttributeName", "OrderedAttributes", "f4", 450, 1, 80))
        Catch ex As Exception
            MessageBox.Show("Add Labels Det: " & ex.Message)
        End Try
        ' XRDesignFormEx is the DevExpress end-user report designer, so the user sees the layout
        ' in edit mode rather than a print preview.
        Dim sdForm As New DevExpress.XtraReports.UserDesigner.XRDesignFormEx
        Try
            ' OpenReport comes before Show so that the designer appears with this report already
            ' loaded.
            sdForm.OpenReport(myrpt)
        Catch ex As Exception
            MessageBox.Show("Open: " & ex.Message)
        End Try
        Try
            sdForm.Show()

        Catch ex As Exception
            MessageBox.Show("Show: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns an XRLabel whose Text is bound to column Field of table Table in MainForm.ds. It is
    ''' placed at (xPos, yPos) with the given width, and its height stays at the label's default.
    ''' </summary>
    Public Function CreateBoundLabel(ByVal Name As String, ByVal Table As String, ByVal Field As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal Width As Integer)
        Dim xrBoundlabel As New DevExpress.XtraReports.UI.XRLabel
        Dim xrbound As New DevExpress.XtraReports.UI.XRBinding("Text", MainForm.ds.Tables(Table), Field)
        xrBoundlabel.DataBindings.Add(xrbound)
        xrBoundlabel.Name = Name
        xrBoundlabel.Left = xPos
        xrBoundlabel.Top = yPos
        xrBoundlabel.Width = Width
        Return xrBoundlabel
    End Function
    Public Sub DetailBandOrder_BeforePrint(ByVal e As System.Drawing.Printing.PrintEventArgs)
        MessageBox.Show("print")
    End Sub


    ''' <summary>
    ''' Sets the caption, visible position and width of the column at index ColNbr. It acts on the
    ''' first view of gcOrderedProducts on the shared MainForm.frmOrders instance, not on Me. A
    ''' VisibleIndex of -1 hides the column.
    ''' </summary>
    Public Shared Function ColumnNameProducts(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer, ByVal Editable As Boolean)
        Dim ColumnName As DevExpress.XtraGrid.Columns.GridColumn
        Dim GridView1 As New DevExpress.XtraGrid.Views.Grid.GridView
        ' The GridView created by New is replaced here by the grid's existing first view, which
        ' has to be a GridView.
        GridView1 = MainForm.frmOrders.gcOrderedProducts.Views(0)
        ' Columns(ColNbr) indexes by position. An index past the last column throws here, before
        ' the Try, so that error reaches the caller instead of the message box.
        ColumnName = GridView1.Columns(ColNbr)
        Try
            ColumnName.Caption = Caption
            ColumnName.VisibleIndex = Visible
            ColumnName.Width = Width

        Catch ex As Exception
            MessageBox.Show("Column " & ex.Message)
        End Try

    End Function


    ''' <summary>
    ''' Same steps as ColumnNameProducts, applied to the first view of gcOrderedProducts.
    ''' </summary>
    Public Shared Function ColumnNameAttributes(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer, ByVal Editable As Boolean)
        Dim ColumnName As DevExpress.XtraGrid.Columns.GridColumn
        Dim GridView1 As New DevExpress.XtraGrid.Views.Grid.GridView
        GridView1 = MainForm.frmOrders.gcOrderedProducts.Views(0)
        ColumnName = GridView1.Columns(ColNbr)
        Try
            ColumnName.Caption = Caption
            ColumnName.VisibleIndex = Visible
            ColumnName.Width = Width

        Catch ex As Exception
            MessageBox.Show("Column " & ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Same steps as ColumnNameProducts, applied to the first view of gcOrdersSummary on
    ''' MainForm.frmOrders.
    ''' </summary>
    Public Shared Function ColumnNameSummary(ByVal ColNbr As Integer, ByVal Caption As String, ByVal Visible As Integer, ByVal Width As Integer, ByVal Editable As Boolean)
        Dim ColumnName As DevExpress.XtraGrid.Columns.GridColumn
        Dim GridView1 As New DevExpress.XtraGrid.Views.Grid.GridView
        GridView1 = MainForm.frmOrders.gcOrdersSummary.Views(0)
        ColumnName = GridView1.Columns(ColNbr)
        Try
            ColumnName.Caption = Caption
            ColumnName.VisibleIndex = Visible
            ColumnName.Width = Width

        Catch ex As Exception
            MessageBox.Show("Column " & ex.Message)
        End Try

    End Function


    ''' <summary>
    ''' Loads the orders whose customer name, city or e-mail contains the search text. It then marks
    ''' customers as loaded and loads the countries.
    ''' </summary>
    Private Sub btShowSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btShowSearch.Click
        StatusBar1.Text = MLString.ml_string(740, "Loading Customers")

        ' Backslashes and quotes are doubled so the text stays inside the quoted LIKE pattern. For
        ' example, O'Brien\ becomes O''Brien\\.
        Dim searchText As String = Replace(Replace(tbSearch.Text, "\", "\\"), "'", "''")
        ' The table name is TablePrefix plus orders, so prefix shop_ gives shop_orders. The three
        ' LIKE tests are joined by OR, so a match in any one field selects the order. The 42
        ' columns listed here match the count passed to ShowMessages below.
        SQL = "Select orders_id, customers_id, customers_name, customers_company, customers_street_address, customers_suburb, customers_city, customers_postcode, customers_state, customers_country, customers_telephone, customers_email_address, customers_address_format_id, delivery_name, delivery_company, delivery_street_address, delivery_suburb, delivery_city, delivery_postcode, delivery_state,delivery_country, delivery_address_format_id, billing_name, billing_company, billing_street_address, billing_suburb, billing_city, billing_postcode, billing_state, billing_country, billing_address_format_id, payment_method, cc_type,cc_owner, cc_number, cc_expires, last_modified,date_purchased, orders_status, orders_date_finished, currency, currency_value " & _
        " from " & MainForm.TablePrefix & "orders " & _
        " where customers_name LIKE '%" & searchText & "%'" & _
        " or customers_city LIKE '%" & searchText & "%'" & _
        " or customers_email_address LIKE '%" & searchText & "%'"

        Try
            ' ShowMessages receives the query, the target name Orders and the column count.
            ' CreateOrdersList then builds the list from MainForm.XMLRes, so these two calls must
            ' stay in this order.
            MainForm.ShowMessages(0, Me.SQL, "Orders", 42)
            MainForm.CreateOrdersList(MainForm.XMLRes, "Orders")
            StatusBar1.Text = MLString.ml_string(741, "Customers Loaded")
            ' Set only when both calls above return without an exception. On an error the status
            ' bar reads Error and the flag keeps its previous value.
            CustomersLoaded = True

            LoadCountries()


        Catch ex As Exception
            StatusBar1.Text = "Error"
        End Try

    End Sub

    Private Sub OrdersForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The invoice button is disabled only when Beta is on and DebugModus is off. A beta build
        ' running in debug mode keeps the button enabled.
        If (MainForm.Beta = True) And (MainForm.DebugModus = False) Then
            MessageBox.Show("This Function does not yet work in Beta Version")
            Me.btInvoice.Enabled = False
        End If
    End Sub

End Class
