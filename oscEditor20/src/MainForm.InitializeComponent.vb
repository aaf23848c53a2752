Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports CoreLab.MySql
Imports Manco.Licensing


Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager
        Me.StatusBar = New DevExpress.XtraBars.Bar
        Me.NavigationBar = New DevExpress.XtraBars.Bar
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtoSettings = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonSave = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonLoad = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItemProductsModule = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItemCustomersModule = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItemOrders = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem
        Me.BarMdiChildrenListItem2 = New DevExpress.XtraBars.BarMdiChildrenListItem
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItemRegister = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager
        Me.BarMdiChildrenListItem1 = New DevExpress.XtraBars.BarMdiChildrenListItem
        Me.DefaultBarAndDockingController1 = New DevExpress.XtraBars.DefaultBarAndDockingController(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.MySqlConnection2 = New CoreLab.MySql.MySqlConnection
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultBarAndDockingController1.Controller, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StatusBar, Me.NavigationBar})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarMdiChildrenListItem1, Me.BarSubItem1, Me.BarButtoSettings, Me.BarSubItem2, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonSave, Me.BarButtonLoad, Me.BarButtonItem3, Me.BarButtonItemRegister, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarMdiChildrenListItem2, Me.BarSubItem3, Me.BarSubItem4, Me.BarButtonItemProductsModule, Me.BarButtonItemCustomersModule, Me.BarButtonItemOrders, Me.BarButtonItem10, Me.BarButtonItem12})
        Me.BarManager1.MainMenu = Me.NavigationBar
        Me.BarManager1.MaxItemId = 24
        Me.BarManager1.StatusBar = Me.StatusBar
        '
        'StatusBar
        '
        Me.StatusBar.BarName = "StatusBar"
        Me.StatusBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar.DockCol = 0
        Me.StatusBar.DockRow = 0
        Me.StatusBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar.OptionsBar.DrawDragBorder = False
        Me.StatusBar.OptionsBar.UseWholeRow = True
        Me.StatusBar.Text = resources.GetString("StatusBar.Text")
        '
        'NavigationBar
        '
        Me.NavigationBar.BarName = "Main Navigation"
        Me.NavigationBar.DockCol = 0
        Me.NavigationBar.DockRow = 0
        Me.NavigationBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.NavigationBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarMdiChildrenListItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2)})
        Me.NavigationBar.OptionsBar.MultiLine = True
        Me.NavigationBar.OptionsBar.UseWholeRow = True
        Me.NavigationBar.Text = resources.GetString("NavigationBar.Text")
        '
        'BarSubItem1
        '
        Me.BarSubItem1.AccessibleDescription = resources.GetString("BarSubItem1.AccessibleDescription")
        Me.BarSubItem1.AccessibleName = resources.GetString("BarSubItem1.AccessibleName")
        Me.BarSubItem1.Caption = resources.GetString("BarSubItem1.Caption")
        Me.BarSubItem1.Description = resources.GetString("BarSubItem1.Description")
        Me.BarSubItem1.Hint = resources.GetString("BarSubItem1.Hint")
        Me.BarSubItem1.Id = 2
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtoSettings), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonSave), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonLoad), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtoSettings
        '
        Me.BarButtoSettings.AccessibleDescription = resources.GetString("BarButtoSettings.AccessibleDescription")
        Me.BarButtoSettings.AccessibleName = resources.GetString("BarButtoSettings.AccessibleName")
        Me.BarButtoSettings.Caption = resources.GetString("BarButtoSettings.Caption")
        Me.BarButtoSettings.Description = resources.GetString("BarButtoSettings.Description")
        Me.BarButtoSettings.Hint = resources.GetString("BarButtoSettings.Hint")
        Me.BarButtoSettings.Id = 3
        Me.BarButtoSettings.Name = "BarButtoSettings"
        '
        'BarButtonSave
        '
        Me.BarButtonSave.AccessibleDescription = resources.GetString("BarButtonSave.AccessibleDescription")
        Me.BarButtonSave.AccessibleName = resources.GetString("BarButtonSave.AccessibleName")
        Me.BarButtonSave.Caption = resources.GetString("BarButtonSave.Caption")
        Me.BarButtonSave.Description = resources.GetString("BarButtonSave.Description")
        Me.BarButtonSave.Hint = resources.GetString("BarButtonSave.Hint")
        Me.BarButtonSave.Id = 9
        Me.BarButtonSave.Name = "BarButtonSave"
        '
        'BarButtonLoad
        '
        Me.BarButtonLoad.AccessibleDescription = resources.GetString("BarButtonLoad.AccessibleDescription")
        Me.BarButtonLoad.AccessibleName = resources.GetString("BarButtonLoad.AccessibleName")
        Me.BarButtonLoad.Caption = resources.GetString("BarButtonLoad.Caption")
        Me.BarButtonLoad.Description = resources.GetString("BarButtonLoad.Description")
        Me.BarButtonLoad.Hint = resources.GetString("BarButtonLoad.Hint")
        Me.BarButtonLoad.Id = 10
        Me.BarButtonLoad.Name = "BarButtonLoad"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.AccessibleDescription = resources.GetString("BarButtonItem3.AccessibleDescription")
        Me.BarButtonItem3.AccessibleName = resources.GetString("BarButtonItem3.AccessibleName")
        Me.BarButtonItem3.Caption = resources.GetString("BarButtonItem3.Caption")
        Me.BarButtonItem3.Description = resources.GetString("BarButtonItem3.Description")
        Me.BarButtonItem3.Hint = resources.GetString("BarButtonItem3.Hint")
        Me.BarButtonItem3.Id = 11
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.AccessibleDescription = resources.GetString("BarSubItem4.AccessibleDescription")
        Me.BarSubItem4.AccessibleName = resources.GetString("BarSubItem4.AccessibleName")
        Me.BarSubItem4.Caption = resources.GetString("BarSubItem4.Caption")
        Me.BarSubItem4.Description = resources.GetString("BarSubItem4.Description")
        Me.BarSubItem4.Hint = resources.GetString("BarSubItem4.Hint")
        Me.BarSubItem4.Id = 18
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemProductsModule), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemCustomersModule), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOrders)})
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'BarButtonItemProductsModule
        '
        Me.BarButtonItemProductsModule.AccessibleDescription = resources.GetString("BarButtonItemProductsModule.AccessibleDescription")
        Me.BarButtonItemProductsModule.AccessibleName = resources.GetString("BarButtonItemProductsModule.AccessibleName")
        Me.BarButtonItemProductsModule.Caption = resources.GetString("BarButtonItemProductsModule.Caption")
        Me.BarButtonItemProductsModule.Description = resources.GetString("BarButtonItemProductsModule.Description")
        Me.BarButtonItemProductsModule.Hint = resources.GetString("BarButtonItemProductsModule.Hint")
        Me.BarButtonItemProductsModule.Id = 19
        Me.BarButtonItemProductsModule.Name = "BarButtonItemProductsModule"
        '
        'BarButtonItemCustomersModule
        '
        Me.BarButtonItemCustomersModule.AccessibleDescription = resources.GetString("BarButtonItemCustomersModule.AccessibleDescription")
        Me.BarButtonItemCustomersModule.AccessibleName = resources.GetString("BarButtonItemCustomersModule.AccessibleName")
        Me.BarButtonItemCustomersModule.Caption = resources.GetString("BarButtonItemCustomersModule.Caption")
        Me.BarButtonItemCustomersModule.Description = resources.GetString("BarButtonItemCustomersModule.Description")
        Me.BarButtonItemCustomersModule.Hint = resources.GetString("BarButtonItemCustomersModule.Hint")
        Me.BarButtonItemCustomersModule.Id = 20
        Me.BarButtonItemCustomersModule.Name = "BarButtonItemCustomersModule"
        '
        'BarButtonItemOrders
        '
        Me.BarButtonItemOrders.AccessibleDescription = resources.GetString("BarButtonItemOrders.AccessibleDescription")
        Me.BarButtonItemOrders.AccessibleName = resources.GetString("BarButtonItemOrders.AccessibleName")
        Me.BarButtonItemOrders.Caption = resources.GetString("BarButtonItemOrders.Caption")
        Me.BarButtonItemOrders.Description = resources.GetString("BarButtonItemOrders.Description")
        Me.BarButtonItemOrders.Hint = resources.GetString("BarButtonItemOrders.Hint")
        Me.BarButtonItemOrders.Id = 21
        Me.BarButtonItemOrders.Name = "BarButtonItemOrders"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.AccessibleDescription = resources.GetString("BarSubItem3.AccessibleDescription")
        Me.BarSubItem3.AccessibleName = resources.GetString("BarSubItem3.AccessibleName")
        Me.BarSubItem3.Caption = resources.GetString("BarSubItem3.Caption")
        Me.BarSubItem3.Description = resources.GetString("BarSubItem3.Description")
        Me.BarSubItem3.Hint = resources.GetString("BarSubItem3.Hint")
        Me.BarSubItem3.Id = 17
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.AccessibleDescription = resources.GetString("BarButtonItem10.AccessibleDescription")
        Me.BarButtonItem10.AccessibleName = resources.GetString("BarButtonItem10.AccessibleName")
        Me.BarButtonItem10.Caption = resources.GetString("BarButtonItem10.Caption")
        Me.BarButtonItem10.Description = resources.GetString("BarButtonItem10.Description")
        Me.BarButtonItem10.Hint = resources.GetString("BarButtonItem10.Hint")
        Me.BarButtonItem10.Id = 22
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarMdiChildrenListItem2
        '
        Me.BarMdiChildrenListItem2.AccessibleDescription = resources.GetString("BarMdiChildrenListItem2.AccessibleDescription")
        Me.BarMdiChildrenListItem2.AccessibleName = resources.GetString("BarMdiChildrenListItem2.AccessibleName")
        Me.BarMdiChildrenListItem2.Caption = resources.GetString("BarMdiChildrenListItem2.Caption")
        Me.BarMdiChildrenListItem2.Description = resources.GetString("BarMdiChildrenListItem2.Description")
        Me.BarMdiChildrenListItem2.Hint = resources.GetString("BarMdiChildrenListItem2.Hint")
        Me.BarMdiChildrenListItem2.Id = 15
        Me.BarMdiChildrenListItem2.Name = "BarMdiChildrenListItem2"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.AccessibleDescription = resources.GetString("BarSubItem2.AccessibleDescription")
        Me.BarSubItem2.AccessibleName = resources.GetString("BarSubItem2.AccessibleName")
        Me.BarSubItem2.Caption = resources.GetString("BarSubItem2.Caption")
        Me.BarSubItem2.Description = resources.GetString("BarSubItem2.Description")
        Me.BarSubItem2.Hint = resources.GetString("BarSubItem2.Hint")
        Me.BarSubItem2.Id = 6
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem12), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemRegister), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.AccessibleDescription = resources.GetString("BarButtonItem1.AccessibleDescription")
        Me.BarButtonItem1.AccessibleName = resources.GetString("BarButtonItem1.AccessibleName")
        Me.BarButtonItem1.Caption = resources.GetString("BarButtonItem1.Caption")
        Me.BarButtonItem1.Description = resources.GetString("BarButtonItem1.Description")
        Me.BarButtonItem1.Hint = resources.GetString("BarButtonItem1.Hint")
        Me.BarButtonItem1.Id = 7
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.AccessibleDescription = resources.GetString("BarButtonItem12.AccessibleDescription")
        Me.BarButtonItem12.AccessibleName = resources.GetString("BarButtonItem12.AccessibleName")
        Me.BarButtonItem12.Caption = resources.GetString("BarButtonItem12.Caption")
        Me.BarButtonItem12.Description = resources.GetString("BarButtonItem12.Description")
        Me.BarButtonItem12.Hint = resources.GetString("BarButtonItem12.Hint")
        Me.BarButtonItem12.Id = 23
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.AccessibleDescription = resources.GetString("BarButtonItem2.AccessibleDescription")
        Me.BarButtonItem2.AccessibleName = resources.GetString("BarButtonItem2.AccessibleName")
        Me.BarButtonItem2.Caption = resources.GetString("BarButtonItem2.Caption")
        Me.BarButtonItem2.Description = resources.GetString("BarButtonItem2.Description")
        Me.BarButtonItem2.Hint = resources.GetString("BarButtonItem2.Hint")
        Me.BarButtonItem2.Id = 8
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItemRegister
        '
        Me.BarButtonItemRegister.AccessibleDescription = resources.GetString("BarButtonItemRegister.AccessibleDescription")
        Me.BarButtonItemRegister.AccessibleName = resources.GetString("BarButtonItemRegister.AccessibleName")
        Me.BarButtonItemRegister.Caption = resources.GetString("BarButtonItemRegister.Caption")
        Me.BarButtonItemRegister.Description = resources.GetString("BarButtonItemRegister.Description")
        Me.BarButtonItemRegister.Hint = resources.GetString("BarButtonItemRegister.Hint")
        Me.BarButtonItemRegister.Id = 12
        Me.BarButtonItemRegister.Name = "BarButtonItemRegister"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.AccessibleDescription = resources.GetString("BarButtonItem5.AccessibleDescription")
        Me.BarButtonItem5.AccessibleName = resources.GetString("BarButtonItem5.AccessibleName")
        Me.BarButtonItem5.Caption = resources.GetString("BarButtonItem5.Caption")
        Me.BarButtonItem5.Description = resources.GetString("BarButtonItem5.Description")
        Me.BarButtonItem5.Hint = resources.GetString("BarButtonItem5.Hint")
        Me.BarButtonItem5.Id = 13
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.AccessibleDescription = resources.GetString("BarButtonItem6.AccessibleDescription")
        Me.BarButtonItem6.AccessibleName = resources.GetString("BarButtonItem6.AccessibleName")
        Me.BarButtonItem6.Caption = resources.GetString("BarButtonItem6.Caption")
        Me.BarButtonItem6.Description = resources.GetString("BarButtonItem6.Description")
        Me.BarButtonItem6.Hint = resources.GetString("BarButtonItem6.Hint")
        Me.BarButtonItem6.Id = 14
        Me.BarButtonItem6.Name = "BarButtonItem6"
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
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar"})
        '
        'BarMdiChildrenListItem1
        '
        Me.BarMdiChildrenListItem1.AccessibleDescription = resources.GetString("BarMdiChildrenListItem1.AccessibleDescription")
        Me.BarMdiChildrenListItem1.AccessibleName = resources.GetString("BarMdiChildrenListItem1.AccessibleName")
        Me.BarMdiChildrenListItem1.Caption = resources.GetString("BarMdiChildrenListItem1.Caption")
        Me.BarMdiChildrenListItem1.Description = resources.GetString("BarMdiChildrenListItem1.Description")
        Me.BarMdiChildrenListItem1.Hint = resources.GetString("BarMdiChildrenListItem1.Hint")
        Me.BarMdiChildrenListItem1.Id = 1
        Me.BarMdiChildrenListItem1.Name = "BarMdiChildrenListItem1"
        '
        'MySqlConnection2
        '
        Me.MySqlConnection2.Name = "MySqlConnection2"
        '
        'MainForm
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IsMdiContainer = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "MainForm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultBarAndDockingController1.Controller, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
