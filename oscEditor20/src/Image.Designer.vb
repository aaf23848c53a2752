<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Image
    Inherits DevExpress.XtraEditors.XtraForm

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
    Friend WithEvents StatusBar As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents StatusBar1 As DevExpress.XtraBars.BarStaticItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Image))
        Me.components = New System.ComponentModel.Container()
        Me.StatusBar = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.StatusBar1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.StatusBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar
        '
        Me.StatusBar.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.StatusBar.DockControls.Add(Me.barDockControlTop)
        Me.StatusBar.DockControls.Add(Me.barDockControlBottom)
        Me.StatusBar.DockControls.Add(Me.barDockControlLeft)
        Me.StatusBar.DockControls.Add(Me.barDockControlRight)
        Me.StatusBar.Form = Me
        Me.StatusBar.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.StatusBar1})
        Me.StatusBar.MaxItemId = 1
        Me.StatusBar.StatusBar = Me.Bar1
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 1"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusBar1)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = resources.GetString("Bar1.Text")
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = resources.GetString("StatusBar1.AccessibleDescription")
        Me.StatusBar1.AccessibleName = resources.GetString("StatusBar1.AccessibleName")
        Me.StatusBar1.Caption = resources.GetString("StatusBar1.Caption")
        Me.StatusBar1.Description = resources.GetString("StatusBar1.Description")
        Me.StatusBar1.Hint = resources.GetString("StatusBar1.Hint")
        Me.StatusBar1.Id = 0
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.AccessibleDescription = resources.GetString("barDockControlTop.AccessibleDescription")
        Me.barDockControlTop.AccessibleName = resources.GetString("barDockControlTop.AccessibleName")
        Me.barDockControlTop.Anchor = CType(resources.GetObject("barDockControlTop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.barDockControlTop.Enabled = CType(resources.GetObject("barDockControlTop.Enabled"), Boolean)
        Me.barDockControlTop.Font = CType(resources.GetObject("barDockControlTop.Font"), System.Drawing.Font)
        Me.barDockControlTop.ImeMode = CType(resources.GetObject("barDockControlTop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.barDockControlTop.RightToLeft = CType(resources.GetObject("barDockControlTop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.barDockControlTop.Text = resources.GetString("barDockControlTop.Text")
        Me.barDockControlTop.Visible = CType(resources.GetObject("barDockControlTop.Visible"), Boolean)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.AccessibleDescription = resources.GetString("barDockControlBottom.AccessibleDescription")
        Me.barDockControlBottom.AccessibleName = resources.GetString("barDockControlBottom.AccessibleName")
        Me.barDockControlBottom.Anchor = CType(resources.GetObject("barDockControlBottom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.barDockControlBottom.Enabled = CType(resources.GetObject("barDockControlBottom.Enabled"), Boolean)
        Me.barDockControlBottom.Font = CType(resources.GetObject("barDockControlBottom.Font"), System.Drawing.Font)
        Me.barDockControlBottom.ImeMode = CType(resources.GetObject("barDockControlBottom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.barDockControlBottom.RightToLeft = CType(resources.GetObject("barDockControlBottom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.barDockControlBottom.Text = resources.GetString("barDockControlBottom.Text")
        Me.barDockControlBottom.Visible = CType(resources.GetObject("barDockControlBottom.Visible"), Boolean)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.AccessibleDescription = resources.GetString("barDockControlLeft.AccessibleDescription")
        Me.barDockControlLeft.AccessibleName = resources.GetString("barDockControlLeft.AccessibleName")
        Me.barDockControlLeft.Anchor = CType(resources.GetObject("barDockControlLeft.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.barDockControlLeft.Enabled = CType(resources.GetObject("barDockControlLeft.Enabled"), Boolean)
        Me.barDockControlLeft.Font = CType(resources.GetObject("barDockControlLeft.Font"), System.Drawing.Font)
        Me.barDockControlLeft.ImeMode = CType(resources.GetObject("barDockControlLeft.ImeMode"), System.Windows.Forms.ImeMode)
        Me.barDockControlLeft.RightToLeft = CType(resources.GetObject("barDockControlLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.barDockControlLeft.Text = resources.GetString("barDockControlLeft.Text")
        Me.barDockControlLeft.Visible = CType(resources.GetObject("barDockControlLeft.Visible"), Boolean)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.AccessibleDescription = resources.GetString("barDockControlRight.AccessibleDescription")
        Me.barDockControlRight.AccessibleName = resources.GetString("barDockControlRight.AccessibleName")
        Me.barDockControlRight.Anchor = CType(resources.GetObject("barDockControlRight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.barDockControlRight.Enabled = CType(resources.GetObject("barDockControlRight.Enabled"), Boolean)
        Me.barDockControlRight.Font = CType(resources.GetObject("barDockControlRight.Font"), System.Drawing.Font)
        Me.barDockControlRight.ImeMode = CType(resources.GetObject("barDockControlRight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.barDockControlRight.RightToLeft = CType(resources.GetObject("barDockControlRight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.barDockControlRight.Text = resources.GetString("barDockControlRight.Text")
        Me.barDockControlRight.Visible = CType(resources.GetObject("barDockControlRight.Visible"), Boolean)
        '
        'Image
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Image"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.StatusBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
