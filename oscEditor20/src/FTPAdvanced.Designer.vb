Partial Class FTPAdvanced
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbFTPPassive As System.Windows.Forms.CheckBox
    Friend WithEvents tbFTPPort As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbFTPProxy As System.Windows.Forms.TextBox
    Friend WithEvents lbProxy As System.Windows.Forms.Label

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FTPAdvanced))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.lbProxy = New System.Windows.Forms.Label
        Me.tbFTPProxy = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbFTPPort = New System.Windows.Forms.TextBox
        Me.tbFTPPassive = New System.Windows.Forms.CheckBox
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.AccessibleDescription = resources.GetString("PanelControl1.AccessibleDescription")
        Me.PanelControl1.AccessibleName = resources.GetString("PanelControl1.AccessibleName")
        Me.PanelControl1.Anchor = CType(resources.GetObject("PanelControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Appearance.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.AutoScroll = CType(resources.GetObject("PanelControl1.AutoScroll"), Boolean)
        Me.PanelControl1.AutoScrollMargin = CType(resources.GetObject("PanelControl1.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelControl1.AutoScrollMinSize = CType(resources.GetObject("PanelControl1.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelControl1.BackgroundImage = CType(resources.GetObject("PanelControl1.BackgroundImage"), System.Drawing.Image)
        Me.PanelControl1.Controls.Add(Me.lbProxy)
        Me.PanelControl1.Controls.Add(Me.tbFTPProxy)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.tbFTPPort)
        Me.PanelControl1.Controls.Add(Me.tbFTPPassive)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = CType(resources.GetObject("PanelControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelControl1.Enabled = CType(resources.GetObject("PanelControl1.Enabled"), Boolean)
        Me.PanelControl1.ImeMode = CType(resources.GetObject("PanelControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelControl1.Location = CType(resources.GetObject("PanelControl1.Location"), System.Drawing.Point)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.RightToLeft = CType(resources.GetObject("PanelControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelControl1.Size = CType(resources.GetObject("PanelControl1.Size"), System.Drawing.Size)
        Me.PanelControl1.TabIndex = CType(resources.GetObject("PanelControl1.TabIndex"), Integer)
        Me.PanelControl1.Text = resources.GetString("PanelControl1.Text")
        Me.PanelControl1.Visible = CType(resources.GetObject("PanelControl1.Visible"), Boolean)
        '
        'lbProxy
        '
        Me.lbProxy.AccessibleDescription = resources.GetString("lbProxy.AccessibleDescription")
        Me.lbProxy.AccessibleName = resources.GetString("lbProxy.AccessibleName")
        Me.lbProxy.Anchor = CType(resources.GetObject("lbProxy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbProxy.AutoSize = CType(resources.GetObject("lbProxy.AutoSize"), Boolean)
        Me.lbProxy.Dock = CType(resources.GetObject("lbProxy.Dock"), System.Windows.Forms.DockStyle)
        Me.lbProxy.Enabled = CType(resources.GetObject("lbProxy.Enabled"), Boolean)
        Me.lbProxy.Font = CType(resources.GetObject("lbProxy.Font"), System.Drawing.Font)
        Me.lbProxy.Image = CType(resources.GetObject("lbProxy.Image"), System.Drawing.Image)
        Me.lbProxy.ImageAlign = CType(resources.GetObject("lbProxy.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbProxy.ImageIndex = CType(resources.GetObject("lbProxy.ImageIndex"), Integer)
        Me.lbProxy.ImeMode = CType(resources.GetObject("lbProxy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbProxy.Location = CType(resources.GetObject("lbProxy.Location"), System.Drawing.Point)
        Me.lbProxy.Name = "lbProxy"
        Me.lbProxy.RightToLeft = CType(resources.GetObject("lbProxy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbProxy.Size = CType(resources.GetObject("lbProxy.Size"), System.Drawing.Size)
        Me.lbProxy.TabIndex = CType(resources.GetObject("lbProxy.TabIndex"), Integer)
        Me.lbProxy.Text = resources.GetString("lbProxy.Text")
        Me.lbProxy.TextAlign = CType(resources.GetObject("lbProxy.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbProxy.Visible = CType(resources.GetObject("lbProxy.Visible"), Boolean)
        '
        'tbFTPProxy
        '
        Me.tbFTPProxy.AccessibleDescription = resources.GetString("tbFTPProxy.AccessibleDescription")
        Me.tbFTPProxy.AccessibleName = resources.GetString("tbFTPProxy.AccessibleName")
        Me.tbFTPProxy.Anchor = CType(resources.GetObject("tbFTPProxy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbFTPProxy.AutoSize = CType(resources.GetObject("tbFTPProxy.AutoSize"), Boolean)
        Me.tbFTPProxy.BackgroundImage = CType(resources.GetObject("tbFTPProxy.BackgroundImage"), System.Drawing.Image)
        Me.tbFTPProxy.Dock = CType(resources.GetObject("tbFTPProxy.Dock"), System.Windows.Forms.DockStyle)
        Me.tbFTPProxy.Enabled = CType(resources.GetObject("tbFTPProxy.Enabled"), Boolean)
        Me.tbFTPProxy.Font = CType(resources.GetObject("tbFTPProxy.Font"), System.Drawing.Font)
        Me.tbFTPProxy.ImeMode = CType(resources.GetObject("tbFTPProxy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbFTPProxy.Location = CType(resources.GetObject("tbFTPProxy.Location"), System.Drawing.Point)
        Me.tbFTPProxy.MaxLength = CType(resources.GetObject("tbFTPProxy.MaxLength"), Integer)
        Me.tbFTPProxy.Multiline = CType(resources.GetObject("tbFTPProxy.Multiline"), Boolean)
        Me.tbFTPProxy.Name = "tbFTPProxy"
        Me.tbFTPProxy.PasswordChar = CType(resources.GetObject("tbFTPProxy.PasswordChar"), Char)
        Me.tbFTPProxy.RightToLeft = CType(resources.GetObject("tbFTPProxy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbFTPProxy.ScrollBars = CType(resources.GetObject("tbFTPProxy.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbFTPProxy.Size = CType(resources.GetObject("tbFTPProxy.Size"), System.Drawing.Size)
        Me.tbFTPProxy.TabIndex = CType(resources.GetObject("tbFTPProxy.TabIndex"), Integer)
        Me.tbFTPProxy.Text = resources.GetString("tbFTPProxy.Text")
        Me.tbFTPProxy.TextAlign = CType(resources.GetObject("tbFTPProxy.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbFTPProxy.Visible = CType(resources.GetObject("tbFTPProxy.Visible"), Boolean)
        Me.tbFTPProxy.WordWrap = CType(resources.GetObject("tbFTPProxy.WordWrap"), Boolean)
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
        'tbFTPPort
        '
        Me.tbFTPPort.AccessibleDescription = resources.GetString("tbFTPPort.AccessibleDescription")
        Me.tbFTPPort.AccessibleName = resources.GetString("tbFTPPort.AccessibleName")
        Me.tbFTPPort.Anchor = CType(resources.GetObject("tbFTPPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbFTPPort.AutoSize = CType(resources.GetObject("tbFTPPort.AutoSize"), Boolean)
        Me.tbFTPPort.BackgroundImage = CType(resources.GetObject("tbFTPPort.BackgroundImage"), System.Drawing.Image)
        Me.tbFTPPort.Dock = CType(resources.GetObject("tbFTPPort.Dock"), System.Windows.Forms.DockStyle)
        Me.tbFTPPort.Enabled = CType(resources.GetObject("tbFTPPort.Enabled"), Boolean)
        Me.tbFTPPort.Font = CType(resources.GetObject("tbFTPPort.Font"), System.Drawing.Font)
        Me.tbFTPPort.ImeMode = CType(resources.GetObject("tbFTPPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbFTPPort.Location = CType(resources.GetObject("tbFTPPort.Location"), System.Drawing.Point)
        Me.tbFTPPort.MaxLength = CType(resources.GetObject("tbFTPPort.MaxLength"), Integer)
        Me.tbFTPPort.Multiline = CType(resources.GetObject("tbFTPPort.Multiline"), Boolean)
        Me.tbFTPPort.Name = "tbFTPPort"
        Me.tbFTPPort.PasswordChar = CType(resources.GetObject("tbFTPPort.PasswordChar"), Char)
        Me.tbFTPPort.RightToLeft = CType(resources.GetObject("tbFTPPort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbFTPPort.ScrollBars = CType(resources.GetObject("tbFTPPort.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbFTPPort.Size = CType(resources.GetObject("tbFTPPort.Size"), System.Drawing.Size)
        Me.tbFTPPort.TabIndex = CType(resources.GetObject("tbFTPPort.TabIndex"), Integer)
        Me.tbFTPPort.Text = resources.GetString("tbFTPPort.Text")
        Me.tbFTPPort.TextAlign = CType(resources.GetObject("tbFTPPort.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbFTPPort.Visible = CType(resources.GetObject("tbFTPPort.Visible"), Boolean)
        Me.tbFTPPort.WordWrap = CType(resources.GetObject("tbFTPPort.WordWrap"), Boolean)
        '
        'tbFTPPassive
        '
        Me.tbFTPPassive.AccessibleDescription = resources.GetString("tbFTPPassive.AccessibleDescription")
        Me.tbFTPPassive.AccessibleName = resources.GetString("tbFTPPassive.AccessibleName")
        Me.tbFTPPassive.Anchor = CType(resources.GetObject("tbFTPPassive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbFTPPassive.Appearance = CType(resources.GetObject("tbFTPPassive.Appearance"), System.Windows.Forms.Appearance)
        Me.tbFTPPassive.BackgroundImage = CType(resources.GetObject("tbFTPPassive.BackgroundImage"), System.Drawing.Image)
        Me.tbFTPPassive.CheckAlign = CType(resources.GetObject("tbFTPPassive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.tbFTPPassive.Dock = CType(resources.GetObject("tbFTPPassive.Dock"), System.Windows.Forms.DockStyle)
        Me.tbFTPPassive.Enabled = CType(resources.GetObject("tbFTPPassive.Enabled"), Boolean)
        Me.tbFTPPassive.FlatStyle = CType(resources.GetObject("tbFTPPassive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.tbFTPPassive.Font = CType(resources.GetObject("tbFTPPassive.Font"), System.Drawing.Font)
        Me.tbFTPPassive.Image = CType(resources.GetObject("tbFTPPassive.Image"), System.Drawing.Image)
        Me.tbFTPPassive.ImageAlign = CType(resources.GetObject("tbFTPPassive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.tbFTPPassive.ImageIndex = CType(resources.GetObject("tbFTPPassive.ImageIndex"), Integer)
        Me.tbFTPPassive.ImeMode = CType(resources.GetObject("tbFTPPassive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbFTPPassive.Location = CType(resources.GetObject("tbFTPPassive.Location"), System.Drawing.Point)
        Me.tbFTPPassive.Name = "tbFTPPassive"
        Me.tbFTPPassive.RightToLeft = CType(resources.GetObject("tbFTPPassive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbFTPPassive.Size = CType(resources.GetObject("tbFTPPassive.Size"), System.Drawing.Size)
        Me.tbFTPPassive.TabIndex = CType(resources.GetObject("tbFTPPassive.TabIndex"), Integer)
        Me.tbFTPPassive.Text = resources.GetString("tbFTPPassive.Text")
        Me.tbFTPPassive.TextAlign = CType(resources.GetObject("tbFTPPassive.TextAlign"), System.Drawing.ContentAlignment)
        Me.tbFTPPassive.Visible = CType(resources.GetObject("tbFTPPassive.Visible"), Boolean)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AccessibleDescription = resources.GetString("SimpleButton2.AccessibleDescription")
        Me.SimpleButton2.AccessibleName = resources.GetString("SimpleButton2.AccessibleName")
        Me.SimpleButton2.Anchor = CType(resources.GetObject("SimpleButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.BackgroundImage = CType(resources.GetObject("SimpleButton2.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton2.Dock = CType(resources.GetObject("SimpleButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.SimpleButton2.Enabled = CType(resources.GetObject("SimpleButton2.Enabled"), Boolean)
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
        'FTPAdvanced
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.PanelControl1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FTPAdvanced"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
