Partial Class registration
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents tbKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(registration))
        Me.tbKey = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        CType(Me.tbKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbKey
        '
        Me.tbKey.Anchor = CType(resources.GetObject("tbKey.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbKey.BackgroundImage = CType(resources.GetObject("tbKey.BackgroundImage"), System.Drawing.Image)
        Me.tbKey.Dock = CType(resources.GetObject("tbKey.Dock"), System.Windows.Forms.DockStyle)
        Me.tbKey.EditValue = resources.GetObject("tbKey.EditValue")
        Me.tbKey.Enabled = CType(resources.GetObject("tbKey.Enabled"), Boolean)
        Me.tbKey.ImeMode = CType(resources.GetObject("tbKey.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbKey.Location = CType(resources.GetObject("tbKey.Location"), System.Drawing.Point)
        Me.tbKey.Name = "tbKey"
        Me.tbKey.Properties.AccessibleDescription = resources.GetString("tbKey.Properties.AccessibleDescription")
        Me.tbKey.Properties.AccessibleName = resources.GetString("tbKey.Properties.AccessibleName")
        Me.tbKey.Properties.AutoHeight = CType(resources.GetObject("tbKey.Properties.AutoHeight"), Boolean)
        Me.tbKey.Properties.Mask.AutoComplete = CType(resources.GetObject("tbKey.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.tbKey.Properties.Mask.BeepOnError = CType(resources.GetObject("tbKey.Properties.Mask.BeepOnError"), Boolean)
        Me.tbKey.Properties.Mask.EditMask = resources.GetString("tbKey.Properties.Mask.EditMask")
        Me.tbKey.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("tbKey.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.tbKey.Properties.Mask.MaskType = CType(resources.GetObject("tbKey.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.tbKey.Properties.Mask.PlaceHolder = CType(resources.GetObject("tbKey.Properties.Mask.PlaceHolder"), Char)
        Me.tbKey.Properties.Mask.SaveLiteral = CType(resources.GetObject("tbKey.Properties.Mask.SaveLiteral"), Boolean)
        Me.tbKey.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("tbKey.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.tbKey.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("tbKey.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.tbKey.Properties.NullText = resources.GetString("tbKey.Properties.NullText")
        Me.tbKey.RightToLeft = CType(resources.GetObject("tbKey.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbKey.Size = CType(resources.GetObject("tbKey.Size"), System.Drawing.Size)
        Me.tbKey.TabIndex = CType(resources.GetObject("tbKey.TabIndex"), Integer)
        Me.tbKey.ToolTip = resources.GetString("tbKey.ToolTip")
        Me.tbKey.ToolTipIconType = CType(resources.GetObject("tbKey.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.tbKey.ToolTipTitle = resources.GetString("tbKey.ToolTipTitle")
        Me.tbKey.Visible = CType(resources.GetObject("tbKey.Visible"), Boolean)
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
        'SimpleButton1
        '
        Me.SimpleButton1.AccessibleDescription = resources.GetString("SimpleButton1.AccessibleDescription")
        Me.SimpleButton1.AccessibleName = resources.GetString("SimpleButton1.AccessibleName")
        Me.SimpleButton1.Anchor = CType(resources.GetObject("SimpleButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.BackgroundImage = CType(resources.GetObject("SimpleButton1.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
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
        'registration
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tbKey)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "registration"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.tbKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
