Partial Class CustomersForm
   Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CustomersForm))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.StatusBar1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.btShowAll = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.btShowLast = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btShowSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.tbSearch = New DevExpress.XtraEditors.TextEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.gcCustomers = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.lblModified = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblLogins = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblLast = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCreated = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.vgCustomersDetails = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.gcCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel3_Container.SuspendLayout()
        CType(Me.vgCustomersDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelContainer1.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.StatusBar1})
        Me.BarManager1.MaxItemId = 2
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 1"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = resources.GetString("Bar1.Text")
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.AccessibleDescription = resources.GetString("BarButtonItem1.AccessibleDescription")
        Me.BarButtonItem1.AccessibleName = resources.GetString("BarButtonItem1.AccessibleName")
        Me.BarButtonItem1.Caption = resources.GetString("BarButtonItem1.Caption")
        Me.BarButtonItem1.Description = resources.GetString("BarButtonItem1.Description")
        Me.BarButtonItem1.Hint = resources.GetString("BarButtonItem1.Hint")
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 2"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusBar1)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = resources.GetString("Bar2.Text")
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = resources.GetString("StatusBar1.AccessibleDescription")
        Me.StatusBar1.AccessibleName = resources.GetString("StatusBar1.AccessibleName")
        Me.StatusBar1.Caption = resources.GetString("StatusBar1.Caption")
        Me.StatusBar1.Description = resources.GetString("StatusBar1.Description")
        Me.StatusBar1.Hint = resources.GetString("StatusBar1.Hint")
        Me.StatusBar1.Id = 1
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.ToolTipController1.SetTitle(Me.barDockControlTop, resources.GetString("barDockControlTop.Title"))
        Me.ToolTipController1.SetToolTip(Me.barDockControlTop, resources.GetString("barDockControlTop.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.barDockControlTop, CType(resources.GetObject("barDockControlTop.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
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
        Me.ToolTipController1.SetTitle(Me.barDockControlBottom, resources.GetString("barDockControlBottom.Title"))
        Me.ToolTipController1.SetToolTip(Me.barDockControlBottom, resources.GetString("barDockControlBottom.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.barDockControlBottom, CType(resources.GetObject("barDockControlBottom.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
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
        Me.ToolTipController1.SetTitle(Me.barDockControlLeft, resources.GetString("barDockControlLeft.Title"))
        Me.ToolTipController1.SetToolTip(Me.barDockControlLeft, resources.GetString("barDockControlLeft.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.barDockControlLeft, CType(resources.GetObject("barDockControlLeft.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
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
        Me.ToolTipController1.SetTitle(Me.barDockControlRight, resources.GetString("barDockControlRight.Title"))
        Me.ToolTipController1.SetToolTip(Me.barDockControlRight, resources.GetString("barDockControlRight.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.barDockControlRight, CType(resources.GetObject("barDockControlRight.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.barDockControlRight.Visible = CType(resources.GetObject("barDockControlRight.Visible"), Boolean)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1, Me.panelContainer1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar"})
        '
        'DockPanel1
        '
        Me.DockPanel1.AccessibleDescription = resources.GetString("DockPanel1.AccessibleDescription")
        Me.DockPanel1.AccessibleName = resources.GetString("DockPanel1.AccessibleName")
        Me.DockPanel1.Anchor = CType(resources.GetObject("DockPanel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DockPanel1.AutoScroll = CType(resources.GetObject("DockPanel1.AutoScroll"), Boolean)
        Me.DockPanel1.AutoScrollMargin = CType(resources.GetObject("DockPanel1.AutoScrollMargin"), System.Drawing.Size)
        Me.DockPanel1.AutoScrollMinSize = CType(resources.GetObject("DockPanel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.DockPanel1.BackgroundImage = CType(resources.GetObject("DockPanel1.BackgroundImage"), System.Drawing.Image)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.Enabled = CType(resources.GetObject("DockPanel1.Enabled"), Boolean)
        Me.DockPanel1.Font = CType(resources.GetObject("DockPanel1.Font"), System.Drawing.Font)
        Me.DockPanel1.Hint = resources.GetString("DockPanel1.Hint")
        Me.DockPanel1.ID = New System.Guid("3cd44cca-f37d-47d2-8821-14931dba0dcf")
        Me.DockPanel1.ImeMode = CType(resources.GetObject("DockPanel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DockPanel1.Location = CType(resources.GetObject("DockPanel1.Location"), System.Drawing.Point)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.RightToLeft = CType(resources.GetObject("DockPanel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DockPanel1.Size = CType(resources.GetObject("DockPanel1.Size"), System.Drawing.Size)
        Me.DockPanel1.TabText = resources.GetString("DockPanel1.TabText")
        Me.DockPanel1.Text = resources.GetString("DockPanel1.Text")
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
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl4)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl2)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl1)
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
        Me.ToolTipController1.SetTitle(Me.DockPanel1_Container, resources.GetString("DockPanel1_Container.Title"))
        Me.ToolTipController1.SetToolTip(Me.DockPanel1_Container, resources.GetString("DockPanel1_Container.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.DockPanel1_Container, CType(resources.GetObject("DockPanel1_Container.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.DockPanel1_Container.Visible = CType(resources.GetObject("DockPanel1_Container.Visible"), Boolean)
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
        Me.ToolTipController1.SetTitle(Me.GroupControl4, resources.GetString("GroupControl4.Title"))
        Me.ToolTipController1.SetToolTip(Me.GroupControl4, resources.GetString("GroupControl4.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.GroupControl4, CType(resources.GetObject("GroupControl4.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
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
        Me.ToolTipController1.SetTitle(Me.GroupControl2, resources.GetString("GroupControl2.Title"))
        Me.ToolTipController1.SetToolTip(Me.GroupControl2, resources.GetString("GroupControl2.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.GroupControl2, CType(resources.GetObject("GroupControl2.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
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
        Me.LookUpEdit1.Properties.Mask.PlaceHolder = CType(resources.GetObject("LookUpEdit1.Properties.Mask.PlaceHolder"), Char)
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
        Me.ToolTipController1.SetTitle(Me.GroupControl1, resources.GetString("GroupControl1.Title"))
        Me.ToolTipController1.SetToolTip(Me.GroupControl1, resources.GetString("GroupControl1.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.GroupControl1, CType(resources.GetObject("GroupControl1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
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
        Me.tbSearch.Properties.Mask.PlaceHolder = CType(resources.GetObject("tbSearch.Properties.Mask.PlaceHolder"), Char)
        Me.tbSearch.Properties.Mask.SaveLiteral = CType(resources.GetObject("tbSearch.Properties.Mask.SaveLiteral"), Boolean)
        Me.tbSearch.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("tbSearch.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.tbSearch.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("tbSearch.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.tbSearch.Properties.NullText = resources.GetString("tbSearch.Properties.NullText")
        Me.tbSearch.RightToLeft = CType(resources.GetObject("tbSearch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbSearch.Size = CType(resources.GetObject("tbSearch.Size"), System.Drawing.Size)
        Me.tbSearch.TabIndex = CType(resources.GetObject("tbSearch.TabIndex"), Integer)
        Me.tbSearch.ToolTip = resources.GetString("tbSearch.ToolTip")
        Me.tbSearch.ToolTipController = Me.ToolTipController1
        Me.tbSearch.ToolTipIconType = CType(resources.GetObject("tbSearch.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.tbSearch.ToolTipTitle = resources.GetString("tbSearch.ToolTipTitle")
        Me.tbSearch.Visible = CType(resources.GetObject("tbSearch.Visible"), Boolean)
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
        Me.DockPanel2_Container.Controls.Add(Me.gcCustomers)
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
        Me.ToolTipController1.SetTitle(Me.DockPanel2_Container, resources.GetString("DockPanel2_Container.Title"))
        Me.ToolTipController1.SetToolTip(Me.DockPanel2_Container, resources.GetString("DockPanel2_Container.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.DockPanel2_Container, CType(resources.GetObject("DockPanel2_Container.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.DockPanel2_Container.Visible = CType(resources.GetObject("DockPanel2_Container.Visible"), Boolean)
        '
        'gcCustomers
        '
        Me.gcCustomers.AccessibleDescription = resources.GetString("gcCustomers.AccessibleDescription")
        Me.gcCustomers.AccessibleName = resources.GetString("gcCustomers.AccessibleName")
        Me.gcCustomers.Anchor = CType(resources.GetObject("gcCustomers.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcCustomers.BackgroundImage = CType(resources.GetObject("gcCustomers.BackgroundImage"), System.Drawing.Image)
        Me.gcCustomers.DataMember = resources.GetString("gcCustomers.DataMember")
        Me.gcCustomers.Dock = CType(resources.GetObject("gcCustomers.Dock"), System.Windows.Forms.DockStyle)
        '
        '
        '
        Me.gcCustomers.EmbeddedNavigator.AccessibleDescription = resources.GetString("gcCustomers.EmbeddedNavigator.AccessibleDescription")
        Me.gcCustomers.EmbeddedNavigator.AccessibleName = resources.GetString("gcCustomers.EmbeddedNavigator.AccessibleName")
        Me.gcCustomers.EmbeddedNavigator.Anchor = CType(resources.GetObject("gcCustomers.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcCustomers.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("gcCustomers.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.gcCustomers.EmbeddedNavigator.Enabled = CType(resources.GetObject("gcCustomers.EmbeddedNavigator.Enabled"), Boolean)
        Me.gcCustomers.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gcCustomers.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcCustomers.EmbeddedNavigator.Name = ""
        Me.gcCustomers.EmbeddedNavigator.Text = resources.GetString("gcCustomers.EmbeddedNavigator.Text")
        Me.gcCustomers.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gcCustomers.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gcCustomers.EmbeddedNavigator.TextStringFormat = resources.GetString("gcCustomers.EmbeddedNavigator.TextStringFormat")
        Me.gcCustomers.EmbeddedNavigator.ToolTip = resources.GetString("gcCustomers.EmbeddedNavigator.ToolTip")
        Me.gcCustomers.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gcCustomers.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gcCustomers.EmbeddedNavigator.ToolTipTitle = resources.GetString("gcCustomers.EmbeddedNavigator.ToolTipTitle")
        Me.gcCustomers.Enabled = CType(resources.GetObject("gcCustomers.Enabled"), Boolean)
        Me.gcCustomers.Font = CType(resources.GetObject("gcCustomers.Font"), System.Drawing.Font)
        Me.gcCustomers.ImeMode = CType(resources.GetObject("gcCustomers.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcCustomers.Location = CType(resources.GetObject("gcCustomers.Location"), System.Drawing.Point)
        Me.gcCustomers.MainView = Me.GridView2
        Me.gcCustomers.Name = "gcCustomers"
        Me.gcCustomers.RightToLeft = CType(resources.GetObject("gcCustomers.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gcCustomers.Size = CType(resources.GetObject("gcCustomers.Size"), System.Drawing.Size)
        Me.gcCustomers.TabIndex = CType(resources.GetObject("gcCustomers.TabIndex"), Integer)
        Me.gcCustomers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2, Me.GridView1})
        Me.gcCustomers.Visible = CType(resources.GetObject("gcCustomers.Visible"), Boolean)
        '
        'GridView2
        '
        Me.GridView2.ChildGridLevelName = resources.GetString("GridView2.ChildGridLevelName")
        Me.GridView2.GridControl = Me.gcCustomers
        Me.GridView2.GroupFormat = resources.GetString("GridView2.GroupFormat")
        Me.GridView2.GroupPanelText = resources.GetString("GridView2.GroupPanelText")
        Me.GridView2.Name = "GridView2"
        Me.GridView2.NewItemRowText = resources.GetString("GridView2.NewItemRowText")
        Me.GridView2.PreviewFieldName = resources.GetString("GridView2.PreviewFieldName")
        Me.GridView2.VertScrollTipFieldName = resources.GetString("GridView2.VertScrollTipFieldName")
        Me.GridView2.ViewCaption = resources.GetString("GridView2.ViewCaption")
        '
        'GridView1
        '
        Me.GridView1.ChildGridLevelName = resources.GetString("GridView1.ChildGridLevelName")
        Me.GridView1.GridControl = Me.gcCustomers
        Me.GridView1.GroupFormat = resources.GetString("GridView1.GroupFormat")
        Me.GridView1.GroupPanelText = resources.GetString("GridView1.GroupPanelText")
        Me.GridView1.Name = "GridView1"
        Me.GridView1.NewItemRowText = resources.GetString("GridView1.NewItemRowText")
        Me.GridView1.PreviewFieldName = resources.GetString("GridView1.PreviewFieldName")
        Me.GridView1.VertScrollTipFieldName = resources.GetString("GridView1.VertScrollTipFieldName")
        Me.GridView1.ViewCaption = resources.GetString("GridView1.ViewCaption")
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
        Me.DockPanel3_Container.Controls.Add(Me.lblModified)
        Me.DockPanel3_Container.Controls.Add(Me.Label6)
        Me.DockPanel3_Container.Controls.Add(Me.lblLogins)
        Me.DockPanel3_Container.Controls.Add(Me.Label4)
        Me.DockPanel3_Container.Controls.Add(Me.lblLast)
        Me.DockPanel3_Container.Controls.Add(Me.Label5)
        Me.DockPanel3_Container.Controls.Add(Me.lblCreated)
        Me.DockPanel3_Container.Controls.Add(Me.Label3)
        Me.DockPanel3_Container.Controls.Add(Me.vgCustomersDetails)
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
        Me.ToolTipController1.SetTitle(Me.DockPanel3_Container, resources.GetString("DockPanel3_Container.Title"))
        Me.ToolTipController1.SetToolTip(Me.DockPanel3_Container, resources.GetString("DockPanel3_Container.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.DockPanel3_Container, CType(resources.GetObject("DockPanel3_Container.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.DockPanel3_Container.Visible = CType(resources.GetObject("DockPanel3_Container.Visible"), Boolean)
        '
        'lblModified
        '
        Me.lblModified.AccessibleDescription = resources.GetString("lblModified.AccessibleDescription")
        Me.lblModified.AccessibleName = resources.GetString("lblModified.AccessibleName")
        Me.lblModified.Anchor = CType(resources.GetObject("lblModified.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblModified.AutoSize = CType(resources.GetObject("lblModified.AutoSize"), Boolean)
        Me.lblModified.Dock = CType(resources.GetObject("lblModified.Dock"), System.Windows.Forms.DockStyle)
        Me.lblModified.Enabled = CType(resources.GetObject("lblModified.Enabled"), Boolean)
        Me.lblModified.Font = CType(resources.GetObject("lblModified.Font"), System.Drawing.Font)
        Me.lblModified.Image = CType(resources.GetObject("lblModified.Image"), System.Drawing.Image)
        Me.lblModified.ImageAlign = CType(resources.GetObject("lblModified.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblModified.ImageIndex = CType(resources.GetObject("lblModified.ImageIndex"), Integer)
        Me.lblModified.ImeMode = CType(resources.GetObject("lblModified.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblModified.Location = CType(resources.GetObject("lblModified.Location"), System.Drawing.Point)
        Me.lblModified.Name = "lblModified"
        Me.lblModified.RightToLeft = CType(resources.GetObject("lblModified.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblModified.Size = CType(resources.GetObject("lblModified.Size"), System.Drawing.Size)
        Me.lblModified.TabIndex = CType(resources.GetObject("lblModified.TabIndex"), Integer)
        Me.lblModified.Text = resources.GetString("lblModified.Text")
        Me.lblModified.TextAlign = CType(resources.GetObject("lblModified.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipController1.SetTitle(Me.lblModified, resources.GetString("lblModified.Title"))
        Me.ToolTipController1.SetToolTip(Me.lblModified, resources.GetString("lblModified.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.lblModified, CType(resources.GetObject("lblModified.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.lblModified.Visible = CType(resources.GetObject("lblModified.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipController1.SetTitle(Me.Label6, resources.GetString("Label6.Title"))
        Me.ToolTipController1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.Label6, CType(resources.GetObject("Label6.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'lblLogins
        '
        Me.lblLogins.AccessibleDescription = resources.GetString("lblLogins.AccessibleDescription")
        Me.lblLogins.AccessibleName = resources.GetString("lblLogins.AccessibleName")
        Me.lblLogins.Anchor = CType(resources.GetObject("lblLogins.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLogins.AutoSize = CType(resources.GetObject("lblLogins.AutoSize"), Boolean)
        Me.lblLogins.Dock = CType(resources.GetObject("lblLogins.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLogins.Enabled = CType(resources.GetObject("lblLogins.Enabled"), Boolean)
        Me.lblLogins.Font = CType(resources.GetObject("lblLogins.Font"), System.Drawing.Font)
        Me.lblLogins.Image = CType(resources.GetObject("lblLogins.Image"), System.Drawing.Image)
        Me.lblLogins.ImageAlign = CType(resources.GetObject("lblLogins.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLogins.ImageIndex = CType(resources.GetObject("lblLogins.ImageIndex"), Integer)
        Me.lblLogins.ImeMode = CType(resources.GetObject("lblLogins.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLogins.Location = CType(resources.GetObject("lblLogins.Location"), System.Drawing.Point)
        Me.lblLogins.Name = "lblLogins"
        Me.lblLogins.RightToLeft = CType(resources.GetObject("lblLogins.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLogins.Size = CType(resources.GetObject("lblLogins.Size"), System.Drawing.Size)
        Me.lblLogins.TabIndex = CType(resources.GetObject("lblLogins.TabIndex"), Integer)
        Me.lblLogins.Text = resources.GetString("lblLogins.Text")
        Me.lblLogins.TextAlign = CType(resources.GetObject("lblLogins.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipController1.SetTitle(Me.lblLogins, resources.GetString("lblLogins.Title"))
        Me.ToolTipController1.SetToolTip(Me.lblLogins, resources.GetString("lblLogins.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.lblLogins, CType(resources.GetObject("lblLogins.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.lblLogins.Visible = CType(resources.GetObject("lblLogins.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipController1.SetTitle(Me.Label4, resources.GetString("Label4.Title"))
        Me.ToolTipController1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.Label4, CType(resources.GetObject("Label4.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'lblLast
        '
        Me.lblLast.AccessibleDescription = resources.GetString("lblLast.AccessibleDescription")
        Me.lblLast.AccessibleName = resources.GetString("lblLast.AccessibleName")
        Me.lblLast.Anchor = CType(resources.GetObject("lblLast.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLast.AutoSize = CType(resources.GetObject("lblLast.AutoSize"), Boolean)
        Me.lblLast.Dock = CType(resources.GetObject("lblLast.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLast.Enabled = CType(resources.GetObject("lblLast.Enabled"), Boolean)
        Me.lblLast.Font = CType(resources.GetObject("lblLast.Font"), System.Drawing.Font)
        Me.lblLast.Image = CType(resources.GetObject("lblLast.Image"), System.Drawing.Image)
        Me.lblLast.ImageAlign = CType(resources.GetObject("lblLast.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLast.ImageIndex = CType(resources.GetObject("lblLast.ImageIndex"), Integer)
        Me.lblLast.ImeMode = CType(resources.GetObject("lblLast.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLast.Location = CType(resources.GetObject("lblLast.Location"), System.Drawing.Point)
        Me.lblLast.Name = "lblLast"
        Me.lblLast.RightToLeft = CType(resources.GetObject("lblLast.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLast.Size = CType(resources.GetObject("lblLast.Size"), System.Drawing.Size)
        Me.lblLast.TabIndex = CType(resources.GetObject("lblLast.TabIndex"), Integer)
        Me.lblLast.Text = resources.GetString("lblLast.Text")
        Me.lblLast.TextAlign = CType(resources.GetObject("lblLast.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipController1.SetTitle(Me.lblLast, resources.GetString("lblLast.Title"))
        Me.ToolTipController1.SetToolTip(Me.lblLast, resources.GetString("lblLast.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.lblLast, CType(resources.GetObject("lblLast.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.lblLast.Visible = CType(resources.GetObject("lblLast.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipController1.SetTitle(Me.Label5, resources.GetString("Label5.Title"))
        Me.ToolTipController1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.Label5, CType(resources.GetObject("Label5.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'lblCreated
        '
        Me.lblCreated.AccessibleDescription = resources.GetString("lblCreated.AccessibleDescription")
        Me.lblCreated.AccessibleName = resources.GetString("lblCreated.AccessibleName")
        Me.lblCreated.Anchor = CType(resources.GetObject("lblCreated.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCreated.AutoSize = CType(resources.GetObject("lblCreated.AutoSize"), Boolean)
        Me.lblCreated.Dock = CType(resources.GetObject("lblCreated.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCreated.Enabled = CType(resources.GetObject("lblCreated.Enabled"), Boolean)
        Me.lblCreated.Font = CType(resources.GetObject("lblCreated.Font"), System.Drawing.Font)
        Me.lblCreated.Image = CType(resources.GetObject("lblCreated.Image"), System.Drawing.Image)
        Me.lblCreated.ImageAlign = CType(resources.GetObject("lblCreated.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCreated.ImageIndex = CType(resources.GetObject("lblCreated.ImageIndex"), Integer)
        Me.lblCreated.ImeMode = CType(resources.GetObject("lblCreated.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCreated.Location = CType(resources.GetObject("lblCreated.Location"), System.Drawing.Point)
        Me.lblCreated.Name = "lblCreated"
        Me.lblCreated.RightToLeft = CType(resources.GetObject("lblCreated.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCreated.Size = CType(resources.GetObject("lblCreated.Size"), System.Drawing.Size)
        Me.lblCreated.TabIndex = CType(resources.GetObject("lblCreated.TabIndex"), Integer)
        Me.lblCreated.Text = resources.GetString("lblCreated.Text")
        Me.lblCreated.TextAlign = CType(resources.GetObject("lblCreated.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipController1.SetTitle(Me.lblCreated, resources.GetString("lblCreated.Title"))
        Me.ToolTipController1.SetToolTip(Me.lblCreated, resources.GetString("lblCreated.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.lblCreated, CType(resources.GetObject("lblCreated.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.lblCreated.Visible = CType(resources.GetObject("lblCreated.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipController1.SetTitle(Me.Label3, resources.GetString("Label3.Title"))
        Me.ToolTipController1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me.Label3, CType(resources.GetObject("Label3.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'vgCustomersDetails
        '
        Me.vgCustomersDetails.AccessibleDescription = resources.GetString("vgCustomersDetails.AccessibleDescription")
        Me.vgCustomersDetails.AccessibleName = resources.GetString("vgCustomersDetails.AccessibleName")
        Me.vgCustomersDetails.Anchor = CType(resources.GetObject("vgCustomersDetails.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.vgCustomersDetails.BackgroundImage = CType(resources.GetObject("vgCustomersDetails.BackgroundImage"), System.Drawing.Image)
        Me.vgCustomersDetails.BandsInterval = CType(resources.GetObject("vgCustomersDetails.BandsInterval"), Integer)
        Me.vgCustomersDetails.BorderStyle = CType(resources.GetObject("vgCustomersDetails.BorderStyle"), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.vgCustomersDetails.DataMember = resources.GetString("vgCustomersDetails.DataMember")
        Me.vgCustomersDetails.DataSource = resources.GetObject("vgCustomersDetails.DataSource")
        Me.vgCustomersDetails.Dock = CType(resources.GetObject("vgCustomersDetails.Dock"), System.Windows.Forms.DockStyle)
        Me.vgCustomersDetails.Enabled = CType(resources.GetObject("vgCustomersDetails.Enabled"), Boolean)
        Me.vgCustomersDetails.Font = CType(resources.GetObject("vgCustomersDetails.Font"), System.Drawing.Font)
        Me.vgCustomersDetails.ImageList = resources.GetObject("vgCustomersDetails.ImageList")
        Me.vgCustomersDetails.ImeMode = CType(resources.GetObject("vgCustomersDetails.ImeMode"), System.Windows.Forms.ImeMode)
        Me.vgCustomersDetails.LayoutStyle = CType(resources.GetObject("vgCustomersDetails.LayoutStyle"), DevExpress.XtraVerticalGrid.LayoutViewStyle)
        Me.vgCustomersDetails.Location = CType(resources.GetObject("vgCustomersDetails.Location"), System.Drawing.Point)
        Me.vgCustomersDetails.Name = "vgCustomersDetails"
        Me.vgCustomersDetails.RecordWidth = CType(resources.GetObject("vgCustomersDetails.RecordWidth"), Integer)
        Me.vgCustomersDetails.RightToLeft = CType(resources.GetObject("vgCustomersDetails.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.vgCustomersDetails.RowHeaderWidth = CType(resources.GetObject("vgCustomersDetails.RowHeaderWidth"), Integer)
        Me.vgCustomersDetails.RowHeaderWidthChangeStep = CType(resources.GetObject("vgCustomersDetails.RowHeaderWidthChangeStep"), Integer)
        Me.vgCustomersDetails.ScrollVisibility = CType(resources.GetObject("vgCustomersDetails.ScrollVisibility"), DevExpress.XtraVerticalGrid.ScrollVisibility)
        Me.vgCustomersDetails.ShowButtonMode = CType(resources.GetObject("vgCustomersDetails.ShowButtonMode"), DevExpress.XtraVerticalGrid.ShowButtonModeEnum)
        Me.vgCustomersDetails.Size = CType(resources.GetObject("vgCustomersDetails.Size"), System.Drawing.Size)
        Me.vgCustomersDetails.TabIndex = CType(resources.GetObject("vgCustomersDetails.TabIndex"), Integer)
        Me.vgCustomersDetails.TreeButtonStyle = CType(resources.GetObject("vgCustomersDetails.TreeButtonStyle"), DevExpress.XtraVerticalGrid.TreeButtonStyle)
        Me.vgCustomersDetails.Visible = CType(resources.GetObject("vgCustomersDetails.Visible"), Boolean)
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
        Me.panelContainer1.Controls.Add(Me.DockPanel2)
        Me.panelContainer1.Controls.Add(Me.DockPanel3)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.panelContainer1.Enabled = CType(resources.GetObject("panelContainer1.Enabled"), Boolean)
        Me.panelContainer1.Font = CType(resources.GetObject("panelContainer1.Font"), System.Drawing.Font)
        Me.panelContainer1.Hint = resources.GetString("panelContainer1.Hint")
        Me.panelContainer1.ID = New System.Guid("ce713709-bb70-4ca2-b93b-acb83861e7ff")
        Me.panelContainer1.ImeMode = CType(resources.GetObject("panelContainer1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panelContainer1.Location = CType(resources.GetObject("panelContainer1.Location"), System.Drawing.Point)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.RightToLeft = CType(resources.GetObject("panelContainer1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panelContainer1.Size = CType(resources.GetObject("panelContainer1.Size"), System.Drawing.Size)
        Me.panelContainer1.TabText = resources.GetString("panelContainer1.TabText")
        Me.panelContainer1.Text = resources.GetString("panelContainer1.Text")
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
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel2.Enabled = CType(resources.GetObject("DockPanel2.Enabled"), Boolean)
        Me.DockPanel2.Font = CType(resources.GetObject("DockPanel2.Font"), System.Drawing.Font)
        Me.DockPanel2.Hint = resources.GetString("DockPanel2.Hint")
        Me.DockPanel2.ID = New System.Guid("fc02b19b-9abd-400e-baba-032b9ead83e9")
        Me.DockPanel2.ImeMode = CType(resources.GetObject("DockPanel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DockPanel2.Location = CType(resources.GetObject("DockPanel2.Location"), System.Drawing.Point)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.RightToLeft = CType(resources.GetObject("DockPanel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DockPanel2.Size = CType(resources.GetObject("DockPanel2.Size"), System.Drawing.Size)
        Me.DockPanel2.TabText = resources.GetString("DockPanel2.TabText")
        Me.DockPanel2.Text = resources.GetString("DockPanel2.Text")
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
        Me.DockPanel3.ID = New System.Guid("0bad7441-72bc-4e0b-9c4d-23e38bbcf383")
        Me.DockPanel3.ImeMode = CType(resources.GetObject("DockPanel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DockPanel3.Location = CType(resources.GetObject("DockPanel3.Location"), System.Drawing.Point)
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Options.ShowCloseButton = False
        Me.DockPanel3.RightToLeft = CType(resources.GetObject("DockPanel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DockPanel3.Size = CType(resources.GetObject("DockPanel3.Size"), System.Drawing.Size)
        Me.DockPanel3.TabText = resources.GetString("DockPanel3.TabText")
        Me.DockPanel3.Text = resources.GetString("DockPanel3.Text")
        '
        'CustomersForm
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
        Me.Controls.Add(Me.DockPanel1)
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
        Me.Name = "CustomersForm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTipController1.SetTitle(Me, resources.GetString("$this.Title"))
        Me.ToolTipController1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ToolTipController1.SetToolTipIconType(Me, CType(resources.GetObject("$this.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.tbSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.gcCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel3_Container.ResumeLayout(False)
        CType(Me.vgCustomersDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelContainer1.ResumeLayout(False)
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents StatusBar1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents gcCustomers As DevExpress.XtraGrid.GridControl
    Friend WithEvents tbSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btShowAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btShowLast As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btShowSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCreated As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblLast As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblLogins As System.Windows.Forms.Label
    Friend WithEvents vgCustomersDetails As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblModified As System.Windows.Forms.Label
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer

End Class
