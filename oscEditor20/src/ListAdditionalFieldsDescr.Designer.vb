Partial Class ListAdditionalFieldsDescr
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbRemote As System.Windows.Forms.Label
    Friend WithEvents lstRemote As System.Windows.Forms.ListView
    Public WithEvents FieldName As System.Windows.Forms.ColumnHeader
    Friend WithEvents Type As System.Windows.Forms.ColumnHeader

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ListAdditionalFieldsDescr))
        Me.btOK = New DevExpress.XtraEditors.SimpleButton
        Me.lbRemote = New System.Windows.Forms.Label
        Me.lstRemote = New System.Windows.Forms.ListView
        Me.FieldName = New System.Windows.Forms.ColumnHeader
        Me.Type = New System.Windows.Forms.ColumnHeader
        Me.SuspendLayout()
        '
        'btOK
        '
        Me.btOK.AccessibleDescription = resources.GetString("btOK.AccessibleDescription")
        Me.btOK.AccessibleName = resources.GetString("btOK.AccessibleName")
        Me.btOK.Anchor = CType(resources.GetObject("btOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btOK.BackgroundImage = CType(resources.GetObject("btOK.BackgroundImage"), System.Drawing.Image)
        Me.btOK.Dock = CType(resources.GetObject("btOK.Dock"), System.Windows.Forms.DockStyle)
        Me.btOK.Enabled = CType(resources.GetObject("btOK.Enabled"), Boolean)
        Me.btOK.ImeMode = CType(resources.GetObject("btOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btOK.Location = CType(resources.GetObject("btOK.Location"), System.Drawing.Point)
        Me.btOK.Name = "btOK"
        Me.btOK.RightToLeft = CType(resources.GetObject("btOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btOK.Size = CType(resources.GetObject("btOK.Size"), System.Drawing.Size)
        Me.btOK.TabIndex = CType(resources.GetObject("btOK.TabIndex"), Integer)
        Me.btOK.Text = resources.GetString("btOK.Text")
        Me.btOK.ToolTip = resources.GetString("btOK.ToolTip")
        Me.btOK.ToolTipIconType = CType(resources.GetObject("btOK.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btOK.ToolTipTitle = resources.GetString("btOK.ToolTipTitle")
        Me.btOK.Visible = CType(resources.GetObject("btOK.Visible"), Boolean)
        '
        'lbRemote
        '
        Me.lbRemote.AccessibleDescription = resources.GetString("lbRemote.AccessibleDescription")
        Me.lbRemote.AccessibleName = resources.GetString("lbRemote.AccessibleName")
        Me.lbRemote.Anchor = CType(resources.GetObject("lbRemote.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbRemote.AutoSize = CType(resources.GetObject("lbRemote.AutoSize"), Boolean)
        Me.lbRemote.Dock = CType(resources.GetObject("lbRemote.Dock"), System.Windows.Forms.DockStyle)
        Me.lbRemote.Enabled = CType(resources.GetObject("lbRemote.Enabled"), Boolean)
        Me.lbRemote.Font = CType(resources.GetObject("lbRemote.Font"), System.Drawing.Font)
        Me.lbRemote.Image = CType(resources.GetObject("lbRemote.Image"), System.Drawing.Image)
        Me.lbRemote.ImageAlign = CType(resources.GetObject("lbRemote.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbRemote.ImageIndex = CType(resources.GetObject("lbRemote.ImageIndex"), Integer)
        Me.lbRemote.ImeMode = CType(resources.GetObject("lbRemote.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbRemote.Location = CType(resources.GetObject("lbRemote.Location"), System.Drawing.Point)
        Me.lbRemote.Name = "lbRemote"
        Me.lbRemote.RightToLeft = CType(resources.GetObject("lbRemote.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbRemote.Size = CType(resources.GetObject("lbRemote.Size"), System.Drawing.Size)
        Me.lbRemote.TabIndex = CType(resources.GetObject("lbRemote.TabIndex"), Integer)
        Me.lbRemote.Text = resources.GetString("lbRemote.Text")
        Me.lbRemote.TextAlign = CType(resources.GetObject("lbRemote.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbRemote.Visible = CType(resources.GetObject("lbRemote.Visible"), Boolean)
        '
        'lstRemote
        '
        Me.lstRemote.AccessibleDescription = resources.GetString("lstRemote.AccessibleDescription")
        Me.lstRemote.AccessibleName = resources.GetString("lstRemote.AccessibleName")
        Me.lstRemote.Alignment = CType(resources.GetObject("lstRemote.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lstRemote.Anchor = CType(resources.GetObject("lstRemote.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstRemote.BackgroundImage = CType(resources.GetObject("lstRemote.BackgroundImage"), System.Drawing.Image)
        Me.lstRemote.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FieldName, Me.Type})
        Me.lstRemote.Dock = CType(resources.GetObject("lstRemote.Dock"), System.Windows.Forms.DockStyle)
        Me.lstRemote.Enabled = CType(resources.GetObject("lstRemote.Enabled"), Boolean)
        Me.lstRemote.Font = CType(resources.GetObject("lstRemote.Font"), System.Drawing.Font)
        Me.lstRemote.ImeMode = CType(resources.GetObject("lstRemote.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstRemote.LabelWrap = CType(resources.GetObject("lstRemote.LabelWrap"), Boolean)
        Me.lstRemote.Location = CType(resources.GetObject("lstRemote.Location"), System.Drawing.Point)
        Me.lstRemote.MultiSelect = False
        Me.lstRemote.Name = "lstRemote"
        Me.lstRemote.RightToLeft = CType(resources.GetObject("lstRemote.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstRemote.Size = CType(resources.GetObject("lstRemote.Size"), System.Drawing.Size)
        Me.lstRemote.TabIndex = CType(resources.GetObject("lstRemote.TabIndex"), Integer)
        Me.lstRemote.Tag = ""
        Me.lstRemote.Text = resources.GetString("lstRemote.Text")
        Me.lstRemote.View = System.Windows.Forms.View.Details
        Me.lstRemote.Visible = CType(resources.GetObject("lstRemote.Visible"), Boolean)
        '
        'FieldName
        '
        Me.FieldName.Text = resources.GetString("FieldName.Text")
        Me.FieldName.TextAlign = CType(resources.GetObject("FieldName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.FieldName.Width = CType(resources.GetObject("FieldName.Width"), Integer)
        '
        'Type
        '
        Me.Type.Text = resources.GetString("Type.Text")
        Me.Type.TextAlign = CType(resources.GetObject("Type.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Type.Width = CType(resources.GetObject("Type.Width"), Integer)
        '
        'ListAdditionalFieldsDescr
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.lbRemote)
        Me.Controls.Add(Me.lstRemote)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "ListAdditionalFieldsDescr"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
