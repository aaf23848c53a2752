<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DemoScreen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Public WithEvents SimpleButtonTry As DevExpress.XtraEditors.SimpleButton

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SimpleButtonBuy As DevExpress.XtraEditors.SimpleButton

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DemoScreen))
        Me.SimpleButtonTry = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButtonBuy = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButtonRegister = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButtonExit = New DevExpress.XtraEditors.SimpleButton
        Me.lblExpire = New System.Windows.Forms.Label
        Me.lblError = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'SimpleButtonTry
        '
        Me.SimpleButtonTry.AccessibleDescription = resources.GetString("SimpleButtonTry.AccessibleDescription")
        Me.SimpleButtonTry.AccessibleName = resources.GetString("SimpleButtonTry.AccessibleName")
        Me.SimpleButtonTry.Anchor = CType(resources.GetObject("SimpleButtonTry.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SimpleButtonTry.BackgroundImage = CType(resources.GetObject("SimpleButtonTry.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButtonTry.Dock = CType(resources.GetObject("SimpleButtonTry.Dock"), System.Windows.Forms.DockStyle)
        Me.SimpleButtonTry.Enabled = CType(resources.GetObject("SimpleButtonTry.Enabled"), Boolean)
        Me.SimpleButtonTry.ImeMode = CType(resources.GetObject("SimpleButtonTry.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SimpleButtonTry.Location = CType(resources.GetObject("SimpleButtonTry.Location"), System.Drawing.Point)
        Me.SimpleButtonTry.Name = "SimpleButtonTry"
        Me.SimpleButtonTry.RightToLeft = CType(resources.GetObject("SimpleButtonTry.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SimpleButtonTry.Size = CType(resources.GetObject("SimpleButtonTry.Size"), System.Drawing.Size)
        Me.SimpleButtonTry.TabIndex = CType(resources.GetObject("SimpleButtonTry.TabIndex"), Integer)
        Me.SimpleButtonTry.Text = resources.GetString("SimpleButtonTry.Text")
        Me.SimpleButtonTry.ToolTip = resources.GetString("SimpleButtonTry.ToolTip")
        Me.SimpleButtonTry.ToolTipIconType = CType(resources.GetObject("SimpleButtonTry.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.SimpleButtonTry.ToolTipTitle = resources.GetString("SimpleButtonTry.ToolTipTitle")
        Me.SimpleButtonTry.Visible = CType(resources.GetObject("SimpleButtonTry.Visible"), Boolean)
        '
        'SimpleButtonBuy
        '
        Me.SimpleButtonBuy.AccessibleDescription = resources.GetString("SimpleButtonBuy.AccessibleDescription")
        Me.SimpleButtonBuy.AccessibleName = resources.GetString("SimpleButtonBuy.AccessibleName")
        Me.SimpleButtonBuy.Anchor = CType(resources.GetObject("SimpleButtonBuy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SimpleButtonBuy.BackgroundImage = CType(resources.GetObject("SimpleButtonBuy.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButtonBuy.Dock = CType(resources.GetObject("SimpleButtonBuy.Dock"), System.Windows.Forms.DockStyle)
        Me.SimpleButtonBuy.Enabled = CType(resources.GetObject("SimpleButtonBuy.Enabled"), Boolean)
        Me.SimpleButtonBuy.ImeMode = CType(resources.GetObject("SimpleButtonBuy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SimpleButtonBuy.Location = CType(resources.GetObject("SimpleButtonBuy.Location"), System.Drawing.Point)
        Me.SimpleButtonBuy.Name = "SimpleButtonBuy"
        Me.SimpleButtonBuy.RightToLeft = CType(resources.GetObject("SimpleButtonBuy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SimpleButtonBuy.Size = CType(resources.GetObject("SimpleButtonBuy.Size"), System.Drawing.Size)
        Me.SimpleButtonBuy.TabIndex = CType(resources.GetObject("SimpleButtonBuy.TabIndex"), Integer)
        Me.SimpleButtonBuy.Text = resources.GetString("SimpleButtonBuy.Text")
        Me.SimpleButtonBuy.ToolTip = resources.GetString("SimpleButtonBuy.ToolTip")
        Me.SimpleButtonBuy.ToolTipIconType = CType(resources.GetObject("SimpleButtonBuy.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.SimpleButtonBuy.ToolTipTitle = resources.GetString("SimpleButtonBuy.ToolTipTitle")
        Me.SimpleButtonBuy.Visible = CType(resources.GetObject("SimpleButtonBuy.Visible"), Boolean)
        '
        'SimpleButtonRegister
        '
        Me.SimpleButtonRegister.AccessibleDescription = resources.GetString("SimpleButtonRegister.AccessibleDescription")
        Me.SimpleButtonRegister.AccessibleName = resources.GetString("SimpleButtonRegister.AccessibleName")
        Me.SimpleButtonRegister.Anchor = CType(resources.GetObject("SimpleButtonRegister.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SimpleButtonRegister.BackgroundImage = CType(resources.GetObject("SimpleButtonRegister.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButtonRegister.Dock = CType(resources.GetObject("SimpleButtonRegister.Dock"), System.Windows.Forms.DockStyle)
        Me.SimpleButtonRegister.Enabled = CType(resources.GetObject("SimpleButtonRegister.Enabled"), Boolean)
        Me.SimpleButtonRegister.ImeMode = CType(resources.GetObject("SimpleButtonRegister.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SimpleButtonRegister.Location = CType(resources.GetObject("SimpleButtonRegister.Location"), System.Drawing.Point)
        Me.SimpleButtonRegister.Name = "SimpleButtonRegister"
        Me.SimpleButtonRegister.RightToLeft = CType(resources.GetObject("SimpleButtonRegister.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SimpleButtonRegister.Size = CType(resources.GetObject("SimpleButtonRegister.Size"), System.Drawing.Size)
        Me.SimpleButtonRegister.TabIndex = CType(resources.GetObject("SimpleButtonRegister.TabIndex"), Integer)
        Me.SimpleButtonRegister.Text = resources.GetString("SimpleButtonRegister.Text")
        Me.SimpleButtonRegister.ToolTip = resources.GetString("SimpleButtonRegister.ToolTip")
        Me.SimpleButtonRegister.ToolTipIconType = CType(resources.GetObject("SimpleButtonRegister.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.SimpleButtonRegister.ToolTipTitle = resources.GetString("SimpleButtonRegister.ToolTipTitle")
        Me.SimpleButtonRegister.Visible = CType(resources.GetObject("SimpleButtonRegister.Visible"), Boolean)
        '
        'SimpleButtonExit
        '
        Me.SimpleButtonExit.AccessibleDescription = resources.GetString("SimpleButtonExit.AccessibleDescription")
        Me.SimpleButtonExit.AccessibleName = resources.GetString("SimpleButtonExit.AccessibleName")
        Me.SimpleButtonExit.Anchor = CType(resources.GetObject("SimpleButtonExit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SimpleButtonExit.BackgroundImage = CType(resources.GetObject("SimpleButtonExit.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButtonExit.Dock = CType(resources.GetObject("SimpleButtonExit.Dock"), System.Windows.Forms.DockStyle)
        Me.SimpleButtonExit.Enabled = CType(resources.GetObject("SimpleButtonExit.Enabled"), Boolean)
        Me.SimpleButtonExit.ImeMode = CType(resources.GetObject("SimpleButtonExit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SimpleButtonExit.Location = CType(resources.GetObject("SimpleButtonExit.Location"), System.Drawing.Point)
        Me.SimpleButtonExit.Name = "SimpleButtonExit"
        Me.SimpleButtonExit.RightToLeft = CType(resources.GetObject("SimpleButtonExit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SimpleButtonExit.Size = CType(resources.GetObject("SimpleButtonExit.Size"), System.Drawing.Size)
        Me.SimpleButtonExit.TabIndex = CType(resources.GetObject("SimpleButtonExit.TabIndex"), Integer)
        Me.SimpleButtonExit.Text = resources.GetString("SimpleButtonExit.Text")
        Me.SimpleButtonExit.ToolTip = resources.GetString("SimpleButtonExit.ToolTip")
        Me.SimpleButtonExit.ToolTipIconType = CType(resources.GetObject("SimpleButtonExit.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.SimpleButtonExit.ToolTipTitle = resources.GetString("SimpleButtonExit.ToolTipTitle")
        Me.SimpleButtonExit.Visible = CType(resources.GetObject("SimpleButtonExit.Visible"), Boolean)
        '
        'lblExpire
        '
        Me.lblExpire.AccessibleDescription = resources.GetString("lblExpire.AccessibleDescription")
        Me.lblExpire.AccessibleName = resources.GetString("lblExpire.AccessibleName")
        Me.lblExpire.Anchor = CType(resources.GetObject("lblExpire.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblExpire.AutoSize = CType(resources.GetObject("lblExpire.AutoSize"), Boolean)
        Me.lblExpire.Dock = CType(resources.GetObject("lblExpire.Dock"), System.Windows.Forms.DockStyle)
        Me.lblExpire.Enabled = CType(resources.GetObject("lblExpire.Enabled"), Boolean)
        Me.lblExpire.Font = CType(resources.GetObject("lblExpire.Font"), System.Drawing.Font)
        Me.lblExpire.Image = CType(resources.GetObject("lblExpire.Image"), System.Drawing.Image)
        Me.lblExpire.ImageAlign = CType(resources.GetObject("lblExpire.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblExpire.ImageIndex = CType(resources.GetObject("lblExpire.ImageIndex"), Integer)
        Me.lblExpire.ImeMode = CType(resources.GetObject("lblExpire.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblExpire.Location = CType(resources.GetObject("lblExpire.Location"), System.Drawing.Point)
        Me.lblExpire.Name = "lblExpire"
        Me.lblExpire.RightToLeft = CType(resources.GetObject("lblExpire.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblExpire.Size = CType(resources.GetObject("lblExpire.Size"), System.Drawing.Size)
        Me.lblExpire.TabIndex = CType(resources.GetObject("lblExpire.TabIndex"), Integer)
        Me.lblExpire.Text = resources.GetString("lblExpire.Text")
        Me.lblExpire.TextAlign = CType(resources.GetObject("lblExpire.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblExpire.Visible = CType(resources.GetObject("lblExpire.Visible"), Boolean)
        '
        'lblError
        '
        Me.lblError.AccessibleDescription = resources.GetString("lblError.AccessibleDescription")
        Me.lblError.AccessibleName = resources.GetString("lblError.AccessibleName")
        Me.lblError.Anchor = CType(resources.GetObject("lblError.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblError.AutoSize = CType(resources.GetObject("lblError.AutoSize"), Boolean)
        Me.lblError.Dock = CType(resources.GetObject("lblError.Dock"), System.Windows.Forms.DockStyle)
        Me.lblError.Enabled = CType(resources.GetObject("lblError.Enabled"), Boolean)
        Me.lblError.Font = CType(resources.GetObject("lblError.Font"), System.Drawing.Font)
        Me.lblError.Image = CType(resources.GetObject("lblError.Image"), System.Drawing.Image)
        Me.lblError.ImageAlign = CType(resources.GetObject("lblError.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblError.ImageIndex = CType(resources.GetObject("lblError.ImageIndex"), Integer)
        Me.lblError.ImeMode = CType(resources.GetObject("lblError.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblError.Location = CType(resources.GetObject("lblError.Location"), System.Drawing.Point)
        Me.lblError.Name = "lblError"
        Me.lblError.RightToLeft = CType(resources.GetObject("lblError.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblError.Size = CType(resources.GetObject("lblError.Size"), System.Drawing.Size)
        Me.lblError.TabIndex = CType(resources.GetObject("lblError.TabIndex"), Integer)
        Me.lblError.Text = resources.GetString("lblError.Text")
        Me.lblError.TextAlign = CType(resources.GetObject("lblError.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblError.Visible = CType(resources.GetObject("lblError.Visible"), Boolean)
        '
        'DemoScreen
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.lblExpire)
        Me.Controls.Add(Me.SimpleButtonExit)
        Me.Controls.Add(Me.SimpleButtonRegister)
        Me.Controls.Add(Me.SimpleButtonBuy)
        Me.Controls.Add(Me.SimpleButtonTry)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "DemoScreen"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButtonRegister As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblExpire As System.Windows.Forms.Label

    Public WithEvents lblError As System.Windows.Forms.Label

End Class
