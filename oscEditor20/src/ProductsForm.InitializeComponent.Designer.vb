Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Columns
Imports System.Text
Imports CoreLab.MySql
Imports System.Web
Imports DevExpress.XtraTreeList.Nodes
Imports landeDex
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid


Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProductsForm))
		Me.BarManager1 = New DevExpress.XtraBars.BarManager
		Me.Bar1 = New DevExpress.XtraBars.Bar
		Me.StatusBar1 = New DevExpress.XtraBars.BarStaticItem
		Me.ProductsMenuBar = New DevExpress.XtraBars.Bar
		Me.BarButtonItemLoadData = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemAddProduct = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemPreview = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemEditHTML = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemEditText = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemLanguages = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemAttributes = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemImport = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
		Me.BarButtonItemExportExcel = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemExportHTML = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemExportPDF = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemExportText = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemSaveProductList = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemLoadProductList = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
		Me.BarButtonItemPrint1 = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItemPrint2 = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
		Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
		Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
		Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
		Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
		Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager
		Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel
		Me.DockPanelLanguage = New DevExpress.XtraBars.Docking.DockPanel
		Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer
		Me.luLanguages = New DevExpress.XtraEditors.LookUpEdit
		Me.DockPanelCategories = New DevExpress.XtraBars.Docking.DockPanel
		Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer
		Me.btAddProduct = New DevExpress.XtraEditors.SimpleButton
		Me.ShowAllProducts = New DevExpress.XtraEditors.SimpleButton
		Me.TreeList1 = New DevExpress.XtraTreeList.TreeList
		Me.DockPanelImage = New DevExpress.XtraBars.Docking.DockPanel
		Me.DockPanel5_Container = New DevExpress.XtraBars.Docking.ControlContainer
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.ImageEdit1 = New DevExpress.XtraEditors.ImageEdit
		Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController(Me.components)
		Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
		Me.btSave = New DevExpress.XtraEditors.SimpleButton
		Me.btLoad = New DevExpress.XtraEditors.SimpleButton
		Me.gcProductList = New DevExpress.XtraGrid.GridControl
		Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
		Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer
		Me.vgProductDetails = New DevExpress.XtraVerticalGrid.VGridControl
		Me.panelContainer3 = New DevExpress.XtraBars.Docking.DockPanel
		Me.DockPanelProducts = New DevExpress.XtraBars.Docking.DockPanel
		Me.DockPanelDetails = New DevExpress.XtraBars.Docking.DockPanel
		Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.panelContainer1.SuspendLayout()
		Me.DockPanelLanguage.SuspendLayout()
		Me.DockPanel2_Container.SuspendLayout()
		CType(Me.luLanguages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.DockPanelCategories.SuspendLayout()
		Me.DockPanel3_Container.SuspendLayout()
		CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.DockPanelImage.SuspendLayout()
		Me.DockPanel5_Container.SuspendLayout()
		CType(Me.ImageEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.DockPanel1_Container.SuspendLayout()
		CType(Me.gcProductList, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.DockPanel4_Container.SuspendLayout()
		CType(Me.vgProductDetails, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.panelContainer3.SuspendLayout()
		Me.DockPanelProducts.SuspendLayout()
		Me.DockPanelDetails.SuspendLayout()
		Me.SuspendLayout()
		'
		'BarManager1
		'
		Me.BarManager1.AutoSaveInRegistry = True
		Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.ProductsMenuBar})
		Me.BarManager1.DockControls.Add(Me.barDockControlTop)
		Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
		Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
		Me.BarManager1.DockControls.Add(Me.barDockControlRight)
		Me.BarManager1.DockManager = Me.DockManager1
		Me.BarManager1.Form = Me
		Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.StatusBar1, Me.BarButtonItemLoadData, Me.BarButtonItemPreview, Me.BarButtonItemEditHTML, Me.BarButtonItemEditText, Me.BarButtonItemLanguages, Me.BarButtonItemAttributes, Me.BarButtonItemPrint1, Me.BarButtonItemPrint2, Me.BarSubItem1, Me.BarButtonItemExportExcel, Me.BarButtonItemExportHTML, Me.BarButtonItemExportPDF, Me.BarButtonItemExportText, Me.BarButtonItemImport, Me.BarSubItem2, Me.BarButtonItemAddProduct, Me.BarButtonItem1, Me.BarButtonItemSaveProductList, Me.BarButtonItemLoadProductList})
		Me.BarManager1.MaxItemId = 21
		Me.BarManager1.RegistryPath = "DevExpress\XtraBars\Layouts\MainLayout"
		Me.BarManager1.StatusBar = Me.Bar1
		'
		'Bar1
		'
		Me.Bar1.BarName = "Custom 1"
		Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
		Me.Bar1.DockCol = 0
		Me.Bar1.DockRow = 0
		Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
		Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusBar1)})
		Me.Bar1.OptionsBar.AllowQuickCustomization = False
		Me.Bar1.OptionsBar.DisableClose = True
		Me.Bar1.OptionsBar.DrawDragBorder = False
		Me.Bar1.OptionsBar.UseWholeRow = True
		Me.Bar1.Text = resources.GetString("Bar1.Text")
		'
		'StatusBar1
		'
		Me.StatusBar1.AccessibleDescription = resources.GetString("StatusBar1.AccessibleDescription")
		Me.StatusBar1.AccessibleName = resources.GetString("StatusBar1.AccessibleName")
		Me.StatusBar1.Caption = resources.GetString("StatusBar1.Caption")
		Me.StatusBar1.Description = resources.GetString("StatusBar1.Description")
		Me.StatusBar1.Hint = resources.GetString("StatusBar1.Hint")
		Me.StatusBar1.Id = 0
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.TextAlignment = System.Drawing.StringAlignment.Near
		'
		'ProductsMenuBar
		'
		Me.ProductsMenuBar.BarName = "Products Menu"
		Me.ProductsMenuBar.DockCol = 0
		Me.ProductsMenuBar.DockRow = 0
		Me.ProductsMenuBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
		Me.ProductsMenuBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemLoadData), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemAddProduct), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemEditHTML), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemEditText), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemLanguages), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemAttributes), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemImport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2)})
		Me.ProductsMenuBar.OptionsBar.UseWholeRow = True
		Me.ProductsMenuBar.Text = resources.GetString("ProductsMenuBar.Text")
		'
		'BarButtonItemLoadData
		'
		Me.BarButtonItemLoadData.AccessibleDescription = resources.GetString("BarButtonItemLoadData.AccessibleDescription")
		Me.BarButtonItemLoadData.AccessibleName = resources.GetString("BarButtonItemLoadData.AccessibleName")
		Me.BarButtonItemLoadData.Caption = resources.GetString("BarButtonItemLoadData.Caption")
		Me.BarButtonItemLoadData.Description = resources.GetString("BarButtonItemLoadData.Description")
		Me.BarButtonItemLoadData.Hint = resources.GetString("BarButtonItemLoadData.Hint")
		Me.BarButtonItemLoadData.Id = 1
		Me.BarButtonItemLoadData.Name = "BarButtonItemLoadData"
		'
		'BarButtonItemAddProduct
		'
		Me.BarButtonItemAddProduct.AccessibleDescription = resources.GetString("BarButtonItemAddProduct.AccessibleDescription")
		Me.BarButtonItemAddProduct.AccessibleName = resources.GetString("BarButtonItemAddProduct.AccessibleName")
		Me.BarButtonItemAddProduct.Caption = resources.GetString("BarButtonItemAddProduct.Caption")
		Me.BarButtonItemAddProduct.Description = resources.GetString("BarButtonItemAddProduct.Description")
		Me.BarButtonItemAddProduct.Hint = resources.GetString("BarButtonItemAddProduct.Hint")
		Me.BarButtonItemAddProduct.Id = 17
		Me.BarButtonItemAddProduct.Name = "BarButtonItemAddProduct"
		'
		'BarButtonItemPreview
		'
		Me.BarButtonItemPreview.AccessibleDescription = resources.GetString("BarButtonItemPreview.AccessibleDescription")
		Me.BarButtonItemPreview.AccessibleName = resources.GetString("BarButtonItemPreview.AccessibleName")
		Me.BarButtonItemPreview.Caption = resources.GetString("BarButtonItemPreview.Caption")
		Me.BarButtonItemPreview.Description = resources.GetString("BarButtonItemPreview.Description")
		Me.BarButtonItemPreview.Hint = resources.GetString("BarButtonItemPreview.Hint")
		Me.BarButtonItemPreview.Id = 2
		Me.BarButtonItemPreview.Name = "BarButtonItemPreview"
		'
		'BarButtonItemEditHTML
		'
		Me.BarButtonItemEditHTML.AccessibleDescription = resources.GetString("BarButtonItemEditHTML.AccessibleDescription")
		Me.BarButtonItemEditHTML.AccessibleName = resources.GetString("BarButtonItemEditHTML.AccessibleName")
		Me.BarButtonItemEditHTML.Caption = resources.GetString("BarButtonItemEditHTML.Caption")
		Me.BarButtonItemEditHTML.Description = resources.GetString("BarButtonItemEditHTML.Description")
		Me.BarButtonItemEditHTML.Hint = resources.GetString("BarButtonItemEditHTML.Hint")
		Me.BarButtonItemEditHTML.Id = 3
		Me.BarButtonItemEditHTML.Name = "BarButtonItemEditHTML"
		'
		'BarButtonItemEditText
		'
		Me.BarButtonItemEditText.AccessibleDescription = resources.GetString("BarButtonItemEditText.AccessibleDescription")
		Me.BarButtonItemEditText.AccessibleName = resources.GetString("BarButtonItemEditText.AccessibleName")
		Me.BarButtonItemEditText.Caption = resources.GetString("BarButtonItemEditText.Caption")
		Me.BarButtonItemEditText.Description = resources.GetString("BarButtonItemEditText.Description")
		Me.BarButtonItemEditText.Hint = resources.GetString("BarButtonItemEditText.Hint")
		Me.BarButtonItemEditText.Id = 4
		Me.BarButtonItemEditText.Name = "BarButtonItemEditText"
		'
		'BarButtonItemLanguages
		'
		Me.BarButtonItemLanguages.AccessibleDescription = resources.GetString("BarButtonItemLanguages.AccessibleDescription")
		Me.BarButtonItemLanguages.AccessibleName = resources.GetString("BarButtonItemLanguages.AccessibleName")
		Me.BarButtonItemLanguages.Caption = resources.GetString("BarButtonItemLanguages.Caption")
		Me.BarButtonItemLanguages.Description = resources.GetString("BarButtonItemLanguages.Description")
		Me.BarButtonItemLanguages.Hint = resources.GetString("BarButtonItemLanguages.Hint")
		Me.BarButtonItemLanguages.Id = 5
		Me.BarButtonItemLanguages.Name = "BarButtonItemLanguages"
		'
		'BarButtonItemAttributes
		'
		Me.BarButtonItemAttributes.AccessibleDescription = resources.GetString("BarButtonItemAttributes.AccessibleDescription")
		Me.BarButtonItemAttributes.AccessibleName = resources.GetString("BarButtonItemAttributes.AccessibleName")
		Me.BarButtonItemAttributes.Caption = resources.GetString("BarButtonItemAttributes.Caption")
		Me.BarButtonItemAttributes.Description = resources.GetString("BarButtonItemAttributes.Description")
		Me.BarButtonItemAttributes.Hint = resources.GetString("BarButtonItemAttributes.Hint")
		Me.BarButtonItemAttributes.Id = 6
		Me.BarButtonItemAttributes.Name = "BarButtonItemAttributes"
		'
		'BarButtonItemImport
		'
		Me.BarButtonItemImport.AccessibleDescription = resources.GetString("BarButtonItemImport.AccessibleDescription")
		Me.BarButtonItemImport.AccessibleName = resources.GetString("BarButtonItemImport.AccessibleName")
		Me.BarButtonItemImport.Caption = resources.GetString("BarButtonItemImport.Caption")
		Me.BarButtonItemImport.Description = resources.GetString("BarButtonItemImport.Description")
		Me.BarButtonItemImport.Hint = resources.GetString("BarButtonItemImport.Hint")
		Me.BarButtonItemImport.Id = 15
		Me.BarButtonItemImport.Name = "BarButtonItemImport"
		'
		'BarSubItem1
		'
		Me.BarSubItem1.AccessibleDescription = resources.GetString("BarSubItem1.AccessibleDescription")
		Me.BarSubItem1.AccessibleName = resources.GetString("BarSubItem1.AccessibleName")
		Me.BarSubItem1.Caption = resources.GetString("BarSubItem1.Caption")
		Me.BarSubItem1.Description = resources.GetString("BarSubItem1.Description")
		Me.BarSubItem1.Hint = resources.GetString("BarSubItem1.Hint")
		Me.BarSubItem1.Id = 10
		Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExportExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExportHTML), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExportPDF), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExportText), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemSaveProductList), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemLoadProductList)})
		Me.BarSubItem1.Name = "BarSubItem1"
		'
		'BarButtonItemExportExcel
		'
		Me.BarButtonItemExportExcel.AccessibleDescription = resources.GetString("BarButtonItemExportExcel.AccessibleDescription")
		Me.BarButtonItemExportExcel.AccessibleName = resources.GetString("BarButtonItemExportExcel.AccessibleName")
		Me.BarButtonItemExportExcel.Caption = resources.GetString("BarButtonItemExportExcel.Caption")
		Me.BarButtonItemExportExcel.Description = resources.GetString("BarButtonItemExportExcel.Description")
		Me.BarButtonItemExportExcel.Hint = resources.GetString("BarButtonItemExportExcel.Hint")
		Me.BarButtonItemExportExcel.Id = 11
		Me.BarButtonItemExportExcel.Name = "BarButtonItemExportExcel"
		'
		'BarButtonItemExportHTML
		'
		Me.BarButtonItemExportHTML.AccessibleDescription = resources.GetString("BarButtonItemExportHTML.AccessibleDescription")
		Me.BarButtonItemExportHTML.AccessibleName = resources.GetString("BarButtonItemExportHTML.AccessibleName")
		Me.BarButtonItemExportHTML.Caption = resources.GetString("BarButtonItemExportHTML.Caption")
		Me.BarButtonItemExportHTML.Description = resources.GetString("BarButtonItemExportHTML.Description")
		Me.BarButtonItemExportHTML.Hint = resources.GetString("BarButtonItemExportHTML.Hint")
		Me.BarButtonItemExportHTML.Id = 12
		Me.BarButtonItemExportHTML.Name = "BarButtonItemExportHTML"
		'
		'BarButtonItemExportPDF
		'
		Me.BarButtonItemExportPDF.AccessibleDescription = resources.GetString("BarButtonItemExportPDF.AccessibleDescription")
		Me.BarButtonItemExportPDF.AccessibleName = resources.GetString("BarButtonItemExportPDF.AccessibleName")
		Me.BarButtonItemExportPDF.Caption = resources.GetString("BarButtonItemExportPDF.Caption")
		Me.BarButtonItemExportPDF.Description = resources.GetString("BarButtonItemExportPDF.Description")
		Me.BarButtonItemExportPDF.Hint = resources.GetString("BarButtonItemExportPDF.Hint")
		Me.BarButtonItemExportPDF.Id = 13
		Me.BarButtonItemExportPDF.Name = "BarButtonItemExportPDF"
		'
		'BarButtonItemExportText
		'
		Me.BarButtonItemExportText.AccessibleDescription = resources.GetString("BarButtonItemExportText.AccessibleDescription")
		Me.BarButtonItemExportText.AccessibleName = resources.GetString("BarButtonItemExportText.AccessibleName")
		Me.BarButtonItemExportText.Caption = resources.GetString("BarButtonItemExportText.Caption")
		Me.BarButtonItemExportText.Description = resources.GetString("BarButtonItemExportText.Description")
		Me.BarButtonItemExportText.Hint = resources.GetString("BarButtonItemExportText.Hint")
		Me.BarButtonItemExportText.Id = 14
		Me.BarButtonItemExportText.Name = "BarButtonItemExportText"
		'
		'BarButtonItemSaveProductList
		'
		Me.BarButtonItemSaveProductList.AccessibleDescription = resources.GetString("BarButtonItemSaveProductList.AccessibleDescription")
		Me.BarButtonItemSaveProductList.AccessibleName = resources.GetString("BarButtonItemSaveProductList.AccessibleName")
		Me.BarButtonItemSaveProductList.Caption = resources.GetString("BarButtonItemSaveProductList.Caption")
		Me.BarButtonItemSaveProductList.Description = resources.GetString("BarButtonItemSaveProductList.Description")
		Me.BarButtonItemSaveProductList.Hint = resources.GetString("BarButtonItemSaveProductList.Hint")
		Me.BarButtonItemSaveProductList.Id = 19
		Me.BarButtonItemSaveProductList.Name = "BarButtonItemSaveProductList"
		'
		'BarButtonItemLoadProductList
		'
		Me.BarButtonItemLoadProductList.AccessibleDescription = resources.GetString("BarButtonItemLoadProductList.AccessibleDescription")
		Me.BarButtonItemLoadProductList.AccessibleName = resources.GetString("BarButtonItemLoadProductList.AccessibleName")
		Me.BarButtonItemLoadProductList.Caption = resources.GetString("BarButtonItemLoadProductList.Caption")
		Me.BarButtonItemLoadProductList.Description = resources.GetString("BarButtonItemLoadProductList.Description")
		Me.BarButtonItemLoadProductList.Hint = resources.GetString("BarButtonItemLoadProductList.Hint")
		Me.BarButtonItemLoadProductList.Id = 20
		Me.BarButtonItemLoadProductList.Name = "BarButtonItemLoadProductList"
		'
		'BarSubItem2
		'
		Me.BarSubItem2.AccessibleDescription = resources.GetString("BarSubItem2.AccessibleDescription")
		Me.BarSubItem2.AccessibleName = resources.GetString("BarSubItem2.AccessibleName")
		Me.BarSubItem2.Caption = resources.GetString("BarSubItem2.Caption")
		Me.BarSubItem2.Description = resources.GetString("BarSubItem2.Description")
		Me.BarSubItem2.Hint = resources.GetString("BarSubItem2.Hint")
		Me.BarSubItem2.Id = 16
		Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemPrint1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemPrint2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
		Me.BarSubItem2.Name = "BarSubItem2"
		'
		'BarButtonItemPrint1
		'
		Me.BarButtonItemPrint1.AccessibleDescription = resources.GetString("BarButtonItemPrint1.AccessibleDescription")
		Me.BarButtonItemPrint1.AccessibleName = resources.GetString("BarButtonItemPrint1.AccessibleName")
		Me.BarButtonItemPrint1.Caption = resources.GetString("BarButtonItemPrint1.Caption")
		Me.BarButtonItemPrint1.Description = resources.GetString("BarButtonItemPrint1.Description")
		Me.BarButtonItemPrint1.Hint = resources.GetString("BarButtonItemPrint1.Hint")
		Me.BarButtonItemPrint1.Id = 7
		Me.BarButtonItemPrint1.Name = "BarButtonItemPrint1"
		'
		'BarButtonItemPrint2
		'
		Me.BarButtonItemPrint2.AccessibleDescription = resources.GetString("BarButtonItemPrint2.AccessibleDescription")
		Me.BarButtonItemPrint2.AccessibleName = resources.GetString("BarButtonItemPrint2.AccessibleName")
		Me.BarButtonItemPrint2.Caption = resources.GetString("BarButtonItemPrint2.Caption")
		Me.BarButtonItemPrint2.Description = resources.GetString("BarButtonItemPrint2.Description")
		Me.BarButtonItemPrint2.Hint = resources.GetString("BarButtonItemPrint2.Hint")
		Me.BarButtonItemPrint2.Id = 8
		Me.BarButtonItemPrint2.Name = "BarButtonItemPrint2"
		'
		'BarButtonItem1
		'
		Me.BarButtonItem1.AccessibleDescription = resources.GetString("BarButtonItem1.AccessibleDescription")
		Me.BarButtonItem1.AccessibleName = resources.GetString("BarButtonItem1.AccessibleName")
		Me.BarButtonItem1.Caption = resources.GetString("BarButtonItem1.Caption")
		Me.BarButtonItem1.Description = resources.GetString("BarButtonItem1.Description")
		Me.BarButtonItem1.Hint = resources.GetString("BarButtonItem1.Hint")
		Me.BarButtonItem1.Id = 18
		Me.BarButtonItem1.Name = "BarButtonItem1"
		'
		'barDockControlTop
		'
		Me.barDockControlTop.AccessibleDescription = resources.GetString("barDockControlTop.AccessibleDescription")
		Me.barDockControlTop.AccessibleName = resources.GetString("barDockControlTop.AccessibleName")
		Me.barDockControlTop.Anchor = CType(resources.GetObject("barDockControlTop.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.barDockControlTop.Enabled = CType(resources.GetObject("barDockControlTop.Enabled"), Boolean)
		Me.barDockControlTop.Font = CType(resources.GetObject("barDockControlTop.Font"), System.Drawing.Font)
		Me.barDockControlTop.ImeMode = CType(resources.GetObject("barDockControlTop.ImeMode"), System.Windows.Forms.ImeMode)
		Me.barDockControlTop.RightToLeft = CType(resources.GetObject("barDockControlTop.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.barDockControlTop.Text = resources.GetString("barDockControlTop.Text")
		Me.DefaultToolTipController1.SetTitle(Me.barDockControlTop, resources.GetString("barDockControlTop.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.barDockControlTop, resources.GetString("barDockControlTop.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.barDockControlTop, CType(resources.GetObject("barDockControlTop.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.barDockControlTop.Visible = CType(resources.GetObject("barDockControlTop.Visible"), Boolean)
		'
		'barDockControlBottom
		'
		Me.barDockControlBottom.AccessibleDescription = resources.GetString("barDockControlBottom.AccessibleDescription")
		Me.barDockControlBottom.AccessibleName = resources.GetString("barDockControlBottom.AccessibleName")
		Me.barDockControlBottom.Anchor = CType(resources.GetObject("barDockControlBottom.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.barDockControlBottom.Enabled = CType(resources.GetObject("barDockControlBottom.Enabled"), Boolean)
		Me.barDockControlBottom.Font = CType(resources.GetObject("barDockControlBottom.Font"), System.Drawing.Font)
		Me.barDockControlBottom.ImeMode = CType(resources.GetObject("barDockControlBottom.ImeMode"), System.Windows.Forms.ImeMode)
		Me.barDockControlBottom.RightToLeft = CType(resources.GetObject("barDockControlBottom.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.barDockControlBottom.Text = resources.GetString("barDockControlBottom.Text")
		Me.DefaultToolTipController1.SetTitle(Me.barDockControlBottom, resources.GetString("barDockControlBottom.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.barDockControlBottom, resources.GetString("barDockControlBottom.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.barDockControlBottom, CType(resources.GetObject("barDockControlBottom.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.barDockControlBottom.Visible = CType(resources.GetObject("barDockControlBottom.Visible"), Boolean)
		'
		'barDockControlLeft
		'
		Me.barDockControlLeft.AccessibleDescription = resources.GetString("barDockControlLeft.AccessibleDescription")
		Me.barDockControlLeft.AccessibleName = resources.GetString("barDockControlLeft.AccessibleName")
		Me.barDockControlLeft.Anchor = CType(resources.GetObject("barDockControlLeft.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.barDockControlLeft.Enabled = CType(resources.GetObject("barDockControlLeft.Enabled"), Boolean)
		Me.barDockControlLeft.Font = CType(resources.GetObject("barDockControlLeft.Font"), System.Drawing.Font)
		Me.barDockControlLeft.ImeMode = CType(resources.GetObject("barDockControlLeft.ImeMode"), System.Windows.Forms.ImeMode)
		Me.barDockControlLeft.RightToLeft = CType(resources.GetObject("barDockControlLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.barDockControlLeft.Text = resources.GetString("barDockControlLeft.Text")
		Me.DefaultToolTipController1.SetTitle(Me.barDockControlLeft, resources.GetString("barDockControlLeft.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.barDockControlLeft, resources.GetString("barDockControlLeft.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.barDockControlLeft, CType(resources.GetObject("barDockControlLeft.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.barDockControlLeft.Visible = CType(resources.GetObject("barDockControlLeft.Visible"), Boolean)
		'
		'barDockControlRight
		'
		Me.barDockControlRight.AccessibleDescription = resources.GetString("barDockControlRight.AccessibleDescription")
		Me.barDockControlRight.AccessibleName = resources.GetString("barDockControlRight.AccessibleName")
		Me.barDockControlRight.Anchor = CType(resources.GetObject("barDockControlRight.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.barDockControlRight.Enabled = CType(resources.GetObject("barDockControlRight.Enabled"), Boolean)
		Me.barDockControlRight.Font = CType(resources.GetObject("barDockControlRight.Font"), System.Drawing.Font)
		Me.barDockControlRight.ImeMode = CType(resources.GetObject("barDockControlRight.ImeMode"), System.Windows.Forms.ImeMode)
		Me.barDockControlRight.RightToLeft = CType(resources.GetObject("barDockControlRight.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.barDockControlRight.Text = resources.GetString("barDockControlRight.Text")
		Me.DefaultToolTipController1.SetTitle(Me.barDockControlRight, resources.GetString("barDockControlRight.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.barDockControlRight, resources.GetString("barDockControlRight.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.barDockControlRight, CType(resources.GetObject("barDockControlRight.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.barDockControlRight.Visible = CType(resources.GetObject("barDockControlRight.Visible"), Boolean)
		'
		'DockManager1
		'
		Me.DockManager1.DockingOptions.CloseActiveTabOnly = False
		Me.DockManager1.DockingOptions.ShowAutoHideButton = False
		Me.DockManager1.DockingOptions.ShowCloseButton = False
		Me.DockManager1.Form = Me
		Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1, Me.panelContainer3})
		Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar"})
		'
		'panelContainer1
		'
		Me.panelContainer1.AccessibleDescription = resources.GetString("panelContainer1.AccessibleDescription")
		Me.panelContainer1.AccessibleName = resources.GetString("panelContainer1.AccessibleName")
		Me.panelContainer1.Anchor = CType(resources.GetObject("panelContainer1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.panelContainer1.AutoScroll = CType(resources.GetObject("panelContainer1.AutoScroll"), Boolean)
		Me.panelContainer1.AutoScrollMargin = CType(resources.GetObject("panelContainer1.AutoScrollMargin"), System.Drawing.Size)
		Me.panelContainer1.AutoScrollMinSize = CType(resources.GetObject("panelContainer1.AutoScrollMinSize"), System.Drawing.Size)
		Me.panelContainer1.BackgroundImage = CType(resources.GetObject("panelContainer1.BackgroundImage"), System.Drawing.Image)
		Me.panelContainer1.Controls.Add(Me.DockPanelLanguage)
		Me.panelContainer1.Controls.Add(Me.DockPanelCategories)
		Me.panelContainer1.Controls.Add(Me.DockPanelImage)
		Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
		Me.panelContainer1.Enabled = CType(resources.GetObject("panelContainer1.Enabled"), Boolean)
		Me.panelContainer1.FloatVertical = True
		Me.panelContainer1.Font = CType(resources.GetObject("panelContainer1.Font"), System.Drawing.Font)
		Me.panelContainer1.Hint = resources.GetString("panelContainer1.Hint")
		Me.panelContainer1.ID = New System.Guid("f0940ae5-7308-4a66-808b-6dcf7c628f5b")
		Me.panelContainer1.ImeMode = CType(resources.GetObject("panelContainer1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.panelContainer1.Location = CType(resources.GetObject("panelContainer1.Location"), System.Drawing.Point)
		Me.panelContainer1.Name = "panelContainer1"
		Me.panelContainer1.Options.ShowCloseButton = False
		Me.panelContainer1.RightToLeft = CType(resources.GetObject("panelContainer1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.panelContainer1.Size = CType(resources.GetObject("panelContainer1.Size"), System.Drawing.Size)
		Me.panelContainer1.TabText = resources.GetString("panelContainer1.TabText")
		Me.panelContainer1.Text = resources.GetString("panelContainer1.Text")
		'
		'DockPanelLanguage
		'
		Me.DockPanelLanguage.AccessibleDescription = resources.GetString("DockPanelLanguage.AccessibleDescription")
		Me.DockPanelLanguage.AccessibleName = resources.GetString("DockPanelLanguage.AccessibleName")
		Me.DockPanelLanguage.Anchor = CType(resources.GetObject("DockPanelLanguage.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanelLanguage.AutoScroll = CType(resources.GetObject("DockPanelLanguage.AutoScroll"), Boolean)
		Me.DockPanelLanguage.AutoScrollMargin = CType(resources.GetObject("DockPanelLanguage.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanelLanguage.AutoScrollMinSize = CType(resources.GetObject("DockPanelLanguage.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanelLanguage.BackgroundImage = CType(resources.GetObject("DockPanelLanguage.BackgroundImage"), System.Drawing.Image)
		Me.DockPanelLanguage.Controls.Add(Me.DockPanel2_Container)
		Me.DockPanelLanguage.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
		Me.DockPanelLanguage.Enabled = CType(resources.GetObject("DockPanelLanguage.Enabled"), Boolean)
		Me.DockPanelLanguage.FloatSize = New System.Drawing.Size(63, 174)
		Me.DockPanelLanguage.Font = CType(resources.GetObject("DockPanelLanguage.Font"), System.Drawing.Font)
		Me.DockPanelLanguage.Hint = resources.GetString("DockPanelLanguage.Hint")
		Me.DockPanelLanguage.ID = New System.Guid("20ad1e11-f1c2-453b-98ed-e0a019460c39")
		Me.DockPanelLanguage.ImeMode = CType(resources.GetObject("DockPanelLanguage.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanelLanguage.Location = CType(resources.GetObject("DockPanelLanguage.Location"), System.Drawing.Point)
		Me.DockPanelLanguage.Name = "DockPanelLanguage"
		Me.DockPanelLanguage.Options.ShowCloseButton = False
		Me.DockPanelLanguage.RightToLeft = CType(resources.GetObject("DockPanelLanguage.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanelLanguage.Size = CType(resources.GetObject("DockPanelLanguage.Size"), System.Drawing.Size)
		Me.DockPanelLanguage.TabText = resources.GetString("DockPanelLanguage.TabText")
		Me.DockPanelLanguage.Text = resources.GetString("DockPanelLanguage.Text")
		'
		'DockPanel2_Container
		'
		Me.DockPanel2_Container.AccessibleDescription = resources.GetString("DockPanel2_Container.AccessibleDescription")
		Me.DockPanel2_Container.AccessibleName = resources.GetString("DockPanel2_Container.AccessibleName")
		Me.DockPanel2_Container.Anchor = CType(resources.GetObject("DockPanel2_Container.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanel2_Container.AutoScroll = CType(resources.GetObject("DockPanel2_Container.AutoScroll"), Boolean)
		Me.DockPanel2_Container.AutoScrollMargin = CType(resources.GetObject("DockPanel2_Container.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanel2_Container.AutoScrollMinSize = CType(resources.GetObject("DockPanel2_Container.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanel2_Container.BackgroundImage = CType(resources.GetObject("DockPanel2_Container.BackgroundImage"), System.Drawing.Image)
		Me.DockPanel2_Container.Controls.Add(Me.luLanguages)
		Me.DockPanel2_Container.Dock = CType(resources.GetObject("DockPanel2_Container.Dock"), System.Windows.Forms.DockStyle)
		Me.DockPanel2_Container.Enabled = CType(resources.GetObject("DockPanel2_Container.Enabled"), Boolean)
		Me.DockPanel2_Container.Font = CType(resources.GetObject("DockPanel2_Container.Font"), System.Drawing.Font)
		Me.DockPanel2_Container.ImeMode = CType(resources.GetObject("DockPanel2_Container.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanel2_Container.Location = CType(resources.GetObject("DockPanel2_Container.Location"), System.Drawing.Point)
		Me.DockPanel2_Container.Name = "DockPanel2_Container"
		Me.DockPanel2_Container.RightToLeft = CType(resources.GetObject("DockPanel2_Container.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanel2_Container.Size = CType(resources.GetObject("DockPanel2_Container.Size"), System.Drawing.Size)
		Me.DockPanel2_Container.TabIndex = CType(resources.GetObject("DockPanel2_Container.TabIndex"), Integer)
		Me.DockPanel2_Container.Text = resources.GetString("DockPanel2_Container.Text")
		Me.DefaultToolTipController1.SetTitle(Me.DockPanel2_Container, resources.GetString("DockPanel2_Container.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.DockPanel2_Container, resources.GetString("DockPanel2_Container.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.DockPanel2_Container, CType(resources.GetObject("DockPanel2_Container.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.DockPanel2_Container.Visible = CType(resources.GetObject("DockPanel2_Container.Visible"), Boolean)
		'
		'luLanguages
		'
		Me.luLanguages.Anchor = CType(resources.GetObject("luLanguages.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.luLanguages.BackgroundImage = CType(resources.GetObject("luLanguages.BackgroundImage"), System.Drawing.Image)
		Me.luLanguages.Dock = CType(resources.GetObject("luLanguages.Dock"), System.Windows.Forms.DockStyle)
		Me.luLanguages.EditValue = resources.GetObject("luLanguages.EditValue")
		Me.luLanguages.Enabled = CType(resources.GetObject("luLanguages.Enabled"), Boolean)
		Me.luLanguages.ImeMode = CType(resources.GetObject("luLanguages.ImeMode"), System.Windows.Forms.ImeMode)
		Me.luLanguages.Location = CType(resources.GetObject("luLanguages.Location"), System.Drawing.Point)
		Me.luLanguages.Name = "luLanguages"
		Me.luLanguages.Properties.AccessibleDescription = resources.GetString("luLanguages.Properties.AccessibleDescription")
		Me.luLanguages.Properties.AccessibleName = resources.GetString("luLanguages.Properties.AccessibleName")
		Me.luLanguages.Properties.AutoHeight = CType(resources.GetObject("luLanguages.Properties.AutoHeight"), Boolean)
		Me.luLanguages.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(ButtonPredefines.Combo)})
		Me.luLanguages.Properties.Mask.AutoComplete = CType(resources.GetObject("luLanguages.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
		Me.luLanguages.Properties.Mask.BeepOnError = CType(resources.GetObject("luLanguages.Properties.Mask.BeepOnError"), Boolean)
		Me.luLanguages.Properties.Mask.EditMask = resources.GetString("luLanguages.Properties.Mask.EditMask")
		Me.luLanguages.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("luLanguages.Properties.Mask.IgnoreMaskBlank"), Boolean)
		Me.luLanguages.Properties.Mask.MaskType = CType(resources.GetObject("luLanguages.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
		Me.luLanguages.Properties.Mask.PlaceHolder = CType(resources.GetObject("luLanguages.Properties.Mask.PlaceHolder"), Char)
		Me.luLanguages.Properties.Mask.SaveLiteral = CType(resources.GetObject("luLanguages.Properties.Mask.SaveLiteral"), Boolean)
		Me.luLanguages.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("luLanguages.Properties.Mask.ShowPlaceHolders"), Boolean)
		Me.luLanguages.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("luLanguages.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
		Me.luLanguages.Properties.NullText = resources.GetString("luLanguages.Properties.NullText")
		Me.luLanguages.RightToLeft = CType(resources.GetObject("luLanguages.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.luLanguages.Size = CType(resources.GetObject("luLanguages.Size"), System.Drawing.Size)
		Me.luLanguages.TabIndex = CType(resources.GetObject("luLanguages.TabIndex"), Integer)
		Me.luLanguages.ToolTip = resources.GetString("luLanguages.ToolTip")
		Me.luLanguages.ToolTipIconType = CType(resources.GetObject("luLanguages.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.luLanguages.ToolTipTitle = resources.GetString("luLanguages.ToolTipTitle")
		Me.luLanguages.Visible = CType(resources.GetObject("luLanguages.Visible"), Boolean)
		'
		'DockPanelCategories
		'
		Me.DockPanelCategories.AccessibleDescription = resources.GetString("DockPanelCategories.AccessibleDescription")
		Me.DockPanelCategories.AccessibleName = resources.GetString("DockPanelCategories.AccessibleName")
		Me.DockPanelCategories.Anchor = CType(resources.GetObject("DockPanelCategories.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanelCategories.AutoScroll = CType(resources.GetObject("DockPanelCategories.AutoScroll"), Boolean)
		Me.DockPanelCategories.AutoScrollMargin = CType(resources.GetObject("DockPanelCategories.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanelCategories.AutoScrollMinSize = CType(resources.GetObject("DockPanelCategories.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanelCategories.BackgroundImage = CType(resources.GetObject("DockPanelCategories.BackgroundImage"), System.Drawing.Image)
		Me.DockPanelCategories.Controls.Add(Me.DockPanel3_Container)
		Me.DockPanelCategories.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
		Me.DockPanelCategories.Enabled = CType(resources.GetObject("DockPanelCategories.Enabled"), Boolean)
		Me.DockPanelCategories.FloatSize = New System.Drawing.Size(107, 174)
		Me.DockPanelCategories.FloatVertical = True
		Me.DockPanelCategories.Font = CType(resources.GetObject("DockPanelCategories.Font"), System.Drawing.Font)
		Me.DockPanelCategories.Hint = resources.GetString("DockPanelCategories.Hint")
		Me.DockPanelCategories.ID = New System.Guid("ed1d4886-2ead-43ed-b0ca-a39979f2ef9e")
		Me.DockPanelCategories.ImeMode = CType(resources.GetObject("DockPanelCategories.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanelCategories.Location = CType(resources.GetObject("DockPanelCategories.Location"), System.Drawing.Point)
		Me.DockPanelCategories.Name = "DockPanelCategories"
		Me.DockPanelCategories.Options.ShowCloseButton = False
		Me.DockPanelCategories.RightToLeft = CType(resources.GetObject("DockPanelCategories.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanelCategories.Size = CType(resources.GetObject("DockPanelCategories.Size"), System.Drawing.Size)
		Me.DockPanelCategories.TabText = resources.GetString("DockPanelCategories.TabText")
		Me.DockPanelCategories.Text = resources.GetString("DockPanelCategories.Text")
		'
		'DockPanel3_Container
		'
		Me.DockPanel3_Container.AccessibleDescription = resources.GetString("DockPanel3_Container.AccessibleDescription")
		Me.DockPanel3_Container.AccessibleName = resources.GetString("DockPanel3_Container.AccessibleName")
		Me.DockPanel3_Container.Anchor = CType(resources.GetObject("DockPanel3_Container.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanel3_Container.AutoScroll = CType(resources.GetObject("DockPanel3_Container.AutoScroll"), Boolean)
		Me.DockPanel3_Container.AutoScrollMargin = CType(resources.GetObject("DockPanel3_Container.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanel3_Container.AutoScrollMinSize = CType(resources.GetObject("DockPanel3_Container.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanel3_Container.BackgroundImage = CType(resources.GetObject("DockPanel3_Container.BackgroundImage"), System.Drawing.Image)
		Me.DockPanel3_Container.Controls.Add(Me.btAddProduct)
		Me.DockPanel3_Container.Controls.Add(Me.ShowAllProducts)
		Me.DockPanel3_Container.Controls.Add(Me.TreeList1)
		Me.DockPanel3_Container.Dock = CType(resources.GetObject("DockPanel3_Container.Dock"), System.Windows.Forms.DockStyle)
		Me.DockPanel3_Container.Enabled = CType(resources.GetObject("DockPanel3_Container.Enabled"), Boolean)
		Me.DockPanel3_Container.Font = CType(resources.GetObject("DockPanel3_Container.Font"), System.Drawing.Font)
		Me.DockPanel3_Container.ImeMode = CType(resources.GetObject("DockPanel3_Container.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanel3_Container.Location = CType(resources.GetObject("DockPanel3_Container.Location"), System.Drawing.Point)
		Me.DockPanel3_Container.Name = "DockPanel3_Container"
		Me.DockPanel3_Container.RightToLeft = CType(resources.GetObject("DockPanel3_Container.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanel3_Container.Size = CType(resources.GetObject("DockPanel3_Container.Size"), System.Drawing.Size)
		Me.DockPanel3_Container.TabIndex = CType(resources.GetObject("DockPanel3_Container.TabIndex"), Integer)
		Me.DockPanel3_Container.Text = resources.GetString("DockPanel3_Container.Text")
		Me.DefaultToolTipController1.SetTitle(Me.DockPanel3_Container, resources.GetString("DockPanel3_Container.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.DockPanel3_Container, resources.GetString("DockPanel3_Container.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.DockPanel3_Container, CType(resources.GetObject("DockPanel3_Container.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.DockPanel3_Container.Visible = CType(resources.GetObject("DockPanel3_Container.Visible"), Boolean)
		'
		'btAddProduct
		'
		Me.btAddProduct.AccessibleDescription = resources.GetString("btAddProduct.AccessibleDescription")
		Me.btAddProduct.AccessibleName = resources.GetString("btAddProduct.AccessibleName")
		Me.btAddProduct.Anchor = CType(resources.GetObject("btAddProduct.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.btAddProduct.BackgroundImage = CType(resources.GetObject("btAddProduct.BackgroundImage"), System.Drawing.Image)
		Me.btAddProduct.Dock = CType(resources.GetObject("btAddProduct.Dock"), System.Windows.Forms.DockStyle)
		Me.btAddProduct.Enabled = CType(resources.GetObject("btAddProduct.Enabled"), Boolean)
		Me.btAddProduct.ImeMode = CType(resources.GetObject("btAddProduct.ImeMode"), System.Windows.Forms.ImeMode)
		Me.btAddProduct.Location = CType(resources.GetObject("btAddProduct.Location"), System.Drawing.Point)
		Me.btAddProduct.Name = "btAddProduct"
		Me.btAddProduct.RightToLeft = CType(resources.GetObject("btAddProduct.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.btAddProduct.Size = CType(resources.GetObject("btAddProduct.Size"), System.Drawing.Size)
		Me.btAddProduct.TabIndex = CType(resources.GetObject("btAddProduct.TabIndex"), Integer)
		Me.btAddProduct.Text = resources.GetString("btAddProduct.Text")
		Me.btAddProduct.ToolTip = resources.GetString("btAddProduct.ToolTip")
		Me.btAddProduct.ToolTipIconType = CType(resources.GetObject("btAddProduct.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.btAddProduct.ToolTipTitle = resources.GetString("btAddProduct.ToolTipTitle")
		Me.btAddProduct.Visible = CType(resources.GetObject("btAddProduct.Visible"), Boolean)
		'
		'ShowAllProducts
		'
		Me.ShowAllProducts.AccessibleDescription = resources.GetString("ShowAllProducts.AccessibleDescription")
		Me.ShowAllProducts.AccessibleName = resources.GetString("ShowAllProducts.AccessibleName")
		Me.ShowAllProducts.Anchor = CType(resources.GetObject("ShowAllProducts.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ShowAllProducts.BackgroundImage = CType(resources.GetObject("ShowAllProducts.BackgroundImage"), System.Drawing.Image)
		Me.ShowAllProducts.Dock = CType(resources.GetObject("ShowAllProducts.Dock"), System.Windows.Forms.DockStyle)
		Me.ShowAllProducts.Enabled = CType(resources.GetObject("ShowAllProducts.Enabled"), Boolean)
		Me.ShowAllProducts.ImeMode = CType(resources.GetObject("ShowAllProducts.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ShowAllProducts.Location = CType(resources.GetObject("ShowAllProducts.Location"), System.Drawing.Point)
		Me.ShowAllProducts.Name = "ShowAllProducts"
		Me.ShowAllProducts.RightToLeft = CType(resources.GetObject("ShowAllProducts.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowAllProducts.Size = CType(resources.GetObject("ShowAllProducts.Size"), System.Drawing.Size)
		Me.ShowAllProducts.TabIndex = CType(resources.GetObject("ShowAllProducts.TabIndex"), Integer)
		Me.ShowAllProducts.Text = resources.GetString("ShowAllProducts.Text")
		Me.ShowAllProducts.ToolTip = resources.GetString("ShowAllProducts.ToolTip")
		Me.ShowAllProducts.ToolTipIconType = CType(resources.GetObject("ShowAllProducts.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.ShowAllProducts.ToolTipTitle = resources.GetString("ShowAllProducts.ToolTipTitle")
		Me.ShowAllProducts.Visible = CType(resources.GetObject("ShowAllProducts.Visible"), Boolean)
		'
		'TreeList1
		'
		Me.TreeList1.AccessibleDescription = resources.GetString("TreeList1.AccessibleDescription")
		Me.TreeList1.AccessibleName = resources.GetString("TreeList1.AccessibleName")
		Me.TreeList1.Anchor = CType(resources.GetObject("TreeList1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.TreeList1.BackgroundImage = CType(resources.GetObject("TreeList1.BackgroundImage"), System.Drawing.Image)
		Me.TreeList1.BestFitVisibleOnly = CType(resources.GetObject("TreeList1.BestFitVisibleOnly"), Boolean)
		Me.TreeList1.ColumnPanelRowHeight = CType(resources.GetObject("TreeList1.ColumnPanelRowHeight"), Integer)
		Me.TreeList1.CustomizationRowCount = CType(resources.GetObject("TreeList1.CustomizationRowCount"), Integer)
		Me.TreeList1.DataMember = resources.GetString("TreeList1.DataMember")
		Me.TreeList1.Dock = CType(resources.GetObject("TreeList1.Dock"), System.Windows.Forms.DockStyle)
		Me.TreeList1.DragExpandDelay = CType(resources.GetObject("TreeList1.DragExpandDelay"), Integer)
		Me.TreeList1.Enabled = CType(resources.GetObject("TreeList1.Enabled"), Boolean)
		Me.TreeList1.Font = CType(resources.GetObject("TreeList1.Font"), System.Drawing.Font)
		Me.TreeList1.HorzScrollVisibility = CType(resources.GetObject("TreeList1.HorzScrollVisibility"), DevExpress.XtraTreeList.ScrollVisibility)
		Me.TreeList1.ImageIndexFieldName = resources.GetString("TreeList1.ImageIndexFieldName")
		Me.TreeList1.ImeMode = CType(resources.GetObject("TreeList1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.TreeList1.KeyFieldName = resources.GetString("TreeList1.KeyFieldName")
		Me.TreeList1.Location = CType(resources.GetObject("TreeList1.Location"), System.Drawing.Point)
		Me.TreeList1.Name = "TreeList1"
		Me.TreeList1.OptionsBehavior.DragNodes = True
		Me.TreeList1.OptionsBehavior.ImmediateEditor = False
		Me.TreeList1.ParentFieldName = resources.GetString("TreeList1.ParentFieldName")
		Me.TreeList1.PreviewFieldName = resources.GetString("TreeList1.PreviewFieldName")
		Me.TreeList1.PreviewLineCount = CType(resources.GetObject("TreeList1.PreviewLineCount"), Integer)
		Me.TreeList1.RightToLeft = CType(resources.GetObject("TreeList1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.TreeList1.RootValue = resources.GetObject("TreeList1.RootValue")
		Me.TreeList1.RowHeight = CType(resources.GetObject("TreeList1.RowHeight"), Integer)
		Me.TreeList1.ShowButtonMode = CType(resources.GetObject("TreeList1.ShowButtonMode"), DevExpress.XtraTreeList.ShowButtonModeEnum)
		Me.TreeList1.Size = CType(resources.GetObject("TreeList1.Size"), System.Drawing.Size)
		Me.TreeList1.TabIndex = CType(resources.GetObject("TreeList1.TabIndex"), Integer)
		Me.TreeList1.VertScrollVisibility = CType(resources.GetObject("TreeList1.VertScrollVisibility"), DevExpress.XtraTreeList.ScrollVisibility)
		Me.TreeList1.Visible = CType(resources.GetObject("TreeList1.Visible"), Boolean)
		'
		'DockPanelImage
		'
		Me.DockPanelImage.AccessibleDescription = resources.GetString("DockPanelImage.AccessibleDescription")
		Me.DockPanelImage.AccessibleName = resources.GetString("DockPanelImage.AccessibleName")
		Me.DockPanelImage.Anchor = CType(resources.GetObject("DockPanelImage.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanelImage.AutoScroll = CType(resources.GetObject("DockPanelImage.AutoScroll"), Boolean)
		Me.DockPanelImage.AutoScrollMargin = CType(resources.GetObject("DockPanelImage.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanelImage.AutoScrollMinSize = CType(resources.GetObject("DockPanelImage.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanelImage.BackgroundImage = CType(resources.GetObject("DockPanelImage.BackgroundImage"), System.Drawing.Image)
		Me.DockPanelImage.Controls.Add(Me.DockPanel5_Container)
		Me.DockPanelImage.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
		Me.DockPanelImage.Enabled = CType(resources.GetObject("DockPanelImage.Enabled"), Boolean)
		Me.DockPanelImage.FloatSize = New System.Drawing.Size(26, 174)
		Me.DockPanelImage.FloatVertical = True
		Me.DockPanelImage.Font = CType(resources.GetObject("DockPanelImage.Font"), System.Drawing.Font)
		Me.DockPanelImage.Hint = resources.GetString("DockPanelImage.Hint")
		Me.DockPanelImage.ID = New System.Guid("d1e185f3-103f-416e-9b87-7eb86f755d93")
		Me.DockPanelImage.ImeMode = CType(resources.GetObject("DockPanelImage.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanelImage.Location = CType(resources.GetObject("DockPanelImage.Location"), System.Drawing.Point)
		Me.DockPanelImage.Name = "DockPanelImage"
		Me.DockPanelImage.Options.ShowCloseButton = False
		Me.DockPanelImage.RightToLeft = CType(resources.GetObject("DockPanelImage.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanelImage.Size = CType(resources.GetObject("DockPanelImage.Size"), System.Drawing.Size)
		Me.DockPanelImage.TabText = resources.GetString("DockPanelImage.TabText")
		Me.DockPanelImage.Text = resources.GetString("DockPanelImage.Text")
		'
		'DockPanel5_Container
		'
		Me.DockPanel5_Container.AccessibleDescription = resources.GetString("DockPanel5_Container.AccessibleDescription")
		Me.DockPanel5_Container.AccessibleName = resources.GetString("DockPanel5_Container.AccessibleName")
		Me.DockPanel5_Container.Anchor = CType(resources.GetObject("DockPanel5_Container.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanel5_Container.AutoScroll = CType(resources.GetObject("DockPanel5_Container.AutoScroll"), Boolean)
		Me.DockPanel5_Container.AutoScrollMargin = CType(resources.GetObject("DockPanel5_Container.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanel5_Container.AutoScrollMinSize = CType(resources.GetObject("DockPanel5_Container.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanel5_Container.BackgroundImage = CType(resources.GetObject("DockPanel5_Container.BackgroundImage"), System.Drawing.Image)
		Me.DockPanel5_Container.Controls.Add(Me.PictureBox1)
		Me.DockPanel5_Container.Controls.Add(Me.ImageEdit1)
		Me.DockPanel5_Container.Dock = CType(resources.GetObject("DockPanel5_Container.Dock"), System.Windows.Forms.DockStyle)
		Me.DockPanel5_Container.Enabled = CType(resources.GetObject("DockPanel5_Container.Enabled"), Boolean)
		Me.DockPanel5_Container.Font = CType(resources.GetObject("DockPanel5_Container.Font"), System.Drawing.Font)
		Me.DockPanel5_Container.ImeMode = CType(resources.GetObject("DockPanel5_Container.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanel5_Container.Location = CType(resources.GetObject("DockPanel5_Container.Location"), System.Drawing.Point)
		Me.DockPanel5_Container.Name = "DockPanel5_Container"
		Me.DockPanel5_Container.RightToLeft = CType(resources.GetObject("DockPanel5_Container.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanel5_Container.Size = CType(resources.GetObject("DockPanel5_Container.Size"), System.Drawing.Size)
		Me.DockPanel5_Container.TabIndex = CType(resources.GetObject("DockPanel5_Container.TabIndex"), Integer)
		Me.DockPanel5_Container.Text = resources.GetString("DockPanel5_Container.Text")
		Me.DefaultToolTipController1.SetTitle(Me.DockPanel5_Container, resources.GetString("DockPanel5_Container.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.DockPanel5_Container, resources.GetString("DockPanel5_Container.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.DockPanel5_Container, CType(resources.GetObject("DockPanel5_Container.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.DockPanel5_Container.Visible = CType(resources.GetObject("DockPanel5_Container.Visible"), Boolean)
		'
		'PictureBox1
		'
		Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
		Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
		Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
		Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
		Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
		Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
		Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
		Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
		Me.PictureBox1.TabStop = False
		Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
		Me.DefaultToolTipController1.SetTitle(Me.PictureBox1, resources.GetString("PictureBox1.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.PictureBox1, resources.GetString("PictureBox1.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.PictureBox1, CType(resources.GetObject("PictureBox1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
		'
		'ImageEdit1
		'
		Me.ImageEdit1.Anchor = CType(resources.GetObject("ImageEdit1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ImageEdit1.BackgroundImage = CType(resources.GetObject("ImageEdit1.BackgroundImage"), System.Drawing.Image)
		Me.ImageEdit1.Dock = CType(resources.GetObject("ImageEdit1.Dock"), System.Windows.Forms.DockStyle)
		Me.ImageEdit1.EditValue = resources.GetObject("ImageEdit1.EditValue")
		Me.ImageEdit1.Enabled = CType(resources.GetObject("ImageEdit1.Enabled"), Boolean)
		Me.ImageEdit1.ImeMode = CType(resources.GetObject("ImageEdit1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ImageEdit1.Location = CType(resources.GetObject("ImageEdit1.Location"), System.Drawing.Point)
		Me.ImageEdit1.Name = "ImageEdit1"
		Me.ImageEdit1.Properties.AccessibleDescription = resources.GetString("ImageEdit1.Properties.AccessibleDescription")
		Me.ImageEdit1.Properties.AccessibleName = resources.GetString("ImageEdit1.Properties.AccessibleName")
		Me.ImageEdit1.Properties.AutoHeight = CType(resources.GetObject("ImageEdit1.Properties.AutoHeight"), Boolean)
		Me.ImageEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ImageEdit1.Properties.NullText = resources.GetString("ImageEdit1.Properties.NullText")
		Me.ImageEdit1.RightToLeft = CType(resources.GetObject("ImageEdit1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ImageEdit1.Size = CType(resources.GetObject("ImageEdit1.Size"), System.Drawing.Size)
		Me.ImageEdit1.TabIndex = CType(resources.GetObject("ImageEdit1.TabIndex"), Integer)
		Me.ImageEdit1.ToolTip = resources.GetString("ImageEdit1.ToolTip")
		Me.ImageEdit1.ToolTipController = Me.DefaultToolTipController1.DefaultController
		Me.ImageEdit1.ToolTipIconType = CType(resources.GetObject("ImageEdit1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.ImageEdit1.ToolTipTitle = resources.GetString("ImageEdit1.ToolTipTitle")
		Me.ImageEdit1.Visible = CType(resources.GetObject("ImageEdit1.Visible"), Boolean)
		'
		'DockPanel1_Container
		'
		Me.DockPanel1_Container.AccessibleDescription = resources.GetString("DockPanel1_Container.AccessibleDescription")
		Me.DockPanel1_Container.AccessibleName = resources.GetString("DockPanel1_Container.AccessibleName")
		Me.DockPanel1_Container.Anchor = CType(resources.GetObject("DockPanel1_Container.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanel1_Container.AutoScroll = CType(resources.GetObject("DockPanel1_Container.AutoScroll"), Boolean)
		Me.DockPanel1_Container.AutoScrollMargin = CType(resources.GetObject("DockPanel1_Container.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanel1_Container.AutoScrollMinSize = CType(resources.GetObject("DockPanel1_Container.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanel1_Container.BackgroundImage = CType(resources.GetObject("DockPanel1_Container.BackgroundImage"), System.Drawing.Image)
		Me.DockPanel1_Container.Controls.Add(Me.btSave)
		Me.DockPanel1_Container.Controls.Add(Me.btLoad)
		Me.DockPanel1_Container.Controls.Add(Me.gcProductList)
		Me.DockPanel1_Container.Dock = CType(resources.GetObject("DockPanel1_Container.Dock"), System.Windows.Forms.DockStyle)
		Me.DockPanel1_Container.Enabled = CType(resources.GetObject("DockPanel1_Container.Enabled"), Boolean)
		Me.DockPanel1_Container.Font = CType(resources.GetObject("DockPanel1_Container.Font"), System.Drawing.Font)
		Me.DockPanel1_Container.ImeMode = CType(resources.GetObject("DockPanel1_Container.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanel1_Container.Location = CType(resources.GetObject("DockPanel1_Container.Location"), System.Drawing.Point)
		Me.DockPanel1_Container.Name = "DockPanel1_Container"
		Me.DockPanel1_Container.RightToLeft = CType(resources.GetObject("DockPanel1_Container.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanel1_Container.Size = CType(resources.GetObject("DockPanel1_Container.Size"), System.Drawing.Size)
		Me.DockPanel1_Container.TabIndex = CType(resources.GetObject("DockPanel1_Container.TabIndex"), Integer)
		Me.DockPanel1_Container.Text = resources.GetString("DockPanel1_Container.Text")
		Me.DefaultToolTipController1.SetTitle(Me.DockPanel1_Container, resources.GetString("DockPanel1_Container.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.DockPanel1_Container, resources.GetString("DockPanel1_Container.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.DockPanel1_Container, CType(resources.GetObject("DockPanel1_Container.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.DockPanel1_Container.Visible = CType(resources.GetObject("DockPanel1_Container.Visible"), Boolean)
		'
		'btSave
		'
		Me.btSave.AccessibleDescription = resources.GetString("btSave.AccessibleDescription")
		Me.btSave.AccessibleName = resources.GetString("btSave.AccessibleName")
		Me.btSave.Anchor = CType(resources.GetObject("btSave.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.btSave.BackgroundImage = CType(resources.GetObject("btSave.BackgroundImage"), System.Drawing.Image)
		Me.btSave.Dock = CType(resources.GetObject("btSave.Dock"), System.Windows.Forms.DockStyle)
		Me.btSave.Enabled = CType(resources.GetObject("btSave.Enabled"), Boolean)
		Me.btSave.ImeMode = CType(resources.GetObject("btSave.ImeMode"), System.Windows.Forms.ImeMode)
		Me.btSave.Location = CType(resources.GetObject("btSave.Location"), System.Drawing.Point)
		Me.btSave.Name = "btSave"
		Me.btSave.RightToLeft = CType(resources.GetObject("btSave.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.btSave.Size = CType(resources.GetObject("btSave.Size"), System.Drawing.Size)
		Me.btSave.TabIndex = CType(resources.GetObject("btSave.TabIndex"), Integer)
		Me.btSave.Text = resources.GetString("btSave.Text")
		Me.btSave.ToolTip = resources.GetString("btSave.ToolTip")
		Me.btSave.ToolTipController = Me.DefaultToolTipController1.DefaultController
		Me.btSave.ToolTipIconType = CType(resources.GetObject("btSave.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.btSave.ToolTipTitle = resources.GetString("btSave.ToolTipTitle")
		Me.btSave.Visible = CType(resources.GetObject("btSave.Visible"), Boolean)
		'
		'btLoad
		'
		Me.btLoad.AccessibleDescription = resources.GetString("btLoad.AccessibleDescription")
		Me.btLoad.AccessibleName = resources.GetString("btLoad.AccessibleName")
		Me.btLoad.Anchor = CType(resources.GetObject("btLoad.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.btLoad.BackgroundImage = CType(resources.GetObject("btLoad.BackgroundImage"), System.Drawing.Image)
		Me.btLoad.Dock = CType(resources.GetObject("btLoad.Dock"), System.Windows.Forms.DockStyle)
		Me.btLoad.Enabled = CType(resources.GetObject("btLoad.Enabled"), Boolean)
		Me.btLoad.ImeMode = CType(resources.GetObject("btLoad.ImeMode"), System.Windows.Forms.ImeMode)
		Me.btLoad.Location = CType(resources.GetObject("btLoad.Location"), System.Drawing.Point)
		Me.btLoad.Name = "btLoad"
		Me.btLoad.RightToLeft = CType(resources.GetObject("btLoad.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.btLoad.Size = CType(resources.GetObject("btLoad.Size"), System.Drawing.Size)
		Me.btLoad.TabIndex = CType(resources.GetObject("btLoad.TabIndex"), Integer)
		Me.btLoad.Text = resources.GetString("btLoad.Text")
		Me.btLoad.ToolTip = resources.GetString("btLoad.ToolTip")
		Me.btLoad.ToolTipController = Me.DefaultToolTipController1.DefaultController
		Me.btLoad.ToolTipIconType = CType(resources.GetObject("btLoad.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.btLoad.ToolTipTitle = resources.GetString("btLoad.ToolTipTitle")
		Me.btLoad.Visible = CType(resources.GetObject("btLoad.Visible"), Boolean)
		'
		'gcProductList
		'
		Me.gcProductList.AccessibleDescription = resources.GetString("gcProductList.AccessibleDescription")
		Me.gcProductList.AccessibleName = resources.GetString("gcProductList.AccessibleName")
		Me.gcProductList.Anchor = CType(resources.GetObject("gcProductList.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.gcProductList.BackgroundImage = CType(resources.GetObject("gcProductList.BackgroundImage"), System.Drawing.Image)
		Me.gcProductList.DataMember = resources.GetString("gcProductList.DataMember")
		Me.gcProductList.Dock = CType(resources.GetObject("gcProductList.Dock"), System.Windows.Forms.DockStyle)
		'
		'gcProductList.EmbeddedNavigator
		'
		Me.gcProductList.EmbeddedNavigator.AccessibleDescription = resources.GetString("gcProductList.EmbeddedNavigator.AccessibleDescription")
		Me.gcProductList.EmbeddedNavigator.AccessibleName = resources.GetString("gcProductList.EmbeddedNavigator.AccessibleName")
		Me.gcProductList.EmbeddedNavigator.Anchor = CType(resources.GetObject("gcProductList.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.gcProductList.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("gcProductList.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
		Me.gcProductList.EmbeddedNavigator.Buttons.Append.Enabled = False
		Me.gcProductList.EmbeddedNavigator.Buttons.Remove.Hint = "Delete selected Product"
		Me.gcProductList.EmbeddedNavigator.Enabled = CType(resources.GetObject("gcProductList.EmbeddedNavigator.Enabled"), Boolean)
		Me.gcProductList.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gcProductList.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
		Me.gcProductList.EmbeddedNavigator.Name = ""
		Me.gcProductList.EmbeddedNavigator.Text = resources.GetString("gcProductList.EmbeddedNavigator.Text")
		Me.gcProductList.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gcProductList.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
		Me.gcProductList.EmbeddedNavigator.TextStringFormat = resources.GetString("gcProductList.EmbeddedNavigator.TextStringFormat")
		Me.gcProductList.EmbeddedNavigator.ToolTip = resources.GetString("gcProductList.EmbeddedNavigator.ToolTip")
		Me.gcProductList.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gcProductList.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.gcProductList.EmbeddedNavigator.ToolTipTitle = resources.GetString("gcProductList.EmbeddedNavigator.ToolTipTitle")
		Me.gcProductList.Enabled = CType(resources.GetObject("gcProductList.Enabled"), Boolean)
		Me.gcProductList.Font = CType(resources.GetObject("gcProductList.Font"), System.Drawing.Font)
		Me.gcProductList.ImeMode = CType(resources.GetObject("gcProductList.ImeMode"), System.Windows.Forms.ImeMode)
		Me.gcProductList.Location = CType(resources.GetObject("gcProductList.Location"), System.Drawing.Point)
		Me.gcProductList.MainView = Me.GridView1
		Me.gcProductList.Name = "gcProductList"
		Me.gcProductList.RightToLeft = CType(resources.GetObject("gcProductList.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.gcProductList.Size = CType(resources.GetObject("gcProductList.Size"), System.Drawing.Size)
		Me.gcProductList.TabIndex = CType(resources.GetObject("gcProductList.TabIndex"), Integer)
		Me.gcProductList.UseEmbeddedNavigator = True
		Me.gcProductList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
		Me.gcProductList.Visible = CType(resources.GetObject("gcProductList.Visible"), Boolean)
		'
		'GridView1
		'
		Me.GridView1.ChildGridLevelName = resources.GetString("GridView1.ChildGridLevelName")
		Me.GridView1.GridControl = Me.gcProductList
		Me.GridView1.GroupFormat = resources.GetString("GridView1.GroupFormat")
		Me.GridView1.GroupPanelText = resources.GetString("GridView1.GroupPanelText")
		Me.GridView1.Name = "GridView1"
		Me.GridView1.NewItemRowText = resources.GetString("GridView1.NewItemRowText")
		Me.GridView1.PreviewFieldName = resources.GetString("GridView1.PreviewFieldName")
		Me.GridView1.VertScrollTipFieldName = resources.GetString("GridView1.VertScrollTipFieldName")
		Me.GridView1.ViewCaption = resources.GetString("GridView1.ViewCaption")
		'
		'DockPanel4_Container
		'
		Me.DockPanel4_Container.AccessibleDescription = resources.GetString("DockPanel4_Container.AccessibleDescription")
		Me.DockPanel4_Container.AccessibleName = resources.GetString("DockPanel4_Container.AccessibleName")
		Me.DockPanel4_Container.Anchor = CType(resources.GetObject("DockPanel4_Container.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanel4_Container.AutoScroll = CType(resources.GetObject("DockPanel4_Container.AutoScroll"), Boolean)
		Me.DockPanel4_Container.AutoScrollMargin = CType(resources.GetObject("DockPanel4_Container.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanel4_Container.AutoScrollMinSize = CType(resources.GetObject("DockPanel4_Container.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanel4_Container.BackgroundImage = CType(resources.GetObject("DockPanel4_Container.BackgroundImage"), System.Drawing.Image)
		Me.DockPanel4_Container.Controls.Add(Me.vgProductDetails)
		Me.DockPanel4_Container.Dock = CType(resources.GetObject("DockPanel4_Container.Dock"), System.Windows.Forms.DockStyle)
		Me.DockPanel4_Container.Enabled = CType(resources.GetObject("DockPanel4_Container.Enabled"), Boolean)
		Me.DockPanel4_Container.Font = CType(resources.GetObject("DockPanel4_Container.Font"), System.Drawing.Font)
		Me.DockPanel4_Container.ImeMode = CType(resources.GetObject("DockPanel4_Container.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanel4_Container.Location = CType(resources.GetObject("DockPanel4_Container.Location"), System.Drawing.Point)
		Me.DockPanel4_Container.Name = "DockPanel4_Container"
		Me.DockPanel4_Container.RightToLeft = CType(resources.GetObject("DockPanel4_Container.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanel4_Container.Size = CType(resources.GetObject("DockPanel4_Container.Size"), System.Drawing.Size)
		Me.DockPanel4_Container.TabIndex = CType(resources.GetObject("DockPanel4_Container.TabIndex"), Integer)
		Me.DockPanel4_Container.Text = resources.GetString("DockPanel4_Container.Text")
		Me.DefaultToolTipController1.SetTitle(Me.DockPanel4_Container, resources.GetString("DockPanel4_Container.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me.DockPanel4_Container, resources.GetString("DockPanel4_Container.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me.DockPanel4_Container, CType(resources.GetObject("DockPanel4_Container.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		Me.DockPanel4_Container.Visible = CType(resources.GetObject("DockPanel4_Container.Visible"), Boolean)
		'
		'vgProductDetails
		'
		Me.vgProductDetails.AccessibleDescription = resources.GetString("vgProductDetails.AccessibleDescription")
		Me.vgProductDetails.AccessibleName = resources.GetString("vgProductDetails.AccessibleName")
		Me.vgProductDetails.Anchor = CType(resources.GetObject("vgProductDetails.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.vgProductDetails.BackgroundImage = CType(resources.GetObject("vgProductDetails.BackgroundImage"), System.Drawing.Image)
		Me.vgProductDetails.BandsInterval = CType(resources.GetObject("vgProductDetails.BandsInterval"), Integer)
		Me.vgProductDetails.BorderStyle = CType(resources.GetObject("vgProductDetails.BorderStyle"), DevExpress.XtraEditors.Controls.BorderStyles)
		Me.vgProductDetails.DataMember = resources.GetString("vgProductDetails.DataMember")
		Me.vgProductDetails.DataSource = resources.GetObject("vgProductDetails.DataSource")
		Me.vgProductDetails.Dock = CType(resources.GetObject("vgProductDetails.Dock"), System.Windows.Forms.DockStyle)
		Me.vgProductDetails.Enabled = CType(resources.GetObject("vgProductDetails.Enabled"), Boolean)
		Me.vgProductDetails.Font = CType(resources.GetObject("vgProductDetails.Font"), System.Drawing.Font)
		Me.vgProductDetails.ImageList = resources.GetObject("vgProductDetails.ImageList")
		Me.vgProductDetails.ImeMode = CType(resources.GetObject("vgProductDetails.ImeMode"), System.Windows.Forms.ImeMode)
		Me.vgProductDetails.LayoutStyle = CType(resources.GetObject("vgProductDetails.LayoutStyle"), DevExpress.XtraVerticalGrid.LayoutViewStyle)
		Me.vgProductDetails.Location = CType(resources.GetObject("vgProductDetails.Location"), System.Drawing.Point)
		Me.vgProductDetails.Name = "vgProductDetails"
		Me.vgProductDetails.OptionsBehavior.UseEnterAsTab = True
		Me.vgProductDetails.OptionsView.AutoScaleBands = True
		Me.vgProductDetails.OptionsView.ScaleRowHeaderPanel = True
		Me.vgProductDetails.RecordWidth = CType(resources.GetObject("vgProductDetails.RecordWidth"), Integer)
		Me.vgProductDetails.RightToLeft = CType(resources.GetObject("vgProductDetails.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.vgProductDetails.RowHeaderWidth = CType(resources.GetObject("vgProductDetails.RowHeaderWidth"), Integer)
		Me.vgProductDetails.RowHeaderWidthChangeStep = CType(resources.GetObject("vgProductDetails.RowHeaderWidthChangeStep"), Integer)
		Me.vgProductDetails.ScrollVisibility = CType(resources.GetObject("vgProductDetails.ScrollVisibility"), DevExpress.XtraVerticalGrid.ScrollVisibility)
		Me.vgProductDetails.ShowButtonMode = CType(resources.GetObject("vgProductDetails.ShowButtonMode"), DevExpress.XtraVerticalGrid.ShowButtonModeEnum)
		Me.vgProductDetails.Size = CType(resources.GetObject("vgProductDetails.Size"), System.Drawing.Size)
		Me.vgProductDetails.TabIndex = CType(resources.GetObject("vgProductDetails.TabIndex"), Integer)
		Me.vgProductDetails.TreeButtonStyle = CType(resources.GetObject("vgProductDetails.TreeButtonStyle"), DevExpress.XtraVerticalGrid.TreeButtonStyle)
		Me.vgProductDetails.Visible = CType(resources.GetObject("vgProductDetails.Visible"), Boolean)
		'
		'panelContainer3
		'
		Me.panelContainer3.AccessibleDescription = resources.GetString("panelContainer3.AccessibleDescription")
		Me.panelContainer3.AccessibleName = resources.GetString("panelContainer3.AccessibleName")
		Me.panelContainer3.Anchor = CType(resources.GetObject("panelContainer3.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.panelContainer3.AutoScroll = CType(resources.GetObject("panelContainer3.AutoScroll"), Boolean)
		Me.panelContainer3.AutoScrollMargin = CType(resources.GetObject("panelContainer3.AutoScrollMargin"), System.Drawing.Size)
		Me.panelContainer3.AutoScrollMinSize = CType(resources.GetObject("panelContainer3.AutoScrollMinSize"), System.Drawing.Size)
		Me.panelContainer3.BackgroundImage = CType(resources.GetObject("panelContainer3.BackgroundImage"), System.Drawing.Image)
		Me.panelContainer3.Controls.Add(Me.DockPanelProducts)
		Me.panelContainer3.Controls.Add(Me.DockPanelDetails)
		Me.panelContainer3.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
		Me.panelContainer3.Enabled = CType(resources.GetObject("panelContainer3.Enabled"), Boolean)
		Me.panelContainer3.FloatSize = New System.Drawing.Size(508, 330)
		Me.panelContainer3.Font = CType(resources.GetObject("panelContainer3.Font"), System.Drawing.Font)
		Me.panelContainer3.Hint = resources.GetString("panelContainer3.Hint")
		Me.panelContainer3.ID = New System.Guid("3599e522-32f4-48a5-a6c6-7466909e6502")
		Me.panelContainer3.ImeMode = CType(resources.GetObject("panelContainer3.ImeMode"), System.Windows.Forms.ImeMode)
		Me.panelContainer3.Location = CType(resources.GetObject("panelContainer3.Location"), System.Drawing.Point)
		Me.panelContainer3.Name = "panelContainer3"
		Me.panelContainer3.RightToLeft = CType(resources.GetObject("panelContainer3.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.panelContainer3.Size = CType(resources.GetObject("panelContainer3.Size"), System.Drawing.Size)
		Me.panelContainer3.TabText = resources.GetString("panelContainer3.TabText")
		Me.panelContainer3.Text = resources.GetString("panelContainer3.Text")
		'
		'DockPanelProducts
		'
		Me.DockPanelProducts.AccessibleDescription = resources.GetString("DockPanelProducts.AccessibleDescription")
		Me.DockPanelProducts.AccessibleName = resources.GetString("DockPanelProducts.AccessibleName")
		Me.DockPanelProducts.Anchor = CType(resources.GetObject("DockPanelProducts.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanelProducts.AutoScroll = CType(resources.GetObject("DockPanelProducts.AutoScroll"), Boolean)
		Me.DockPanelProducts.AutoScrollMargin = CType(resources.GetObject("DockPanelProducts.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanelProducts.AutoScrollMinSize = CType(resources.GetObject("DockPanelProducts.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanelProducts.BackgroundImage = CType(resources.GetObject("DockPanelProducts.BackgroundImage"), System.Drawing.Image)
		Me.DockPanelProducts.Controls.Add(Me.DockPanel1_Container)
		Me.DockPanelProducts.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
		Me.DockPanelProducts.Enabled = CType(resources.GetObject("DockPanelProducts.Enabled"), Boolean)
		Me.DockPanelProducts.FloatSize = New System.Drawing.Size(504, 151)
		Me.DockPanelProducts.Font = CType(resources.GetObject("DockPanelProducts.Font"), System.Drawing.Font)
		Me.DockPanelProducts.Hint = resources.GetString("DockPanelProducts.Hint")
		Me.DockPanelProducts.ID = New System.Guid("f82d2917-7fb5-4ecb-9eeb-3016e761ea9f")
		Me.DockPanelProducts.ImeMode = CType(resources.GetObject("DockPanelProducts.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanelProducts.Location = CType(resources.GetObject("DockPanelProducts.Location"), System.Drawing.Point)
		Me.DockPanelProducts.Name = "DockPanelProducts"
		Me.DockPanelProducts.Options.ShowCloseButton = False
		Me.DockPanelProducts.RightToLeft = CType(resources.GetObject("DockPanelProducts.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanelProducts.Size = CType(resources.GetObject("DockPanelProducts.Size"), System.Drawing.Size)
		Me.DockPanelProducts.TabText = resources.GetString("DockPanelProducts.TabText")
		Me.DockPanelProducts.Text = resources.GetString("DockPanelProducts.Text")
		'
		'DockPanelDetails
		'
		Me.DockPanelDetails.AccessibleDescription = resources.GetString("DockPanelDetails.AccessibleDescription")
		Me.DockPanelDetails.AccessibleName = resources.GetString("DockPanelDetails.AccessibleName")
		Me.DockPanelDetails.Anchor = CType(resources.GetObject("DockPanelDetails.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.DockPanelDetails.AutoScroll = CType(resources.GetObject("DockPanelDetails.AutoScroll"), Boolean)
		Me.DockPanelDetails.AutoScrollMargin = CType(resources.GetObject("DockPanelDetails.AutoScrollMargin"), System.Drawing.Size)
		Me.DockPanelDetails.AutoScrollMinSize = CType(resources.GetObject("DockPanelDetails.AutoScrollMinSize"), System.Drawing.Size)
		Me.DockPanelDetails.BackgroundImage = CType(resources.GetObject("DockPanelDetails.BackgroundImage"), System.Drawing.Image)
		Me.DockPanelDetails.Controls.Add(Me.DockPanel4_Container)
		Me.DockPanelDetails.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
		Me.DockPanelDetails.Enabled = CType(resources.GetObject("DockPanelDetails.Enabled"), Boolean)
		Me.DockPanelDetails.FloatSize = New System.Drawing.Size(504, 153)
		Me.DockPanelDetails.Font = CType(resources.GetObject("DockPanelDetails.Font"), System.Drawing.Font)
		Me.DockPanelDetails.Hint = resources.GetString("DockPanelDetails.Hint")
		Me.DockPanelDetails.ID = New System.Guid("1ae87bb2-991c-4db8-8538-8e121fc629fb")
		Me.DockPanelDetails.ImeMode = CType(resources.GetObject("DockPanelDetails.ImeMode"), System.Windows.Forms.ImeMode)
		Me.DockPanelDetails.Location = CType(resources.GetObject("DockPanelDetails.Location"), System.Drawing.Point)
		Me.DockPanelDetails.Name = "DockPanelDetails"
		Me.DockPanelDetails.Options.ShowCloseButton = False
		Me.DockPanelDetails.RightToLeft = CType(resources.GetObject("DockPanelDetails.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.DockPanelDetails.Size = CType(resources.GetObject("DockPanelDetails.Size"), System.Drawing.Size)
		Me.DockPanelDetails.TabText = resources.GetString("DockPanelDetails.TabText")
		Me.DockPanelDetails.Text = resources.GetString("DockPanelDetails.Text")
		'
		'panelContainer2
		'
		Me.panelContainer2.AccessibleDescription = resources.GetString("panelContainer2.AccessibleDescription")
		Me.panelContainer2.AccessibleName = resources.GetString("panelContainer2.AccessibleName")
		Me.panelContainer2.Anchor = CType(resources.GetObject("panelContainer2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.panelContainer2.AutoScroll = CType(resources.GetObject("panelContainer2.AutoScroll"), Boolean)
		Me.panelContainer2.AutoScrollMargin = CType(resources.GetObject("panelContainer2.AutoScrollMargin"), System.Drawing.Size)
		Me.panelContainer2.AutoScrollMinSize = CType(resources.GetObject("panelContainer2.AutoScrollMinSize"), System.Drawing.Size)
		Me.panelContainer2.BackgroundImage = CType(resources.GetObject("panelContainer2.BackgroundImage"), System.Drawing.Image)
		Me.panelContainer2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
		Me.panelContainer2.Enabled = CType(resources.GetObject("panelContainer2.Enabled"), Boolean)
		Me.panelContainer2.Font = CType(resources.GetObject("panelContainer2.Font"), System.Drawing.Font)
		Me.panelContainer2.Hint = resources.GetString("panelContainer2.Hint")
		Me.panelContainer2.ID = New System.Guid("b4a1897b-c3ea-4763-a775-74ea8c046982")
		Me.panelContainer2.ImeMode = CType(resources.GetObject("panelContainer2.ImeMode"), System.Windows.Forms.ImeMode)
		Me.panelContainer2.Location = CType(resources.GetObject("panelContainer2.Location"), System.Drawing.Point)
		Me.panelContainer2.Name = "panelContainer2"
		Me.panelContainer2.RightToLeft = CType(resources.GetObject("panelContainer2.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.panelContainer2.Size = CType(resources.GetObject("panelContainer2.Size"), System.Drawing.Size)
		Me.panelContainer2.TabText = resources.GetString("panelContainer2.TabText")
		Me.panelContainer2.Text = resources.GetString("panelContainer2.Text")
		'
		'ProductsForm
		'
		Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
		Me.AccessibleName = resources.GetString("$this.AccessibleName")
		Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
		Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
		Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
		Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
		Me.Controls.Add(Me.panelContainer3)
		Me.Controls.Add(Me.panelContainer1)
		Me.Controls.Add(Me.barDockControlLeft)
		Me.Controls.Add(Me.barDockControlRight)
		Me.Controls.Add(Me.barDockControlBottom)
		Me.Controls.Add(Me.barDockControlTop)
		Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
		Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
		Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
		Me.Name = "ProductsForm"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowInTaskbar = False
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.DefaultToolTipController1.SetTitle(Me, resources.GetString("$this.Title"))
		Me.DefaultToolTipController1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		Me.DefaultToolTipController1.SetToolTipIconType(Me, CType(resources.GetObject("$this.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.panelContainer1.ResumeLayout(False)
		Me.DockPanelLanguage.ResumeLayout(False)
		Me.DockPanel2_Container.ResumeLayout(False)
		CType(Me.luLanguages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.DockPanelCategories.ResumeLayout(False)
		Me.DockPanel3_Container.ResumeLayout(False)
		CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.DockPanelImage.ResumeLayout(False)
		Me.DockPanel5_Container.ResumeLayout(False)
		CType(Me.ImageEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.DockPanel1_Container.ResumeLayout(False)
		CType(Me.gcProductList, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.DockPanel4_Container.ResumeLayout(False)
		CType(Me.vgProductDetails, System.ComponentModel.ISupportInitialize).EndInit()
		Me.panelContainer3.ResumeLayout(False)
		Me.DockPanelProducts.ResumeLayout(False)
		Me.DockPanelDetails.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
