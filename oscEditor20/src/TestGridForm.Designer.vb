Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestGridForm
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

    Friend WithEvents TestGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView

    'Do not modify the content of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TestGridForm))
        Me.TestGrid = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        CType(Me.TestGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TestGrid
        '
        Me.TestGrid.AccessibleDescription = resources.GetString("TestGrid.AccessibleDescription")
        Me.TestGrid.AccessibleName = resources.GetString("TestGrid.AccessibleName")
        Me.TestGrid.Anchor = CType(resources.GetObject("TestGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TestGrid.BackgroundImage = CType(resources.GetObject("TestGrid.BackgroundImage"), System.Drawing.Image)
        Me.TestGrid.DataMember = resources.GetString("TestGrid.DataMember")
        Me.TestGrid.Dock = CType(resources.GetObject("TestGrid.Dock"), System.Windows.Forms.DockStyle)
        '
        'TestGrid.EmbeddedNavigator
        '
        Me.TestGrid.EmbeddedNavigator.AccessibleDescription = resources.GetString("TestGrid.EmbeddedNavigator.AccessibleDescription")
        Me.TestGrid.EmbeddedNavigator.AccessibleName = resources.GetString("TestGrid.EmbeddedNavigator.AccessibleName")
        Me.TestGrid.EmbeddedNavigator.Anchor = CType(resources.GetObject("TestGrid.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TestGrid.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("TestGrid.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.TestGrid.EmbeddedNavigator.Enabled = CType(resources.GetObject("TestGrid.EmbeddedNavigator.Enabled"), Boolean)
        Me.TestGrid.EmbeddedNavigator.ImeMode = CType(resources.GetObject("TestGrid.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TestGrid.EmbeddedNavigator.Name = ""
        Me.TestGrid.EmbeddedNavigator.Text = resources.GetString("TestGrid.EmbeddedNavigator.Text")
        Me.TestGrid.EmbeddedNavigator.TextLocation = CType(resources.GetObject("TestGrid.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.TestGrid.EmbeddedNavigator.TextStringFormat = resources.GetString("TestGrid.EmbeddedNavigator.TextStringFormat")
        Me.TestGrid.EmbeddedNavigator.ToolTip = resources.GetString("TestGrid.EmbeddedNavigator.ToolTip")
        Me.TestGrid.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("TestGrid.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.TestGrid.EmbeddedNavigator.ToolTipTitle = resources.GetString("TestGrid.EmbeddedNavigator.ToolTipTitle")
        Me.TestGrid.Enabled = CType(resources.GetObject("TestGrid.Enabled"), Boolean)
        Me.TestGrid.Font = CType(resources.GetObject("TestGrid.Font"), System.Drawing.Font)
        Me.TestGrid.ImeMode = CType(resources.GetObject("TestGrid.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TestGrid.Location = CType(resources.GetObject("TestGrid.Location"), System.Drawing.Point)
        Me.TestGrid.MainView = Me.GridView1
        Me.TestGrid.Name = "TestGrid"
        Me.TestGrid.RightToLeft = CType(resources.GetObject("TestGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TestGrid.Size = CType(resources.GetObject("TestGrid.Size"), System.Drawing.Size)
        Me.TestGrid.TabIndex = CType(resources.GetObject("TestGrid.TabIndex"), Integer)
        Me.TestGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.TestGrid.Visible = CType(resources.GetObject("TestGrid.Visible"), Boolean)
        '
        'GridView1
        '
        Me.GridView1.ChildGridLevelName = resources.GetString("GridView1.ChildGridLevelName")
        Me.GridView1.GridControl = Me.TestGrid
        Me.GridView1.GroupFormat = resources.GetString("GridView1.GroupFormat")
        Me.GridView1.GroupPanelText = resources.GetString("GridView1.GroupPanelText")
        Me.GridView1.Name = "GridView1"
        Me.GridView1.NewItemRowText = resources.GetString("GridView1.NewItemRowText")
        Me.GridView1.PreviewFieldName = resources.GetString("GridView1.PreviewFieldName")
        Me.GridView1.VertScrollTipFieldName = resources.GetString("GridView1.VertScrollTipFieldName")
        Me.GridView1.ViewCaption = resources.GetString("GridView1.ViewCaption")
        '
        'TestGridForm
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TestGrid)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "TestGridForm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.TestGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
