Partial Class Modules
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Modules))
        Me.tbModules = New System.Windows.Forms.TabControl
        Me.tbProducts = New System.Windows.Forms.TabPage
        Me.tbfieldcaption10 = New System.Windows.Forms.TextBox
        Me.tbfieldname10 = New System.Windows.Forms.TextBox
        Me.cbfieldactive10 = New System.Windows.Forms.CheckBox
        Me.tbfieldcaption9 = New System.Windows.Forms.TextBox
        Me.tbfieldname9 = New System.Windows.Forms.TextBox
        Me.cbfieldactive9 = New System.Windows.Forms.CheckBox
        Me.tbfieldcaption8 = New System.Windows.Forms.TextBox
        Me.tbfieldname8 = New System.Windows.Forms.TextBox
        Me.cbfieldactive8 = New System.Windows.Forms.CheckBox
        Me.tbfieldcaption7 = New System.Windows.Forms.TextBox
        Me.tbfieldname7 = New System.Windows.Forms.TextBox
        Me.cbfieldactive7 = New System.Windows.Forms.CheckBox
        Me.tbfieldcaption6 = New System.Windows.Forms.TextBox
        Me.tbfieldname6 = New System.Windows.Forms.TextBox
        Me.cbfieldactive6 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.btQueryProducts = New DevExpress.XtraEditors.SimpleButton
        Me.tbfieldcaption5 = New System.Windows.Forms.TextBox
        Me.tbfieldcaption4 = New System.Windows.Forms.TextBox
        Me.tbfieldcaption3 = New System.Windows.Forms.TextBox
        Me.tbfieldcaption2 = New System.Windows.Forms.TextBox
        Me.tbfieldname5 = New System.Windows.Forms.TextBox
        Me.tbfieldname4 = New System.Windows.Forms.TextBox
        Me.tbfieldname3 = New System.Windows.Forms.TextBox
        Me.tbfieldname2 = New System.Windows.Forms.TextBox
        Me.cbfieldactive3 = New System.Windows.Forms.CheckBox
        Me.cbfieldactive4 = New System.Windows.Forms.CheckBox
        Me.cbfieldactive5 = New System.Windows.Forms.CheckBox
        Me.cbfieldactive2 = New System.Windows.Forms.CheckBox
        Me.cbfieldactive1 = New System.Windows.Forms.CheckBox
        Me.tbfieldcaption1 = New System.Windows.Forms.TextBox
        Me.tbfieldname1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.tbProductsDescription = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.tbDescrFieldCaption10 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName10 = New System.Windows.Forms.TextBox
        Me.cbDescrFieldActive10 = New System.Windows.Forms.CheckBox
        Me.tbDescrFieldCaption9 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName9 = New System.Windows.Forms.TextBox
        Me.cbDescrFieldActive9 = New System.Windows.Forms.CheckBox
        Me.tbDescrFieldCaption8 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName8 = New System.Windows.Forms.TextBox
        Me.cbDescrFieldActive8 = New System.Windows.Forms.CheckBox
        Me.tbDescrFieldCaption7 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName7 = New System.Windows.Forms.TextBox
        Me.cbDescrFieldActive7 = New System.Windows.Forms.CheckBox
        Me.tbDescrFieldCaption6 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName6 = New System.Windows.Forms.TextBox
        Me.cbDescrFieldActive6 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbDescrFieldCaption5 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldCaption4 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldCaption3 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldCaption2 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldCaption1 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName5 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName4 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName3 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName2 = New System.Windows.Forms.TextBox
        Me.tbDescrFieldName1 = New System.Windows.Forms.TextBox
        Me.cbDescrFieldActive5 = New System.Windows.Forms.CheckBox
        Me.cbDescrFieldActive4 = New System.Windows.Forms.CheckBox
        Me.cbDescrFieldActive3 = New System.Windows.Forms.CheckBox
        Me.cbDescrFieldActive2 = New System.Windows.Forms.CheckBox
        Me.cbDescrFieldActive1 = New System.Windows.Forms.CheckBox
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.tbAttributes = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbAttrFieldCaption2 = New System.Windows.Forms.TextBox
        Me.tbAttrFieldCaption1 = New System.Windows.Forms.TextBox
        Me.tbAttrFieldName2 = New System.Windows.Forms.TextBox
        Me.tbAttrFieldName1 = New System.Windows.Forms.TextBox
        Me.cbAttrFieldActive1 = New System.Windows.Forms.CheckBox
        Me.cbAttrFieldActive2 = New System.Windows.Forms.CheckBox
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.btSave = New DevExpress.XtraEditors.SimpleButton
        Me.btCancel2 = New DevExpress.XtraEditors.SimpleButton
        Me.tbModules.SuspendLayout()
        Me.tbProducts.SuspendLayout()
        Me.tbProductsDescription.SuspendLayout()
        Me.tbAttributes.SuspendLayout()
        Me.SuspendLayout()
        'tbModules
        Me.tbModules.AccessibleDescription = resources.GetString("tbModules.AccessibleDescription")
        Me.tbModules.AccessibleName = resources.GetString("tbModules.AccessibleName")
        Me.tbModules.Alignment = CType(resources.GetObject("tbModules.Alignment"), System.Windows.Forms.TabAlignment)
        Me.tbModules.Anchor = CType(resources.GetObject("tbModules.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbModules.Appearance = CType(resources.GetObject("tbModules.Appearance"), System.Windows.Forms.TabAppearance)
        Me.tbModules.BackgroundImage = CType(resources.GetObject("tbModules.BackgroundImage"), System.Drawing.Image)
        Me.tbModules.Controls.Add(Me.tbProducts)
        Me.tbModules.Controls.Add(Me.tbProductsDescription)
        Me.tbModules.Controls.Add(Me.tbAttributes)
        Me.tbModules.Dock = CType(resources.GetObject("tbModules.Dock"), System.Windows.Forms.DockStyle)
        Me.tbModules.Enabled = CType(resources.GetObject("tbModules.Enabled"), Boolean)
        Me.tbModules.Font = CType(resources.GetObject("tbModules.Font"), System.Drawing.Font)
        Me.tbModules.ImeMode = CType(resources.GetObject("tbModules.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbModules.ItemSize = CType(resources.GetObject("tbModules.ItemSize"), System.Drawing.Size)
        Me.tbModules.Location = CType(resources.GetObject("tbModules.Location"), System.Drawing.Point)
        Me.tbModules.Name = "tbModules"
        Me.tbModules.Padding = CType(resources.GetObject("tbModules.Padding"), System.Drawing.Point)
        Me.tbModules.RightToLeft = CType(resources.GetObject("tbModules.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbModules.SelectedIndex = 0
        Me.tbModules.ShowToolTips = CType(resources.GetObject("tbModules.ShowToolTips"), Boolean)
        Me.tbModules.Size = CType(resources.GetObject("tbModules.Size"), System.Drawing.Size)
        Me.tbModules.TabIndex = CType(resources.GetObject("tbModules.TabIndex"), Integer)
        Me.tbModules.Text = resources.GetString("tbModules.Text")
        Me.tbModules.Visible = CType(resources.GetObject("tbModules.Visible"), Boolean)
        'tbProducts
        Me.tbProducts.AccessibleDescription = resources.GetString("tbProducts.AccessibleDescription")
        Me.tbProducts.AccessibleName = resources.GetString("tbProducts.AccessibleName")
        Me.tbProducts.Anchor = CType(resources.GetObject("tbProducts.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbProducts.AutoScroll = CType(resources.GetObject("tbProducts.AutoScroll"), Boolean)
        Me.tbProducts.AutoScrollMargin = CType(resources.GetObject("tbProducts.AutoScrollMargin"), System.Drawing.Size)
        Me.tbProducts.AutoScrollMinSize = CType(resources.GetObject("tbProducts.AutoScrollMinSize"), System.Drawing.Size)
        Me.tbProducts.BackgroundImage = CType(resources.GetObject("tbProducts.BackgroundImage"), System.Drawing.Image)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption10)
        Me.tbProducts.Controls.Add(Me.tbfieldname10)
        Me.tbProducts.Controls.Add(Me.cbfieldactive10)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption9)
        Me.tbProducts.Controls.Add(Me.tbfieldname9)
        Me.tbProducts.Controls.Add(Me.cbfieldactive9)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption8)
        Me.tbProducts.Controls.Add(Me.tbfieldname8)
        Me.tbProducts.Controls.Add(Me.cbfieldactive8)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption7)
        Me.tbProducts.Controls.Add(Me.tbfieldname7)
        Me.tbProducts.Controls.Add(Me.cbfieldactive7)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption6)
        Me.tbProducts.Controls.Add(Me.tbfieldname6)
        Me.tbProducts.Controls.Add(Me.cbfieldactive6)
        Me.tbProducts.Controls.Add(Me.Label3)
        Me.tbProducts.Controls.Add(Me.SimpleButton3)
        Me.tbProducts.Controls.Add(Me.btQueryProducts)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption5)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption4)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption3)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption2)
        Me.tbProducts.Controls.Add(Me.tbfieldname5)
        Me.tbProducts.Controls.Add(Me.tbfieldname4)
        Me.tbProducts.Controls.Add(Me.tbfieldname3)
        Me.tbProducts.Controls.Add(Me.tbfieldname2)
        Me.tbProducts.Controls.Add(Me.cbfieldactive3)
        Me.tbProducts.Controls.Add(Me.cbfieldactive4)
        Me.tbProducts.Controls.Add(Me.cbfieldactive5)
        Me.tbProducts.Controls.Add(Me.cbfieldactive2)
        Me.tbProducts.Controls.Add(Me.cbfieldactive1)
        Me.tbProducts.Controls.Add(Me.tbfieldcaption1)
        Me.tbProducts.Controls.Add(Me.tbfieldname1)
        Me.tbProducts.Controls.Add(Me.Label2)
        Me.tbProducts.Controls.Add(Me.Label1)
        Me.tbProducts.Controls.Add(Me.Label15)
        Me.tbProducts.Controls.Add(Me.Label16)
        Me.tbProducts.Controls.Add(Me.Label17)
        Me.tbProducts.Dock = CType(resources.GetObject("tbProducts.Dock"), System.Windows.Forms.DockStyle)
        Me.tbProducts.Enabled = CType(resources.GetObject("tbProducts.Enabled"), Boolean)
        Me.tbProducts.Font = CType(resources.GetObject("tbProducts.Font"), System.Drawing.Font)
        Me.tbProducts.ImageIndex = CType(resources.GetObject("tbProducts.ImageIndex"), Integer)
        Me.tbProducts.ImeMode = CType(resources.GetObject("tbProducts.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbProducts.Location = CType(resources.GetObject("tbProducts.Location"), System.Drawing.Point)
        Me.tbProducts.Name = "tbProducts"
        Me.tbProducts.RightToLeft = CType(resources.GetObject("tbProducts.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbProducts.Size = CType(resources.GetObject("tbProducts.Size"), System.Drawing.Size)
        Me.tbProducts.TabIndex = CType(resources.GetObject("tbProducts.TabIndex"), Integer)
        Me.tbProducts.Text = resources.GetString("tbProducts.Text")
        Me.tbProducts.ToolTipText = resources.GetString("tbProducts.ToolTipText")
        Me.tbProducts.Visible = CType(resources.GetObject("tbProducts.Visible"), Boolean)
        'tbfieldcaption10
        Me.tbfieldcaption10.AccessibleDescription = resources.GetString("tbfieldcaption10.AccessibleDescription")
        Me.tbfieldcaption10.AccessibleName = resources.GetString("tbfieldcaption10.AccessibleName")
        Me.tbfieldcaption10.Anchor = CType(resources.GetObject("tbfieldcaption10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbfieldcaption10.AutoSize = CType(resources.GetObject("tbfieldcaption10.AutoSize"), Boolean)
        Me.tbfieldcaption10.BackgroundImage = CType(resources.GetObject("tbfieldcaption10.BackgroundImage"), System.Drawing.Image)
        Me.tbfieldcaption10.Dock = CType(resources.GetObject("tbfieldcaption10.Dock"), System.Windows.Forms.DockStyle)
        Me.tbfieldcaption10.Enabled = CType(resources.GetObject("tbfieldcaption10.Enabled"), Boolean)
        Me.tbfieldcaption10.Font = CType(resources.GetObject("tbfieldcaption10.Font"), System.Drawing.Font)
        Me.tbfieldcaption10.ImeMode = CType(resources.GetObject("tbfieldcaption10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbfieldcaption10.Location = CType(resources.GetObject("tbfieldcaption10.Location"), System.Drawing.Point)
        Me.tbfieldcaption10.MaxLength = CType(resources.GetObject("tbfieldcaption10.MaxLength"), Integer)
        Me.tbfieldcaption10.Multiline = CType(resources.GetObject("tbfieldcaption10.Multiline"), Boolean)
        Me.tbfieldcaption10.Name = "tbfieldcaption10"
        Me.tbfieldcaption10.PasswordChar = CType(resources.GetObject("tbfieldcaption10.PasswordChar"), Char)
        Me.tbfieldcaption10.RightToLeft = CType(resources.GetObject("tbfieldcaption10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbfieldcaption10.ScrollBars = CType(resources.GetObject("tbfieldcaption10.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbfieldcaption10.Size = CType(resources.GetObject("tbfieldcaption10.Size"), System.Drawing.Size)
        Me.tbfieldcaption10.TabIndex = CType(resources.GetObject("tbfieldcaption10.TabIndex"), Integer)
        Me.tbfieldcaption10.Text = resources.GetString("tbfieldcaption10.Text")
        Me.tbfieldcaption10.TextAlign = CType(resources.GetObject("tbfieldcaption10.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbfieldcaption10.Visible = CType(resources.GetObject("tbfieldcaption10.Visible"), Boolean)
        Me.tbfieldcaption10.WordWrap = CType(resources.GetObject("tbfieldcaption10.WordWrap"), Boolean)
        'tbfieldname10
        Me.tbfieldname10.AccessibleDescription = resources.GetString("tbfieldname10.AccessibleDescription")
        Me.tbfieldname10.AccessibleName = resources.GetString("tbfieldname10.AccessibleName")
        Me.tbfieldname10.Anchor = CType(resources.GetObject("tbfieldname10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbfieldname10.AutoSize = CType(resources.GetObject("tbfieldname10.AutoSize"), Boolean)
        Me.tbfieldname10.BackgroundImage = CType(resources.GetObject("tbfieldname10.BackgroundImage"), System.Drawing.Image)
        Me.tbfieldname10.Dock = CType(resources.GetObject("tbfieldname10.Dock"), System.Windows.Forms.DockStyle)
        Me.tbfieldname10.Enabled = CType(resources.GetObject("tbfieldname10.Enabled"), Boolean)
        Me.tbfieldname10.Font = CType(resources.GetObject("tbfieldname10.Font"), System.Drawing.Font)
        Me.tbfieldname10.ImeMode = CType(resources.GetObject("tbfieldname10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbfieldname10.Location = CType(resources.GetObject("tbfieldname10.Location"), System.Drawing.Point)
        Me.tbfieldname10.MaxLength = CType(resources.GetObject("tbfieldname10.MaxLength"), Integer)
        Me.tbfieldname10.Multiline = CType(resources.GetObject("tbfieldname10.Multiline"), Boolean)
        Me.tbfieldname10.Name = "tbfieldname10"
        Me.tbfieldname10.PasswordChar = CType(resources.GetObject("tbfieldname10.PasswordChar"), Char)
        Me.tbfieldname10.RightToLeft = CType(resources.GetObject("tbfieldname10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbfieldname10.ScrollBars = CType(resources.GetObject("tbfieldname10.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbfieldname10.Size = CType(resources.GetObject("tbfieldname10.Size"), System.Drawing.Size)
        Me.tbfieldname10.TabIndex = CType(resources.GetObject("tbfieldname10.TabIndex"), Integer)
        Me.tbfieldname10.Text = resources.GetString("tbfieldname10.Text")
        Me.tbfieldname10.TextAlign = CType(resources.GetObject("tbfieldname10.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbfieldname10.Visible = CType(resources.GetObject("tbfieldname10.Visible"), Boolean)
        Me.tbfieldname10.WordWrap = CType(resources.GetObject("tbfieldname10.WordWrap"), Boolean)
        'cbfieldactive10
        Me.cbfieldactive10.AccessibleDescription = resources.GetString("cbfieldactive10.AccessibleDescription")
        Me.cbfieldactive10.AccessibleName = resources.GetString("cbfieldactive10.AccessibleName")
        Me.cbfieldactive10.Anchor = CType(resources.GetObject("cbfieldactive10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbfieldactive10.Appearance = CType(resources.GetObject("cbfieldactive10.Appearance"), System.Windows.Forms.Appearance)
        Me.cbfieldactive10.BackgroundImage = CType(resources.GetObject("cbfieldactive10.BackgroundImage"), System.Drawing.Image)
        Me.cbfieldactive10.CheckAlign = CType(resources.GetObject("cbfieldactive10.CheckAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive10.Dock = CType(resources.GetObject("cbfieldactive10.Dock"), System.Windows.Forms.DockStyle)
        Me.cbfieldactive10.Enabled = CType(resources.GetObject("cbfieldactive10.Enabled"), Boolean)
        Me.cbfieldactive10.FlatStyle = CType(resources.GetObject("cbfieldactive10.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cbfieldactive10.Font = CType(resources.GetObject("cbfieldactive10.Font"), System.Drawing.Font)
        Me.cbfieldactive10.Image = CType(resources.GetObject("cbfieldactive10.Image"), System.Drawing.Image)
        Me.cbfieldactive10.ImageAlign = CType(resources.GetObject("cbfieldactive10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive10.ImageIndex = CType(resources.GetObject("cbfieldactive10.ImageIndex"), Integer)
        Me.cbfieldactive10.ImeMode = CType(resources.GetObject("cbfieldactive10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbfieldactive10.Location = CType(resources.GetObject("cbfieldactive10.Location"), System.Drawing.Point)
        Me.cbfieldactive10.Name = "cbfieldactive10"
        Me.cbfieldactive10.RightToLeft = CType(resources.GetObject("cbfieldactive10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbfieldactive10.Size = CType(resources.GetObject("cbfieldactive10.Size"), System.Drawing.Size)
        Me.cbfieldactive10.TabIndex = CType(resources.GetObject("cbfieldactive10.TabIndex"), Integer)
        Me.cbfieldactive10.Text = resources.GetString("cbfieldactive10.Text")
        Me.cbfieldactive10.TextAlign = CType(resources.GetObject("cbfieldactive10.TextAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive10.Visible = CType(resources.GetObject("cbfieldactive10.Visible"), Boolean)
        'tbfieldcaption9
        Me.tbfieldcaption9.AccessibleDescription = resources.GetString("tbfieldcaption9.AccessibleDescription")
        Me.tbfieldcaption9.AccessibleName = resources.GetString("tbfieldcaption9.AccessibleName")
        Me.tbfieldcaption9.Anchor = CType(resources.GetObject("tbfieldcaption9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbfieldcaption9.AutoSize = CType(resources.GetObject("tbfieldcaption9.AutoSize"), Boolean)
        Me.tbfieldcaption9.BackgroundImage = CType(resources.GetObject("tbfieldcaption9.BackgroundImage"), System.Drawing.Image)
        Me.tbfieldcaption9.Dock = CType(resources.GetObject("tbfieldcaption9.Dock"), System.Windows.Forms.DockStyle)
        Me.tbfieldcaption9.Enabled = CType(resources.GetObject("tbfieldcaption9.Enabled"), Boolean)
        Me.tbfieldcaption9.Font = CType(resources.GetObject("tbfieldcaption9.Font"), System.Drawing.Font)
        Me.tbfieldcaption9.ImeMode = CType(resources.GetObject("tbfieldcaption9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbfieldcaption9.Location = CType(resources.GetObject("tbfieldcaption9.Location"), System.Drawing.Point)
        Me.tbfieldcaption9.MaxLength = CType(resources.GetObject("tbfieldcaption9.MaxLength"), Integer)
        Me.tbfieldcaption9.Multiline = CType(resources.GetObject("tbfieldcaption9.Multiline"), Boolean)
        Me.tbfieldcaption9.Name = "tbfieldcaption9"
        Me.tbfieldcaption9.PasswordChar = CType(resources.GetObject("tbfieldcaption9.PasswordChar"), Char)
        Me.tbfieldcaption9.RightToLeft = CType(resources.GetObject("tbfieldcaption9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbfieldcaption9.ScrollBars = CType(resources.GetObject("tbfieldcaption9.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbfieldcaption9.Size = CType(resources.GetObject("tbfieldcaption9.Size"), System.Drawing.Size)
        Me.tbfieldcaption9.TabIndex = CType(resources.GetObject("tbfieldcaption9.TabIndex"), Integer)
        Me.tbfieldcaption9.Text = resources.GetString("tbfieldcaption9.Text")
        Me.tbfieldcaption9.TextAlign = CType(resources.GetObject("tbfieldcaption9.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbfieldcaption9.Visible = CType(resources.GetObject("tbfieldcaption9.Visible"), Boolean)
        Me.tbfieldcaption9.WordWrap = CType(resources.GetObject("tbfieldcaption9.WordWrap"), Boolean)
        'tbfieldname9
        Me.tbfieldname9.AccessibleDescription = resources.GetString("tbfieldname9.AccessibleDescription")
        Me.tbfieldname9.AccessibleName = resources.GetString("tbfieldname9.AccessibleName")
        Me.tbfieldname9.Anchor = CType(resources.GetObject("tbfieldname9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbfieldname9.AutoSize = CType(resources.GetObject("tbfieldname9.AutoSize"), Boolean)
        Me.tbfieldname9.BackgroundImage = CType(resources.GetObject("tbfieldname9.BackgroundImage"), System.Drawing.Image)
        Me.tbfieldname9.Dock = CType(resources.GetObject("tbfieldname9.Dock"), System.Windows.Forms.DockStyle)
        Me.tbfieldname9.Enabled = CType(resources.GetObject("tbfieldname9.Enabled"), Boolean)
        Me.tbfieldname9.Font = CType(resources.GetObject("tbfieldname9.Font"), System.Drawing.Font)
        Me.tbfieldname9.ImeMode = CType(resources.GetObject("tbfieldname9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbfieldname9.Location = CType(resources.GetObject("tbfieldname9.Location"), System.Drawing.Point)
        Me.tbfieldname9.MaxLength = CType(resources.GetObject("tbfieldname9.MaxLength"), Integer)
        Me.tbfieldname9.Multiline = CType(resources.GetObject("tbfieldname9.Multiline"), Boolean)
        Me.tbfieldname9.Name = "tbfieldname9"
        Me.tbfieldname9.PasswordChar = CType(resources.GetObject("tbfieldname9.PasswordChar"), Char)
        Me.tbfieldname9.RightToLeft = CType(resources.GetObject("tbfieldname9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbfieldname9.ScrollBars = CType(resources.GetObject("tbfieldname9.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbfieldname9.Size = CType(resources.GetObject("tbfieldname9.Size"), System.Drawing.Size)
        Me.tbfieldname9.TabIndex = CType(resources.GetObject("tbfieldname9.TabIndex"), Integer)
        Me.tbfieldname9.Text = resources.GetString("tbfieldname9.Text")
        Me.tbfieldname9.TextAlign = CType(resources.GetObject("tbfieldname9.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbfieldname9.Visible = CType(resources.GetObject("tbfieldname9.Visible"), Boolean)
        Me.tbfieldname9.WordWrap = CType(resources.GetObject("tbfieldname9.WordWrap"), Boolean)
        'cbfieldactive9
        Me.cbfieldactive9.AccessibleDescription = resources.GetString("cbfieldactive9.AccessibleDescription")
        Me.cbfieldactive9.AccessibleName = resources.GetString("cbfieldactive9.AccessibleName")
        Me.cbfieldactive9.Anchor = CType(resources.GetObject("cbfieldactive9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbfieldactive9.Appearance = CType(resources.GetObject("cbfieldactive9.Appearance"), System.Windows.Forms.Appearance)
        Me.cbfieldactive9.BackgroundImage = CType(resources.GetObject("cbfieldactive9.BackgroundImage"), System.Drawing.Image)
        Me.cbfieldactive9.CheckAlign = CType(resources.GetObject("cbfieldactive9.CheckAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive9.Dock = CType(resources.GetObject("cbfieldactive9.Dock"), System.Windows.Forms.DockStyle)
        Me.cbfieldactive9.Enabled = CType(resources.GetObject("cbfieldactive9.Enabled"), Boolean)
        Me.cbfieldactive9.FlatStyle = CType(resources.GetObject("cbfieldactive9.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cbfieldactive9.Font = CType(resources.GetObject("cbfieldactive9.Font"), System.Drawing.Font)
        Me.cbfieldactive9.Image = CType(resources.GetObject("cbfieldactive9.Image"), System.Drawing.Image)
        Me.cbfieldactive9.ImageAlign = CType(resources.GetObject("cbfieldactive9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive9.ImageIndex = CType(resources.GetObject("cbfieldactive9.ImageIndex"), Integer)
        Me.cbfieldactive9.ImeMode = CType(resources.GetObject("cbfieldactive9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbfieldactive9.Location = CType(resources.GetObject("cbfieldactive9.Location"), System.Drawing.Point)
        Me.cbfieldactive9.Name = "cbfieldactive9"
        Me.cbfieldactive9.RightToLeft = CType(resources.GetObject("cbfieldactive9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbfieldactive9.Size = CType(resources.GetObject("cbfieldactive9.Size"), System.Drawing.Size)
        Me.cbfieldactive9.TabIndex = CType(resources.GetObject("cbfieldactive9.TabIndex"), Integer)
        Me.cbfieldactive9.Text = resources.GetString("cbfieldactive9.Text")
        Me.cbfieldactive9.TextAlign = CType(resources.GetObject("cbfieldactive9.TextAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive9.Visible = CType(resources.GetObject("cbfieldactive9.Visible"), Boolean)
        'tbfieldcaption8
        Me.tbfieldcaption8.AccessibleDescription = resources.GetString("tbfieldcaption8.AccessibleDescription")
        Me.tbfieldcaption8.AccessibleName = resources.GetString("tbfieldcaption8.AccessibleName")
        Me.tbfieldcaption8.Anchor = CType(resources.GetObject("tbfieldcaption8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbfieldcaption8.AutoSize = CType(resources.GetObject("tbfieldcaption8.AutoSize"), Boolean)
        Me.tbfieldcaption8.BackgroundImage = CType(resources.GetObject("tbfieldcaption8.BackgroundImage"), System.Drawing.Image)
        Me.tbfieldcaption8.Dock = CType(resources.GetObject("tbfieldcaption8.Dock"), System.Windows.Forms.DockStyle)
        Me.tbfieldcaption8.Enabled = CType(resources.GetObject("tbfieldcaption8.Enabled"), Boolean)
        Me.tbfieldcaption8.Font = CType(resources.GetObject("tbfieldcaption8.Font"), System.Drawing.Font)
        Me.tbfieldcaption8.ImeMode = CType(resources.GetObject("tbfieldcaption8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbfieldcaption8.Location = CType(resources.GetObject("tbfieldcaption8.Location"), System.Drawing.Point)
        Me.tbfieldcaption8.MaxLength = CType(resources.GetObject("tbfieldcaption8.MaxLength"), Integer)
        Me.tbfieldcaption8.Multiline = CType(resources.GetObject("tbfieldcaption8.Multiline"), Boolean)
        Me.tbfieldcaption8.Name = "tbfieldcaption8"
        Me.tbfieldcaption8.PasswordChar = CType(resources.GetObject("tbfieldcaption8.PasswordChar"), Char)
        Me.tbfieldcaption8.RightToLeft = CType(resources.GetObject("tbfieldcaption8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbfieldcaption8.ScrollBars = CType(resources.GetObject("tbfieldcaption8.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbfieldcaption8.Size = CType(resources.GetObject("tbfieldcaption8.Size"), System.Drawing.Size)
        Me.tbfieldcaption8.TabIndex = CType(resources.GetObject("tbfieldcaption8.TabIndex"), Integer)
        Me.tbfieldcaption8.Text = resources.GetString("tbfieldcaption8.Text")
        Me.tbfieldcaption8.TextAlign = CType(resources.GetObject("tbfieldcaption8.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbfieldcaption8.Visible = CType(resources.GetObject("tbfieldcaption8.Visible"), Boolean)
        Me.tbfieldcaption8.WordWrap = CType(resources.GetObject("tbfieldcaption8.WordWrap"), Boolean)
        'tbfieldname8
        Me.tbfieldname8.AccessibleDescription = resources.GetString("tbfieldname8.AccessibleDescription")
        Me.tbfieldname8.AccessibleName = resources.GetString("tbfieldname8.AccessibleName")
        Me.tbfieldname8.Anchor = CType(resources.GetObject("tbfieldname8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbfieldname8.AutoSize = CType(resources.GetObject("tbfieldname8.AutoSize"), Boolean)
        Me.tbfieldname8.BackgroundImage = CType(resources.GetObject("tbfieldname8.BackgroundImage"), System.Drawing.Image)
        Me.tbfieldname8.Dock = CType(resources.GetObject("tbfieldname8.Dock"), System.Windows.Forms.DockStyle)
        Me.tbfieldname8.Enabled = CType(resources.GetObject("tbfieldname8.Enabled"), Boolean)
        Me.tbfieldname8.Font = CType(resources.GetObject("tbfieldname8.Font"), System.Drawing.Font)
        Me.tbfieldname8.ImeMode = CType(resources.GetObject("tbfieldname8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbfieldname8.Location = CType(resources.GetObject("tbfieldname8.Location"), System.Drawing.Point)
        Me.tbfieldname8.MaxLength = CType(resources.GetObject("tbfieldname8.MaxLength"), Integer)
        Me.tbfieldname8.Multiline = CType(resources.GetObject("tbfieldname8.Multiline"), Boolean)
        Me.tbfieldname8.Name = "tbfieldname8"
        Me.tbfieldname8.PasswordChar = CType(resources.GetObject("tbfieldname8.PasswordChar"), Char)
        Me.tbfieldname8.RightToLeft = CType(resources.GetObject("tbfieldname8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbfieldname8.ScrollBars = CType(resources.GetObject("tbfieldname8.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbfieldname8.Size = CType(resources.GetObject("tbfieldname8.Size"), System.Drawing.Size)
        Me.tbfieldname8.TabIndex = CType(resources.GetObject("tbfieldname8.TabIndex"), Integer)
        Me.tbfieldname8.Text = resources.GetString("tbfieldname8.Text")
        Me.tbfieldname8.TextAlign = CType(resources.GetObject("tbfieldname8.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbfieldname8.Visible = CType(resources.GetObject("tbfieldname8.Visible"), Boolean)
        Me.tbfieldname8.WordWrap = CType(resources.GetObject("tbfieldname8.WordWrap"), Boolean)
        'cbfieldactive8
        Me.cbfieldactive8.AccessibleDescription = resources.GetString("cbfieldactive8.AccessibleDescription")
        Me.cbfieldactive8.AccessibleName = resources.GetString("cbfieldactive8.AccessibleName")
        Me.cbfieldactive8.Anchor = CType(resources.GetObject("cbfieldactive8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbfieldactive8.Appearance = CType(resources.GetObject("cbfieldactive8.Appearance"), System.Windows.Forms.Appearance)
        Me.cbfieldactive8.BackgroundImage = CType(resources.GetObject("cbfieldactive8.BackgroundImage"), System.Drawing.Image)
        Me.cbfieldactive8.CheckAlign = CType(resources.GetObject("cbfieldactive8.CheckAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive8.Dock = CType(resources.GetObject("cbfieldactive8.Dock"), System.Windows.Forms.DockStyle)
        Me.cbfieldactive8.Enabled = CType(resources.GetObject("cbfieldactive8.Enabled"), Boolean)
        Me.cbfieldactive8.FlatStyle = CType(resources.GetObject("cbfieldactive8.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cbfieldactive8.Font = CType(resources.GetObject("cbfieldactive8.Font"), System.Drawing.Font)
        Me.cbfieldactive8.Image = CType(resources.GetObject("cbfieldactive8.Image"), System.Drawing.Image)
        Me.cbfieldactive8.ImageAlign = CType(resources.GetObject("cbfieldactive8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive8.ImageIndex = CType(resources.GetObject("cbfieldactive8.ImageIndex"), Integer)
        Me.cbfieldactive8.ImeMode = CType(resources.GetObject("cbfieldactive8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbfieldactive8.Location = CType(resources.GetObject("cbfieldactive8.Location"), System.Drawing.Point)
        Me.cbfieldactive8.Name = "cbfieldactive8"
        Me.cbfieldactive8.RightToLeft = CType(resources.GetObject("cbfieldactive8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbfieldactive8.Size = CType(resources.GetObject("cbfieldactive8.Size"), System.Drawing.Size)
        Me.cbfieldactive8.TabIndex = CType(resources.GetObject("cbfieldactive8.TabIndex"), Integer)
        Me.cbfieldactive8.Text = resources.GetString("cbfieldactive8.Text")
        Me.cbfieldactive8.TextAlign = CType(resources.GetObject("cbfieldactive8.TextAlign"), System.Drawing.ContentAlignment)
        Me.cbfieldactive8.Visible = CType(resources.GetObject("cbfieldactive8.Visible"), Boolean)
        'tbfieldcaption7
        Me.tbfieldcaption7.AccessibleDescription = resources.GetString("tbfieldcaption7.AccessibleDescription")
        Me.tbfieldcaption7.AccessibleName = resources.GetString("tbfieldcaption7.AccessibleName")
        Me.tbfieldcaption7.Anchor = CType(resources.GetObject("tbfieldcaption7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbfieldcaption7.AutoSize = CType(resources.GetObject("tbfieldcaption7.AutoSize"), Boolean)
        Me.tbfieldcaption7.BackgroundImage = CType(resources.GetObject("tbfieldcaption7.BackgroundImage"), System.Drawing.Image)
        Me.tbfieldcaption7.Dock = CType(resources.GetObject("tbfieldcaption7.Dock"), System.Windows.Forms.DockStyle)
        Me.tbfieldcaption7.Enabled = CType(resources.GetObject("tbfieldcaption7.Enabled"), Boolean)
        Me.tbfieldcaption7.Font = CType(resources.GetObject("tbfieldcaption7.Font"), System.Drawing.Font)
        Me.tbfieldcaption7.ImeMode = CType(resources.GetObject("tbfieldcaption7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbfieldcaption7.Location = CType(resources.GetObject("tbfieldcaption7.Location"), System.Drawing.Point)
        Me.tbfieldcaption7.MaxLength = CType(resources.GetObject("tbfieldcaption7.MaxLength"), Integer)
        Me.tbfieldcaption7.Multiline = CType(resources.GetObject("tbfieldcaption7.Multiline"), Boolean)
        Me.tbfieldcaption7.Name = "tbfieldcaption7"
        Me.tbfieldcaption7.PasswordChar = CType(resources.GetObject("tbfieldcaption7.PasswordChar"), Char)
        Me.tbfieldcaption7.RightToLeft = CType(resources.GetObject("tbfieldcaption7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbfieldcaption7.ScrollBars = CType(resources.GetObject("tbfieldcaption7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbfieldcaption7.Size = CType(resources.GetObject("tbfieldcaption7.Size"), System.Drawing.Size)
        Me.tbfieldcaption7.TabIndex = CType(resources.GetObject("tbfieldcaption7.TabIndex"), Integer)
        Me.tbfieldcaption7.Text = resources.GetString("tbfieldcaption7.Text")
        Me.tbfieldcaption7.TextAlign = CType(resources.GetObject("tbfieldcaption7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbfieldcaption7.Visible = CType(resources.GetObject("tbfieldcaption7.Visible"), Boolean)
        Me.tbfieldcaption7.WordWrap = CType(resources.GetObject("tbfieldcaption7.WordWrap"), Boolean)
        'tbfieldname7
        Me.tbfieldname7.AccessibleDescription = resources.GetString("tbfieldname7.AccessibleDescription")
        Me.tbfieldname7.AccessibleName = resources.GetString("tbfieldname7.AccessibleName")
        Me.tbfieldname7.Anchor = CType(resources.GetObject("tbfieldname7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbfieldname7.AutoSize = CType(resources.GetObject("tbfieldname7.AutoSize"), Boolean)
        Me.tbfieldname7.BackgroundImage = CType(resources.GetObject("tbfieldname7.BackgroundImage"), System.Drawing.Image)
        Me.tbfieldname7.Dock = CType(resources.GetObject("tbfieldname7.Dock"), System.Windows.Forms.DockStyle)
        Me.tbfieldname7.Enabled = CType(resources.GetObject("tbfieldname7.Enabled"), Boolean)
        Me.tbfieldname7.Font = CType(resources.GetObject("tbfieldname7.Font"), System.Drawing.Font)
        Me.tbfieldname7.ImeMode = CType(resources.GetObject("tbfieldname7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbfieldname7.Location = CType(resources.GetObject("tbfieldname7.Location"), System.Drawing.Point)
        Me.tbfieldname7.MaxLength = CType(resources.GetObject("tbfieldname7.MaxLength"), Integer)
        Me.tbfieldname7.Multiline = CType(resources.GetObject("tbfieldname7.Multiline"), Boolean)
        Me.tbfieldname7.Name = "tbfieldname7"
        Me.tbfieldname7.PasswordChar = CType(resources.GetObject("tbfieldname7.PasswordChar"), Char)
        Me.tbfieldname7.RightToLeft = CType(resources.GetObject("tbfieldname7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbfieldname7.ScrollBars = CType(resources.GetObject("tbfieldname7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbfieldname7.Size = CType(resources.GetObject("tbfieldname7.Size"), System.Drawing.Size)
        Me.tbfieldname7.TabIndex = CType(resources.GetObject("tbfieldname7.TabIndex"), Integer)
        Me.tbfieldname7.Text = resources.GetString("tbfieldname7.Text")
        Me.tbfieldname7.TextAlign = CType(resources.GetObject("tbfieldname7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbfieldname7.Visible = CType(resources.GetObject("tbfieldname7.Visible"), Boolean)
        Me.tbfieldname7.WordWrap = CType(resources.GetObject("tbfieldname7.WordWrap"), Boolean)
        'cbfieldactive7
        Me.cbfieldactive7.AccessibleDescription = resources.GetString("cbfieldactive7.AccessibleDescription")
        Me.cbfieldactive7.AccessibleName = resources.GetString("cbfieldactive7.AccessibleName")
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
