Partial Public Class ConnectForm
    Inherits System.Windows.Forms.Form
    Friend WithEvents panel1 As System.Windows.Forms.Panel
    Friend WithEvents edPassword As System.Windows.Forms.TextBox
    Friend WithEvents lbPassword As System.Windows.Forms.Label
    Friend WithEvents btConnect As System.Windows.Forms.Button
    Friend WithEvents btCancel As System.Windows.Forms.Button
    Friend WithEvents lbHost As System.Windows.Forms.Label
    Friend WithEvents lbUser As System.Windows.Forms.Label
    Friend WithEvents edDatabase As System.Windows.Forms.TextBox
    Friend WithEvents lbDatabase As System.Windows.Forms.Label
    Friend WithEvents edPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbPort As System.Windows.Forms.Label
    Friend WithEvents edHost As System.Windows.Forms.TextBox
    Friend WithEvents edUser As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ConnectForm))
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.edDatabase = New System.Windows.Forms.TextBox()
        Me.lbDatabase = New System.Windows.Forms.Label()
        Me.edPort = New System.Windows.Forms.NumericUpDown()
        Me.lbPort = New System.Windows.Forms.Label()
        Me.edHost = New System.Windows.Forms.TextBox()
        Me.lbHost = New System.Windows.Forms.Label()
        Me.edPassword = New System.Windows.Forms.TextBox()
        Me.lbPassword = New System.Windows.Forms.Label()
        Me.edUser = New System.Windows.Forms.TextBox()
        Me.lbUser = New System.Windows.Forms.Label()
        Me.btConnect = New System.Windows.Forms.Button()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.panel1.SuspendLayout()
        CType(Me.edPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panel1
        '
        Me.panel1.AccessibleDescription = resources.GetString("panel1.AccessibleDescription")
        Me.panel1.AccessibleName = resources.GetString("panel1.AccessibleName")
        Me.panel1.Anchor = CType(resources.GetObject("panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panel1.AutoScroll = CType(resources.GetObject("panel1.AutoScroll"), Boolean)
        Me.panel1.AutoScrollMargin = CType(resources.GetObject("panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.panel1.AutoScrollMinSize = CType(resources.GetObject("panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.panel1.BackgroundImage = CType(resources.GetObject("panel1.BackgroundImage"), System.Drawing.Image)
        Me.panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1.Controls.Add(Me.edDatabase)
        Me.panel1.Controls.Add(Me.lbDatabase)
        Me.panel1.Controls.Add(Me.edPort)
        Me.panel1.Controls.Add(Me.lbPort)
        Me.panel1.Controls.Add(Me.edHost)
        Me.panel1.Controls.Add(Me.lbHost)
        Me.panel1.Controls.Add(Me.edPassword)
        Me.panel1.Controls.Add(Me.lbPassword)
        Me.panel1.Controls.Add(Me.edUser)
        Me.panel1.Controls.Add(Me.lbUser)
        Me.panel1.Dock = CType(resources.GetObject("panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.panel1.Enabled = CType(resources.GetObject("panel1.Enabled"), Boolean)
        Me.panel1.Font = CType(resources.GetObject("panel1.Font"), System.Drawing.Font)
        Me.panel1.ImeMode = CType(resources.GetObject("panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panel1.Location = CType(resources.GetObject("panel1.Location"), System.Drawing.Point)
        Me.panel1.Name = "panel1"
        Me.panel1.RightToLeft = CType(resources.GetObject("panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panel1.Size = CType(resources.GetObject("panel1.Size"), System.Drawing.Size)
        Me.panel1.TabIndex = CType(resources.GetObject("panel1.TabIndex"), Integer)
        Me.panel1.Text = resources.GetString("panel1.Text")
        Me.panel1.Visible = CType(resources.GetObject("panel1.Visible"), Boolean)
        '
        'edDatabase
        '
        Me.edDatabase.AccessibleDescription = resources.GetString("edDatabase.AccessibleDescription")
        Me.edDatabase.AccessibleName = resources.GetString("edDatabase.AccessibleName")
        Me.edDatabase.Anchor = CType(resources.GetObject("edDatabase.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.edDatabase.AutoSize = CType(resources.GetObject("edDatabase.AutoSize"), Boolean)
        Me.edDatabase.BackgroundImage = CType(resources.GetObject("edDatabase.BackgroundImage"), System.Drawing.Image)
        Me.edDatabase.Dock = CType(resources.GetObject("edDatabase.Dock"), System.Windows.Forms.DockStyle)
        Me.edDatabase.Enabled = CType(resources.GetObject("edDatabase.Enabled"), Boolean)
        Me.edDatabase.Font = CType(resources.GetObject("edDatabase.Font"), System.Drawing.Font)
        Me.edDatabase.ImeMode = CType(resources.GetObject("edDatabase.ImeMode"), System.Windows.Forms.ImeMode)
        Me.edDatabase.Location = CType(resources.GetObject("edDatabase.Location"), System.Drawing.Point)
        Me.edDatabase.MaxLength = CType(resources.GetObject("edDatabase.MaxLength"), Integer)
        Me.edDatabase.Multiline = CType(resources.GetObject("edDatabase.Multiline"), Boolean)
        Me.edDatabase.Name = "edDatabase"
        Me.edDatabase.PasswordChar = CType(resources.GetObject("edDatabase.PasswordChar"), Char)
        Me.edDatabase.RightToLeft = CType(resources.GetObject("edDatabase.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.edDatabase.ScrollBars = CType(resources.GetObject("edDatabase.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.edDatabase.Size = CType(resources.GetObject("edDatabase.Size"), System.Drawing.Size)
        Me.edDatabase.TabIndex = CType(resources.GetObject("edDatabase.TabIndex"), Integer)
        Me.edDatabase.Text = resources.GetString("edDatabase.Text")
        Me.edDatabase.TextAlign = CType(resources.GetObject("edDatabase.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.edDatabase.Visible = CType(resources.GetObject("edDatabase.Visible"), Boolean)
        Me.edDatabase.WordWrap = CType(resources.GetObject("edDatabase.WordWrap"), Boolean)
        '
        'lbDatabase
        '
        Me.lbDatabase.AccessibleDescription = resources.GetString("lbDatabase.AccessibleDescription")
        Me.lbDatabase.AccessibleName = resources.GetString("lbDatabase.AccessibleName")
        Me.lbDatabase.Anchor = CType(resources.GetObject("lbDatabase.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbDatabase.AutoSize = CType(resources.GetObject("lbDatabase.AutoSize"), Boolean)
        Me.lbDatabase.Dock = CType(resources.GetObject("lbDatabase.Dock"), System.Windows.Forms.DockStyle)
        Me.lbDatabase.Enabled = CType(resources.GetObject("lbDatabase.Enabled"), Boolean)
        Me.lbDatabase.Font = CType(resources.GetObject("lbDatabase.Font"), System.Drawing.Font)
        Me.lbDatabase.Image = CType(resources.GetObject("lbDatabase.Image"), System.Drawing.Image)
        Me.lbDatabase.ImageAlign = CType(resources.GetObject("lbDatabase.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbDatabase.ImageIndex = CType(resources.GetObject("lbDatabase.ImageIndex"), Integer)
        Me.lbDatabase.ImeMode = CType(resources.GetObject("lbDatabase.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbDatabase.Location = CType(resources.GetObject("lbDatabase.Location"), System.Drawing.Point)
        Me.lbDatabase.Name = "lbDatabase"
        Me.lbDatabase.RightToLeft = CType(resources.GetObject("lbDatabase.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbDatabase.Size = CType(resources.GetObject("lbDatabase.Size"), System.Drawing.Size)
        Me.lbDatabase.TabIndex = CType(resources.GetObject("lbDatabase.TabIndex"), Integer)
        Me.lbDatabase.Text = resources.GetString("lbDatabase.Text")
        Me.lbDatabase.TextAlign = CType(resources.GetObject("lbDatabase.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbDatabase.Visible = CType(resources.GetObject("lbDatabase.Visible"), Boolean)
        '
        'edPort
        '
        Me.edPort.AccessibleDescription = resources.GetString("edPort.AccessibleDescription")
        Me.edPort.AccessibleName = resources.GetString("edPort.AccessibleName")
        Me.edPort.Anchor = CType(resources.GetObject("edPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.edPort.Dock = CType(resources.GetObject("edPort.Dock"), System.Windows.Forms.DockStyle)
        Me.edPort.Enabled = CType(resources.GetObject("edPort.Enabled"), Boolean)
        Me.edPort.Font = CType(resources.GetObject("edPort.Font"), System.Drawing.Font)
        Me.edPort.ImeMode = CType(resources.GetObject("edPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.edPort.Location = CType(resources.GetObject("edPort.Location"), System.Drawing.Point)
        Me.edPort.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.edPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edPort.Name = "edPort"
        Me.edPort.RightToLeft = CType(resources.GetObject("edPort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.edPort.Size = CType(resources.GetObject("edPort.Size"), System.Drawing.Size)
        Me.edPort.TabIndex = CType(resources.GetObject("edPort.TabIndex"), Integer)
        Me.edPort.TextAlign = CType(resources.GetObject("edPort.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.edPort.ThousandsSeparator = CType(resources.GetObject("edPort.ThousandsSeparator"), Boolean)
        Me.edPort.UpDownAlign = CType(resources.GetObject("edPort.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.edPort.Value = New Decimal(New Integer() {3306, 0, 0, 0})
        Me.edPort.Visible = CType(resources.GetObject("edPort.Visible"), Boolean)
        '
        'lbPort
        '
        Me.lbPort.AccessibleDescription = resources.GetString("lbPort.AccessibleDescription")
        Me.lbPort.AccessibleName = resources.GetString("lbPort.AccessibleName")
        Me.lbPort.Anchor = CType(resources.GetObject("lbPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbPort.AutoSize = CType(resources.GetObject("lbPort.AutoSize"), Boolean)
        Me.lbPort.Dock = CType(resources.GetObject("lbPort.Dock"), System.Windows.Forms.DockStyle)
        Me.lbPort.Enabled = CType(resources.GetObject("lbPort.Enabled"), Boolean)
        Me.lbPort.Font = CType(resources.GetObject("lbPort.Font"), System.Drawing.Font)
        Me.lbPort.Image = CType(resources.GetObject("lbPort.Image"), System.Drawing.Image)
        Me.lbPort.ImageAlign = CType(resources.GetObject("lbPort.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbPort.ImageIndex = CType(resources.GetObject("lbPort.ImageIndex"), Integer)
        Me.lbPort.ImeMode = CType(resources.GetObject("lbPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbPort.Location = CType(resources.GetObject("lbPort.Location"), System.Drawing.Point)
        Me.lbPort.Name = "lbPort"
        Me.lbPort.RightToLeft = CType(resources.GetObject("lbPort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbPort.Size = CType(resources.GetObject("lbPort.Size"), System.Drawing.Size)
        Me.lbPort.TabIndex = CType(resources.GetObject("lbPort.TabIndex"), Integer)
        Me.lbPort.Text = resources.GetString("lbPort.Text")
        Me.lbPort.TextAlign = CType(resources.GetObject("lbPort.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbPort.Visible = CType(resources.GetObject("lbPort.Visible"), Boolean)
        '
        'edHost
        '
        Me.edHost.AccessibleDescription = resources.GetString("edHost.AccessibleDescription")
        Me.edHost.AccessibleName = resources.GetString("edHost.AccessibleName")
        Me.edHost.Anchor = CType(resources.GetObject("edHost.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.edHost.AutoSize = CType(resources.GetObject("edHost.AutoSize"), Boolean)
        Me.edHost.BackgroundImage = CType(resources.GetObject("edHost.BackgroundImage"), System.Drawing.Image)
        Me.edHost.Dock = CType(resources.GetObject("edHost.Dock"), System.Windows.Forms.DockStyle)
        Me.edHost.Enabled = CType(resources.GetObject("edHost.Enabled"), Boolean)
        Me.edHost.Font = CType(resources.GetObject("edHost.Font"), System.Drawing.Font)
        Me.edHost.ImeMode = CType(resources.GetObject("edHost.ImeMode"), System.Windows.Forms.ImeMode)
        Me.edHost.Location = CType(resources.GetObject("edHost.Location"), System.Drawing.Point)
        Me.edHost.MaxLength = CType(resources.GetObject("edHost.MaxLength"), Integer)
        Me.edHost.Multiline = CType(resources.GetObject("edHost.Multiline"), Boolean)
        Me.edHost.Name = "edHost"
        Me.edHost.PasswordChar = CType(resources.GetObject("edHost.PasswordChar"), Char)
        Me.edHost.RightToLeft = CType(resources.GetObject("edHost.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.edHost.ScrollBars = CType(resources.GetObject("edHost.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.edHost.Size = CType(resources.GetObject("edHost.Size"), System.Drawing.Size)
        Me.edHost.TabIndex = CType(resources.GetObject("edHost.TabIndex"), Integer)
        Me.edHost.Text = resources.GetString("edHost.Text")
        Me.edHost.TextAlign = CType(resources.GetObject("edHost.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.edHost.Visible = CType(resources.GetObject("edHost.Visible"), Boolean)
        Me.edHost.WordWrap = CType(resources.GetObject("edHost.WordWrap"), Boolean)
        '
        'lbHost
        '
        Me.lbHost.AccessibleDescription = resources.GetString("lbHost.AccessibleDescription")
        Me.lbHost.AccessibleName = resources.GetString("lbHost.AccessibleName")
        Me.lbHost.Anchor = CType(resources.GetObject("lbHost.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbHost.AutoSize = CType(resources.GetObject("lbHost.AutoSize"), Boolean)
        Me.lbHost.Dock = CType(resources.GetObject("lbHost.Dock"), System.Windows.Forms.DockStyle)
        Me.lbHost.Enabled = CType(resources.GetObject("lbHost.Enabled"), Boolean)
        Me.lbHost.Font = CType(resources.GetObject("lbHost.Font"), System.Drawing.Font)
        Me.lbHost.Image = CType(resources.GetObject("lbHost.Image"), System.Drawing.Image)
        Me.lbHost.ImageAlign = CType(resources.GetObject("lbHost.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbHost.ImageIndex = CType(resources.GetObject("lbHost.ImageIndex"), Integer)
        Me.lbHost.ImeMode = CType(resources.GetObject("lbHost.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbHost.Location = CType(resources.GetObject("lbHost.Location"), System.Drawing.Point)
        Me.lbHost.Name = "lbHost"
        Me.lbHost.RightToLeft = CType(resources.GetObject("lbHost.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbHost.Size = CType(resources.GetObject("lbHost.Size"), System.Drawing.Size)
        Me.lbHost.TabIndex = CType(resources.GetObject("lbHost.TabIndex"), Integer)
        Me.lbHost.Text = resources.GetString("lbHost.Text")
        Me.lbHost.TextAlign = CType(resources.GetObject("lbHost.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbHost.Visible = CType(resources.GetObject("lbHost.Visible"), Boolean)
        '
        'edPassword
        '
        Me.edPassword.AccessibleDescription = resources.GetString("edPassword.AccessibleDescription")
        Me.edPassword.AccessibleName = resources.GetString("edPassword.AccessibleName")
        Me.edPassword.Anchor = CType(resources.GetObject("edPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.edPassword.AutoSize = CType(resources.GetObject("edPassword.AutoSize"), Boolean)
        Me.edPassword.BackgroundImage = CType(resources.GetObject("edPassword.BackgroundImage"), System.Drawing.Image)
        Me.edPassword.Dock = CType(resources.GetObject("edPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.edPassword.Enabled = CType(resources.GetObject("edPassword.Enabled"), Boolean)
        Me.edPassword.Font = CType(resources.GetObject("edPassword.Font"), System.Drawing.Font)
        Me.edPassword.ImeMode = CType(resources.GetObject("edPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.edPassword.Location = CType(resources.GetObject("edPassword.Location"), System.Drawing.Point)
        Me.edPassword.MaxLength = CType(resources.GetObject("edPassword.MaxLength"), Integer)
        Me.edPassword.Multiline = CType(resources.GetObject("edPassword.Multiline"), Boolean)
        Me.edPassword.Name = "edPassword"
        Me.edPassword.PasswordChar = CType(resources.GetObject("edPassword.PasswordChar"), Char)
        Me.edPassword.RightToLeft = CType(resources.GetObject("edPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.edPassword.ScrollBars = CType(resources.GetObject("edPassword.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.edPassword.Size = CType(resources.GetObject("edPassword.Size"), System.Drawing.Size)
        Me.edPassword.TabIndex = CType(resources.GetObject("edPassword.TabIndex"), Integer)
        Me.edPassword.Text = resources.GetString("edPassword.Text")
        Me.edPassword.TextAlign = CType(resources.GetObject("edPassword.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.edPassword.Visible = CType(resources.GetObject("edPassword.Visible"), Boolean)
        Me.edPassword.WordWrap = CType(resources.GetObject("edPassword.WordWrap"), Boolean)
        '
        'lbPassword
        '
        Me.lbPassword.AccessibleDescription = resources.GetString("lbPassword.AccessibleDescription")
        Me.lbPassword.AccessibleName = resources.GetString("lbPassword.AccessibleName")
        Me.lbPassword.Anchor = CType(resources.GetObject("lbPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbPassword.AutoSize = CType(resources.GetObject("lbPassword.AutoSize"), Boolean)
        Me.lbPassword.Dock = CType(resources.GetObject("lbPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.lbPassword.Enabled = CType(resources.GetObject("lbPassword.Enabled"), Boolean)
        Me.lbPassword.Font = CType(resources.GetObject("lbPassword.Font"), System.Drawing.Font)
        Me.lbPassword.Image = CType(resources.GetObject("lbPassword.Image"), System.Drawing.Image)
        Me.lbPassword.ImageAlign = CType(resources.GetObject("lbPassword.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbPassword.ImageIndex = CType(resources.GetObject("lbPassword.ImageIndex"), Integer)
        Me.lbPassword.ImeMode = CType(resources.GetObject("lbPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbPassword.Location = CType(resources.GetObject("lbPassword.Location"), System.Drawing.Point)
        Me.lbPassword.Name = "lbPassword"
        Me.lbPassword.RightToLeft = CType(resources.GetObject("lbPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbPassword.Size = CType(resources.GetObject("lbPassword.Size"), System.Drawing.Size)
        Me.lbPassword.TabIndex = CType(resources.GetObject("lbPassword.TabIndex"), Integer)
        Me.lbPassword.Text = resources.GetString("lbPassword.Text")
        Me.lbPassword.TextAlign = CType(resources.GetObject("lbPassword.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbPassword.Visible = CType(resources.GetObject("lbPassword.Visible"), Boolean)
        '
        'edUser
        '
        Me.edUser.AccessibleDescription = resources.GetString("edUser.AccessibleDescription")
        Me.edUser.AccessibleName = resources.GetString("edUser.AccessibleName")
        Me.edUser.Anchor = CType(resources.GetObject("edUser.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.edUser.AutoSize = CType(resources.GetObject("edUser.AutoSize"), Boolean)
        Me.edUser.BackgroundImage = CType(resources.GetObject("edUser.BackgroundImage"), System.Drawing.Image)
        Me.edUser.Dock = CType(resources.GetObject("edUser.Dock"), System.Windows.Forms.DockStyle)
        Me.edUser.Enabled = CType(resources.GetObject("edUser.Enabled"), Boolean)
        Me.edUser.Font = CType(resources.GetObject("edUser.Font"), System.Drawing.Font)
        Me.edUser.ImeMode = CType(resources.GetObject("edUser.ImeMode"), System.Windows.Forms.ImeMode)
        Me.edUser.Location = CType(resources.GetObject("edUser.Location"), System.Drawing.Point)
        Me.edUser.MaxLength = CType(resources.GetObject("edUser.MaxLength"), Integer)
        Me.edUser.Multiline = CType(resources.GetObject("edUser.Multiline"), Boolean)
        Me.edUser.Name = "edUser"
        Me.edUser.PasswordChar = CType(resources.GetObject("edUser.PasswordChar"), Char)
        Me.edUser.RightToLeft = CType(resources.GetObject("edUser.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.edUser.ScrollBars = CType(resources.GetObject("edUser.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.edUser.Size = CType(resources.GetObject("edUser.Size"), System.Drawing.Size)
        Me.edUser.TabIndex = CType(resources.GetObject("edUser.TabIndex"), Integer)
        Me.edUser.Text = resources.GetString("edUser.Text")
        Me.edUser.TextAlign = CType(resources.GetObject("edUser.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.edUser.Visible = CType(resources.GetObject("edUser.Visible"), Boolean)
        Me.edUser.WordWrap = CType(resources.GetObject("edUser.WordWrap"), Boolean)
        '
        'lbUser
        '
        Me.lbUser.AccessibleDescription = resources.GetString("lbUser.AccessibleDescription")
        Me.lbUser.AccessibleName = resources.GetString("lbUser.AccessibleName")
        Me.lbUser.Anchor = CType(resources.GetObject("lbUser.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbUser.AutoSize = CType(resources.GetObject("lbUser.AutoSize"), Boolean)
        Me.lbUser.Dock = CType(resources.GetObject("lbUser.Dock"), System.Windows.Forms.DockStyle)
        Me.lbUser.Enabled = CType(resources.GetObject("lbUser.Enabled"), Boolean)
        Me.lbUser.Font = CType(resources.GetObject("lbUser.Font"), System.Drawing.Font)
        Me.lbUser.Image = CType(resources.GetObject("lbUser.Image"), System.Drawing.Image)
        Me.lbUser.ImageAlign = CType(resources.GetObject("lbUser.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbUser.ImageIndex = CType(resources.GetObject("lbUser.ImageIndex"), Integer)
        Me.lbUser.ImeMode = CType(resources.GetObject("lbUser.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbUser.Location = CType(resources.GetObject("lbUser.Location"), System.Drawing.Point)
        Me.lbUser.Name = "lbUser"
        Me.lbUser.RightToLeft = CType(resources.GetObject("lbUser.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbUser.Size = CType(resources.GetObject("lbUser.Size"), System.Drawing.Size)
        Me.lbUser.TabIndex = CType(resources.GetObject("lbUser.TabIndex"), Integer)
        Me.lbUser.Text = resources.GetString("lbUser.Text")
        Me.lbUser.TextAlign = CType(resources.GetObject("lbUser.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbUser.Visible = CType(resources.GetObject("lbUser.Visible"), Boolean)
        '
        'btConnect
        '
        Me.btConnect.AccessibleDescription = resources.GetString("btConnect.AccessibleDescription")
        Me.btConnect.AccessibleName = resources.GetString("btConnect.AccessibleName")
        Me.btConnect.Anchor = CType(resources.GetObject("btConnect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btConnect.BackgroundImage = CType(resources.GetObject("btConnect.BackgroundImage"), System.Drawing.Image)
        Me.btConnect.Dock = CType(resources.GetObject("btConnect.Dock"), System.Windows.Forms.DockStyle)
        Me.btConnect.Enabled = CType(resources.GetObject("btConnect.Enabled"), Boolean)
        Me.btConnect.FlatStyle = CType(resources.GetObject("btConnect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btConnect.Font = CType(resources.GetObject("btConnect.Font"), System.Drawing.Font)
        Me.btConnect.Image = CType(resources.GetObject("btConnect.Image"), System.Drawing.Image)
        Me.btConnect.ImageAlign = CType(resources.GetObject("btConnect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btConnect.ImageIndex = CType(resources.GetObject("btConnect.ImageIndex"), Integer)
        Me.btConnect.ImeMode = CType(resources.GetObject("btConnect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btConnect.Location = CType(resources.GetObject("btConnect.Location"), System.Drawing.Point)
        Me.btConnect.Name = "btConnect"
        Me.btConnect.RightToLeft = CType(resources.GetObject("btConnect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btConnect.Size = CType(resources.GetObject("btConnect.Size"), System.Drawing.Size)
        Me.btConnect.TabIndex = CType(resources.GetObject("btConnect.TabIndex"), Integer)
        Me.btConnect.Text = resources.GetString("btConnect.Text")
        Me.btConnect.TextAlign = CType(resources.GetObject("btConnect.TextAlign"), System.Drawing.ContentAlignment)
        Me.btConnect.Visible = CType(resources.GetObject("btConnect.Visible"), Boolean)
        '
        'btCancel
        '
        Me.btCancel.AccessibleDescription = resources.GetString("btCancel.AccessibleDescription")
        Me.btCancel.AccessibleName = resources.GetString("btCancel.AccessibleName")
        Me.btCancel.Anchor = CType(resources.GetObject("btCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btCancel.BackgroundImage = CType(resources.GetObject("btCancel.BackgroundImage"), System.Drawing.Image)
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancel.Dock = CType(resources.GetObject("btCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btCancel.Enabled = CType(resources.GetObject("btCancel.Enabled"), Boolean)
        Me.btCancel.FlatStyle = CType(resources.GetObject("btCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btCancel.Font = CType(resources.GetObject("btCancel.Font"), System.Drawing.Font)
        Me.btCancel.Image = CType(resources.GetObject("btCancel.Image"), System.Drawing.Image)
        Me.btCancel.ImageAlign = CType(resources.GetObject("btCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btCancel.ImageIndex = CType(resources.GetObject("btCancel.ImageIndex"), Integer)
        Me.btCancel.ImeMode = CType(resources.GetObject("btCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btCancel.Location = CType(resources.GetObject("btCancel.Location"), System.Drawing.Point)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.RightToLeft = CType(resources.GetObject("btCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btCancel.Size = CType(resources.GetObject("btCancel.Size"), System.Drawing.Size)
        Me.btCancel.TabIndex = CType(resources.GetObject("btCancel.TabIndex"), Integer)
        Me.btCancel.Text = resources.GetString("btCancel.Text")
        Me.btCancel.TextAlign = CType(resources.GetObject("btCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.btCancel.Visible = CType(resources.GetObject("btCancel.Visible"), Boolean)
        '
        'ConnectForm
        '
        Me.AcceptButton = Me.btConnect
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.btConnect)
        Me.Controls.Add(Me.btCancel)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "ConnectForm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.panel1.ResumeLayout(False)
        CType(Me.edPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
