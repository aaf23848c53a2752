Partial Public Class DumpRestore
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

    Friend WithEvents btnBackup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRestore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DumpRestore))
        Me.btnBackup = New DevExpress.XtraEditors.SimpleButton
        Me.btnRestore = New DevExpress.XtraEditors.SimpleButton
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBackup
        '
        Me.btnBackup.AccessibleDescription = resources.GetString("btnBackup.AccessibleDescription")
        Me.btnBackup.AccessibleName = resources.GetString("btnBackup.AccessibleName")
        Me.btnBackup.Anchor = CType(resources.GetObject("btnBackup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnBackup.BackgroundImage = CType(resources.GetObject("btnBackup.BackgroundImage"), System.Drawing.Image)
        Me.btnBackup.Dock = CType(resources.GetObject("btnBackup.Dock"), System.Windows.Forms.DockStyle)
        Me.btnBackup.Enabled = CType(resources.GetObject("btnBackup.Enabled"), Boolean)
        Me.btnBackup.ImeMode = CType(resources.GetObject("btnBackup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnBackup.Location = CType(resources.GetObject("btnBackup.Location"), System.Drawing.Point)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.RightToLeft = CType(resources.GetObject("btnBackup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnBackup.Size = CType(resources.GetObject("btnBackup.Size"), System.Drawing.Size)
        Me.btnBackup.TabIndex = CType(resources.GetObject("btnBackup.TabIndex"), Integer)
        Me.btnBackup.Text = resources.GetString("btnBackup.Text")
        Me.btnBackup.ToolTip = resources.GetString("btnBackup.ToolTip")
        Me.btnBackup.ToolTipIconType = CType(resources.GetObject("btnBackup.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btnBackup.ToolTipTitle = resources.GetString("btnBackup.ToolTipTitle")
        Me.btnBackup.Visible = CType(resources.GetObject("btnBackup.Visible"), Boolean)
        '
        'btnRestore
        '
        Me.btnRestore.AccessibleDescription = resources.GetString("btnRestore.AccessibleDescription")
        Me.btnRestore.AccessibleName = resources.GetString("btnRestore.AccessibleName")
        Me.btnRestore.Anchor = CType(resources.GetObject("btnRestore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRestore.BackgroundImage = CType(resources.GetObject("btnRestore.BackgroundImage"), System.Drawing.Image)
        Me.btnRestore.Dock = CType(resources.GetObject("btnRestore.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRestore.Enabled = CType(resources.GetObject("btnRestore.Enabled"), Boolean)
        Me.btnRestore.ImeMode = CType(resources.GetObject("btnRestore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRestore.Location = CType(resources.GetObject("btnRestore.Location"), System.Drawing.Point)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.RightToLeft = CType(resources.GetObject("btnRestore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRestore.Size = CType(resources.GetObject("btnRestore.Size"), System.Drawing.Size)
        Me.btnRestore.TabIndex = CType(resources.GetObject("btnRestore.TabIndex"), Integer)
        Me.btnRestore.Text = resources.GetString("btnRestore.Text")
        Me.btnRestore.ToolTip = resources.GetString("btnRestore.ToolTip")
        Me.btnRestore.ToolTipIconType = CType(resources.GetObject("btnRestore.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btnRestore.ToolTipTitle = resources.GetString("btnRestore.ToolTipTitle")
        Me.btnRestore.Visible = CType(resources.GetObject("btnRestore.Visible"), Boolean)
        '
        'StatusBar
        '
        Me.StatusBar.AccessibleDescription = resources.GetString("StatusBar.AccessibleDescription")
        Me.StatusBar.AccessibleName = resources.GetString("StatusBar.AccessibleName")
        Me.StatusBar.Anchor = CType(resources.GetObject("StatusBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar.BackgroundImage = CType(resources.GetObject("StatusBar.BackgroundImage"), System.Drawing.Image)
        Me.StatusBar.Dock = CType(resources.GetObject("StatusBar.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar.Enabled = CType(resources.GetObject("StatusBar.Enabled"), Boolean)
        Me.StatusBar.Font = CType(resources.GetObject("StatusBar.Font"), System.Drawing.Font)
        Me.StatusBar.ImeMode = CType(resources.GetObject("StatusBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar.Location = CType(resources.GetObject("StatusBar.Location"), System.Drawing.Point)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar.RightToLeft = CType(resources.GetObject("StatusBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StatusBar.Size = CType(resources.GetObject("StatusBar.Size"), System.Drawing.Size)
        Me.StatusBar.TabIndex = CType(resources.GetObject("StatusBar.TabIndex"), Integer)
        Me.StatusBar.Text = resources.GetString("StatusBar.Text")
        Me.StatusBar.Visible = CType(resources.GetObject("StatusBar.Visible"), Boolean)
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Alignment = CType(resources.GetObject("StatusBarPanel1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel1.Icon = CType(resources.GetObject("StatusBarPanel1.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel1.MinWidth = CType(resources.GetObject("StatusBarPanel1.MinWidth"), Integer)
        Me.StatusBarPanel1.Text = resources.GetString("StatusBarPanel1.Text")
        Me.StatusBarPanel1.ToolTipText = resources.GetString("StatusBarPanel1.ToolTipText")
        Me.StatusBarPanel1.Width = CType(resources.GetObject("StatusBarPanel1.Width"), Integer)
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = resources.GetString("SaveFileDialog.Filter")
        Me.SaveFileDialog.Title = resources.GetString("SaveFileDialog.Title")
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = resources.GetString("OpenFileDialog.Filter")
        Me.OpenFileDialog.Title = resources.GetString("OpenFileDialog.Title")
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
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Anchor = CType(resources.GetObject("ProgressBarControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl1.BackgroundImage = CType(resources.GetObject("ProgressBarControl1.BackgroundImage"), System.Drawing.Image)
        Me.ProgressBarControl1.Dock = CType(resources.GetObject("ProgressBarControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgressBarControl1.EditValue = resources.GetObject("ProgressBarControl1.EditValue")
        Me.ProgressBarControl1.Enabled = CType(resources.GetObject("ProgressBarControl1.Enabled"), Boolean)
        Me.ProgressBarControl1.ImeMode = CType(resources.GetObject("ProgressBarControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgressBarControl1.Location = CType(resources.GetObject("ProgressBarControl1.Location"), System.Drawing.Point)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.AccessibleDescription = resources.GetString("ProgressBarControl1.Properties.AccessibleDescription")
        Me.ProgressBarControl1.Properties.AccessibleName = resources.GetString("ProgressBarControl1.Properties.AccessibleName")
        Me.ProgressBarControl1.Properties.AutoHeight = CType(resources.GetObject("ProgressBarControl1.Properties.AutoHeight"), Boolean)
        Me.ProgressBarControl1.Properties.NullText = resources.GetString("ProgressBarControl1.Properties.NullText")
        Me.ProgressBarControl1.RightToLeft = CType(resources.GetObject("ProgressBarControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgressBarControl1.Size = CType(resources.GetObject("ProgressBarControl1.Size"), System.Drawing.Size)
        Me.ProgressBarControl1.TabIndex = CType(resources.GetObject("ProgressBarControl1.TabIndex"), Integer)
        Me.ProgressBarControl1.TabStop = False
        Me.ProgressBarControl1.ToolTip = resources.GetString("ProgressBarControl1.ToolTip")
        Me.ProgressBarControl1.ToolTipIconType = CType(resources.GetObject("ProgressBarControl1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.ProgressBarControl1.ToolTipTitle = resources.GetString("ProgressBarControl1.ToolTipTitle")
        Me.ProgressBarControl1.Visible = CType(resources.GetObject("ProgressBarControl1.Visible"), Boolean)
        '
        'DumpRestore
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnBackup)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "DumpRestore"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
