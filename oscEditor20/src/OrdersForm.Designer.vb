Partial Class OrdersForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OrdersForm))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.StatusBar1 = New DevExpress.XtraBars.Bar()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanelSelection = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btShowSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.tbSearch = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.btShowLast = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.btShowAll = New DevExpress.XtraEditors.SimpleButton()
        Me.DockPanelOrders = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.gcOrders = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.gcOrderedProducts = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.gcOrdersSummary = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.vgOrdersDetails = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItemReports = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItemReportsInvoice = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanelSelection.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.DockPanelOrders.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.gcOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelContainer1.SuspendLayout()
        Me.panelContainer2.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.gcOrderedProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel4.SuspendLayout()
        Me.DockPanel4_Container.SuspendLayout()
        CType(Me.gcOrdersSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel3.SuspendLayout()
        Me.DockPanel3_Container.SuspendLayout()
        CType(Me.vgOrdersDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StatusBar1, Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarButtonItem1, Me.BarSubItemReports, Me.BarButtonItemReportsInvoice, Me.btInvoice})
        Me.BarManager1.MaxItemId = 5
        Me.BarManager1.StatusBar = Me.StatusBar1
        '
        'StatusBar1
        '
        Me.StatusBar1.BarName = "Custom 2"
        Me.StatusBar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar1.DockCol = 0
        Me.StatusBar1.DockRow = 0
        Me.StatusBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar1.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar1.OptionsBar.DrawDragBorder = False
        Me.StatusBar1.OptionsBar.UseWholeRow = True
        Me.StatusBar1.Text = resources.GetString("StatusBar1.Text")
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btInvoice)})
        Me.Bar1.Text = resources.GetString("Bar1.Text")
        '
        'btInvoice
        '
        Me.btInvoice.AccessibleDescription = resources.GetString("btInvoice.AccessibleDescription")
        Me.btInvoice.AccessibleName = resources.GetString("btInvoice.AccessibleName")
        Me.btInvoice.Caption = resources.GetString("btInvoice.Caption")
        Me.btInvoice.Description = resources.GetString("btInvoice.Description")
        Me.btInvoice.Hint = resources.GetString("btInvoice.Hint")
        Me.btInvoice.Id = 4
        Me.btInvoice.Name = "btInvoice"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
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
        Me.barDockControlRight.Visible = CType(resources.GetObject("barDockControlRight.Visible"), Boolean)
        '
        'DockManager1
        '
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanelSelection, Me.DockPanelOrders, Me.panelContainer1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar"})
        '
        'DockPanelSelection
        '
        Me.DockPanelSelection.AccessibleDescription = resources.GetString("DockPanelSelection.AccessibleDescription")
        Me.DockPanelSelection.AccessibleName = resources.GetString("DockPanelSelection.AccessibleName")
        Me.DockPanelSelection.Anchor = CType(resources.GetObject("DockPanelSelection.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DockPanelSelection.AutoScroll = CType(resources.GetObject("DockPanelSelection.AutoScroll"), Boolean)
        Me.DockPanelSelection.AutoScrollMargin = CType(resources.GetObject("DockPanelSelection.AutoScrollMargin"), System.Drawing.Size)
        Me.DockPanelSelection.AutoScrollMinSize = CType(resources.GetObject("DockPanelSelection.AutoScrollMinSize"), System.Drawing.Size)
        Me.DockPanelSelection.BackgroundImage = CType(resources.GetObject("DockPanelSelection.BackgroundImage"), System.Drawing.Image)
        Me.DockPanelSelection.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanelSelection.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanelSelection.Enabled = CType(resources.GetObject("DockPanelSelection.Enabled"), Boolean)
        Me.DockPanelSelection.Font = CType(resources.GetObject("DockPanelSelection.Font"), System.Drawing.Font)
        Me.DockPanelSelection.Hint = resources.GetString("DockPanelSelection.Hint")
        Me.DockPanelSelection.ID = New System.Guid("1fc0e56b-755a-495e-8da6-f8ebcfefef17")
        Me.DockPanelSelection.ImeMode = CType(resources.GetObject("DockPanelSelection.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DockPanelSelection.Location = CType(resources.GetObject("DockPanelSelection.Location"), System.Drawing.Point)
        Me.DockPanelSelection.Name = "DockPanelSelection"
        Me.DockPanelSelection.Options.ShowCloseButton = False
        Me.DockPanelSelection.RightToLeft = CType(resources.GetObject("DockPanelSelection.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DockPanelSelection.Size = CType(resources.GetObject("DockPanelSelection.Size"), System.Drawing.Size)
        Me.DockPanelSelection.TabText = resources.GetString("DockPanelSelection.TabText")
        Me.DockPanelSelection.Text = resources.GetString("DockPanelSelection.Text")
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
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl1)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl2)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl4)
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
        Me.DockPanel1_Container.Visible = CType(resources.GetObject("DockPanel1_Container.Visible"), Boolean)
        '
        'GroupControl1
        '
        Me.GroupControl1.AccessibleDescription = resources.GetString("GroupControl1.AccessibleDescription")
        Me.GroupControl1.AccessibleName = resources.GetString("GroupControl1.AccessibleName")
        Me.GroupControl1.Anchor = CType(resources.GetObject("GroupControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AutoScrollMargin = CType(resources.GetObject("GroupControl1.AutoScrollMargin"), System.Drawing.Size)
        Me.GroupControl1.AutoScrollMinSize = CType(resources.GetObject("GroupControl1.AutoScrollMinSize"), System.Drawing.Size)
        Me.GroupControl1.BackgroundImage = CType(resources.GetObject("GroupControl1.BackgroundImage"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.btShowSearch)
        Me.GroupControl1.Controls.Add(Me.tbSearch)
        Me.GroupControl1.Dock = CType(resources.GetObject("GroupControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupControl1.Enabled = CType(resources.GetObject("GroupControl1.Enabled"), Boolean)
        Me.GroupControl1.ImeMode = CType(resources.GetObject("GroupControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupControl1.Location = CType(resources.GetObject("GroupControl1.Location"), System.Drawing.Point)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.RightToLeft = CType(resources.GetObject("GroupControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupControl1.Size = CType(resources.GetObject("GroupControl1.Size"), System.Drawing.Size)
        Me.GroupControl1.TabIndex = CType(resources.GetObject("GroupControl1.TabIndex"), Integer)
        Me.GroupControl1.Text = resources.GetString("GroupControl1.Text")
        Me.GroupControl1.Visible = CType(resources.GetObject("GroupControl1.Visible"), Boolean)
        '
        'btShowSearch
        '
        Me.btShowSearch.AccessibleDescription = resources.GetString("btShowSearch.AccessibleDescription")
        Me.btShowSearch.AccessibleName = resources.GetString("btShowSearch.AccessibleName")
        Me.btShowSearch.Anchor = CType(resources.GetObject("btShowSearch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btShowSearch.BackgroundImage = CType(resources.GetObject("btShowSearch.BackgroundImage"), System.Drawing.Image)
        Me.btShowSearch.Dock = CType(resources.GetObject("btShowSearch.Dock"), System.Windows.Forms.DockStyle)
        Me.btShowSearch.Enabled = CType(resources.GetObject("btShowSearch.Enabled"), Boolean)
        Me.btShowSearch.ImeMode = CType(resources.GetObject("btShowSearch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btShowSearch.Location = CType(resources.GetObject("btShowSearch.Location"), System.Drawing.Point)
        Me.btShowSearch.Name = "btShowSearch"
        Me.btShowSearch.RightToLeft = CType(resources.GetObject("btShowSearch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btShowSearch.Size = CType(resources.GetObject("btShowSearch.Size"), System.Drawing.Size)
        Me.btShowSearch.TabIndex = CType(resources.GetObject("btShowSearch.TabIndex"), Integer)
        Me.btShowSearch.Text = resources.GetString("btShowSearch.Text")
        Me.btShowSearch.ToolTip = resources.GetString("btShowSearch.ToolTip")
        Me.btShowSearch.ToolTipIconType = CType(resources.GetObject("btShowSearch.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btShowSearch.ToolTipTitle = resources.GetString("btShowSearch.ToolTipTitle")
        Me.btShowSearch.Visible = CType(resources.GetObject("btShowSearch.Visible"), Boolean)
        '
        'tbSearch
        '
        Me.tbSearch.Anchor = CType(resources.GetObject("tbSearch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbSearch.BackgroundImage = CType(resources.GetObject("tbSearch.BackgroundImage"), System.Drawing.Image)
        Me.tbSearch.Dock = CType(resources.GetObject("tbSearch.Dock"), System.Windows.Forms.DockStyle)
        Me.tbSearch.EditValue = resources.GetObject("tbSearch.EditValue")
        Me.tbSearch.Enabled = CType(resources.GetObject("tbSearch.Enabled"), Boolean)
        Me.tbSearch.ImeMode = CType(resources.GetObject("tbSearch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbSearch.Location = CType(resources.GetObject("tbSearch.Location"), System.Drawing.Point)
        Me.tbSearch.Name = "tbSearch"
        Me.tbSearch.Properties.AccessibleDescription = resources.GetString("tbSearch.Properties.AccessibleDescription")
        Me.tbSearch.Properties.AccessibleName = resources.GetString("tbSearch.Properties.AccessibleName")
        Me.tbSearch.Properties.AutoHeight = CType(resources.GetObject("tbSearch.Properties.AutoHeight"), Boolean)
        Me.tbSearch.Properties.Mask.AutoComplete = CType(resources.GetObject("tbSearch.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.tbSearch.Properties.Mask.BeepOnError = CType(resources.GetObject("tbSearch.Properties.Mask.BeepOnError"), Boolean)
        Me.tbSearch.Properties.Mask.EditMask = resources.GetString("tbSearch.Properties.Mask.EditMask")
        Me.tbSearch.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("tbSearch.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.tbSearch.Properties.Mask.MaskType = CType(resources.GetObject("tbSearch.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.tbSearch.Properties.Mask.PlaceHolder = CType(resources.GetObject("tbSearch.Properties.Mask.PlaceHolder"), System.Char)
        Me.tbSearch.Properties.Mask.SaveLiteral = CType(resources.GetObject("tbSearch.Properties.Mask.SaveLiteral"), Boolean)
        Me.tbSearch.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("tbSearch.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.tbSearch.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("tbSearch.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.tbSearch.Properties.NullText = resources.GetString("tbSearch.Properties.NullText")
        Me.tbSearch.RightToLeft = CType(resources.GetObject("tbSearch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbSearch.Size = CType(resources.GetObject("tbSearch.Size"), System.Drawing.Size)
        Me.tbSearch.TabIndex = CType(resources.GetObject("tbSearch.TabIndex"), Integer)
        Me.tbSearch.ToolTip = resources.GetString("tbSearch.ToolTip")
        Me.tbSearch.ToolTipIconType = CType(resources.GetObject("tbSearch.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.tbSearch.ToolTipTitle = resources.GetString("tbSearch.ToolTipTitle")
        Me.tbSearch.Visible = CType(resources.GetObject("tbSearch.Visible"), Boolean)
        '
        'GroupControl2
        '
        Me.GroupControl2.AccessibleDescription = resources.GetString("GroupControl2.AccessibleDescription")
        Me.GroupControl2.AccessibleName = resources.GetString("GroupControl2.AccessibleName")
        Me.GroupControl2.Anchor = CType(resources.GetObject("GroupControl2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AutoScrollMargin = CType(resources.GetObject("GroupControl2.AutoScrollMargin"), System.Drawing.Size)
        Me.GroupControl2.AutoScrollMinSize = CType(resources.GetObject("GroupControl2.AutoScrollMinSize"), System.Drawing.Size)
        Me.GroupControl2.BackgroundImage = CType(resources.GetObject("GroupControl2.BackgroundImage"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl2.Controls.Add(Me.btShowLast)
        Me.GroupControl2.Dock = CType(resources.GetObject("GroupControl2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupControl2.Enabled = CType(resources.GetObject("GroupControl2.Enabled"), Boolean)
        Me.GroupControl2.ImeMode = CType(resources.GetObject("GroupControl2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupControl2.Location = CType(resources.GetObject("GroupControl2.Location"), System.Drawing.Point)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.RightToLeft = CType(resources.GetObject("GroupControl2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupControl2.Size = CType(resources.GetObject("GroupControl2.Size"), System.Drawing.Size)
        Me.GroupControl2.TabIndex = CType(resources.GetObject("GroupControl2.TabIndex"), Integer)
        Me.GroupControl2.Text = resources.GetString("GroupControl2.Text")
        Me.GroupControl2.Visible = CType(resources.GetObject("GroupControl2.Visible"), Boolean)
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Anchor = CType(resources.GetObject("LookUpEdit1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LookUpEdit1.BackgroundImage = CType(resources.GetObject("LookUpEdit1.BackgroundImage"), System.Drawing.Image)
        Me.LookUpEdit1.Dock = CType(resources.GetObject("LookUpEdit1.Dock"), System.Windows.Forms.DockStyle)
        Me.LookUpEdit1.EditValue = resources.GetObject("LookUpEdit1.EditValue")
        Me.LookUpEdit1.Enabled = CType(resources.GetObject("LookUpEdit1.Enabled"), Boolean)
        Me.LookUpEdit1.ImeMode = CType(resources.GetObject("LookUpEdit1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LookUpEdit1.Location = CType(resources.GetObject("LookUpEdit1.Location"), System.Drawing.Point)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.AccessibleDescription = resources.GetString("LookUpEdit1.Properties.AccessibleDescription")
        Me.LookUpEdit1.Properties.AccessibleName = resources.GetString("LookUpEdit1.Properties.AccessibleName")
        Me.LookUpEdit1.Properties.AutoHeight = CType(resources.GetObject("LookUpEdit1.Properties.AutoHeight"), Boolean)
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Mask.AutoComplete = CType(resources.GetObject("LookUpEdit1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.LookUpEdit1.Properties.Mask.BeepOnError = CType(resources.GetObject("LookUpEdit1.Properties.Mask.BeepOnError"), Boolean)
        Me.LookUpEdit1.Properties.Mask.EditMask = resources.GetString("LookUpEdit1.Properties.Mask.EditMask")
        Me.LookUpEdit1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("LookUpEdit1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.LookUpEdit1.Properties.Mask.MaskType = CType(resources.GetObject("LookUpEdit1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.LookUpEdit1.Properties.Mask.PlaceHolder = CType(resources.GetObject("LookUpEdit1.Properties.Mask.PlaceHolder"), System.Char)
        Me.LookUpEdit1.Properties.Mask.SaveLiteral = CType(resources.GetObject("LookUpEdit1.Properties.Mask.SaveLiteral"), Boolean)
        Me.LookUpEdit1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("LookUpEdit1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.LookUpEdit1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("LookUpEdit1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.LookUpEdit1.Properties.NullText = resources.GetString("LookUpEdit1.Properties.NullText")
        Me.LookUpEdit1.RightToLeft = CType(resources.GetObject("LookUpEdit1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LookUpEdit1.Size = CType(resources.GetObject("LookUpEdit1.Size"), System.Drawing.Size)
        Me.LookUpEdit1.TabIndex = CType(resources.GetObject("LookUpEdit1.TabIndex"), Integer)
        Me.LookUpEdit1.ToolTip = resources.GetString("LookUpEdit1.ToolTip")
        Me.LookUpEdit1.ToolTipIconType = CType(resources.GetObject("LookUpEdit1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.LookUpEdit1.ToolTipTitle = resources.GetString("LookUpEdit1.ToolTipTitle")
        Me.LookUpEdit1.Visible = CType(resources.GetObject("LookUpEdit1.Visible"), Boolean)
        '
        'btShowLast
        '
        Me.btShowLast.AccessibleDescription = resources.GetString("btShowLast.AccessibleDescription")
        Me.btShowLast.AccessibleName = resources.GetString("btShowLast.AccessibleName")
        Me.btShowLast.Anchor = CType(resources.GetObject("btShowLast.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btShowLast.BackgroundImage = CType(resources.GetObject("btShowLast.BackgroundImage"), System.Drawing.Image)
        Me.btShowLast.Dock = CType(resources.GetObject("btShowLast.Dock"), System.Windows.Forms.DockStyle)
        Me.btShowLast.Enabled = CType(resources.GetObject("btShowLast.Enabled"), Boolean)
        Me.btShowLast.ImeMode = CType(resources.GetObject("btShowLast.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btShowLast.Location = CType(resources.GetObject("btShowLast.Location"), System.Drawing.Point)
        Me.btShowLast.Name = "btShowLast"
        Me.btShowLast.RightToLeft = CType(resources.GetObject("btShowLast.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btShowLast.Size = CType(resources.GetObject("btShowLast.Size"), System.Drawing.Size)
        Me.btShowLast.TabIndex = CType(resources.GetObject("btShowLast.TabIndex"), Integer)
        Me.btShowLast.Text = resources.GetString("btShowLast.Text")
        Me.btShowLast.ToolTip = resources.GetString("btShowLast.ToolTip")
        Me.btShowLast.ToolTipIconType = CType(resources.GetObject("btShowLast.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btShowLast.ToolTipTitle = resources.GetString("btShowLast.ToolTipTitle")
        Me.btShowLast.Visible = CType(resources.GetObject("btShowLast.Visible"), Boolean)
        '
        'GroupControl4
        '
        Me.GroupControl4.AccessibleDescription = resources.GetString("GroupControl4.AccessibleDescription")
        Me.GroupControl4.AccessibleName = resources.GetString("GroupControl4.AccessibleName")
        Me.GroupControl4.Anchor = CType(resources.GetObject("GroupControl4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.AutoScrollMargin = CType(resources.GetObject("GroupControl4.AutoScrollMargin"), System.Drawing.Size)
        Me.GroupControl4.AutoScrollMinSize = CType(resources.GetObject("GroupControl4.AutoScrollMinSize"), System.Drawing.Size)
        Me.GroupControl4.BackgroundImage = CType(resources.GetObject("GroupControl4.BackgroundImage"), System.Drawing.Image)
        Me.GroupControl4.Controls.Add(Me.btShowAll)
        Me.GroupControl4.Dock = CType(resources.GetObject("GroupControl4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupControl4.Enabled = CType(resources.GetObject("GroupControl4.Enabled"), Boolean)
        Me.GroupControl4.ImeMode = CType(resources.GetObject("GroupControl4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupControl4.Location = CType(resources.GetObject("GroupControl4.Location"), System.Drawing.Point)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.RightToLeft = CType(resources.GetObject("GroupControl4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupControl4.Size = CType(resources.GetObject("GroupControl4.Size"), System.Drawing.Size)
        Me.GroupControl4.TabIndex = CType(resources.GetObject("GroupControl4.TabIndex"), Integer)
        Me.GroupControl4.Text = resources.GetString("GroupControl4.Text")
        Me.GroupControl4.Visible = CType(resources.GetObject("GroupControl4.Visible"), Boolean)
        '
        'btShowAll
        '
        Me.btShowAll.AccessibleDescription = resources.GetString("btShowAll.AccessibleDescription")
        Me.btShowAll.AccessibleName = resources.GetString("btShowAll.AccessibleName")
        Me.btShowAll.Anchor = CType(resources.GetObject("btShowAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btShowAll.BackgroundImage = CType(resources.GetObject("btShowAll.BackgroundImage"), System.Drawing.Image)
        Me.btShowAll.Dock = CType(resources.GetObject("btShowAll.Dock"), System.Windows.Forms.DockStyle)
        Me.btShowAll.Enabled = CType(resources.GetObject("btShowAll.Enabled"), Boolean)
        Me.btShowAll.ImeMode = CType(resources.GetObject("btShowAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btShowAll.Location = CType(resources.GetObject("btShowAll.Location"), System.Drawing.Point)
        Me.btShowAll.Name = "btShowAll"
        Me.btShowAll.RightToLeft = CType(resources.GetObject("btShowAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btShowAll.Size = CType(resources.GetObject("btShowAll.Size"), System.Drawing.Size)
        Me.btShowAll.TabIndex = CType(resources.GetObject("btShowAll.TabIndex"), Integer)
        Me.btShowAll.Text = resources.GetString("btShowAll.Text")
        Me.btShowAll.ToolTip = resources.GetString("btShowAll.ToolTip")
        Me.btShowAll.ToolTipIconType = CType(resources.GetObject("btShowAll.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btShowAll.ToolTipTitle = resources.GetString("btShowAll.ToolTipTitle")
        Me.btShowAll.Visible = CType(resources.GetObject("btShowAll.Visible"), Boolean)
        '
        'DockPanelOrders
        '
        Me.DockPanelOrders.AccessibleDescription = resources.GetString("DockPanelOrders.AccessibleDescription")
        Me.DockPanelOrders.AccessibleName = resources.GetString("DockPanelOrders.AccessibleName")
        Me.DockPanelOrders.Anchor = CType(resources.GetObject("DockPanelOrders.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DockPanelOrders.AutoScroll = CType(resources.GetObject("DockPanelOrders.AutoScroll"), Boolean)
        Me.DockPanelOrders.AutoScrollMargin = CType(resources.GetObject("DockPanelOrders.AutoScrollMargin"), System.Drawing.Size)
        Me.DockPanelOrders.AutoScrollMinSize = CType(resources.GetObject("DockPanelOrders.AutoScrollMinSize"), System.Drawing.Size)
        Me.DockPanelOrders.BackgroundImage = CType(resources.GetObject("DockPanelOrders.BackgroundImage"), System.Drawing.Image)
        Me.DockPanelOrders.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanelOrders.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanelOrders.Enabled = CType(resources.GetObject("DockPanelOrders.Enabled"), Boolean)
        Me.DockPanelOrders.Font = CType(resources.GetObject("DockPanelOrders.Font"), System.Drawing.Font)
        Me.DockPanelOrders.Hint = resources.GetString("DockPanelOrders.Hint")
        Me.DockPanelOrders.ID = New System.Guid("1044ad06-823d-4b97-bc2b-b09ddae256ae")
        Me.DockPanelOrders.ImeMode = CType(resources.GetObject("DockPanelOrders.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DockPanelOrders.Location = CType(resources.GetObject("DockPanelOrders.Location"), System.Drawing.Point)
        Me.DockPanelOrders.Name = "DockPanelOrders"
        Me.DockPanelOrders.Options.ShowCloseButton = False
        Me.DockPanelOrders.RightToLeft = CType(resources.GetObject("DockPanelOrders.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DockPanelOrders.Size = CType(resources.GetObject("DockPanelOrders.Size"), System.Drawing.Size)
        Me.DockPanelOrders.TabText = resources.GetString("DockPanelOrders.TabText")
        Me.DockPanelOrders.Text = resources.GetString("DockPanelOrders.Text")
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
        Me.DockPanel2_Container.Controls.Add(Me.gcOrders)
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
        Me.DockPanel2_Container.Visible = CType(resources.GetObject("DockPanel2_Container.Visible"), Boolean)
        '
        'gcOrders
        '
        Me.gcOrders.AccessibleDescription = resources.GetString("gcOrders.AccessibleDescription")
        Me.gcOrders.AccessibleName = resources.GetString("gcOrders.AccessibleName")
        Me.gcOrders.Anchor = CType(resources.GetObject("gcOrders.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcOrders.BackgroundImage = CType(resources.GetObject("gcOrders.BackgroundImage"), System.Drawing.Image)
        Me.gcOrders.DataMember = resources.GetString("gcOrders.DataMember")
        Me.gcOrders.Dock = CType(resources.GetObject("gcOrders.Dock"), System.Windows.Forms.DockStyle)
        Me.gcOrders.EmbeddedNavigator.AccessibleDescription = resources.GetString("gcOrders.EmbeddedNavigator.AccessibleDescription")
        Me.gcOrders.EmbeddedNavigator.AccessibleName = resources.GetString("gcOrders.EmbeddedNavigator.AccessibleName")
        Me.gcOrders.EmbeddedNavigator.Anchor = CType(resources.GetObject("gcOrders.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcOrders.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("gcOrders.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.gcOrders.EmbeddedNavigator.Enabled = CType(resources.GetObject("gcOrders.EmbeddedNavigator.Enabled"), Boolean)
        Me.gcOrders.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gcOrders.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcOrders.EmbeddedNavigator.Name = ""
        Me.gcOrders.EmbeddedNavigator.Text = resources.GetString("gcOrders.EmbeddedNavigator.Text")
        Me.gcOrders.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gcOrders.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gcOrders.EmbeddedNavigator.TextStringFormat = resources.GetString("gcOrders.EmbeddedNavigator.TextStringFormat")
        Me.gcOrders.EmbeddedNavigator.ToolTip = resources.GetString("gcOrders.EmbeddedNavigator.ToolTip")
        Me.gcOrders.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gcOrders.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gcOrders.EmbeddedNavigator.ToolTipTitle = resources.GetString("gcOrders.EmbeddedNavigator.ToolTipTitle")
        Me.gcOrders.Enabled = CType(resources.GetObject("gcOrders.Enabled"), Boolean)
        Me.gcOrders.Font = CType(resources.GetObject("gcOrders.Font"), System.Drawing.Font)
        Me.gcOrders.ImeMode = CType(resources.GetObject("gcOrders.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcOrders.Location = CType(resources.GetObject("gcOrders.Location"), System.Drawing.Point)
        Me.gcOrders.MainView = Me.GridView4
        Me.gcOrders.Name = "gcOrders"
        Me.gcOrders.RightToLeft = CType(resources.GetObject("gcOrders.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gcOrders.Size = CType(resources.GetObject("gcOrders.Size"), System.Drawing.Size)
        Me.gcOrders.TabIndex = CType(resources.GetObject("gcOrders.TabIndex"), Integer)
        Me.gcOrders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4, Me.GridView3})
        Me.gcOrders.Visible = CType(resources.GetObject("gcOrders.Visible"), Boolean)
        '
        'GridView4
        '
        Me.GridView4.ChildGridLevelName = resources.GetString("GridView4.ChildGridLevelName")
        Me.GridView4.GridControl = Me.gcOrders
        Me.GridView4.GroupFormat = resources.GetString("GridView4.GroupFormat")
        Me.GridView4.GroupPanelText = resources.GetString("GridView4.GroupPanelText")
        Me.GridView4.Name = "GridView4"
        Me.GridView4.NewItemRowText = resources.GetString("GridView4.NewItemRowText")
        Me.GridView4.PreviewFieldName = resources.GetString("GridView4.PreviewFieldName")
        Me.GridView4.VertScrollTipFieldName = resources.GetString("GridView4.VertScrollTipFieldName")
        Me.GridView4.ViewCaption = resources.GetString("GridView4.ViewCaption")
        '
        'GridView3
        '
        Me.GridView3.ChildGridLevelName = resources.GetString("GridView3.ChildGridLevelName")
        Me.GridView3.GridControl = Me.gcOrders
        Me.GridView3.GroupFormat = resources.GetString("GridView3.GroupFormat")
        Me.GridView3.GroupPanelText = resources.GetString("GridView3.GroupPanelText")
        Me.GridView3.Name = "GridView3"
        Me.GridView3.NewItemRowText = resources.GetString("GridView3.NewItemRowText")
        Me.GridView3.PreviewFieldName = resources.GetString("GridView3.PreviewFieldName")
        Me.GridView3.VertScrollTipFieldName = resources.GetString("GridView3.VertScrollTipFieldName")
        Me.GridView3.ViewCaption = resources.GetString("GridView3.ViewCaption")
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
        Me.panelContainer1.Controls.Add(Me.panelContainer2)
        Me.panelContainer1.Controls.Add(Me.DockPanel3)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.panelContainer1.Enabled = CType(resources.GetObject("panelContainer1.Enabled"), Boolean)
        Me.panelContainer1.FloatVertical = True
        Me.panelContainer1.Font = CType(resources.GetObject("panelContainer1.Font"), System.Drawing.Font)
        Me.panelContainer1.Hint = resources.GetString("panelContainer1.Hint")
        Me.panelContainer1.ID = New System.Guid("2a6f3e4c-babc-495e-b92a-33919ee9cdaf")
        Me.panelContainer1.ImeMode = CType(resources.GetObject("panelContainer1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panelContainer1.Location = CType(resources.GetObject("panelContainer1.Location"), System.Drawing.Point)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.RightToLeft = CType(resources.GetObject("panelContainer1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panelContainer1.Size = CType(resources.GetObject("panelContainer1.Size"), System.Drawing.Size)
        Me.panelContainer1.TabText = resources.GetString("panelContainer1.TabText")
        Me.panelContainer1.Text = resources.GetString("panelContainer1.Text")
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
        Me.panelContainer2.Controls.Add(Me.DockPanel2)
        Me.panelContainer2.Controls.Add(Me.DockPanel4)
        Me.panelContainer2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.panelContainer2.Enabled = CType(resources.GetObject("panelContainer2.Enabled"), Boolean)
        Me.panelContainer2.Font = CType(resources.GetObject("panelContainer2.Font"), System.Drawing.Font)
        Me.panelContainer2.Hint = resources.GetString("panelContainer2.Hint")
        Me.panelContainer2.ID = New System.Guid("ef58ca55-f844-4ae3-9f36-7967deeed6b0")
        Me.panelContainer2.ImeMode = CType(resources.GetObject("panelContainer2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panelContainer2.Location = CType(resources.GetObject("panelContainer2.Location"), System.Drawing.Point)
        Me.panelContainer2.Name = "panelContainer2"
        Me.panelContainer2.RightToLeft = CType(resources.GetObject("panelContainer2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panelContainer2.Size = CType(resources.GetObject("panelContainer2.Size"), System.Drawing.Size)
        Me.panelContainer2.TabText = resources.GetString("panelContainer2.TabText")
        Me.panelContainer2.Text = resources.GetString("panelContainer2.Text")
        '
        'DockPanel2
        '
        Me.DockPanel2.AccessibleDescription = resources.GetString("DockPanel2.AccessibleDescription")
        Me.DockPanel2.AccessibleName = resources.GetString("DockPanel2.AccessibleName")
        Me.DockPanel2.Anchor = CType(resources.GetObject("DockPanel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DockPanel2.AutoScroll = CType(resources.GetObject("DockPanel2.AutoScroll"), Boolean)
        Me.DockPanel2.AutoScrollMargin = CType(resources.GetObject("DockPanel2.AutoScrollMargin"), System.Drawing.Size)
        Me.DockPanel2.AutoScrollMinSize = CType(resources.GetObject("DockPanel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.DockPanel2.BackgroundImage = CType(resources.GetObject("DockPanel2.BackgroundImage"), System.Drawing.Image)
        Me.DockPanel2.Controls.Add(Me.ControlContainer1)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel2.Enabled = CType(resources.GetObject("DockPanel2.Enabled"), Boolean)
        Me.DockPanel2.Font = CType(resources.GetObject("DockPanel2.Font"), System.Drawing.Font)
        Me.DockPanel2.Hint = resources.GetString("DockPanel2.Hint")
        Me.DockPanel2.ID = New System.Guid("60b84dff-5081-42e6-90f8-f7d1d2f7243f")
        Me.DockPanel2.ImeMode = CType(resources.GetObject("DockPanel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DockPanel2.Location = CType(resources.GetObject("DockPanel2.Location"), System.Drawing.Point)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.RightToLeft = CType(resources.GetObject("DockPanel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DockPanel2.Size = CType(resources.GetObject("DockPanel2.Size"), System.Drawing.Size)
        Me.DockPanel2.TabText = resources.GetString("DockPanel2.TabText")
        Me.DockPanel2.Text = resources.GetString("DockPanel2.Text")
        '
        'ControlContainer1
        '
        Me.ControlContainer1.AccessibleDescription = resources.GetString("ControlContainer1.AccessibleDescription")
        Me.ControlContainer1.AccessibleName = resources.GetString("ControlContainer1.AccessibleName")
        Me.ControlContainer1.Anchor = CType(resources.GetObject("ControlContainer1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ControlContainer1.AutoScroll = CType(resources.GetObject("ControlContainer1.AutoScroll"), Boolean)
        Me.ControlContainer1.AutoScrollMargin = CType(resources.GetObject("ControlContainer1.AutoScrollMargin"), System.Drawing.Size)
        Me.ControlContainer1.AutoScrollMinSize = CType(resources.GetObject("ControlContainer1.AutoScrollMinSize"), System.Drawing.Size)
        Me.ControlContainer1.BackgroundImage = CType(resources.GetObject("ControlContainer1.BackgroundImage"), System.Drawing.Image)
        Me.ControlContainer1.Controls.Add(Me.gcOrderedProducts)
        Me.ControlContainer1.Dock = CType(resources.GetObject("ControlContainer1.Dock"), System.Windows.Forms.DockStyle)
        Me.ControlContainer1.Enabled = CType(resources.GetObject("ControlContainer1.Enabled"), Boolean)
        Me.ControlContainer1.Font = CType(resources.GetObject("ControlContainer1.Font"), System.Drawing.Font)
        Me.ControlContainer1.ImeMode = CType(resources.GetObject("ControlContainer1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ControlContainer1.Location = CType(resources.GetObject("ControlContainer1.Location"), System.Drawing.Point)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.RightToLeft = CType(resources.GetObject("ControlContainer1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ControlContainer1.Size = CType(resources.GetObject("ControlContainer1.Size"), System.Drawing.Size)
        Me.ControlContainer1.TabIndex = CType(resources.GetObject("ControlContainer1.TabIndex"), Integer)
        Me.ControlContainer1.Text = resources.GetString("ControlContainer1.Text")
        Me.ControlContainer1.Visible = CType(resources.GetObject("ControlContainer1.Visible"), Boolean)
        '
        'gcOrderedProducts
        '
        Me.gcOrderedProducts.AccessibleDescription = resources.GetString("gcOrderedProducts.AccessibleDescription")
        Me.gcOrderedProducts.AccessibleName = resources.GetString("gcOrderedProducts.AccessibleName")
        Me.gcOrderedProducts.Anchor = CType(resources.GetObject("gcOrderedProducts.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcOrderedProducts.BackgroundImage = CType(resources.GetObject("gcOrderedProducts.BackgroundImage"), System.Drawing.Image)
        Me.gcOrderedProducts.DataMember = resources.GetString("gcOrderedProducts.DataMember")
        Me.gcOrderedProducts.Dock = CType(resources.GetObject("gcOrderedProducts.Dock"), System.Windows.Forms.DockStyle)
        Me.gcOrderedProducts.EmbeddedNavigator.AccessibleDescription = resources.GetString("gcOrderedProducts.EmbeddedNavigator.AccessibleDescription")
        Me.gcOrderedProducts.EmbeddedNavigator.AccessibleName = resources.GetString("gcOrderedProducts.EmbeddedNavigator.AccessibleName")
        Me.gcOrderedProducts.EmbeddedNavigator.Anchor = CType(resources.GetObject("gcOrderedProducts.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcOrderedProducts.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("gcOrderedProducts.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.gcOrderedProducts.EmbeddedNavigator.Enabled = CType(resources.GetObject("gcOrderedProducts.EmbeddedNavigator.Enabled"), Boolean)
        Me.gcOrderedProducts.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gcOrderedProducts.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcOrderedProducts.EmbeddedNavigator.Name = ""
        Me.gcOrderedProducts.EmbeddedNavigator.Text = resources.GetString("gcOrderedProducts.EmbeddedNavigator.Text")
        Me.gcOrderedProducts.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gcOrderedProducts.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gcOrderedProducts.EmbeddedNavigator.TextStringFormat = resources.GetString("gcOrderedProducts.EmbeddedNavigator.TextStringFormat")
        Me.gcOrderedProducts.EmbeddedNavigator.ToolTip = resources.GetString("gcOrderedProducts.EmbeddedNavigator.ToolTip")
        Me.gcOrderedProducts.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gcOrderedProducts.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gcOrderedProducts.EmbeddedNavigator.ToolTipTitle = resources.GetString("gcOrderedProducts.EmbeddedNavigator.ToolTipTitle")
        Me.gcOrderedProducts.Enabled = CType(resources.GetObject("gcOrderedProducts.Enabled"), Boolean)
        Me.gcOrderedProducts.Font = CType(resources.GetObject("gcOrderedProducts.Font"), System.Drawing.Font)
        Me.gcOrderedProducts.ImeMode = CType(resources.GetObject("gcOrderedProducts.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcOrderedProducts.Location = CType(resources.GetObject("gcOrderedProducts.Location"), System.Drawing.Point)
        Me.gcOrderedProducts.MainView = Me.GridView1
        Me.gcOrderedProducts.Name = "gcOrderedProducts"
        Me.gcOrderedProducts.RightToLeft = CType(resources.GetObject("gcOrderedProducts.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gcOrderedProducts.Size = CType(resources.GetObject("gcOrderedProducts.Size"), System.Drawing.Size)
        Me.gcOrderedProducts.TabIndex = CType(resources.GetObject("gcOrderedProducts.TabIndex"), Integer)
        Me.gcOrderedProducts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.gcOrderedProducts.Visible = CType(resources.GetObject("gcOrderedProducts.Visible"), Boolean)
        '
        'GridView1
        '
        Me.GridView1.ChildGridLevelName = resources.GetString("GridView1.ChildGridLevelName")
        Me.GridView1.GridControl = Me.gcOrderedProducts
        Me.GridView1.GroupFormat = resources.GetString("GridView1.GroupFormat")
        Me.GridView1.GroupPanelText = resources.GetString("GridView1.GroupPanelText")
        Me.GridView1.Name = "GridView1"
        Me.GridView1.NewItemRowText = resources.GetString("GridView1.NewItemRowText")
        Me.GridView1.PreviewFieldName = resources.GetString("GridView1.PreviewFieldName")
        Me.GridView1.VertScrollTipFieldName = resources.GetString("GridView1.VertScrollTipFieldName")
        Me.GridView1.ViewCaption = resources.GetString("GridView1.ViewCaption")
        '
        'DockPanel4
        '
        Me.DockPanel4.AccessibleDescription = resources.GetString("DockPanel4.AccessibleDescription")
        Me.DockPanel4.AccessibleName = resources.GetString("DockPanel4.AccessibleName")
        Me.DockPanel4.Anchor = CType(resources.GetObject("DockPanel4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DockPanel4.AutoScroll = CType(resources.GetObject("DockPanel4.AutoScroll"), Boolean)
        Me.DockPanel4.AutoScrollMargin = CType(resources.GetObject("DockPanel4.AutoScrollMargin"), System.Drawing.Size)
        Me.DockPanel4.AutoScrollMinSize = CType(resources.GetObject("DockPanel4.AutoScrollMinSize"), System.Drawing.Size)
        Me.DockPanel4.BackgroundImage = CType(resources.GetObject("DockPanel4.BackgroundImage"), System.Drawing.Image)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel4.Enabled = CType(resources.GetObject("DockPanel4.Enabled"), Boolean)
        Me.DockPanel4.Font = CType(resources.GetObject("DockPanel4.Font"), System.Drawing.Font)
        Me.DockPanel4.Hint = resources.GetString("DockPanel4.Hint")
        Me.DockPanel4.ID = New System.Guid("7d8a22b5-a984-41df-91b1-a849aae687db")
        Me.DockPanel4.ImeMode = CType(resources.GetObject("DockPanel4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DockPanel4.Location = CType(resources.GetObject("DockPanel4.Location"), System.Drawing.Point)
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.Options.ShowCloseButton = False
        Me.DockPanel4.RightToLeft = CType(resources.GetObject("DockPanel4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DockPanel4.Size = CType(resources.GetObject("DockPanel4.Size"), System.Drawing.Size)
        Me.DockPanel4.TabText = resources.GetString("DockPanel4.TabText")
        Me.DockPanel4.Text = resources.GetString("DockPanel4.Text")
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
        Me.DockPanel4_Container.Controls.Add(Me.gcOrdersSummary)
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
        Me.DockPanel4_Container.Visible = CType(resources.GetObject("DockPanel4_Container.Visible"), Boolean)
        '
        'gcOrdersSummary
        '
        Me.gcOrdersSummary.AccessibleDescription = resources.GetString("gcOrdersSummary.AccessibleDescription")
        Me.gcOrdersSummary.AccessibleName = resources.GetString("gcOrdersSummary.AccessibleName")
        Me.gcOrdersSummary.Anchor = CType(resources.GetObject("gcOrdersSummary.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcOrdersSummary.BackgroundImage = CType(resources.GetObject("gcOrdersSummary.BackgroundImage"), System.Drawing.Image)
        Me.gcOrdersSummary.DataMember = resources.GetString("gcOrdersSummary.DataMember")
        Me.gcOrdersSummary.Dock = CType(resources.GetObject("gcOrdersSummary.Dock"), System.Windows.Forms.DockStyle)
        Me.gcOrdersSummary.EmbeddedNavigator.AccessibleDescription = resources.GetString("gcOrdersSummary.EmbeddedNavigator.AccessibleDescription")
        Me.gcOrdersSummary.EmbeddedNavigator.AccessibleName = resources.GetString("gcOrdersSummary.EmbeddedNavigator.AccessibleName")
        Me.gcOrdersSummary.EmbeddedNavigator.Anchor = CType(resources.GetObject("gcOrdersSummary.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcOrdersSummary.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("gcOrdersSummary.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.gcOrdersSummary.EmbeddedNavigator.Enabled = CType(resources.GetObject("gcOrdersSummary.EmbeddedNavigator.Enabled"), Boolean)
        Me.gcOrdersSummary.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gcOrdersSummary.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcOrdersSummary.EmbeddedNavigator.Name = ""
        Me.gcOrdersSummary.EmbeddedNavigator.Text = resources.GetString("gcOrdersSummary.EmbeddedNavigator.Text")
        Me.gcOrdersSummary.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gcOrdersSummary.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gcOrdersSummary.EmbeddedNavigator.TextStringFormat = resources.GetString("gcOrdersSummary.EmbeddedNavigator.TextStringFormat")
        Me.gcOrdersSummary.EmbeddedNavigator.ToolTip = resources.GetString("gcOrdersSummary.EmbeddedNavigator.ToolTip")
        Me.gcOrdersSummary.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gcOrdersSummary.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gcOrdersSummary.EmbeddedNavigator.ToolTipTitle = resources.GetString("gcOrdersSummary.EmbeddedNavigator.ToolTipTitle")
        Me.gcOrdersSummary.Enabled = CType(resources.GetObject("gcOrdersSummary.Enabled"), Boolean)
        Me.gcOrdersSummary.Font = CType(resources.GetObject("gcOrdersSummary.Font"), System.Drawing.Font)
        Me.gcOrdersSummary.ImeMode = CType(resources.GetObject("gcOrdersSummary.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcOrdersSummary.Location = CType(resources.GetObject("gcOrdersSummary.Location"), System.Drawing.Point)
        Me.gcOrdersSummary.MainView = Me.GridView5
        Me.gcOrdersSummary.Name = "gcOrdersSummary"
        Me.gcOrdersSummary.RightToLeft = CType(resources.GetObject("gcOrdersSummary.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gcOrdersSummary.Size = CType(resources.GetObject("gcOrdersSummary.Size"), System.Drawing.Size)
        Me.gcOrdersSummary.TabIndex = CType(resources.GetObject("gcOrdersSummary.TabIndex"), Integer)
        Me.gcOrdersSummary.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5, Me.GridView2})
        Me.gcOrdersSummary.Visible = CType(resources.GetObject("gcOrdersSummary.Visible"), Boolean)
        '
        'GridView5
        '
        Me.GridView5.ChildGridLevelName = resources.GetString("GridView5.ChildGridLevelName")
        Me.GridView5.GridControl = Me.gcOrdersSummary
        Me.GridView5.GroupFormat = resources.GetString("GridView5.GroupFormat")
        Me.GridView5.GroupPanelText = resources.GetString("GridView5.GroupPanelText")
        Me.GridView5.Name = "GridView5"
        Me.GridView5.NewItemRowText = resources.GetString("GridView5.NewItemRowText")
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.PreviewFieldName = resources.GetString("GridView5.PreviewFieldName")
        Me.GridView5.VertScrollTipFieldName = resources.GetString("GridView5.VertScrollTipFieldName")
        Me.GridView5.ViewCaption = resources.GetString("GridView5.ViewCaption")
        '
        'GridView2
        '
        Me.GridView2.ChildGridLevelName = resources.GetString("GridView2.ChildGridLevelName")
        Me.GridView2.GridControl = Me.gcOrdersSummary
        Me.GridView2.GroupFormat = resources.GetString("GridView2.GroupFormat")
        Me.GridView2.GroupPanelText = resources.GetString("GridView2.GroupPanelText")
        Me.GridView2.Name = "GridView2"
        Me.GridView2.NewItemRowText = resources.GetString("GridView2.NewItemRowText")
        Me.GridView2.PreviewFieldName = resources.GetString("GridView2.PreviewFieldName")
        Me.GridView2.VertScrollTipFieldName = resources.GetString("GridView2.VertScrollTipFieldName")
        Me.GridView2.ViewCaption = resources.GetString("GridView2.ViewCaption")
        '
        'DockPanel3
        '
        Me.DockPanel3.AccessibleDescription = resources.GetString("DockPanel3.AccessibleDescription")
        Me.DockPanel3.AccessibleName = resources.GetString("DockPanel3.AccessibleName")
        Me.DockPanel3.Anchor = CType(resources.GetObject("DockPanel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DockPanel3.AutoScroll = CType(resources.GetObject("DockPanel3.AutoScroll"), Boolean)
        Me.DockPanel3.AutoScrollMargin = CType(resources.GetObject("DockPanel3.AutoScrollMargin"), System.Drawing.Size)
        Me.DockPanel3.AutoScrollMinSize = CType(resources.GetObject("DockPanel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.DockPanel3.BackgroundImage = CType(resources.GetObject("DockPanel3.BackgroundImage"), System.Drawing.Image)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel3.Enabled = CType(resources.GetObject("DockPanel3.Enabled"), Boolean)
        Me.DockPanel3.Font = CType(resources.GetObject("DockPanel3.Font"), System.Drawing.Font)
        Me.DockPanel3.Hint = resources.GetString("DockPanel3.Hint")
        Me.DockPanel3.ID = New System.Guid("9b7f5248-8691-40c0-904d-6fbea16e5bbd")
        Me.DockPanel3.ImeMode = CType(resources.GetObject("DockPanel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DockPanel3.Location = CType(resources.GetObject("DockPanel3.Location"), System.Drawing.Point)
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Options.ShowCloseButton = False
        Me.DockPanel3.RightToLeft = CType(resources.GetObject("DockPanel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DockPanel3.Size = CType(resources.GetObject("DockPanel3.Size"), System.Drawing.Size)
        Me.DockPanel3.TabText = resources.GetString("DockPanel3.TabText")
        Me.DockPanel3.Text = resources.GetString("DockPanel3.Text")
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
        Me.DockPanel3_Container.Controls.Add(Me.vgOrdersDetails)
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
        Me.DockPanel3_Container.Visible = CType(resources.GetObject("DockPanel3_Container.Visible"), Boolean)
        '
        'vgOrdersDetails
        '
        Me.vgOrdersDetails.AccessibleDescription = resources.GetString("vgOrdersDetails.AccessibleDescription")
        Me.vgOrdersDetails.AccessibleName = resources.GetString("vgOrdersDetails.AccessibleName")
        Me.vgOrdersDetails.Anchor = CType(resources.GetObject("vgOrdersDetails.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.vgOrdersDetails.BackgroundImage = CType(resources.GetObject("vgOrdersDetails.BackgroundImage"), System.Drawing.Image)
        Me.vgOrdersDetails.BandsInterval = CType(resources.GetObject("vgOrdersDetails.BandsInterval"), Integer)
        Me.vgOrdersDetails.BorderStyle = CType(resources.GetObject("vgOrdersDetails.BorderStyle"), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.vgOrdersDetails.DataMember = resources.GetString("vgOrdersDetails.DataMember")
        Me.vgOrdersDetails.DataSource = resources.GetObject("vgOrdersDetails.DataSource")
        Me.vgOrdersDetails.Dock = CType(resources.GetObject("vgOrdersDetails.Dock"), System.Windows.Forms.DockStyle)
        Me.vgOrdersDetails.Enabled = CType(resources.GetObject("vgOrdersDetails.Enabled"), Boolean)
        Me.vgOrdersDetails.Font = CType(resources.GetObject("vgOrdersDetails.Font"), System.Drawing.Font)
        Me.vgOrdersDetails.ImageList = resources.GetObject("vgOrdersDetails.ImageList")
        Me.vgOrdersDetails.ImeMode = CType(resources.GetObject("vgOrdersDetails.ImeMode"), System.Windows.Forms.ImeMode)
        Me.vgOrdersDetails.LayoutStyle = CType(resources.GetObject("vgOrdersDetails.LayoutStyle"), DevExpress.XtraVerticalGrid.LayoutViewStyle)
        Me.vgOrdersDetails.Location = CType(resources.GetObject("vgOrdersDetails.Location"), System.Drawing.Point)
        Me.vgOrdersDetails.Name = "vgOrdersDetails"
        Me.vgOrdersDetails.RecordWidth = CType(resources.GetObject("vgOrdersDetails.RecordWidth"), Integer)
        Me.vgOrdersDetails.RightToLeft = CType(resources.GetObject("vgOrdersDetails.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.vgOrdersDetails.RowHeaderWidth = CType(resources.GetObject("vgOrdersDetails.RowHeaderWidth"), Integer)
        Me.vgOrdersDetails.RowHeaderWidthChangeStep = CType(resources.GetObject("vgOrdersDetails.RowHeaderWidthChangeStep"), Integer)
        Me.vgOrdersDetails.ScrollVisibility = CType(resources.GetObject("vgOrdersDetails.ScrollVisibility"), DevExpress.XtraVerticalGrid.ScrollVisibility)
        Me.vgOrdersDetails.ShowButtonMode = CType(resources.GetObject("vgOrdersDetails.ShowButtonMode"), DevExpress.XtraVerticalGrid.ShowButtonModeEnum)
        Me.vgOrdersDetails.Size = CType(resources.GetObject("vgOrdersDetails.Size"), System.Drawing.Size)
        Me.vgOrdersDetails.TabIndex = CType(resources.GetObject("vgOrdersDetails.TabIndex"), Integer)
        Me.vgOrdersDetails.TreeButtonStyle = CType(resources.GetObject("vgOrdersDetails.TreeButtonStyle"), DevExpress.XtraVerticalGrid.TreeButtonStyle)
        Me.vgOrdersDetails.Visible = CType(resources.GetObject("vgOrdersDetails.Visible"), Boolean)
        '
        'BarSubItem1
        '
        Me.BarSubItem1.AccessibleDescription = resources.GetString("BarSubItem1.AccessibleDescription")
        Me.BarSubItem1.AccessibleName = resources.GetString("BarSubItem1.AccessibleName")
        Me.BarSubItem1.Caption = resources.GetString("BarSubItem1.Caption")
        Me.BarSubItem1.Description = resources.GetString("BarSubItem1.Description")
        Me.BarSubItem1.Hint = resources.GetString("BarSubItem1.Hint")
        Me.BarSubItem1.Id = 0
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.AccessibleDescription = resources.GetString("BarButtonItem1.AccessibleDescription")
        Me.BarButtonItem1.AccessibleName = resources.GetString("BarButtonItem1.AccessibleName")
        Me.BarButtonItem1.Caption = resources.GetString("BarButtonItem1.Caption")
        Me.BarButtonItem1.Description = resources.GetString("BarButtonItem1.Description")
        Me.BarButtonItem1.Hint = resources.GetString("BarButtonItem1.Hint")
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarSubItemReports
        '
        Me.BarSubItemReports.AccessibleDescription = resources.GetString("BarSubItemReports.AccessibleDescription")
        Me.BarSubItemReports.AccessibleName = resources.GetString("BarSubItemReports.AccessibleName")
        Me.BarSubItemReports.Caption = resources.GetString("BarSubItemReports.Caption")
        Me.BarSubItemReports.Description = resources.GetString("BarSubItemReports.Description")
        Me.BarSubItemReports.Hint = resources.GetString("BarSubItemReports.Hint")
        Me.BarSubItemReports.Id = 2
        Me.BarSubItemReports.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemReportsInvoice)})
        Me.BarSubItemReports.Name = "BarSubItemReports"
        '
        'BarButtonItemReportsInvoice
        '
        Me.BarButtonItemReportsInvoice.AccessibleDescription = resources.GetString("BarButtonItemReportsInvoice.AccessibleDescription")
        Me.BarButtonItemReportsInvoice.AccessibleName = resources.GetString("BarButtonItemReportsInvoice.AccessibleName")
        Me.BarButtonItemReportsInvoice.Caption = resources.GetString("BarButtonItemReportsInvoice.Caption")
        Me.BarButtonItemReportsInvoice.Description = resources.GetString("BarButtonItemReportsInvoice.Description")
        Me.BarButtonItemReportsInvoice.Hint = resources.GetString("BarButtonItemReportsInvoice.Hint")
        Me.BarButtonItemReportsInvoice.Id = 3
        Me.BarButtonItemReportsInvoice.Name = "BarButtonItemReportsInvoice"
        '
        'OrdersForm
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.DockPanelOrders)
        Me.Controls.Add(Me.DockPanelSelection)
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
        Me.Name = "OrdersForm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanelSelection.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.tbSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.DockPanelOrders.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.gcOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelContainer1.ResumeLayout(False)
        Me.panelContainer2.ResumeLayout(False)
        Me.DockPanel2.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        CType(Me.gcOrderedProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel4.ResumeLayout(False)
        Me.DockPanel4_Container.ResumeLayout(False)
        CType(Me.gcOrdersSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel3.ResumeLayout(False)
        Me.DockPanel3_Container.ResumeLayout(False)
        CType(Me.vgOrdersDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
