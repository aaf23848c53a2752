Partial Class ProductsAttributes
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LookUpEditProducts As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents btCopy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcProductsAttributes As DevExpress.XtraGrid.GridControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProductsAttributes))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.gcProductsAttributes = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.LookUpEditProducts = New DevExpress.XtraEditors.LookUpEdit()
        Me.btCopy = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        CType(Me.gcProductsAttributes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditProducts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'gcProductsAttributes
        '
        Me.gcProductsAttributes.AccessibleDescription = resources.GetString("gcProductsAttributes.AccessibleDescription")
        Me.gcProductsAttributes.AccessibleName = resources.GetString("gcProductsAttributes.AccessibleName")
        Me.gcProductsAttributes.Anchor = CType(resources.GetObject("gcProductsAttributes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcProductsAttributes.BackgroundImage = CType(resources.GetObject("gcProductsAttributes.BackgroundImage"), System.Drawing.Image)
        Me.gcProductsAttributes.DataMember = resources.GetString("gcProductsAttributes.DataMember")
        Me.gcProductsAttributes.Dock = CType(resources.GetObject("gcProductsAttributes.Dock"), System.Windows.Forms.DockStyle)
        '
        'gcProductsAttributes.EmbeddedNavigator
        '
        Me.gcProductsAttributes.EmbeddedNavigator.AccessibleDescription = resources.GetString("gcProductsAttributes.EmbeddedNavigator.AccessibleDescription")
        Me.gcProductsAttributes.EmbeddedNavigator.AccessibleName = resources.GetString("gcProductsAttributes.EmbeddedNavigator.AccessibleName")
        Me.gcProductsAttributes.EmbeddedNavigator.Anchor = CType(resources.GetObject("gcProductsAttributes.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gcProductsAttributes.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("gcProductsAttributes.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.gcProductsAttributes.EmbeddedNavigator.Enabled = CType(resources.GetObject("gcProductsAttributes.EmbeddedNavigator.Enabled"), Boolean)
        Me.gcProductsAttributes.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gcProductsAttributes.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcProductsAttributes.EmbeddedNavigator.Name = ""
        Me.gcProductsAttributes.EmbeddedNavigator.Text = resources.GetString("gcProductsAttributes.EmbeddedNavigator.Text")
        Me.gcProductsAttributes.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gcProductsAttributes.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gcProductsAttributes.EmbeddedNavigator.TextStringFormat = resources.GetString("gcProductsAttributes.EmbeddedNavigator.TextStringFormat")
        Me.gcProductsAttributes.EmbeddedNavigator.ToolTip = resources.GetString("gcProductsAttributes.EmbeddedNavigator.ToolTip")
        Me.gcProductsAttributes.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gcProductsAttributes.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gcProductsAttributes.EmbeddedNavigator.ToolTipTitle = resources.GetString("gcProductsAttributes.EmbeddedNavigator.ToolTipTitle")
        Me.gcProductsAttributes.Enabled = CType(resources.GetObject("gcProductsAttributes.Enabled"), Boolean)
        Me.gcProductsAttributes.Font = CType(resources.GetObject("gcProductsAttributes.Font"), System.Drawing.Font)
        Me.gcProductsAttributes.ImeMode = CType(resources.GetObject("gcProductsAttributes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gcProductsAttributes.Location = CType(resources.GetObject("gcProductsAttributes.Location"), System.Drawing.Point)
        Me.gcProductsAttributes.MainView = Me.GridView1
        Me.gcProductsAttributes.Name = "gcProductsAttributes"
        Me.gcProductsAttributes.RightToLeft = CType(resources.GetObject("gcProductsAttributes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gcProductsAttributes.Size = CType(resources.GetObject("gcProductsAttributes.Size"), System.Drawing.Size)
        Me.gcProductsAttributes.TabIndex = CType(resources.GetObject("gcProductsAttributes.TabIndex"), Integer)
        Me.gcProductsAttributes.UseEmbeddedNavigator = True
        Me.gcProductsAttributes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.gcProductsAttributes.Visible = CType(resources.GetObject("gcProductsAttributes.Visible"), Boolean)
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.GridView1.Appearance.DetailTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.DetailTip.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.DetailTip.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.DetailTip.Options.UseBackColor = True
        Me.GridView1.Appearance.DetailTip.Options.UseFont = True
        Me.GridView1.Appearance.DetailTip.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.Empty.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.Empty.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.Empty.Options.UseFont = True
        Me.GridView1.Appearance.Empty.Options.UseForeColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView1.Appearance.EvenRow.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.GradientMode = Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseFont = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.FixedLine.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FixedLine.Options.UseFont = True
        Me.GridView1.Appearance.FixedLine.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Maroon
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseFont = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseFont = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.HorzLine.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.HorzLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.HorzLine.Options.UseFont = True
        Me.GridView1.Appearance.HorzLine.Options.UseForeColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.GradientMode = Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseFont = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.Maroon
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseFont = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.RowSeparator.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView1.Appearance.RowSeparator.Options.UseForeColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.VertLine.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.GridView1.Appearance.VertLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.Appearance.VertLine.Options.UseFont = True
        Me.GridView1.Appearance.VertLine.Options.UseForeColor = True
        Me.GridView1.BestFitMaxRowCount = 9
        Me.GridView1.ChildGridLevelName = resources.GetString("GridView1.ChildGridLevelName")
        Me.GridView1.GridControl = Me.gcProductsAttributes
        Me.GridView1.GroupFormat = resources.GetString("GridView1.GroupFormat")
        Me.GridView1.GroupPanelText = resources.GetString("GridView1.GroupPanelText")
        Me.GridView1.Name = "GridView1"
        Me.GridView1.NewItemRowText = resources.GetString("GridView1.NewItemRowText")
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.PreviewFieldName = resources.GetString("GridView1.PreviewFieldName")
        Me.GridView1.VertScrollTipFieldName = resources.GetString("GridView1.VertScrollTipFieldName")
        Me.GridView1.ViewCaption = resources.GetString("GridView1.ViewCaption")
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
        'LookUpEditProducts
        '
        Me.LookUpEditProducts.Anchor = CType(resources.GetObject("LookUpEditProducts.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LookUpEditProducts.BackgroundImage = CType(resources.GetObject("LookUpEditProducts.BackgroundImage"), System.Drawing.Image)
        Me.LookUpEditProducts.Dock = CType(resources.GetObject("LookUpEditProducts.Dock"), System.Windows.Forms.DockStyle)
        Me.LookUpEditProducts.EditValue = resources.GetObject("LookUpEditProducts.EditValue")
        Me.LookUpEditProducts.Enabled = CType(resources.GetObject("LookUpEditProducts.Enabled"), Boolean)
        Me.LookUpEditProducts.ImeMode = CType(resources.GetObject("LookUpEditProducts.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LookUpEditProducts.Location = CType(resources.GetObject("LookUpEditProducts.Location"), System.Drawing.Point)
        Me.LookUpEditProducts.Name = "LookUpEditProducts"
        Me.LookUpEditProducts.Properties.AccessibleDescription = resources.GetString("LookUpEditProducts.Properties.AccessibleDescription")
        Me.LookUpEditProducts.Properties.AccessibleName = resources.GetString("LookUpEditProducts.Properties.AccessibleName")
        Me.LookUpEditProducts.Properties.AutoHeight = CType(resources.GetObject("LookUpEditProducts.Properties.AutoHeight"), Boolean)
        Me.LookUpEditProducts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditProducts.Properties.Mask.AutoComplete = CType(resources.GetObject("LookUpEditProducts.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.LookUpEditProducts.Properties.Mask.BeepOnError = CType(resources.GetObject("LookUpEditProducts.Properties.Mask.BeepOnError"), Boolean)
        Me.LookUpEditProducts.Properties.Mask.EditMask = resources.GetString("LookUpEditProducts.Properties.Mask.EditMask")
        Me.LookUpEditProducts.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("LookUpEditProducts.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.LookUpEditProducts.Properties.Mask.MaskType = CType(resources.GetObject("LookUpEditProducts.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.LookUpEditProducts.Properties.Mask.PlaceHolder = CType(resources.GetObject("LookUpEditProducts.Properties.Mask.PlaceHolder"), Char)
        Me.LookUpEditProducts.Properties.Mask.SaveLiteral = CType(resources.GetObject("LookUpEditProducts.Properties.Mask.SaveLiteral"), Boolean)
        Me.LookUpEditProducts.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("LookUpEditProducts.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.LookUpEditProducts.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("LookUpEditProducts.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.LookUpEditProducts.Properties.NullText = resources.GetString("LookUpEditProducts.Properties.NullText")
        Me.LookUpEditProducts.RightToLeft = CType(resources.GetObject("LookUpEditProducts.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LookUpEditProducts.Size = CType(resources.GetObject("LookUpEditProducts.Size"), System.Drawing.Size)
        Me.LookUpEditProducts.TabIndex = CType(resources.GetObject("LookUpEditProducts.TabIndex"), Integer)
        Me.LookUpEditProducts.ToolTip = resources.GetString("LookUpEditProducts.ToolTip")
        Me.LookUpEditProducts.ToolTipIconType = CType(resources.GetObject("LookUpEditProducts.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.LookUpEditProducts.ToolTipTitle = resources.GetString("LookUpEditProducts.ToolTipTitle")
        Me.LookUpEditProducts.Visible = CType(resources.GetObject("LookUpEditProducts.Visible"), Boolean)
        '
        'btCopy
        '
        Me.btCopy.AccessibleDescription = resources.GetString("btCopy.AccessibleDescription")
        Me.btCopy.AccessibleName = resources.GetString("btCopy.AccessibleName")
        Me.btCopy.Anchor = CType(resources.GetObject("btCopy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btCopy.BackgroundImage = CType(resources.GetObject("btCopy.BackgroundImage"), System.Drawing.Image)
        Me.btCopy.Dock = CType(resources.GetObject("btCopy.Dock"), System.Windows.Forms.DockStyle)
        Me.btCopy.Enabled = CType(resources.GetObject("btCopy.Enabled"), Boolean)
        Me.btCopy.ImeMode = CType(resources.GetObject("btCopy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btCopy.Location = CType(resources.GetObject("btCopy.Location"), System.Drawing.Point)
        Me.btCopy.Name = "btCopy"
        Me.btCopy.RightToLeft = CType(resources.GetObject("btCopy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btCopy.Size = CType(resources.GetObject("btCopy.Size"), System.Drawing.Size)
        Me.btCopy.TabIndex = CType(resources.GetObject("btCopy.TabIndex"), Integer)
        Me.btCopy.Text = resources.GetString("btCopy.Text")
        Me.btCopy.ToolTip = resources.GetString("btCopy.ToolTip")
        Me.btCopy.ToolTipIconType = CType(resources.GetObject("btCopy.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btCopy.ToolTipTitle = resources.GetString("btCopy.ToolTipTitle")
        Me.btCopy.Visible = CType(resources.GetObject("btCopy.Visible"), Boolean)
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
        'ProductsAttributes
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btCopy)
        Me.Controls.Add(Me.LookUpEditProducts)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.gcProductsAttributes)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "ProductsAttributes"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.gcProductsAttributes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditProducts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
