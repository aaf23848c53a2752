<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductDetailsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbModel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mmDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents hlURL As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents btnAddProduct As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents luManufacturer As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents luTaxClass As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblURL As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents tbWeight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbQuantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents luCategory As DevExpress.XtraEditors.LookUpEdit

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProductDetailsForm))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.lblURL = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.tbName = New DevExpress.XtraEditors.TextEdit
        Me.hlURL = New DevExpress.XtraEditors.HyperLinkEdit
        Me.mmDescription = New DevExpress.XtraEditors.MemoEdit
        Me.tbModel = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.Label8 = New System.Windows.Forms.Label
        Me.luCategory = New DevExpress.XtraEditors.LookUpEdit
        Me.cbStatus = New DevExpress.XtraEditors.CheckEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbWeight = New DevExpress.XtraEditors.TextEdit
        Me.luTaxClass = New DevExpress.XtraEditors.LookUpEdit
        Me.luManufacturer = New DevExpress.XtraEditors.LookUpEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbQuantity = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbPrice = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnAddProduct = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.tbName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hlURL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mmDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.luCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.luTaxClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.luManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AccessibleDescription = resources.GetString("XtraTabControl1.AccessibleDescription")
        Me.XtraTabControl1.AccessibleName = resources.GetString("XtraTabControl1.AccessibleName")
        Me.XtraTabControl1.Anchor = CType(resources.GetObject("XtraTabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.BackgroundImage = CType(resources.GetObject("XtraTabControl1.BackgroundImage"), System.Drawing.Image)
        Me.XtraTabControl1.BorderStyle = CType(resources.GetObject("XtraTabControl1.BorderStyle"), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.XtraTabControl1.BorderStylePage = CType(resources.GetObject("XtraTabControl1.BorderStylePage"), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.XtraTabControl1.Dock = CType(resources.GetObject("XtraTabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.XtraTabControl1.Enabled = CType(resources.GetObject("XtraTabControl1.Enabled"), Boolean)
        Me.XtraTabControl1.Font = CType(resources.GetObject("XtraTabControl1.Font"), System.Drawing.Font)
        Me.XtraTabControl1.HeaderAutoFill = CType(resources.GetObject("XtraTabControl1.HeaderAutoFill"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.HeaderButtons = CType(resources.GetObject("XtraTabControl1.HeaderButtons"), DevExpress.XtraTab.TabButtons)
        Me.XtraTabControl1.HeaderButtonsShowMode = CType(resources.GetObject("XtraTabControl1.HeaderButtonsShowMode"), DevExpress.XtraTab.TabButtonShowMode)
        Me.XtraTabControl1.HeaderLocation = CType(resources.GetObject("XtraTabControl1.HeaderLocation"), DevExpress.XtraTab.TabHeaderLocation)
        Me.XtraTabControl1.HeaderOrientation = CType(resources.GetObject("XtraTabControl1.HeaderOrientation"), DevExpress.XtraTab.TabOrientation)
        Me.XtraTabControl1.Images = resources.GetObject("XtraTabControl1.Images")
        Me.XtraTabControl1.ImeMode = CType(resources.GetObject("XtraTabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.XtraTabControl1.Location = CType(resources.GetObject("XtraTabControl1.Location"), System.Drawing.Point)
        Me.XtraTabControl1.MultiLine = CType(resources.GetObject("XtraTabControl1.MultiLine"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PageImagePosition = CType(resources.GetObject("XtraTabControl1.PageImagePosition"), DevExpress.XtraTab.TabPageImagePosition)
        Me.XtraTabControl1.PaintStyleName = resources.GetString("XtraTabControl1.PaintStyleName")
        Me.XtraTabControl1.RightToLeft = CType(resources.GetObject("XtraTabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.ShowHeaderFocus = CType(resources.GetObject("XtraTabControl1.ShowHeaderFocus"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.ShowTabHeader = CType(resources.GetObject("XtraTabControl1.ShowTabHeader"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.ShowToolTips = CType(resources.GetObject("XtraTabControl1.ShowToolTips"), DevExpress.Utils.DefaultBoolean)
        Me.XtraTabControl1.Size = CType(resources.GetObject("XtraTabControl1.Size"), System.Drawing.Size)
        Me.XtraTabControl1.TabIndex = CType(resources.GetObject("XtraTabControl1.TabIndex"), Integer)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        Me.XtraTabControl1.Text = resources.GetString("XtraTabControl1.Text")
        Me.XtraTabControl1.Visible = CType(resources.GetObject("XtraTabControl1.Visible"), Boolean)
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.AccessibleDescription = resources.GetString("XtraTabPage1.AccessibleDescription")
        Me.XtraTabPage1.AccessibleName = resources.GetString("XtraTabPage1.AccessibleName")
        Me.XtraTabPage1.AutoScroll = CType(resources.GetObject("XtraTabPage1.AutoScroll"), Boolean)
        Me.XtraTabPage1.AutoScrollMargin = CType(resources.GetObject("XtraTabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.XtraTabPage1.AutoScrollMinSize = CType(resources.GetObject("XtraTabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.XtraTabPage1.BackgroundImage = CType(resources.GetObject("XtraTabPage1.BackgroundImage"), System.Drawing.Image)
        Me.XtraTabPage1.Controls.Add(Me.lblURL)
        Me.XtraTabPage1.Controls.Add(Me.lblName)
        Me.XtraTabPage1.Controls.Add(Me.lblDescription)
        Me.XtraTabPage1.Controls.Add(Me.tbName)
        Me.XtraTabPage1.Controls.Add(Me.hlURL)
        Me.XtraTabPage1.Controls.Add(Me.mmDescription)
        Me.XtraTabPage1.Enabled = CType(resources.GetObject("XtraTabPage1.Enabled"), Boolean)
        Me.XtraTabPage1.Font = CType(resources.GetObject("XtraTabPage1.Font"), System.Drawing.Font)
        Me.XtraTabPage1.ImeMode = CType(resources.GetObject("XtraTabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.RightToLeft = CType(resources.GetObject("XtraTabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.XtraTabPage1.Size = CType(resources.GetObject("XtraTabPage1.Size"), System.Drawing.Size)
        Me.XtraTabPage1.Text = resources.GetString("XtraTabPage1.Text")
        Me.XtraTabPage1.Tooltip = resources.GetString("XtraTabPage1.Tooltip")
        '
        'lblURL
        '
        Me.lblURL.AccessibleDescription = resources.GetString("lblURL.AccessibleDescription")
        Me.lblURL.AccessibleName = resources.GetString("lblURL.AccessibleName")
        Me.lblURL.Anchor = CType(resources.GetObject("lblURL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblURL.AutoSize = CType(resources.GetObject("lblURL.AutoSize"), Boolean)
        Me.lblURL.Dock = CType(resources.GetObject("lblURL.Dock"), System.Windows.Forms.DockStyle)
        Me.lblURL.Enabled = CType(resources.GetObject("lblURL.Enabled"), Boolean)
        Me.lblURL.Font = CType(resources.GetObject("lblURL.Font"), System.Drawing.Font)
        Me.lblURL.Image = CType(resources.GetObject("lblURL.Image"), System.Drawing.Image)
        Me.lblURL.ImageAlign = CType(resources.GetObject("lblURL.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblURL.ImageIndex = CType(resources.GetObject("lblURL.ImageIndex"), Integer)
        Me.lblURL.ImeMode = CType(resources.GetObject("lblURL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblURL.Location = CType(resources.GetObject("lblURL.Location"), System.Drawing.Point)
        Me.lblURL.Name = "lblURL"
        Me.lblURL.RightToLeft = CType(resources.GetObject("lblURL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblURL.Size = CType(resources.GetObject("lblURL.Size"), System.Drawing.Size)
        Me.lblURL.TabIndex = CType(resources.GetObject("lblURL.TabIndex"), Integer)
        Me.lblURL.Text = resources.GetString("lblURL.Text")
        Me.lblURL.TextAlign = CType(resources.GetObject("lblURL.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblURL.Visible = CType(resources.GetObject("lblURL.Visible"), Boolean)
        '
        'lblName
        '
        Me.lblName.AccessibleDescription = resources.GetString("lblName.AccessibleDescription")
        Me.lblName.AccessibleName = resources.GetString("lblName.AccessibleName")
        Me.lblName.Anchor = CType(resources.GetObject("lblName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblName.AutoSize = CType(resources.GetObject("lblName.AutoSize"), Boolean)
        Me.lblName.Dock = CType(resources.GetObject("lblName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblName.Enabled = CType(resources.GetObject("lblName.Enabled"), Boolean)
        Me.lblName.Font = CType(resources.GetObject("lblName.Font"), System.Drawing.Font)
        Me.lblName.Image = CType(resources.GetObject("lblName.Image"), System.Drawing.Image)
        Me.lblName.ImageAlign = CType(resources.GetObject("lblName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblName.ImageIndex = CType(resources.GetObject("lblName.ImageIndex"), Integer)
        Me.lblName.ImeMode = CType(resources.GetObject("lblName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblName.Location = CType(resources.GetObject("lblName.Location"), System.Drawing.Point)
        Me.lblName.Name = "lblName"
        Me.lblName.RightToLeft = CType(resources.GetObject("lblName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblName.Size = CType(resources.GetObject("lblName.Size"), System.Drawing.Size)
        Me.lblName.TabIndex = CType(resources.GetObject("lblName.TabIndex"), Integer)
        Me.lblName.Text = resources.GetString("lblName.Text")
        Me.lblName.TextAlign = CType(resources.GetObject("lblName.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblName.Visible = CType(resources.GetObject("lblName.Visible"), Boolean)
        '
        'lblDescription
        '
        Me.lblDescription.AccessibleDescription = resources.GetString("lblDescription.AccessibleDescription")
        Me.lblDescription.AccessibleName = resources.GetString("lblDescription.AccessibleName")
        Me.lblDescription.Anchor = CType(resources.GetObject("lblDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblDescription.AutoSize = CType(resources.GetObject("lblDescription.AutoSize"), Boolean)
        Me.lblDescription.Dock = CType(resources.GetObject("lblDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.lblDescription.Enabled = CType(resources.GetObject("lblDescription.Enabled"), Boolean)
        Me.lblDescription.Font = CType(resources.GetObject("lblDescription.Font"), System.Drawing.Font)
        Me.lblDescription.Image = CType(resources.GetObject("lblDescription.Image"), System.Drawing.Image)
        Me.lblDescription.ImageAlign = CType(resources.GetObject("lblDescription.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblDescription.ImageIndex = CType(resources.GetObject("lblDescription.ImageIndex"), Integer)
        Me.lblDescription.ImeMode = CType(resources.GetObject("lblDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblDescription.Location = CType(resources.GetObject("lblDescription.Location"), System.Drawing.Point)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.RightToLeft = CType(resources.GetObject("lblDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblDescription.Size = CType(resources.GetObject("lblDescription.Size"), System.Drawing.Size)
        Me.lblDescription.TabIndex = CType(resources.GetObject("lblDescription.TabIndex"), Integer)
        Me.lblDescription.Text = resources.GetString("lblDescription.Text")
        Me.lblDescription.TextAlign = CType(resources.GetObject("lblDescription.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblDescription.Visible = CType(resources.GetObject("lblDescription.Visible"), Boolean)
        '
        'tbName
        '
        Me.tbName.Anchor = CType(resources.GetObject("tbName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbName.BackgroundImage = CType(resources.GetObject("tbName.BackgroundImage"), System.Drawing.Image)
        Me.tbName.Dock = CType(resources.GetObject("tbName.Dock"), System.Windows.Forms.DockStyle)
        Me.tbName.EditValue = resources.GetObject("tbName.EditValue")
        Me.tbName.Enabled = CType(resources.GetObject("tbName.Enabled"), Boolean)
        Me.tbName.ImeMode = CType(resources.GetObject("tbName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbName.Location = CType(resources.GetObject("tbName.Location"), System.Drawing.Point)
        Me.tbName.Name = "tbName"
        Me.tbName.Properties.AccessibleDescription = resources.GetString("tbName.Properties.AccessibleDescription")
        Me.tbName.Properties.AccessibleName = resources.GetString("tbName.Properties.AccessibleName")
        Me.tbName.Properties.AutoHeight = CType(resources.GetObject("tbName.Properties.AutoHeight"), Boolean)
        Me.tbName.Properties.Mask.AutoComplete = CType(resources.GetObject("tbName.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.tbName.Properties.Mask.BeepOnError = CType(resources.GetObject("tbName.Properties.Mask.BeepOnError"), Boolean)
        Me.tbName.Properties.Mask.EditMask = resources.GetString("tbName.Properties.Mask.EditMask")
        Me.tbName.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("tbName.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.tbName.Properties.Mask.MaskType = CType(resources.GetObject("tbName.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.tbName.Properties.Mask.PlaceHolder = CType(resources.GetObject("tbName.Properties.Mask.PlaceHolder"), Char)
        Me.tbName.Properties.Mask.SaveLiteral = CType(resources.GetObject("tbName.Properties.Mask.SaveLiteral"), Boolean)
        Me.tbName.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("tbName.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.tbName.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("tbName.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.tbName.Properties.NullText = resources.GetString("tbName.Properties.NullText")
        Me.tbName.RightToLeft = CType(resources.GetObject("tbName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbName.Size = CType(resources.GetObject("tbName.Size"), System.Drawing.Size)
        Me.tbName.TabIndex = CType(resources.GetObject("tbName.TabIndex"), Integer)
        Me.tbName.ToolTip = resources.GetString("tbName.ToolTip")
        Me.tbName.ToolTipIconType = CType(resources.GetObject("tbName.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.tbName.ToolTipTitle = resources.GetString("tbName.ToolTipTitle")
        Me.tbName.Visible = CType(resources.GetObject("tbName.Visible"), Boolean)
        '
        'hlURL
        '
        Me.hlURL.Anchor = CType(resources.GetObject("hlURL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.hlURL.BackgroundImage = CType(resources.GetObject("hlURL.BackgroundImage"), System.Drawing.Image)
        Me.hlURL.Dock = CType(resources.GetObject("hlURL.Dock"), System.Windows.Forms.DockStyle)
        Me.hlURL.EditValue = resources.GetObject("hlURL.EditValue")
        Me.hlURL.Enabled = CType(resources.GetObject("hlURL.Enabled"), Boolean)
        Me.hlURL.ImeMode = CType(resources.GetObject("hlURL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.hlURL.Location = CType(resources.GetObject("hlURL.Location"), System.Drawing.Point)
        Me.hlURL.Name = "hlURL"
        Me.hlURL.Properties.AccessibleDescription = resources.GetString("hlURL.Properties.AccessibleDescription")
        Me.hlURL.Properties.AccessibleName = resources.GetString("hlURL.Properties.AccessibleName")
        Me.hlURL.Properties.AutoHeight = CType(resources.GetObject("hlURL.Properties.AutoHeight"), Boolean)
        Me.hlURL.Properties.Mask.AutoComplete = CType(resources.GetObject("hlURL.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.hlURL.Properties.Mask.BeepOnError = CType(resources.GetObject("hlURL.Properties.Mask.BeepOnError"), Boolean)
        Me.hlURL.Properties.Mask.EditMask = resources.GetString("hlURL.Properties.Mask.EditMask")
        Me.hlURL.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("hlURL.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.hlURL.Properties.Mask.MaskType = CType(resources.GetObject("hlURL.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.hlURL.Properties.Mask.PlaceHolder = CType(resources.GetObject("hlURL.Properties.Mask.PlaceHolder"), Char)
        Me.hlURL.Properties.Mask.SaveLiteral = CType(resources.GetObject("hlURL.Properties.Mask.SaveLiteral"), Boolean)
        Me.hlURL.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("hlURL.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.hlURL.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("hlURL.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.hlURL.Properties.NullText = resources.GetString("hlURL.Properties.NullText")
        Me.hlURL.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.hlURL.RightToLeft = CType(resources.GetObject("hlURL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlURL.Size = CType(resources.GetObject("hlURL.Size"), System.Drawing.Size)
        Me.hlURL.TabIndex = CType(resources.GetObject("hlURL.TabIndex"), Integer)
        Me.hlURL.ToolTip = resources.GetString("hlURL.ToolTip")
        Me.hlURL.ToolTipIconType = CType(resources.GetObject("hlURL.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.hlURL.ToolTipTitle = resources.GetString("hlURL.ToolTipTitle")
        Me.hlURL.Visible = CType(resources.GetObject("hlURL.Visible"), Boolean)
        '
        'mmDescription
        '
        Me.mmDescription.Anchor = CType(resources.GetObject("mmDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.mmDescription.BackgroundImage = CType(resources.GetObject("mmDescription.BackgroundImage"), System.Drawing.Image)
        Me.mmDescription.Dock = CType(resources.GetObject("mmDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.mmDescription.EditValue = resources.GetObject("mmDescription.EditValue")
        Me.mmDescription.Enabled = CType(resources.GetObject("mmDescription.Enabled"), Boolean)
        Me.mmDescription.ImeMode = CType(resources.GetObject("mmDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.mmDescription.Location = CType(resources.GetObject("mmDescription.Location"), System.Drawing.Point)
        Me.mmDescription.Name = "mmDescription"
        Me.mmDescription.Properties.AccessibleDescription = resources.GetString("mmDescription.Properties.AccessibleDescription")
        Me.mmDescription.Properties.AccessibleName = resources.GetString("mmDescription.Properties.AccessibleName")
        Me.mmDescription.Properties.NullText = resources.GetString("mmDescription.Properties.NullText")
        Me.mmDescription.RightToLeft = CType(resources.GetObject("mmDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.mmDescription.Size = CType(resources.GetObject("mmDescription.Size"), System.Drawing.Size)
        Me.mmDescription.TabIndex = CType(resources.GetObject("mmDescription.TabIndex"), Integer)
        Me.mmDescription.ToolTip = resources.GetString("mmDescription.ToolTip")
        Me.mmDescription.ToolTipIconType = CType(resources.GetObject("mmDescription.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.mmDescription.ToolTipTitle = resources.GetString("mmDescription.ToolTipTitle")
        Me.mmDescription.Visible = CType(resources.GetObject("mmDescription.Visible"), Boolean)
        '
        'tbModel
        '
        Me.tbModel.Anchor = CType(resources.GetObject("tbModel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbModel.BackgroundImage = CType(resources.GetObject("tbModel.BackgroundImage"), System.Drawing.Image)
        Me.tbModel.Dock = CType(resources.GetObject("tbModel.Dock"), System.Windows.Forms.DockStyle)
        Me.tbModel.EditValue = resources.GetObject("tbModel.EditValue")
        Me.tbModel.Enabled = CType(resources.GetObject("tbModel.Enabled"), Boolean)
        Me.tbModel.ImeMode = CType(resources.GetObject("tbModel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbModel.Location = CType(resources.GetObject("tbModel.Location"), System.Drawing.Point)
        Me.tbModel.Name = "tbModel"
        Me.tbModel.Properties.AccessibleDescription = resources.GetString("tbModel.Properties.AccessibleDescription")
        Me.tbModel.Properties.AccessibleName = resources.GetString("tbModel.Properties.AccessibleName")
        Me.tbModel.Properties.AutoHeight = CType(resources.GetObject("tbModel.Properties.AutoHeight"), Boolean)
        Me.tbModel.Properties.Mask.AutoComplete = CType(resources.GetObject("tbModel.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.tbModel.Properties.Mask.BeepOnError = CType(resources.GetObject("tbModel.Properties.Mask.BeepOnError"), Boolean)
        Me.tbModel.Properties.Mask.EditMask = resources.GetString("tbModel.Properties.Mask.EditMask")
        Me.tbModel.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("tbModel.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.tbModel.Properties.Mask.MaskType = CType(resources.GetObject("tbModel.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.tbModel.Properties.Mask.PlaceHolder = CType(resources.GetObject("tbModel.Properties.Mask.PlaceHolder"), Char)
        Me.tbModel.Properties.Mask.SaveLiteral = CType(resources.GetObject("tbModel.Properties.Mask.SaveLiteral"), Boolean)
        Me.tbModel.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("tbModel.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.tbModel.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("tbModel.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.tbModel.Properties.NullText = resources.GetString("tbModel.Properties.NullText")
        Me.tbModel.RightToLeft = CType(resources.GetObject("tbModel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbModel.Size = CType(resources.GetObject("tbModel.Size"), System.Drawing.Size)
        Me.tbModel.TabIndex = CType(resources.GetObject("tbModel.TabIndex"), Integer)
        Me.tbModel.ToolTip = resources.GetString("tbModel.ToolTip")
        Me.tbModel.ToolTipIconType = CType(resources.GetObject("tbModel.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.tbModel.ToolTipTitle = resources.GetString("tbModel.ToolTipTitle")
        Me.tbModel.Visible = CType(resources.GetObject("tbModel.Visible"), Boolean)
        '
        'GroupControl1
        '
        Me.GroupControl1.AccessibleDescription = resources.GetString("GroupControl1.AccessibleDescription")
        Me.GroupControl1.AccessibleName = resources.GetString("GroupControl1.AccessibleName")
        Me.GroupControl1.Anchor = CType(resources.GetObject("GroupControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AutoScrollMargin = CType(resources.GetObject("GroupControl1.AutoScrollMargin"), System.Drawing.Size)
        Me.GroupControl1.AutoScrollMinSize = CType(resources.GetObject("GroupControl1.AutoScrollMinSize"), System.Drawing.Size)
        Me.GroupControl1.BackgroundImage = CType(resources.GetObject("GroupControl1.BackgroundImage"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.luCategory)
        Me.GroupControl1.Controls.Add(Me.cbStatus)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.tbWeight)
        Me.GroupControl1.Controls.Add(Me.luTaxClass)
        Me.GroupControl1.Controls.Add(Me.luManufacturer)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.tbQuantity)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.tbPrice)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.tbModel)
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
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'luCategory
        '
        Me.luCategory.Anchor = CType(resources.GetObject("luCategory.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.luCategory.BackgroundImage = CType(resources.GetObject("luCategory.BackgroundImage"), System.Drawing.Image)
        Me.luCategory.Dock = CType(resources.GetObject("luCategory.Dock"), System.Windows.Forms.DockStyle)
        Me.luCategory.EditValue = resources.GetObject("luCategory.EditValue")
        Me.luCategory.Enabled = CType(resources.GetObject("luCategory.Enabled"), Boolean)
        Me.luCategory.ImeMode = CType(resources.GetObject("luCategory.ImeMode"), System.Windows.Forms.ImeMode)
        Me.luCategory.Location = CType(resources.GetObject("luCategory.Location"), System.Drawing.Point)
        Me.luCategory.Name = "luCategory"
        Me.luCategory.Properties.AccessibleDescription = resources.GetString("luCategory.Properties.AccessibleDescription")
        Me.luCategory.Properties.AccessibleName = resources.GetString("luCategory.Properties.AccessibleName")
        Me.luCategory.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.luCategory.Properties.AutoHeight = CType(resources.GetObject("luCategory.Properties.AutoHeight"), Boolean)
        Me.luCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.luCategory.Properties.Mask.AutoComplete = CType(resources.GetObject("luCategory.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.luCategory.Properties.Mask.BeepOnError = CType(resources.GetObject("luCategory.Properties.Mask.BeepOnError"), Boolean)
        Me.luCategory.Properties.Mask.EditMask = resources.GetString("luCategory.Properties.Mask.EditMask")
        Me.luCategory.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("luCategory.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.luCategory.Properties.Mask.MaskType = CType(resources.GetObject("luCategory.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.luCategory.Properties.Mask.PlaceHolder = CType(resources.GetObject("luCategory.Properties.Mask.PlaceHolder"), Char)
        Me.luCategory.Properties.Mask.SaveLiteral = CType(resources.GetObject("luCategory.Properties.Mask.SaveLiteral"), Boolean)
        Me.luCategory.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("luCategory.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.luCategory.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("luCategory.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.luCategory.Properties.NullText = resources.GetString("luCategory.Properties.NullText")
        Me.luCategory.RightToLeft = CType(resources.GetObject("luCategory.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.luCategory.Size = CType(resources.GetObject("luCategory.Size"), System.Drawing.Size)
        Me.luCategory.TabIndex = CType(resources.GetObject("luCategory.TabIndex"), Integer)
        Me.luCategory.ToolTip = resources.GetString("luCategory.ToolTip")
        Me.luCategory.ToolTipIconType = CType(resources.GetObject("luCategory.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.luCategory.ToolTipTitle = resources.GetString("luCategory.ToolTipTitle")
        Me.luCategory.Visible = CType(resources.GetObject("luCategory.Visible"), Boolean)
        '
        'cbStatus
        '
        Me.cbStatus.Anchor = CType(resources.GetObject("cbStatus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbStatus.BackgroundImage = CType(resources.GetObject("cbStatus.BackgroundImage"), System.Drawing.Image)
        Me.cbStatus.Dock = CType(resources.GetObject("cbStatus.Dock"), System.Windows.Forms.DockStyle)
        Me.cbStatus.EditValue = resources.GetObject("cbStatus.EditValue")
        Me.cbStatus.Enabled = CType(resources.GetObject("cbStatus.Enabled"), Boolean)
        Me.cbStatus.ImeMode = CType(resources.GetObject("cbStatus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbStatus.Location = CType(resources.GetObject("cbStatus.Location"), System.Drawing.Point)
        Me.cbStatus.Name = "cbStatus"
        Me.cbStatus.Properties.AccessibleDescription = resources.GetString("cbStatus.Properties.AccessibleDescription")
        Me.cbStatus.Properties.AccessibleName = resources.GetString("cbStatus.Properties.AccessibleName")
        Me.cbStatus.Properties.AutoHeight = CType(resources.GetObject("cbStatus.Properties.AutoHeight"), Boolean)
        Me.cbStatus.Properties.Caption = resources.GetString("cbStatus.Properties.Caption")
        Me.cbStatus.Properties.NullText = resources.GetString("cbStatus.Properties.NullText")
        Me.cbStatus.RightToLeft = CType(resources.GetObject("cbStatus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbStatus.Size = CType(resources.GetObject("cbStatus.Size"), System.Drawing.Size)
        Me.cbStatus.TabIndex = CType(resources.GetObject("cbStatus.TabIndex"), Integer)
        Me.cbStatus.ToolTip = resources.GetString("cbStatus.ToolTip")
        Me.cbStatus.ToolTipIconType = CType(resources.GetObject("cbStatus.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.cbStatus.ToolTipTitle = resources.GetString("cbStatus.ToolTipTitle")
        Me.cbStatus.Visible = CType(resources.GetObject("cbStatus.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'tbWeight
        '
        Me.tbWeight.Anchor = CType(resources.GetObject("tbWeight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbWeight.BackgroundImage = CType(resources.GetObject("tbWeight.BackgroundImage"), System.Drawing.Image)
        Me.tbWeight.Dock = CType(resources.GetObject("tbWeight.Dock"), System.Windows.Forms.DockStyle)
        Me.tbWeight.EditValue = resources.GetObject("tbWeight.EditValue")
        Me.tbWeight.Enabled = CType(resources.GetObject("tbWeight.Enabled"), Boolean)
        Me.tbWeight.ImeMode = CType(resources.GetObject("tbWeight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbWeight.Location = CType(resources.GetObject("tbWeight.Location"), System.Drawing.Point)
        Me.tbWeight.Name = "tbWeight"
        Me.tbWeight.Properties.AccessibleDescription = resources.GetString("tbWeight.Properties.AccessibleDescription")
        Me.tbWeight.Properties.AccessibleName = resources.GetString("tbWeight.Properties.AccessibleName")
        Me.tbWeight.Properties.AutoHeight = CType(resources.GetObject("tbWeight.Properties.AutoHeight"), Boolean)
        Me.tbWeight.Properties.Mask.AutoComplete = CType(resources.GetObject("tbWeight.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.tbWeight.Properties.Mask.BeepOnError = CType(resources.GetObject("tbWeight.Properties.Mask.BeepOnError"), Boolean)
        Me.tbWeight.Properties.Mask.EditMask = resources.GetString("tbWeight.Properties.Mask.EditMask")
        Me.tbWeight.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("tbWeight.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.tbWeight.Properties.Mask.MaskType = CType(resources.GetObject("tbWeight.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.tbWeight.Properties.Mask.PlaceHolder = CType(resources.GetObject("tbWeight.Properties.Mask.PlaceHolder"), Char)
        Me.tbWeight.Properties.Mask.SaveLiteral = CType(resources.GetObject("tbWeight.Properties.Mask.SaveLiteral"), Boolean)
        Me.tbWeight.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("tbWeight.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.tbWeight.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("tbWeight.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.tbWeight.Properties.NullText = resources.GetString("tbWeight.Properties.NullText")
        Me.tbWeight.RightToLeft = CType(resources.GetObject("tbWeight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbWeight.Size = CType(resources.GetObject("tbWeight.Size"), System.Drawing.Size)
        Me.tbWeight.TabIndex = CType(resources.GetObject("tbWeight.TabIndex"), Integer)
        Me.tbWeight.ToolTip = resources.GetString("tbWeight.ToolTip")
        Me.tbWeight.ToolTipIconType = CType(resources.GetObject("tbWeight.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.tbWeight.ToolTipTitle = resources.GetString("tbWeight.ToolTipTitle")
        Me.tbWeight.Visible = CType(resources.GetObject("tbWeight.Visible"), Boolean)
        '
        'luTaxClass
        '
        Me.luTaxClass.Anchor = CType(resources.GetObject("luTaxClass.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.luTaxClass.BackgroundImage = CType(resources.GetObject("luTaxClass.BackgroundImage"), System.Drawing.Image)
        Me.luTaxClass.Dock = CType(resources.GetObject("luTaxClass.Dock"), System.Windows.Forms.DockStyle)
        Me.luTaxClass.EditValue = resources.GetObject("luTaxClass.EditValue")
        Me.luTaxClass.Enabled = CType(resources.GetObject("luTaxClass.Enabled"), Boolean)
        Me.luTaxClass.ImeMode = CType(resources.GetObject("luTaxClass.ImeMode"), System.Windows.Forms.ImeMode)
        Me.luTaxClass.Location = CType(resources.GetObject("luTaxClass.Location"), System.Drawing.Point)
        Me.luTaxClass.Name = "luTaxClass"
        Me.luTaxClass.Properties.AccessibleDescription = resources.GetString("luTaxClass.Properties.AccessibleDescription")
        Me.luTaxClass.Properties.AccessibleName = resources.GetString("luTaxClass.Properties.AccessibleName")
        Me.luTaxClass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.luTaxClass.Properties.AutoHeight = CType(resources.GetObject("luTaxClass.Properties.AutoHeight"), Boolean)
        Me.luTaxClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.luTaxClass.Properties.Mask.AutoComplete = CType(resources.GetObject("luTaxClass.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.luTaxClass.Properties.Mask.BeepOnError = CType(resources.GetObject("luTaxClass.Properties.Mask.BeepOnError"), Boolean)
        Me.luTaxClass.Properties.Mask.EditMask = resources.GetString("luTaxClass.Properties.Mask.EditMask")
        Me.luTaxClass.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("luTaxClass.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.luTaxClass.Properties.Mask.MaskType = CType(resources.GetObject("luTaxClass.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.luTaxClass.Properties.Mask.PlaceHolder = CType(resources.GetObject("luTaxClass.Properties.Mask.PlaceHolder"), Char)
        Me.luTaxClass.Properties.Mask.SaveLiteral = CType(resources.GetObject("luTaxClass.Properties.Mask.SaveLiteral"), Boolean)
        Me.luTaxClass.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("luTaxClass.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.luTaxClass.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("luTaxClass.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.luTaxClass.Properties.NullText = resources.GetString("luTaxClass.Properties.NullText")
        Me.luTaxClass.RightToLeft = CType(resources.GetObject("luTaxClass.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.luTaxClass.Size = CType(resources.GetObject("luTaxClass.Size"), System.Drawing.Size)
        Me.luTaxClass.TabIndex = CType(resources.GetObject("luTaxClass.TabIndex"), Integer)
        Me.luTaxClass.ToolTip = resources.GetString("luTaxClass.ToolTip")
        Me.luTaxClass.ToolTipIconType = CType(resources.GetObject("luTaxClass.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.luTaxClass.ToolTipTitle = resources.GetString("luTaxClass.ToolTipTitle")
        Me.luTaxClass.Visible = CType(resources.GetObject("luTaxClass.Visible"), Boolean)
        '
        'luManufacturer
        '
        Me.luManufacturer.Anchor = CType(resources.GetObject("luManufacturer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.luManufacturer.BackgroundImage = CType(resources.GetObject("luManufacturer.BackgroundImage"), System.Drawing.Image)
        Me.luManufacturer.Dock = CType(resources.GetObject("luManufacturer.Dock"), System.Windows.Forms.DockStyle)
        Me.luManufacturer.EditValue = resources.GetObject("luManufacturer.EditValue")
        Me.luManufacturer.Enabled = CType(resources.GetObject("luManufacturer.Enabled"), Boolean)
        Me.luManufacturer.ImeMode = CType(resources.GetObject("luManufacturer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.luManufacturer.Location = CType(resources.GetObject("luManufacturer.Location"), System.Drawing.Point)
        Me.luManufacturer.Name = "luManufacturer"
        Me.luManufacturer.Properties.AccessibleDescription = resources.GetString("luManufacturer.Properties.AccessibleDescription")
        Me.luManufacturer.Properties.AccessibleName = resources.GetString("luManufacturer.Properties.AccessibleName")
        Me.luManufacturer.Properties.AutoHeight = CType(resources.GetObject("luManufacturer.Properties.AutoHeight"), Boolean)
        Me.luManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.luManufacturer.Properties.Mask.AutoComplete = CType(resources.GetObject("luManufacturer.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.luManufacturer.Properties.Mask.BeepOnError = CType(resources.GetObject("luManufacturer.Properties.Mask.BeepOnError"), Boolean)
        Me.luManufacturer.Properties.Mask.EditMask = resources.GetString("luManufacturer.Properties.Mask.EditMask")
        Me.luManufacturer.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("luManufacturer.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.luManufacturer.Properties.Mask.MaskType = CType(resources.GetObject("luManufacturer.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.luManufacturer.Properties.Mask.PlaceHolder = CType(resources.GetObject("luManufacturer.Properties.Mask.PlaceHolder"), Char)
        Me.luManufacturer.Properties.Mask.SaveLiteral = CType(resources.GetObject("luManufacturer.Properties.Mask.SaveLiteral"), Boolean)
        Me.luManufacturer.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("luManufacturer.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.luManufacturer.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("luManufacturer.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.luManufacturer.Properties.NullText = resources.GetString("luManufacturer.Properties.NullText")
        Me.luManufacturer.RightToLeft = CType(resources.GetObject("luManufacturer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.luManufacturer.Size = CType(resources.GetObject("luManufacturer.Size"), System.Drawing.Size)
        Me.luManufacturer.TabIndex = CType(resources.GetObject("luManufacturer.TabIndex"), Integer)
        Me.luManufacturer.ToolTip = resources.GetString("luManufacturer.ToolTip")
        Me.luManufacturer.ToolTipIconType = CType(resources.GetObject("luManufacturer.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.luManufacturer.ToolTipTitle = resources.GetString("luManufacturer.ToolTipTitle")
        Me.luManufacturer.Visible = CType(resources.GetObject("luManufacturer.Visible"), Boolean)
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
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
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
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'tbQuantity
        '
        Me.tbQuantity.Anchor = CType(resources.GetObject("tbQuantity.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbQuantity.BackgroundImage = CType(resources.GetObject("tbQuantity.BackgroundImage"), System.Drawing.Image)
        Me.tbQuantity.Dock = CType(resources.GetObject("tbQuantity.Dock"), System.Windows.Forms.DockStyle)
        Me.tbQuantity.EditValue = resources.GetObject("tbQuantity.EditValue")
        Me.tbQuantity.Enabled = CType(resources.GetObject("tbQuantity.Enabled"), Boolean)
        Me.tbQuantity.ImeMode = CType(resources.GetObject("tbQuantity.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbQuantity.Location = CType(resources.GetObject("tbQuantity.Location"), System.Drawing.Point)
        Me.tbQuantity.Name = "tbQuantity"
        Me.tbQuantity.Properties.AccessibleDescription = resources.GetString("tbQuantity.Properties.AccessibleDescription")
        Me.tbQuantity.Properties.AccessibleName = resources.GetString("tbQuantity.Properties.AccessibleName")
        Me.tbQuantity.Properties.AutoHeight = CType(resources.GetObject("tbQuantity.Properties.AutoHeight"), Boolean)
        Me.tbQuantity.Properties.Mask.AutoComplete = CType(resources.GetObject("tbQuantity.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.tbQuantity.Properties.Mask.BeepOnError = CType(resources.GetObject("tbQuantity.Properties.Mask.BeepOnError"), Boolean)
        Me.tbQuantity.Properties.Mask.EditMask = resources.GetString("tbQuantity.Properties.Mask.EditMask")
        Me.tbQuantity.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("tbQuantity.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.tbQuantity.Properties.Mask.MaskType = CType(resources.GetObject("tbQuantity.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.tbQuantity.Properties.Mask.PlaceHolder = CType(resources.GetObject("tbQuantity.Properties.Mask.PlaceHolder"), Char)
        Me.tbQuantity.Properties.Mask.SaveLiteral = CType(resources.GetObject("tbQuantity.Properties.Mask.SaveLiteral"), Boolean)
        Me.tbQuantity.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("tbQuantity.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.tbQuantity.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("tbQuantity.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.tbQuantity.Properties.NullText = resources.GetString("tbQuantity.Properties.NullText")
        Me.tbQuantity.RightToLeft = CType(resources.GetObject("tbQuantity.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbQuantity.Size = CType(resources.GetObject("tbQuantity.Size"), System.Drawing.Size)
        Me.tbQuantity.TabIndex = CType(resources.GetObject("tbQuantity.TabIndex"), Integer)
        Me.tbQuantity.ToolTip = resources.GetString("tbQuantity.ToolTip")
        Me.tbQuantity.ToolTipIconType = CType(resources.GetObject("tbQuantity.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.tbQuantity.ToolTipTitle = resources.GetString("tbQuantity.ToolTipTitle")
        Me.tbQuantity.Visible = CType(resources.GetObject("tbQuantity.Visible"), Boolean)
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
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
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
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'tbPrice
        '
        Me.tbPrice.Anchor = CType(resources.GetObject("tbPrice.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbPrice.BackgroundImage = CType(resources.GetObject("tbPrice.BackgroundImage"), System.Drawing.Image)
        Me.tbPrice.Dock = CType(resources.GetObject("tbPrice.Dock"), System.Windows.Forms.DockStyle)
        Me.tbPrice.EditValue = resources.GetObject("tbPrice.EditValue")
        Me.tbPrice.Enabled = CType(resources.GetObject("tbPrice.Enabled"), Boolean)
        Me.tbPrice.ImeMode = CType(resources.GetObject("tbPrice.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbPrice.Location = CType(resources.GetObject("tbPrice.Location"), System.Drawing.Point)
        Me.tbPrice.Name = "tbPrice"
        Me.tbPrice.Properties.AccessibleDescription = resources.GetString("tbPrice.Properties.AccessibleDescription")
        Me.tbPrice.Properties.AccessibleName = resources.GetString("tbPrice.Properties.AccessibleName")
        Me.tbPrice.Properties.AutoHeight = CType(resources.GetObject("tbPrice.Properties.AutoHeight"), Boolean)
        Me.tbPrice.Properties.Mask.AutoComplete = CType(resources.GetObject("tbPrice.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.tbPrice.Properties.Mask.BeepOnError = CType(resources.GetObject("tbPrice.Properties.Mask.BeepOnError"), Boolean)
        Me.tbPrice.Properties.Mask.EditMask = resources.GetString("tbPrice.Properties.Mask.EditMask")
        Me.tbPrice.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("tbPrice.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.tbPrice.Properties.Mask.MaskType = CType(resources.GetObject("tbPrice.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.tbPrice.Properties.Mask.PlaceHolder = CType(resources.GetObject("tbPrice.Properties.Mask.PlaceHolder"), Char)
        Me.tbPrice.Properties.Mask.SaveLiteral = CType(resources.GetObject("tbPrice.Properties.Mask.SaveLiteral"), Boolean)
        Me.tbPrice.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("tbPrice.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.tbPrice.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("tbPrice.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.tbPrice.Properties.NullText = resources.GetString("tbPrice.Properties.NullText")
        Me.tbPrice.RightToLeft = CType(resources.GetObject("tbPrice.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbPrice.Size = CType(resources.GetObject("tbPrice.Size"), System.Drawing.Size)
        Me.tbPrice.TabIndex = CType(resources.GetObject("tbPrice.TabIndex"), Integer)
        Me.tbPrice.ToolTip = resources.GetString("tbPrice.ToolTip")
        Me.tbPrice.ToolTipIconType = CType(resources.GetObject("tbPrice.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.tbPrice.ToolTipTitle = resources.GetString("tbPrice.ToolTipTitle")
        Me.tbPrice.Visible = CType(resources.GetObject("tbPrice.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'btnAddProduct
        '
        Me.btnAddProduct.AccessibleDescription = resources.GetString("btnAddProduct.AccessibleDescription")
        Me.btnAddProduct.AccessibleName = resources.GetString("btnAddProduct.AccessibleName")
        Me.btnAddProduct.Anchor = CType(resources.GetObject("btnAddProduct.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAddProduct.BackgroundImage = CType(resources.GetObject("btnAddProduct.BackgroundImage"), System.Drawing.Image)
        Me.btnAddProduct.Dock = CType(resources.GetObject("btnAddProduct.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAddProduct.Enabled = CType(resources.GetObject("btnAddProduct.Enabled"), Boolean)
        Me.btnAddProduct.ImeMode = CType(resources.GetObject("btnAddProduct.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAddProduct.Location = CType(resources.GetObject("btnAddProduct.Location"), System.Drawing.Point)
        Me.btnAddProduct.Name = "btnAddProduct"
        Me.btnAddProduct.RightToLeft = CType(resources.GetObject("btnAddProduct.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAddProduct.Size = CType(resources.GetObject("btnAddProduct.Size"), System.Drawing.Size)
        Me.btnAddProduct.TabIndex = CType(resources.GetObject("btnAddProduct.TabIndex"), Integer)
        Me.btnAddProduct.Text = resources.GetString("btnAddProduct.Text")
        Me.btnAddProduct.ToolTip = resources.GetString("btnAddProduct.ToolTip")
        Me.btnAddProduct.ToolTipIconType = CType(resources.GetObject("btnAddProduct.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btnAddProduct.ToolTipTitle = resources.GetString("btnAddProduct.ToolTipTitle")
        Me.btnAddProduct.Visible = CType(resources.GetObject("btnAddProduct.Visible"), Boolean)
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = resources.GetString("btnCancel.AccessibleDescription")
        Me.btnCancel.AccessibleName = resources.GetString("btnCancel.AccessibleName")
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.Dock = CType(resources.GetObject("btnCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCancel.Enabled = CType(resources.GetObject("btnCancel.Enabled"), Boolean)
        Me.btnCancel.ImeMode = CType(resources.GetObject("btnCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCancel.Location = CType(resources.GetObject("btnCancel.Location"), System.Drawing.Point)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = CType(resources.GetObject("btnCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCancel.Size = CType(resources.GetObject("btnCancel.Size"), System.Drawing.Size)
        Me.btnCancel.TabIndex = CType(resources.GetObject("btnCancel.TabIndex"), Integer)
        Me.btnCancel.Text = resources.GetString("btnCancel.Text")
        Me.btnCancel.ToolTip = resources.GetString("btnCancel.ToolTip")
        Me.btnCancel.ToolTipIconType = CType(resources.GetObject("btnCancel.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btnCancel.ToolTipTitle = resources.GetString("btnCancel.ToolTipTitle")
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
        '
        'ProductDetailsForm
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAddProduct)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "ProductDetailsForm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.tbName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hlURL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mmDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.luCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.luTaxClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.luManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
