Imports DevExpress.XtraPrinting
Public Class DetailsReport
	Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Windows Form Designer generated code "

	Public Sub New(ByVal Container As System.ComponentModel.IContainer)
		MyClass.New()

		'Required for Windows.Forms Class Composition Designer support
		Container.Add(Me)

	End Sub

	Public Sub New()
		MyClass.New(CType(Nothing, System.Windows.Forms.Control))
	End Sub

	Public Sub New(ByVal VertGrid As System.Windows.Forms.Control)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()


		'Add any initialization after the InitializeComponent() call

		WinControlContainer1.WinControl = VertGrid

	End Sub

	'Component overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

#End Region

#Region " Winform Controls "
	Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
	Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
	Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
#End Region

	'NOTE: The following procedure is required by the Component Designer
	'It can be modified using the Component Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Detail = New DevExpress.XtraReports.UI.DetailBand
		Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
		Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.WinControlContainer1})
		Me.Detail.Height = 233
		Me.Detail.Name = "Detail"
		'
		'PageHeader
		'
		Me.PageHeader.Height = 30
		Me.PageHeader.Name = "PageHeader"
		'
		'PageFooter
		'
		Me.PageFooter.Height = 30
		Me.PageFooter.Name = "PageFooter"
		'
		'Panel1
		'
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(664, 272)
		Me.Panel1.TabIndex = 0
		'
		'WinControlContainer1
		'
		Me.WinControlContainer1.Location = New System.Drawing.Point(0, 0)
		Me.WinControlContainer1.Name = "WinControlContainer1"
		Me.WinControlContainer1.Size = New System.Drawing.Size(553, 227)
		Me.WinControlContainer1.WinControl = Me.Panel1
		'
		'DetailsReport
		'
		Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub


End Class
