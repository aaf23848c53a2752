Partial Class AboutOSC
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbAddress As System.Windows.Forms.Label
    Friend WithEvents txtVersion As System.Windows.Forms.Label
  Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
  Friend WithEvents oscEditor As System.Windows.Forms.Label
  Friend WithEvents lblLicense As System.Windows.Forms.Label
  Friend WithEvents lbBuild As System.Windows.Forms.Label
  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AboutOSC))
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
    Me.lbAddress = New System.Windows.Forms.Label
    Me.txtVersion = New System.Windows.Forms.Label
    Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
    Me.oscEditor = New System.Windows.Forms.Label
    Me.lblLicense = New System.Windows.Forms.Label
    Me.lbBuild = New System.Windows.Forms.Label
    Me.SuspendLayout()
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
    Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
    '
    'SimpleButton1
    '
    Me.SimpleButton1.AccessibleDescription = resources.GetString("SimpleButton1.AccessibleDescription")
    Me.SimpleButton1.AccessibleName = resources.GetString("SimpleButton1.AccessibleName")
    Me.SimpleButton1.Anchor = CType(resources.GetObject("SimpleButton1.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.SimpleButton1.BackgroundImage = CType(resources.GetObject("SimpleButton1.BackgroundImage"), System.Drawing.Image)
    Me.SimpleButton1.Dock = CType(resources.GetObject("SimpleButton1.Dock"), System.Windows.Forms.DockStyle)
    Me.SimpleButton1.Enabled = CType(resources.GetObject("SimpleButton1.Enabled"), Boolean)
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
    'lbAddress
    '
    Me.lbAddress.AccessibleDescription = resources.GetString("lbAddress.AccessibleDescription")
    Me.lbAddress.AccessibleName = resources.GetString("lbAddress.AccessibleName")
    Me.lbAddress.Anchor = CType(resources.GetObject("lbAddress.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lbAddress.AutoSize = CType(resources.GetObject("lbAddress.AutoSize"), Boolean)
    Me.lbAddress.Dock = CType(resources.GetObject("lbAddress.Dock"), System.Windows.Forms.DockStyle)
    Me.lbAddress.Enabled = CType(resources.GetObject("lbAddress.Enabled"), Boolean)
    Me.lbAddress.Font = CType(resources.GetObject("lbAddress.Font"), System.Drawing.Font)
    Me.lbAddress.Image = CType(resources.GetObject("lbAddress.Image"), System.Drawing.Image)
    Me.lbAddress.ImageAlign = CType(resources.GetObject("lbAddress.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lbAddress.ImageIndex = CType(resources.GetObject("lbAddress.ImageIndex"), Integer)
    Me.lbAddress.ImeMode = CType(resources.GetObject("lbAddress.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lbAddress.Location = CType(resources.GetObject("lbAddress.Location"), System.Drawing.Point)
    Me.lbAddress.Name = "lbAddress"
    Me.lbAddress.RightToLeft = CType(resources.GetObject("lbAddress.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lbAddress.Size = CType(resources.GetObject("lbAddress.Size"), System.Drawing.Size)
    Me.lbAddress.TabIndex = CType(resources.GetObject("lbAddress.TabIndex"), Integer)
    Me.lbAddress.Text = resources.GetString("lbAddress.Text")
    Me.lbAddress.TextAlign = CType(resources.GetObject("lbAddress.TextAlign"), System.Drawing.ContentAlignment)
    Me.lbAddress.Visible = CType(resources.GetObject("lbAddress.Visible"), Boolean)
    '
    'txtVersion
    '
    Me.txtVersion.AccessibleDescription = resources.GetString("txtVersion.AccessibleDescription")
    Me.txtVersion.AccessibleName = resources.GetString("txtVersion.AccessibleName")
    Me.txtVersion.Anchor = CType(resources.GetObject("txtVersion.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtVersion.AutoSize = CType(resources.GetObject("txtVersion.AutoSize"), Boolean)
    Me.txtVersion.Dock = CType(resources.GetObject("txtVersion.Dock"), System.Windows.Forms.DockStyle)
    Me.txtVersion.Enabled = CType(resources.GetObject("txtVersion.Enabled"), Boolean)
    Me.txtVersion.Font = CType(resources.GetObject("txtVersion.Font"), System.Drawing.Font)
    Me.txtVersion.Image = CType(resources.GetObject("txtVersion.Image"), System.Drawing.Image)
    Me.txtVersion.ImageAlign = CType(resources.GetObject("txtVersion.ImageAlign"), System.Drawing.ContentAlignment)
    Me.txtVersion.ImageIndex = CType(resources.GetObject("txtVersion.ImageIndex"), Integer)
    Me.txtVersion.ImeMode = CType(resources.GetObject("txtVersion.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtVersion.Location = CType(resources.GetObject("txtVersion.Location"), System.Drawing.Point)
    Me.txtVersion.Name = "txtVersion"
    Me.txtVersion.RightToLeft = CType(resources.GetObject("txtVersion.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtVersion.Size = CType(resources.GetObject("txtVersion.Size"), System.Drawing.Size)
    Me.txtVersion.TabIndex = CType(resources.GetObject("txtVersion.TabIndex"), Integer)
    Me.txtVersion.Text = resources.GetString("txtVersion.Text")
    Me.txtVersion.TextAlign = CType(resources.GetObject("txtVersion.TextAlign"), System.Drawing.ContentAlignment)
    Me.txtVersion.Visible = CType(resources.GetObject("txtVersion.Visible"), Boolean)
    '
    'LinkLabel1
    '
    Me.LinkLabel1.AccessibleDescription = resources.GetString("LinkLabel1.AccessibleDescription")
    Me.LinkLabel1.AccessibleName = resources.GetString("LinkLabel1.AccessibleName")
    Me.LinkLabel1.Anchor = CType(resources.GetObject("LinkLabel1.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.LinkLabel1.AutoSize = CType(resources.GetObject("LinkLabel1.AutoSize"), Boolean)
    Me.LinkLabel1.Dock = CType(resources.GetObject("LinkLabel1.Dock"), System.Windows.Forms.DockStyle)
    Me.LinkLabel1.Enabled = CType(resources.GetObject("LinkLabel1.Enabled"), Boolean)
    Me.LinkLabel1.Font = CType(resources.GetObject("LinkLabel1.Font"), System.Drawing.Font)
    Me.LinkLabel1.Image = CType(resources.GetObject("LinkLabel1.Image"), System.Drawing.Image)
    Me.LinkLabel1.ImageAlign = CType(resources.GetObject("LinkLabel1.ImageAlign"), System.Drawing.ContentAlignment)
    Me.LinkLabel1.ImageIndex = CType(resources.GetObject("LinkLabel1.ImageIndex"), Integer)
    Me.LinkLabel1.ImeMode = CType(resources.GetObject("LinkLabel1.ImeMode"), System.Windows.Forms.ImeMode)
    Me.LinkLabel1.LinkArea = CType(resources.GetObject("LinkLabel1.LinkArea"), System.Windows.Forms.LinkArea)
    Me.LinkLabel1.Location = CType(resources.GetObject("LinkLabel1.Location"), System.Drawing.Point)
    Me.LinkLabel1.Name = "LinkLabel1"
    Me.LinkLabel1.RightToLeft = CType(resources.GetObject("LinkLabel1.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.LinkLabel1.Size = CType(resources.GetObject("LinkLabel1.Size"), System.Drawing.Size)
    Me.LinkLabel1.TabIndex = CType(resources.GetObject("LinkLabel1.TabIndex"), Integer)
    Me.LinkLabel1.TabStop = True
    Me.LinkLabel1.Text = resources.GetString("LinkLabel1.Text")
    Me.LinkLabel1.TextAlign = CType(resources.GetObject("LinkLabel1.TextAlign"), System.Drawing.ContentAlignment)
    Me.LinkLabel1.Visible = CType(resources.GetObject("LinkLabel1.Visible"), Boolean)
    '
    'oscEditor
    '
    Me.oscEditor.AccessibleDescription = resources.GetString("oscEditor.AccessibleDescription")
    Me.oscEditor.AccessibleName = resources.GetString("oscEditor.AccessibleName")
    Me.oscEditor.Anchor = CType(resources.GetObject("oscEditor.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.oscEditor.AutoSize = CType(resources.GetObject("oscEditor.AutoSize"), Boolean)
    Me.oscEditor.Dock = CType(resources.GetObject("oscEditor.Dock"), System.Windows.Forms.DockStyle)
    Me.oscEditor.Enabled = CType(resources.GetObject("oscEditor.Enabled"), Boolean)
    Me.oscEditor.Font = CType(resources.GetObject("oscEditor.Font"), System.Drawing.Font)
    Me.oscEditor.Image = CType(resources.GetObject("oscEditor.Image"), System.Drawing.Image)
    Me.oscEditor.ImageAlign = CType(resources.GetObject("oscEditor.ImageAlign"), System.Drawing.ContentAlignment)
    Me.oscEditor.ImageIndex = CType(resources.GetObject("oscEditor.ImageIndex"), Integer)
    Me.oscEditor.ImeMode = CType(resources.GetObject("oscEditor.ImeMode"), System.Windows.Forms.ImeMode)
    Me.oscEditor.Location = CType(resources.GetObject("oscEditor.Location"), System.Drawing.Point)
    Me.oscEditor.Name = "oscEditor"
    Me.oscEditor.RightToLeft = CType(resources.GetObject("oscEditor.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.oscEditor.Size = CType(resources.GetObject("oscEditor.Size"), System.Drawing.Size)
    Me.oscEditor.TabIndex = CType(resources.GetObject("oscEditor.TabIndex"), Integer)
    Me.oscEditor.Text = resources.GetString("oscEditor.Text")
    Me.oscEditor.TextAlign = CType(resources.GetObject("oscEditor.TextAlign"), System.Drawing.ContentAlignment)
    Me.oscEditor.Visible = CType(resources.GetObject("oscEditor.Visible"), Boolean)
    '
    'lblLicense
    '
    Me.lblLicense.AccessibleDescription = resources.GetString("lblLicense.AccessibleDescription")
    Me.lblLicense.AccessibleName = resources.GetString("lblLicense.AccessibleName")
    Me.lblLicense.Anchor = CType(resources.GetObject("lblLicense.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblLicense.AutoSize = CType(resources.GetObject("lblLicense.AutoSize"), Boolean)
    Me.lblLicense.Dock = CType(resources.GetObject("lblLicense.Dock"), System.Windows.Forms.DockStyle)
    Me.lblLicense.Enabled = CType(resources.GetObject("lblLicense.Enabled"), Boolean)
    Me.lblLicense.Font = CType(resources.GetObject("lblLicense.Font"), System.Drawing.Font)
    Me.lblLicense.Image = CType(resources.GetObject("lblLicense.Image"), System.Drawing.Image)
    Me.lblLicense.ImageAlign = CType(resources.GetObject("lblLicense.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblLicense.ImageIndex = CType(resources.GetObject("lblLicense.ImageIndex"), Integer)
    Me.lblLicense.ImeMode = CType(resources.GetObject("lblLicense.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblLicense.Location = CType(resources.GetObject("lblLicense.Location"), System.Drawing.Point)
    Me.lblLicense.Name = "lblLicense"
    Me.lblLicense.RightToLeft = CType(resources.GetObject("lblLicense.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblLicense.Size = CType(resources.GetObject("lblLicense.Size"), System.Drawing.Size)
    Me.lblLicense.TabIndex = CType(resources.GetObject("lblLicense.TabIndex"), Integer)
    Me.lblLicense.Text = resources.GetString("lblLicense.Text")
    Me.lblLicense.TextAlign = CType(resources.GetObject("lblLicense.TextAlign"), System.Drawing.ContentAlignment)
    Me.lblLicense.Visible = CType(resources.GetObject("lblLicense.Visible"), Boolean)
    '
    'lbBuild
    '
    Me.lbBuild.AccessibleDescription = resources.GetString("lbBuild.AccessibleDescription")
    Me.lbBuild.AccessibleName = resources.GetString("lbBuild.AccessibleName")
    Me.lbBuild.Anchor = CType(resources.GetObject("lbBuild.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lbBuild.AutoSize = CType(resources.GetObject("lbBuild.AutoSize"), Boolean)
    Me.lbBuild.Dock = CType(resources.GetObject("lbBuild.Dock"), System.Windows.Forms.DockStyle)
    Me.lbBuild.Enabled = CType(resources.GetObject("lbBuild.Enabled"), Boolean)
    Me.lbBuild.Font = CType(resources.GetObject("lbBuild.Font"), System.Drawing.Font)
    Me.lbBuild.Image = CType(resources.GetObject("lbBuild.Image"), System.Drawing.Image)
    Me.lbBuild.ImageAlign = CType(resources.GetObject("lbBuild.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lbBuild.ImageIndex = CType(resources.GetObject("lbBuild.ImageIndex"), Integer)
    Me.lbBuild.ImeMode = CType(resources.GetObject("lbBuild.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lbBuild.Location = CType(resources.GetObject("lbBuild.Location"), System.Drawing.Point)
    Me.lbBuild.Name = "lbBuild"
    Me.lbBuild.RightToLeft = CType(resources.GetObject("lbBuild.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lbBuild.Size = CType(resources.GetObject("lbBuild.Size"), System.Drawing.Size)
    Me.lbBuild.TabIndex = CType(resources.GetObject("lbBuild.TabIndex"), Integer)
    Me.lbBuild.Text = resources.GetString("lbBuild.Text")
    Me.lbBuild.TextAlign = CType(resources.GetObject("lbBuild.TextAlign"), System.Drawing.ContentAlignment)
    Me.lbBuild.Visible = CType(resources.GetObject("lbBuild.Visible"), Boolean)
    '
    'AboutOSC
    '
    Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
    Me.AccessibleName = resources.GetString("$this.AccessibleName")
    Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
    Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
    Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
    Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
    Me.Controls.Add(Me.lbBuild)
    Me.Controls.Add(Me.lblLicense)
    Me.Controls.Add(Me.oscEditor)
    Me.Controls.Add(Me.LinkLabel1)
    Me.Controls.Add(Me.txtVersion)
    Me.Controls.Add(Me.lbAddress)
    Me.Controls.Add(Me.SimpleButton1)
    Me.Controls.Add(Me.PictureBox1)
    Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
    Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
    Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
    Me.Name = "AboutOSC"
    Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
    Me.Text = resources.GetString("$this.Text")
    Me.ResumeLayout(False)

  End Sub

End Class
