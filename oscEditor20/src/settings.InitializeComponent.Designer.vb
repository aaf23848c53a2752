Partial Class settings
	Inherits DevExpress.XtraEditors.XtraForm
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(settings))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.TabConnection = New DevExpress.XtraTab.XtraTabPage
        Me.btNextConnection = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.Label30 = New System.Windows.Forms.Label
        Me.tbConnectionName = New System.Windows.Forms.TextBox
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.btnConnectionPHP = New System.Windows.Forms.RadioButton
        Me.btnConnectDirect = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabMySQL = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.MySQLDatabase = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.MySQLUser = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.MySQLPassword = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.btnSQL = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.MySQLHost = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.MySQLPort = New System.Windows.Forms.TextBox
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton
        Me.btNextmySQL = New DevExpress.XtraEditors.SimpleButton
        Me.TabFTP = New DevExpress.XtraTab.XtraTabPage
        Me.btImages = New DevExpress.XtraEditors.SimpleButton
        Me.btosCommerce = New DevExpress.XtraEditors.SimpleButton
        Me.btWebRoot = New DevExpress.XtraEditors.SimpleButton
        Me.btNextFTP = New DevExpress.XtraEditors.SimpleButton
        Me.lblFTP = New System.Windows.Forms.Label
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton
        Me.tbFTPImages = New System.Windows.Forms.TextBox
        Me.FTPCatalogdir = New System.Windows.Forms.TextBox
        Me.FTPBasedir = New System.Windows.Forms.TextBox
        Me.FTPPassword = New System.Windows.Forms.TextBox
        Me.FTPUser = New System.Windows.Forms.TextBox
        Me.FTPHost = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPHP = New DevExpress.XtraTab.XtraTabPage
        Me.btnCheckPHPBridge = New DevExpress.XtraEditors.SimpleButton
        Me.btNextPHPScript = New DevExpress.XtraEditors.SimpleButton
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnAutoConfig = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.tbPHPpassword = New System.Windows.Forms.TextBox
        Me.phpURL = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabURL = New DevExpress.XtraTab.XtraTabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.tbURLcss = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.tbImagesFolder = New System.Windows.Forms.TextBox
        Me.tbURLCatalog = New System.Windows.Forms.TextBox
        Me.tbURLWebsite = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabAdvanced = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.Label23 = New System.Windows.Forms.Label
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.cbTaxInc = New System.Windows.Forms.CheckBox
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.Label25 = New System.Windows.Forms.Label
        Me.tbTablePrefix = New System.Windows.Forms.TextBox
        Me.TabDebug = New DevExpress.XtraTab.XtraTabPage
        Me.Label29 = New System.Windows.Forms.Label
        Me.tbEmailFrom = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.tbErrorLog = New System.Windows.Forms.TextBox
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController(Me.components)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabConnection.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.TabMySQL.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.TabFTP.SuspendLayout()
        Me.TabPHP.SuspendLayout()
        Me.TabURL.SuspendLayout()
        Me.TabAdvanced.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.TabDebug.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = resources.GetString("StatusBar1.AccessibleDescription")
        Me.StatusBar1.AccessibleName = resources.GetString("StatusBar1.AccessibleName")
        Me.StatusBar1.Anchor = CType(resources.GetObject("StatusBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.BackgroundImage = CType(resources.GetObject("StatusBar1.BackgroundImage"), System.Drawing.Image)
        Me.StatusBar1.Dock = CType(resources.GetObject("StatusBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar1.Enabled = CType(resources.GetObject("StatusBar1.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.StatusBar1, resources.GetString("StatusBar1.Error"))
        Me.StatusBar1.Font = CType(resources.GetObject("StatusBar1.Font"), System.Drawing.Font)
        Me.ErrorProvider1.SetIconAlignment(Me.StatusBar1, CType(resources.GetObject("StatusBar1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.StatusBar1, CType(resources.GetObject("StatusBar1.IconPadding"), Integer))
        Me.StatusBar1.ImeMode = CType(resources.GetObject("StatusBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar1.Location = CType(resources.GetObject("StatusBar1.Location"), System.Drawing.Point)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.RightToLeft = CType(resources.GetObject("StatusBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StatusBar1.Size = CType(resources.GetObject("StatusBar1.Size"), System.Drawing.Size)
        Me.StatusBar1.TabIndex = CType(resources.GetObject("StatusBar1.TabIndex"), Integer)
        Me.StatusBar1.Text = resources.GetString("StatusBar1.Text")
        Me.DefaultToolTipController1.SetTitle(Me.StatusBar1, resources.GetString("StatusBar1.Title"))
        Me.DefaultToolTipController1.SetToolTip(Me.StatusBar1, resources.GetString("StatusBar1.ToolTip"))
        Me.DefaultToolTipController1.SetToolTipIconType(Me.StatusBar1, CType(resources.GetObject("StatusBar1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.StatusBar1.Visible = CType(resources.GetObject("StatusBar1.Visible"), Boolean)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AccessibleDescription = resources.GetString("SimpleButton1.AccessibleDescription")
        Me.SimpleButton1.AccessibleName = resources.GetString("SimpleButton1.AccessibleName")
        Me.SimpleButton1.Anchor = CType(resources.GetObject("SimpleButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.BackgroundImage = CType(resources.GetObject("SimpleButton1.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton1.Dock = CType(resources.GetObject("SimpleButton1.Dock"), System.Windows.Forms.DockStyle)
        Me.SimpleButton1.Enabled = CType(resources.GetObject("SimpleButton1.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.SimpleButton1, resources.GetString("SimpleButton1.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.SimpleButton1, CType(resources.GetObject("SimpleButton1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.SimpleButton1, CType(resources.GetObject("SimpleButton1.IconPadding"), Integer))
        Me.SimpleButton1.ImeMode = CType(resources.GetObject("SimpleButton1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SimpleButton1.Location = CType(resources.GetObject("SimpleButton1.Location"), System.Drawing.Point)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.RightToLeft = CType(resources.GetObject("SimpleButton1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SimpleButton1.Size = CType(resources.GetObject("SimpleButton1.Size"), System.Drawing.Size)
        Me.SimpleButton1.TabIndex = CType(resources.GetObject("SimpleButton1.TabIndex"), Integer)
        Me.SimpleButton1.Text = resources.GetString("SimpleButton1.Text")
        Me.SimpleButton1.ToolTip = resources.GetString("SimpleButton1.ToolTip")
        Me.SimpleButton1.ToolTipIconType = CType(resources.GetObject("SimpleButton1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.SimpleButton1.ToolTipTitle = resources.GetString("SimpleButton1.ToolTipTitle")
        Me.SimpleButton1.Visible = CType(resources.GetObject("SimpleButton1.Visible"), Boolean)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AccessibleDescription = resources.GetString("SimpleButton2.AccessibleDescription")
        Me.SimpleButton2.AccessibleName = resources.GetString("SimpleButton2.AccessibleName")
        Me.SimpleButton2.Anchor = CType(resources.GetObject("SimpleButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.BackgroundImage = CType(resources.GetObject("SimpleButton2.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton2.Dock = CType(resources.GetObject("SimpleButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.SimpleButton2.Enabled = CType(resources.GetObject("SimpleButton2.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.SimpleButton2, resources.GetString("SimpleButton2.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.SimpleButton2, CType(resources.GetObject("SimpleButton2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.SimpleButton2, CType(resources.GetObject("SimpleButton2.IconPadding"), Integer))
        Me.SimpleButton2.ImeMode = CType(resources.GetObject("SimpleButton2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SimpleButton2.Location = CType(resources.GetObject("SimpleButton2.Location"), System.Drawing.Point)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.RightToLeft = CType(resources.GetObject("SimpleButton2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SimpleButton2.Size = CType(resources.GetObject("SimpleButton2.Size"), System.Drawing.Size)
        Me.SimpleButton2.TabIndex = CType(resources.GetObject("SimpleButton2.TabIndex"), Integer)
        Me.SimpleButton2.Text = resources.GetString("SimpleButton2.Text")
        Me.SimpleButton2.ToolTip = resources.GetString("SimpleButton2.ToolTip")
        Me.SimpleButton2.ToolTipIconType = CType(resources.GetObject("SimpleButton2.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.SimpleButton2.ToolTipTitle = resources.GetString("SimpleButton2.ToolTipTitle")
        Me.SimpleButton2.Visible = CType(resources.GetObject("SimpleButton2.Visible"), Boolean)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AccessibleDescription = resources.GetString("XtraTabControl1.AccessibleDescription")
        Me.XtraTabControl1.AccessibleName = resources.GetString("XtraTabControl1.AccessibleName")
        Me.XtraTabControl1.Anchor = CType(resources.GetObject("XtraTabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.BackgroundImage = CType(resources.GetObject("XtraTabControl1.BackgroundImage"), System.Drawing.Image)
        Me.XtraTabControl1.BorderStyle = CType(resources.GetObject("XtraTabControl1.BorderStyle"), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.XtraTabControl1.BorderStylePage = CType(resources.GetObject("XtraTabControl1.BorderStylePage"), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.XtraTabControl1.Dock = CType(resources.GetObject("XtraTabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.XtraTabControl1.Enabled = CType(resources.GetObject("XtraTabControl1.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.XtraTabControl1, resources.GetString("XtraTabControl1.Error"))
        Me.XtraTabControl1.Font = CType(resources.GetObject("XtraTabControl1.Font"), System.Drawing.Font)
        Me.XtraTabControl1.HeaderAutoFill = CType(resources.GetObject("XtraTabControl1.HeaderAutoFill"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.HeaderButtons = CType(resources.GetObject("XtraTabControl1.HeaderButtons"), DevExpress.XtraTab.TabButtons)
        Me.XtraTabControl1.HeaderButtonsShowMode = CType(resources.GetObject("XtraTabControl1.HeaderButtonsShowMode"), DevExpress.XtraTab.TabButtonShowMode)
        Me.XtraTabControl1.HeaderLocation = CType(resources.GetObject("XtraTabControl1.HeaderLocation"), DevExpress.XtraTab.TabHeaderLocation)
        Me.XtraTabControl1.HeaderOrientation = CType(resources.GetObject("XtraTabControl1.HeaderOrientation"), DevExpress.XtraTab.TabOrientation)
        Me.ErrorProvider1.SetIconAlignment(Me.XtraTabControl1, CType(resources.GetObject("XtraTabControl1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.XtraTabControl1, CType(resources.GetObject("XtraTabControl1.IconPadding"), Integer))
        Me.XtraTabControl1.Images = resources.GetObject("XtraTabControl1.Images")
        Me.XtraTabControl1.ImeMode = CType(resources.GetObject("XtraTabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.XtraTabControl1.Location = CType(resources.GetObject("XtraTabControl1.Location"), System.Drawing.Point)
        Me.XtraTabControl1.MultiLine = CType(resources.GetObject("XtraTabControl1.MultiLine"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PageImagePosition = CType(resources.GetObject("XtraTabControl1.PageImagePosition"), DevExpress.XtraTab.TabPageImagePosition)
        Me.XtraTabControl1.PaintStyleName = resources.GetString("XtraTabControl1.PaintStyleName")
        Me.XtraTabControl1.RightToLeft = CType(resources.GetObject("XtraTabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.XtraTabControl1.SelectedTabPage = Me.TabConnection
        Me.XtraTabControl1.ShowHeaderFocus = CType(resources.GetObject("XtraTabControl1.ShowHeaderFocus"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.ShowTabHeader = CType(resources.GetObject("XtraTabControl1.ShowTabHeader"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.ShowToolTips = CType(resources.GetObject("XtraTabControl1.ShowToolTips"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.Size = CType(resources.GetObject("XtraTabControl1.Size"), System.Drawing.Size)
        Me.XtraTabControl1.TabIndex = CType(resources.GetObject("XtraTabControl1.TabIndex"), Integer)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabConnection, Me.TabMySQL, Me.TabFTP, Me.TabPHP, Me.TabURL, Me.TabAdvanced, Me.TabDebug})
        Me.XtraTabControl1.Text = resources.GetString("XtraTabControl1.Text")
        Me.XtraTabControl1.Visible = CType(resources.GetObject("XtraTabControl1.Visible"), Boolean)
        '
        'TabConnection
        '
        Me.TabConnection.AccessibleDescription = resources.GetString("TabConnection.AccessibleDescription")
        Me.TabConnection.AccessibleName = resources.GetString("TabConnection.AccessibleName")
        Me.TabConnection.AutoScroll = CType(resources.GetObject("TabConnection.AutoScroll"), Boolean)
        Me.TabConnection.AutoScrollMargin = CType(resources.GetObject("TabConnection.AutoScrollMargin"), System.Drawing.Size)
        Me.TabConnection.AutoScrollMinSize = CType(resources.GetObject("TabConnection.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabConnection.BackgroundImage = CType(resources.GetObject("TabConnection.BackgroundImage"), System.Drawing.Image)
        Me.TabConnection.Controls.Add(Me.btNextConnection)
        Me.TabConnection.Controls.Add(Me.GroupControl1)
        Me.TabConnection.Controls.Add(Me.GroupControl2)
        Me.TabConnection.Enabled = CType(resources.GetObject("TabConnection.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.TabConnection, resources.GetString("TabConnection.Error"))
        Me.TabConnection.Font = CType(resources.GetObject("TabConnection.Font"), System.Drawing.Font)
        Me.ErrorProvider1.SetIconAlignment(Me.TabConnection, CType(resources.GetObject("TabConnection.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.TabConnection, CType(resources.GetObject("TabConnection.IconPadding"), Integer))
        Me.TabConnection.ImeMode = CType(resources.GetObject("TabConnection.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabConnection.Name = "TabConnection"
        Me.TabConnection.RightToLeft = CType(resources.GetObject("TabConnection.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabConnection.Size = CType(resources.GetObject("TabConnection.Size"), System.Drawing.Size)
        Me.TabConnection.Text = resources.GetString("TabConnection.Text")
        Me.TabConnection.Tooltip = resources.GetString("TabConnection.Tooltip")
        '
        'btNextConnection
        '
        Me.btNextConnection.AccessibleDescription = resources.GetString("btNextConnection.AccessibleDescription")
        Me.btNextConnection.AccessibleName = resources.GetString("btNextConnection.AccessibleName")
        Me.btNextConnection.Anchor = CType(resources.GetObject("btNextConnection.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btNextConnection.BackgroundImage = CType(resources.GetObject("btNextConnection.BackgroundImage"), System.Drawing.Image)
        Me.btNextConnection.Dock = CType(resources.GetObject("btNextConnection.Dock"), System.Windows.Forms.DockStyle)
        Me.btNextConnection.Enabled = CType(resources.GetObject("btNextConnection.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.btNextConnection, resources.GetString("btNextConnection.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.btNextConnection, CType(resources.GetObject("btNextConnection.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.btNextConnection, CType(resources.GetObject("btNextConnection.IconPadding"), Integer))
        Me.btNextConnection.ImeMode = CType(resources.GetObject("btNextConnection.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btNextConnection.Location = CType(resources.GetObject("btNextConnection.Location"), System.Drawing.Point)
        Me.btNextConnection.Name = "btNextConnection"
        Me.btNextConnection.RightToLeft = CType(resources.GetObject("btNextConnection.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btNextConnection.Size = CType(resources.GetObject("btNextConnection.Size"), System.Drawing.Size)
        Me.btNextConnection.TabIndex = CType(resources.GetObject("btNextConnection.TabIndex"), Integer)
        Me.btNextConnection.Text = resources.GetString("btNextConnection.Text")
        Me.btNextConnection.ToolTip = resources.GetString("btNextConnection.ToolTip")
        Me.btNextConnection.ToolTipIconType = CType(resources.GetObject("btNextConnection.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btNextConnection.ToolTipTitle = resources.GetString("btNextConnection.ToolTipTitle")
        Me.btNextConnection.Visible = CType(resources.GetObject("btNextConnection.Visible"), Boolean)
        '
        'GroupControl1
        '
        Me.GroupControl1.AccessibleDescription = resources.GetString("GroupControl1.AccessibleDescription")
        Me.GroupControl1.AccessibleName = resources.GetString("GroupControl1.AccessibleName")
        Me.GroupControl1.Anchor = CType(resources.GetObject("GroupControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AutoScrollMargin = CType(resources.GetObject("GroupControl1.AutoScrollMargin"), System.Drawing.Size)
        Me.GroupControl1.AutoScrollMinSize = CType(resources.GetObject("GroupControl1.AutoScrollMinSize"), System.Drawing.Size)
        Me.GroupControl1.BackgroundImage = CType(resources.GetObject("GroupControl1.BackgroundImage"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.Label30)
        Me.GroupControl1.Controls.Add(Me.tbConnectionName)
        Me.GroupControl1.Dock = CType(resources.GetObject("GroupControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupControl1.Enabled = CType(resources.GetObject("GroupControl1.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.GroupControl1, resources.GetString("GroupControl1.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.GroupControl1, CType(resources.GetObject("GroupControl1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.GroupControl1, CType(resources.GetObject("GroupControl1.IconPadding"), Integer))
        Me.GroupControl1.ImeMode = CType(resources.GetObject("GroupControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupControl1.Location = CType(resources.GetObject("GroupControl1.Location"), System.Drawing.Point)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.RightToLeft = CType(resources.GetObject("GroupControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupControl1.Size = CType(resources.GetObject("GroupControl1.Size"), System.Drawing.Size)
        Me.GroupControl1.TabIndex = CType(resources.GetObject("GroupControl1.TabIndex"), Integer)
        Me.GroupControl1.Text = resources.GetString("GroupControl1.Text")
        Me.DefaultToolTipController1.SetTitle(Me.GroupControl1, resources.GetString("GroupControl1.Title"))
        Me.DefaultToolTipController1.SetToolTip(Me.GroupControl1, resources.GetString("GroupControl1.ToolTip"))
        Me.DefaultToolTipController1.SetToolTipIconType(Me.GroupControl1, CType(resources.GetObject("GroupControl1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.GroupControl1.Visible = CType(resources.GetObject("GroupControl1.Visible"), Boolean)
        '
        'Label30
        '
        Me.Label30.AccessibleDescription = resources.GetString("Label30.AccessibleDescription")
        Me.Label30.AccessibleName = resources.GetString("Label30.AccessibleName")
        Me.Label30.Anchor = CType(resources.GetObject("Label30.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = CType(resources.GetObject("Label30.AutoSize"), Boolean)
        Me.Label30.Dock = CType(resources.GetObject("Label30.Dock"), System.Windows.Forms.DockStyle)
        Me.Label30.Enabled = CType(resources.GetObject("Label30.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.Label30, resources.GetString("Label30.Error"))
        Me.Label30.Font = CType(resources.GetObject("Label30.Font"), System.Drawing.Font)
        Me.ErrorProvider1.SetIconAlignment(Me.Label30, CType(resources.GetObject("Label30.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label30, CType(resources.GetObject("Label30.IconPadding"), Integer))
        Me.Label30.Image = CType(resources.GetObject("Label30.Image"), System.Drawing.Image)
        Me.Label30.ImageAlign = CType(resources.GetObject("Label30.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label30.ImageIndex = CType(resources.GetObject("Label30.ImageIndex"), Integer)
        Me.Label30.ImeMode = CType(resources.GetObject("Label30.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label30.Location = CType(resources.GetObject("Label30.Location"), System.Drawing.Point)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = CType(resources.GetObject("Label30.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label30.Size = CType(resources.GetObject("Label30.Size"), System.Drawing.Size)
        Me.Label30.TabIndex = CType(resources.GetObject("Label30.TabIndex"), Integer)
        Me.Label30.Text = resources.GetString("Label30.Text")
        Me.Label30.TextAlign = CType(resources.GetObject("Label30.TextAlign"), System.Drawing.ContentAlignment)
        Me.DefaultToolTipController1.SetTitle(Me.Label30, resources.GetString("Label30.Title"))
        Me.DefaultToolTipController1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        Me.DefaultToolTipController1.SetToolTipIconType(Me.Label30, CType(resources.GetObject("Label30.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.Label30.Visible = CType(resources.GetObject("Label30.Visible"), Boolean)
        '
        'tbConnectionName
        '
        Me.tbConnectionName.AccessibleDescription = resources.GetString("tbConnectionName.AccessibleDescription")
        Me.tbConnectionName.AccessibleName = resources.GetString("tbConnectionName.AccessibleName")
        Me.tbConnectionName.Anchor = CType(resources.GetObject("tbConnectionName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbConnectionName.AutoSize = CType(resources.GetObject("tbConnectionName.AutoSize"), Boolean)
        Me.tbConnectionName.BackgroundImage = CType(resources.GetObject("tbConnectionName.BackgroundImage"), System.Drawing.Image)
        Me.tbConnectionName.Dock = CType(resources.GetObject("tbConnectionName.Dock"), System.Windows.Forms.DockStyle)
        Me.tbConnectionName.Enabled = CType(resources.GetObject("tbConnectionName.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.tbConnectionName, resources.GetString("tbConnectionName.Error"))
        Me.tbConnectionName.Font = CType(resources.GetObject("tbConnectionName.Font"), System.Drawing.Font)
        Me.ErrorProvider1.SetIconAlignment(Me.tbConnectionName, CType(resources.GetObject("tbConnectionName.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.tbConnectionName, CType(resources.GetObject("tbConnectionName.IconPadding"), Integer))
        Me.tbConnectionName.ImeMode = CType(resources.GetObject("tbConnectionName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbConnectionName.Location = CType(resources.GetObject("tbConnectionName.Location"), System.Drawing.Point)
        Me.tbConnectionName.MaxLength = CType(resources.GetObject("tbConnectionName.MaxLength"), Integer)
        Me.tbConnectionName.Multiline = CType(resources.GetObject("tbConnectionName.Multiline"), Boolean)
        Me.tbConnectionName.Name = "tbConnectionName"
        Me.tbConnectionName.PasswordChar = CType(resources.GetObject("tbConnectionName.PasswordChar"), Char)
        Me.tbConnectionName.RightToLeft = CType(resources.GetObject("tbConnectionName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbConnectionName.ScrollBars = CType(resources.GetObject("tbConnectionName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbConnectionName.Size = CType(resources.GetObject("tbConnectionName.Size"), System.Drawing.Size)
        Me.tbConnectionName.TabIndex = CType(resources.GetObject("tbConnectionName.TabIndex"), Integer)
        Me.tbConnectionName.Text = resources.GetString("tbConnectionName.Text")
        Me.tbConnectionName.TextAlign = CType(resources.GetObject("tbConnectionName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DefaultToolTipController1.SetTitle(Me.tbConnectionName, resources.GetString("tbConnectionName.Title"))
        Me.DefaultToolTipController1.SetToolTip(Me.tbConnectionName, resources.GetString("tbConnectionName.ToolTip"))
        Me.DefaultToolTipController1.SetToolTipIconType(Me.tbConnectionName, CType(resources.GetObject("tbConnectionName.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.tbConnectionName.Visible = CType(resources.GetObject("tbConnectionName.Visible"), Boolean)
        Me.tbConnectionName.WordWrap = CType(resources.GetObject("tbConnectionName.WordWrap"), Boolean)
        '
        'GroupControl2
        '
        Me.GroupControl2.AccessibleDescription = resources.GetString("GroupControl2.AccessibleDescription")
        Me.GroupControl2.AccessibleName = resources.GetString("GroupControl2.AccessibleName")
        Me.GroupControl2.Anchor = CType(resources.GetObject("GroupControl2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AutoScrollMargin = CType(resources.GetObject("GroupControl2.AutoScrollMargin"), System.Drawing.Size)
        Me.GroupControl2.AutoScrollMinSize = CType(resources.GetObject("GroupControl2.AutoScrollMinSize"), System.Drawing.Size)
        Me.GroupControl2.BackgroundImage = CType(resources.GetObject("GroupControl2.BackgroundImage"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.btnConnectionPHP)
        Me.GroupControl2.Controls.Add(Me.btnConnectDirect)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Dock = CType(resources.GetObject("GroupControl2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupControl2.Enabled = CType(resources.GetObject("GroupControl2.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.GroupControl2, resources.GetString("GroupControl2.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.GroupControl2, CType(resources.GetObject("GroupControl2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.GroupControl2, CType(resources.GetObject("GroupControl2.IconPadding"), Integer))
        Me.GroupControl2.ImeMode = CType(resources.GetObject("GroupControl2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupControl2.Location = CType(resources.GetObject("GroupControl2.Location"), System.Drawing.Point)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.RightToLeft = CType(resources.GetObject("GroupControl2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupControl2.Size = CType(resources.GetObject("GroupControl2.Size"), System.Drawing.Size)
        Me.GroupControl2.TabIndex = CType(resources.GetObject("GroupControl2.TabIndex"), Integer)
        Me.GroupControl2.Text = resources.GetString("GroupControl2.Text")
        Me.DefaultToolTipController1.SetTitle(Me.GroupControl2, resources.GetString("GroupControl2.Title"))
        Me.DefaultToolTipController1.SetToolTip(Me.GroupControl2, resources.GetString("GroupControl2.ToolTip"))
        Me.DefaultToolTipController1.SetToolTipIconType(Me.GroupControl2, CType(resources.GetObject("GroupControl2.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.GroupControl2.Visible = CType(resources.GetObject("GroupControl2.Visible"), Boolean)
        '
        'btnConnectionPHP
        '
        Me.btnConnectionPHP.AccessibleDescription = resources.GetString("btnConnectionPHP.AccessibleDescription")
        Me.btnConnectionPHP.AccessibleName = resources.GetString("btnConnectionPHP.AccessibleName")
        Me.btnConnectionPHP.Anchor = CType(resources.GetObject("btnConnectionPHP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnConnectionPHP.Appearance = CType(resources.GetObject("btnConnectionPHP.Appearance"), System.Windows.Forms.Appearance)
        Me.btnConnectionPHP.BackgroundImage = CType(resources.GetObject("btnConnectionPHP.BackgroundImage"), System.Drawing.Image)
        Me.btnConnectionPHP.CheckAlign = CType(resources.GetObject("btnConnectionPHP.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btnConnectionPHP.Dock = CType(resources.GetObject("btnConnectionPHP.Dock"), System.Windows.Forms.DockStyle)
        Me.btnConnectionPHP.Enabled = CType(resources.GetObject("btnConnectionPHP.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.btnConnectionPHP, resources.GetString("btnConnectionPHP.Error"))
        Me.btnConnectionPHP.FlatStyle = CType(resources.GetObject("btnConnectionPHP.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnConnectionPHP.Font = CType(resources.GetObject("btnConnectionPHP.Font"), System.Drawing.Font)
        Me.ErrorProvider1.SetIconAlignment(Me.btnConnectionPHP, CType(resources.GetObject("btnConnectionPHP.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.btnConnectionPHP, CType(resources.GetObject("btnConnectionPHP.IconPadding"), Integer))
        Me.btnConnectionPHP.Image = CType(resources.GetObject("btnConnectionPHP.Image"), System.Drawing.Image)
        Me.btnConnectionPHP.ImageAlign = CType(resources.GetObject("btnConnectionPHP.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnConnectionPHP.ImageIndex = CType(resources.GetObject("btnConnectionPHP.ImageIndex"), Integer)
        Me.btnConnectionPHP.ImeMode = CType(resources.GetObject("btnConnectionPHP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnConnectionPHP.Location = CType(resources.GetObject("btnConnectionPHP.Location"), System.Drawing.Point)
        Me.btnConnectionPHP.Name = "btnConnectionPHP"
        Me.btnConnectionPHP.RightToLeft = CType(resources.GetObject("btnConnectionPHP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnConnectionPHP.Size = CType(resources.GetObject("btnConnectionPHP.Size"), System.Drawing.Size)
        Me.btnConnectionPHP.TabIndex = CType(resources.GetObject("btnConnectionPHP.TabIndex"), Integer)
        Me.btnConnectionPHP.Text = resources.GetString("btnConnectionPHP.Text")
        Me.btnConnectionPHP.TextAlign = CType(resources.GetObject("btnConnectionPHP.TextAlign"), System.Drawing.ContentAlignment)
        Me.DefaultToolTipController1.SetTitle(Me.btnConnectionPHP, resources.GetString("btnConnectionPHP.Title"))
        Me.DefaultToolTipController1.SetToolTip(Me.btnConnectionPHP, resources.GetString("btnConnectionPHP.ToolTip"))
        Me.DefaultToolTipController1.SetToolTipIconType(Me.btnConnectionPHP, CType(resources.GetObject("btnConnectionPHP.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.btnConnectionPHP.Visible = CType(resources.GetObject("btnConnectionPHP.Visible"), Boolean)
        '
        'btnConnectDirect
        '
        Me.btnConnectDirect.AccessibleDescription = resources.GetString("btnConnectDirect.AccessibleDescription")
        Me.btnConnectDirect.AccessibleName = resources.GetString("btnConnectDirect.AccessibleName")
        Me.btnConnectDirect.Anchor = CType(resources.GetObject("btnConnectDirect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnConnectDirect.Appearance = CType(resources.GetObject("btnConnectDirect.Appearance"), System.Windows.Forms.Appearance)
        Me.btnConnectDirect.BackgroundImage = CType(resources.GetObject("btnConnectDirect.BackgroundImage"), System.Drawing.Image)
        Me.btnConnectDirect.CheckAlign = CType(resources.GetObject("btnConnectDirect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btnConnectDirect.Dock = CType(resources.GetObject("btnConnectDirect.Dock"), System.Windows.Forms.DockStyle)
        Me.btnConnectDirect.Enabled = CType(resources.GetObject("btnConnectDirect.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.btnConnectDirect, resources.GetString("btnConnectDirect.Error"))
        Me.btnConnectDirect.FlatStyle = CType(resources.GetObject("btnConnectDirect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnConnectDirect.Font = CType(resources.GetObject("btnConnectDirect.Font"), System.Drawing.Font)
        Me.ErrorProvider1.SetIconAlignment(Me.btnConnectDirect, CType(resources.GetObject("btnConnectDirect.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.btnConnectDirect, CType(resources.GetObject("btnConnectDirect.IconPadding"), Integer))
        Me.btnConnectDirect.Image = CType(resources.GetObject("btnConnectDirect.Image"), System.Drawing.Image)
        Me.btnConnectDirect.ImageAlign = CType(resources.GetObject("btnConnectDirect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnConnectDirect.ImageIndex = CType(resources.GetObject("btnConnectDirect.ImageIndex"), Integer)
        Me.btnConnectDirect.ImeMode = CType(resources.GetObject("btnConnectDirect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnConnectDirect.Location = CType(resources.GetObject("btnConnectDirect.Location"), System.Drawing.Point)
        Me.btnConnectDirect.Name = "btnConnectDirect"
        Me.btnConnectDirect.RightToLeft = CType(resources.GetObject("btnConnectDirect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnConnectDirect.Size = CType(resources.GetObject("btnConnectDirect.Size"), System.Drawing.Size)
        Me.btnConnectDirect.TabIndex = CType(resources.GetObject("btnConnectDirect.TabIndex"), Integer)
        Me.btnConnectDirect.Text = resources.GetString("btnConnectDirect.Text")
        Me.btnConnectDirect.TextAlign = CType(resources.GetObject("btnConnectDirect.TextAlign"), System.Drawing.ContentAlignment)
        Me.DefaultToolTipController1.SetTitle(Me.btnConnectDirect, resources.GetString("btnConnectDirect.Title"))
        Me.DefaultToolTipController1.SetToolTip(Me.btnConnectDirect, resources.GetString("btnConnectDirect.ToolTip"))
        Me.DefaultToolTipController1.SetToolTipIconType(Me.btnConnectDirect, CType(resources.GetObject("btnConnectDirect.ToolTipIconType"), DevExpress.Utils.ToolTipIconType))
        Me.btnConnectDirect.Visible = CType(resources.GetObject("btnConnectDirect.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.ErrorProvider1.SetError(Me.Label1, resources.GetString("Label1.Error"))
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.ErrorProvider1.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()

    End Sub
End Class
