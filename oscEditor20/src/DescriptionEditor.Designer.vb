<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DescriptionEditor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AxHTMLed1 As AxlorbeVia.AxHTMLed
    Friend WithEvents AxHTMLed2 As AxlorbeVia.AxHTMLed
    Public WithEvents StatusBar1 As System.Windows.Forms.StatusBar

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DescriptionEditor))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.AxHTMLed2 = New AxlorbeVia.AxHTMLed
        CType(Me.AxHTMLed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = resources.GetString("StatusBar1.AccessibleDescription")
        Me.StatusBar1.AccessibleName = resources.GetString("StatusBar1.AccessibleName")
        Me.StatusBar1.Anchor = CType(resources.GetObject("StatusBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.BackgroundImage = CType(resources.GetObject("StatusBar1.BackgroundImage"), System.Drawing.Image)
        Me.StatusBar1.Dock = CType(resources.GetObject("StatusBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar1.Enabled = CType(resources.GetObject("StatusBar1.Enabled"), Boolean)
        Me.StatusBar1.Font = CType(resources.GetObject("StatusBar1.Font"), System.Drawing.Font)
        Me.StatusBar1.ImeMode = CType(resources.GetObject("StatusBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar1.Location = CType(resources.GetObject("StatusBar1.Location"), System.Drawing.Point)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.RightToLeft = CType(resources.GetObject("StatusBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StatusBar1.Size = CType(resources.GetObject("StatusBar1.Size"), System.Drawing.Size)
        Me.StatusBar1.TabIndex = CType(resources.GetObject("StatusBar1.TabIndex"), Integer)
        Me.StatusBar1.Text = resources.GetString("StatusBar1.Text")
        Me.StatusBar1.Visible = CType(resources.GetObject("StatusBar1.Visible"), Boolean)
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
        'AxHTMLed2
        '
        Me.AxHTMLed2.AccessibleDescription = resources.GetString("AxHTMLed2.AccessibleDescription")
        Me.AxHTMLed2.AccessibleName = resources.GetString("AxHTMLed2.AccessibleName")
        Me.AxHTMLed2.Anchor = CType(resources.GetObject("AxHTMLed2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AxHTMLed2.BackgroundImage = CType(resources.GetObject("AxHTMLed2.BackgroundImage"), System.Drawing.Image)
        Me.AxHTMLed2.Dock = CType(resources.GetObject("AxHTMLed2.Dock"), System.Windows.Forms.DockStyle)
        Me.AxHTMLed2.Enabled = CType(resources.GetObject("AxHTMLed2.Enabled"), Boolean)
        Me.AxHTMLed2.Font = CType(resources.GetObject("AxHTMLed2.Font"), System.Drawing.Font)
        Me.AxHTMLed2.ImeMode = CType(resources.GetObject("AxHTMLed2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AxHTMLed2.Location = CType(resources.GetObject("AxHTMLed2.Location"), System.Drawing.Point)
        Me.AxHTMLed2.Name = "AxHTMLed2"
        Me.AxHTMLed2.OcxState = CType(resources.GetObject("AxHTMLed2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxHTMLed2.RightToLeft = CType(resources.GetObject("AxHTMLed2.RightToLeft"), Boolean)
        Me.AxHTMLed2.Size = CType(resources.GetObject("AxHTMLed2.Size"), System.Drawing.Size)
        Me.AxHTMLed2.TabIndex = CType(resources.GetObject("AxHTMLed2.TabIndex"), Integer)
        Me.AxHTMLed2.Text = resources.GetString("AxHTMLed2.Text")
        Me.AxHTMLed2.Visible = CType(resources.GetObject("AxHTMLed2.Visible"), Boolean)
        '
        'DescriptionEditor
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.AxHTMLed2)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "DescriptionEditor"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.AxHTMLed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
