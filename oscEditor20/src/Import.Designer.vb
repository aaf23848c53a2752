<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Import
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Import))
        Me.lvDemo = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LookUpEdit3 = New DevExpress.XtraEditors.LookUpEdit
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LookUpEdit5 = New DevExpress.XtraEditors.LookUpEdit
        Me.LookUpEdit4 = New DevExpress.XtraEditors.LookUpEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.BtPreviewImport = New DevExpress.XtraEditors.SimpleButton
        Me.btStartImport = New DevExpress.XtraEditors.SimpleButton
        Me.chkHeader = New DevExpress.XtraEditors.CheckEdit
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        CType(Me.lvDemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvDemo
        '
        Me.lvDemo.AccessibleDescription = resources.GetString("lvDemo.AccessibleDescription")
        Me.lvDemo.AccessibleName = resources.GetString("lvDemo.AccessibleName")
        Me.lvDemo.Anchor = CType(resources.GetObject("lvDemo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvDemo.BackgroundImage = CType(resources.GetObject("lvDemo.BackgroundImage"), System.Drawing.Image)
        Me.lvDemo.DataMember = resources.GetString("lvDemo.DataMember")
        Me.lvDemo.Dock = CType(resources.GetObject("lvDemo.Dock"), System.Windows.Forms.DockStyle)
        '
        'lvDemo.EmbeddedNavigator
        '
        Me.lvDemo.EmbeddedNavigator.AccessibleDescription = resources.GetString("lvDemo.EmbeddedNavigator.AccessibleDescription")
        Me.lvDemo.EmbeddedNavigator.AccessibleName = resources.GetString("lvDemo.EmbeddedNavigator.AccessibleName")
        Me.lvDemo.EmbeddedNavigator.Anchor = CType(resources.GetObject("lvDemo.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvDemo.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("lvDemo.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.lvDemo.EmbeddedNavigator.Enabled = CType(resources.GetObject("lvDemo.EmbeddedNavigator.Enabled"), Boolean)
        Me.lvDemo.EmbeddedNavigator.ImeMode = CType(resources.GetObject("lvDemo.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvDemo.EmbeddedNavigator.Name = ""
        Me.lvDemo.EmbeddedNavigator.Text = resources.GetString("lvDemo.EmbeddedNavigator.Text")
        Me.lvDemo.EmbeddedNavigator.TextLocation = CType(resources.GetObject("lvDemo.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.lvDemo.EmbeddedNavigator.TextStringFormat = resources.GetString("lvDemo.EmbeddedNavigator.TextStringFormat")
        Me.lvDemo.EmbeddedNavigator.ToolTip = resources.GetString("lvDemo.EmbeddedNavigator.ToolTip")
        Me.lvDemo.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("lvDemo.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.lvDemo.EmbeddedNavigator.ToolTipTitle = resources.GetString("lvDemo.EmbeddedNavigator.ToolTipTitle")
        Me.lvDemo.Enabled = CType(resources.GetObject("lvDemo.Enabled"), Boolean)
        Me.lvDemo.Font = CType(resources.GetObject("lvDemo.Font"), System.Drawing.Font)
        Me.lvDemo.ImeMode = CType(resources.GetObject("lvDemo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvDemo.Location = CType(resources.GetObject("lvDemo.Location"), System.Drawing.Point)
        Me.lvDemo.MainView = Me.GridView1
        Me.lvDemo.Name = "lvDemo"
        Me.lvDemo.RightToLeft = CType(resources.GetObject("lvDemo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvDemo.Size = CType(resources.GetObject("lvDemo.Size"), System.Drawing.Size)
        Me.lvDemo.TabIndex = CType(resources.GetObject("lvDemo.TabIndex"), Integer)
        Me.lvDemo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.lvDemo.Visible = CType(resources.GetObject("lvDemo.Visible"), Boolean)
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Maroon
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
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
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.Maroon
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.ChildGridLevelName = resources.GetString("GridView1.ChildGridLevelName")
        Me.GridView1.GridControl = Me.lvDemo
        Me.GridView1.GroupFormat = resources.GetString("GridView1.GroupFormat")
        Me.GridView1.GroupPanelText = resources.GetString("GridView1.GroupPanelText")
        Me.GridView1.Name = "GridView1"
        Me.GridView1.NewItemRowText = resources.GetString("GridView1.NewItemRowText")
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.PreviewFieldName = resources.GetString("GridView1.PreviewFieldName")
        Me.GridView1.VertScrollTipFieldName = resources.GetString("GridView1.VertScrollTipFieldName")
        Me.GridView1.ViewCaption = resources.GetString("GridView1.ViewCaption")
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
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'VGridControl1
        '
        Me.VGridControl1.AccessibleDescription = resources.GetString("VGridControl1.AccessibleDescription")
        Me.VGridControl1.AccessibleName = resources.GetString("VGridControl1.AccessibleName")
        Me.VGridControl1.Anchor = CType(resources.GetObject("VGridControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.VGridControl1.Appearance.Category.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.VGridControl1.Appearance.Category.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.VGridControl1.Appearance.Category.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.Category.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.Category.Options.UseBackColor = True
        Me.VGridControl1.Appearance.Category.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.Category.Options.UseFont = True
        Me.VGridControl1.Appearance.Category.Options.UseForeColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.VGridControl1.Appearance.CategoryExpandButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.VGridControl1.Appearance.CategoryExpandButton.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseBackColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseForeColor = True
        Me.VGridControl1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.VGridControl1.Appearance.Empty.Options.UseBackColor = True
        Me.VGridControl1.Appearance.ExpandButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.VGridControl1.Appearance.ExpandButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.VGridControl1.Appearance.ExpandButton.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.ExpandButton.Options.UseBackColor = True
        Me.VGridControl1.Appearance.ExpandButton.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.ExpandButton.Options.UseForeColor = True
        Me.VGridControl1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.VGridControl1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Maroon
        Me.VGridControl1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.VGridControl1.Appearance.FocusedRecord.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VGridControl1.Appearance.FocusedRecord.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.VGridControl1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.VGridControl1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.VGridControl1.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.VGridControl1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.VGridControl1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.VGridControl1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.VGridControl1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.VGridControl1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.VGridControl1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.VGridControl1.Appearance.HorzLine.Options.UseBackColor = True
        Me.VGridControl1.Appearance.RecordValue.BackColor = System.Drawing.Color.White
        Me.VGridControl1.Appearance.RecordValue.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.RecordValue.Options.UseBackColor = True
        Me.VGridControl1.Appearance.RecordValue.Options.UseForeColor = True
        Me.VGridControl1.Appearance.RowHeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.VGridControl1.Appearance.RowHeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseBackColor = True
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseForeColor = True
        Me.VGridControl1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.VGridControl1.Appearance.VertLine.Options.UseBackColor = True
        Me.VGridControl1.BackgroundImage = CType(resources.GetObject("VGridControl1.BackgroundImage"), System.Drawing.Image)
        Me.VGridControl1.BandsInterval = CType(resources.GetObject("VGridControl1.BandsInterval"), Integer)
        Me.VGridControl1.BorderStyle = CType(resources.GetObject("VGridControl1.BorderStyle"), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.VGridControl1.DataMember = resources.GetString("VGridControl1.DataMember")
        Me.VGridControl1.DataSource = resources.GetObject("VGridControl1.DataSource")
        Me.VGridControl1.Dock = CType(resources.GetObject("VGridControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.VGridControl1.Enabled = CType(resources.GetObject("VGridControl1.Enabled"), Boolean)
        Me.VGridControl1.Font = CType(resources.GetObject("VGridControl1.Font"), System.Drawing.Font)
        Me.VGridControl1.ImageList = resources.GetObject("VGridControl1.ImageList")
        Me.VGridControl1.ImeMode = CType(resources.GetObject("VGridControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.VGridControl1.LayoutStyle = CType(resources.GetObject("VGridControl1.LayoutStyle"), DevExpress.XtraVerticalGrid.LayoutViewStyle)
        Me.VGridControl1.Location = CType(resources.GetObject("VGridControl1.Location"), System.Drawing.Point)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.RecordWidth = CType(resources.GetObject("VGridControl1.RecordWidth"), Integer)
        Me.VGridControl1.RightToLeft = CType(resources.GetObject("VGridControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.VGridControl1.RowHeaderWidth = CType(resources.GetObject("VGridControl1.RowHeaderWidth"), Integer)
        Me.VGridControl1.RowHeaderWidthChangeStep = CType(resources.GetObject("VGridControl1.RowHeaderWidthChangeStep"), Integer)
        Me.VGridControl1.ScrollVisibility = CType(resources.GetObject("VGridControl1.ScrollVisibility"), DevExpress.XtraVerticalGrid.ScrollVisibility)
        Me.VGridControl1.ShowButtonMode = CType(resources.GetObject("VGridControl1.ShowButtonMode"), DevExpress.XtraVerticalGrid.ShowButtonModeEnum)
        Me.VGridControl1.Size = CType(resources.GetObject("VGridControl1.Size"), System.Drawing.Size)
        Me.VGridControl1.TabIndex = CType(resources.GetObject("VGridControl1.TabIndex"), Integer)
        Me.VGridControl1.TreeButtonStyle = CType(resources.GetObject("VGridControl1.TreeButtonStyle"), DevExpress.XtraVerticalGrid.TreeButtonStyle)
        Me.VGridControl1.Visible = CType(resources.GetObject("VGridControl1.Visible"), Boolean)
        '
        'RadioButton1
        '
        Me.RadioButton1.AccessibleDescription = resources.GetString("RadioButton1.AccessibleDescription")
        Me.RadioButton1.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
        Me.RadioButton1.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton1.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton1.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Dock = CType(resources.GetObject("RadioButton1.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton1.Enabled = CType(resources.GetObject("RadioButton1.Enabled"), Boolean)
        Me.RadioButton1.FlatStyle = CType(resources.GetObject("RadioButton1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton1.Font = CType(resources.GetObject("RadioButton1.Font"), System.Drawing.Font)
        Me.RadioButton1.Image = CType(resources.GetObject("RadioButton1.Image"), System.Drawing.Image)
        Me.RadioButton1.ImageAlign = CType(resources.GetObject("RadioButton1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.ImageIndex = CType(resources.GetObject("RadioButton1.ImageIndex"), Integer)
        Me.RadioButton1.ImeMode = CType(resources.GetObject("RadioButton1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton1.Location = CType(resources.GetObject("RadioButton1.Location"), System.Drawing.Point)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = CType(resources.GetObject("RadioButton1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton1.Size = CType(resources.GetObject("RadioButton1.Size"), System.Drawing.Size)
        Me.RadioButton1.TabIndex = CType(resources.GetObject("RadioButton1.TabIndex"), Integer)
        Me.RadioButton1.Text = resources.GetString("RadioButton1.Text")
        Me.RadioButton1.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
        '
        'RadioButton2
        '
        Me.RadioButton2.AccessibleDescription = resources.GetString("RadioButton2.AccessibleDescription")
        Me.RadioButton2.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
        Me.RadioButton2.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton2.BackgroundImage = CType(resources.GetObject("RadioButton2.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton2.CheckAlign = CType(resources.GetObject("RadioButton2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Dock = CType(resources.GetObject("RadioButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton2.Enabled = CType(resources.GetObject("RadioButton2.Enabled"), Boolean)
        Me.RadioButton2.FlatStyle = CType(resources.GetObject("RadioButton2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton2.Font = CType(resources.GetObject("RadioButton2.Font"), System.Drawing.Font)
        Me.RadioButton2.Image = CType(resources.GetObject("RadioButton2.Image"), System.Drawing.Image)
        Me.RadioButton2.ImageAlign = CType(resources.GetObject("RadioButton2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.ImageIndex = CType(resources.GetObject("RadioButton2.ImageIndex"), Integer)
        Me.RadioButton2.ImeMode = CType(resources.GetObject("RadioButton2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton2.Location = CType(resources.GetObject("RadioButton2.Location"), System.Drawing.Point)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = CType(resources.GetObject("RadioButton2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton2.Size = CType(resources.GetObject("RadioButton2.Size"), System.Drawing.Size)
        Me.RadioButton2.TabIndex = CType(resources.GetObject("RadioButton2.TabIndex"), Integer)
        Me.RadioButton2.Text = resources.GetString("RadioButton2.Text")
        Me.RadioButton2.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Visible = CType(resources.GetObject("RadioButton2.Visible"), Boolean)
        '
        'RadioButton3
        '
        Me.RadioButton3.AccessibleDescription = resources.GetString("RadioButton3.AccessibleDescription")
        Me.RadioButton3.AccessibleName = resources.GetString("RadioButton3.AccessibleName")
        Me.RadioButton3.Anchor = CType(resources.GetObject("RadioButton3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3.Appearance = CType(resources.GetObject("RadioButton3.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton3.BackgroundImage = CType(resources.GetObject("RadioButton3.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton3.CheckAlign = CType(resources.GetObject("RadioButton3.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton3.Dock = CType(resources.GetObject("RadioButton3.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton3.Enabled = CType(resources.GetObject("RadioButton3.Enabled"), Boolean)
        Me.RadioButton3.FlatStyle = CType(resources.GetObject("RadioButton3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton3.Font = CType(resources.GetObject("RadioButton3.Font"), System.Drawing.Font)
        Me.RadioButton3.Image = CType(resources.GetObject("RadioButton3.Image"), System.Drawing.Image)
        Me.RadioButton3.ImageAlign = CType(resources.GetObject("RadioButton3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton3.ImageIndex = CType(resources.GetObject("RadioButton3.ImageIndex"), Integer)
        Me.RadioButton3.ImeMode = CType(resources.GetObject("RadioButton3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton3.Location = CType(resources.GetObject("RadioButton3.Location"), System.Drawing.Point)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.RightToLeft = CType(resources.GetObject("RadioButton3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton3.Size = CType(resources.GetObject("RadioButton3.Size"), System.Drawing.Size)
        Me.RadioButton3.TabIndex = CType(resources.GetObject("RadioButton3.TabIndex"), Integer)
        Me.RadioButton3.Text = resources.GetString("RadioButton3.Text")
        Me.RadioButton3.TextAlign = CType(resources.GetObject("RadioButton3.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton3.Visible = CType(resources.GetObject("RadioButton3.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.LookUpEdit3)
        Me.GroupBox2.Controls.Add(Me.CheckEdit1)
        Me.GroupBox2.Controls.Add(Me.LookUpEdit2)
        Me.GroupBox2.Controls.Add(Me.LookUpEdit1)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'LookUpEdit3
        '
        Me.LookUpEdit3.Anchor = CType(resources.GetObject("LookUpEdit3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LookUpEdit3.BackgroundImage = CType(resources.GetObject("LookUpEdit3.BackgroundImage"), System.Drawing.Image)
        Me.LookUpEdit3.Dock = CType(resources.GetObject("LookUpEdit3.Dock"), System.Windows.Forms.DockStyle)
        Me.LookUpEdit3.EditValue = resources.GetObject("LookUpEdit3.EditValue")
        Me.LookUpEdit3.Enabled = CType(resources.GetObject("LookUpEdit3.Enabled"), Boolean)
        Me.LookUpEdit3.ImeMode = CType(resources.GetObject("LookUpEdit3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LookUpEdit3.Location = CType(resources.GetObject("LookUpEdit3.Location"), System.Drawing.Point)
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Properties.AccessibleDescription = resources.GetString("LookUpEdit3.Properties.AccessibleDescription")
        Me.LookUpEdit3.Properties.AccessibleName = resources.GetString("LookUpEdit3.Properties.AccessibleName")
        Me.LookUpEdit3.Properties.AutoHeight = CType(resources.GetObject("LookUpEdit3.Properties.AutoHeight"), Boolean)
        Me.LookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit3.Properties.Mask.AutoComplete = CType(resources.GetObject("LookUpEdit3.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.LookUpEdit3.Properties.Mask.BeepOnError = CType(resources.GetObject("LookUpEdit3.Properties.Mask.BeepOnError"), Boolean)
        Me.LookUpEdit3.Properties.Mask.EditMask = resources.GetString("LookUpEdit3.Properties.Mask.EditMask")
        Me.LookUpEdit3.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("LookUpEdit3.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.LookUpEdit3.Properties.Mask.MaskType = CType(resources.GetObject("LookUpEdit3.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.LookUpEdit3.Properties.Mask.PlaceHolder = CType(resources.GetObject("LookUpEdit3.Properties.Mask.PlaceHolder"), Char)
        Me.LookUpEdit3.Properties.Mask.SaveLiteral = CType(resources.GetObject("LookUpEdit3.Properties.Mask.SaveLiteral"), Boolean)
        Me.LookUpEdit3.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("LookUpEdit3.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.LookUpEdit3.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("LookUpEdit3.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.LookUpEdit3.Properties.NullText = resources.GetString("LookUpEdit3.Properties.NullText")
        Me.LookUpEdit3.RightToLeft = CType(resources.GetObject("LookUpEdit3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LookUpEdit3.Size = CType(resources.GetObject("LookUpEdit3.Size"), System.Drawing.Size)
        Me.LookUpEdit3.TabIndex = CType(resources.GetObject("LookUpEdit3.TabIndex"), Integer)
        Me.LookUpEdit3.ToolTip = resources.GetString("LookUpEdit3.ToolTip")
        Me.LookUpEdit3.ToolTipIconType = CType(resources.GetObject("LookUpEdit3.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.LookUpEdit3.ToolTipTitle = resources.GetString("LookUpEdit3.ToolTipTitle")
        Me.LookUpEdit3.Visible = CType(resources.GetObject("LookUpEdit3.Visible"), Boolean)
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Anchor = CType(resources.GetObject("CheckEdit1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit1.BackgroundImage = CType(resources.GetObject("CheckEdit1.BackgroundImage"), System.Drawing.Image)
        Me.CheckEdit1.Dock = CType(resources.GetObject("CheckEdit1.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckEdit1.EditValue = resources.GetObject("CheckEdit1.EditValue")
        Me.CheckEdit1.Enabled = CType(resources.GetObject("CheckEdit1.Enabled"), Boolean)
        Me.CheckEdit1.ImeMode = CType(resources.GetObject("CheckEdit1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckEdit1.Location = CType(resources.GetObject("CheckEdit1.Location"), System.Drawing.Point)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.AccessibleDescription = resources.GetString("CheckEdit1.Properties.AccessibleDescription")
        Me.CheckEdit1.Properties.AccessibleName = resources.GetString("CheckEdit1.Properties.AccessibleName")
        Me.CheckEdit1.Properties.AutoHeight = CType(resources.GetObject("CheckEdit1.Properties.AutoHeight"), Boolean)
        Me.CheckEdit1.Properties.Caption = resources.GetString("CheckEdit1.Properties.Caption")
        Me.CheckEdit1.Properties.NullText = resources.GetString("CheckEdit1.Properties.NullText")
        Me.CheckEdit1.RightToLeft = CType(resources.GetObject("CheckEdit1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckEdit1.Size = CType(resources.GetObject("CheckEdit1.Size"), System.Drawing.Size)
        Me.CheckEdit1.TabIndex = CType(resources.GetObject("CheckEdit1.TabIndex"), Integer)
        Me.CheckEdit1.ToolTip = resources.GetString("CheckEdit1.ToolTip")
        Me.CheckEdit1.ToolTipIconType = CType(resources.GetObject("CheckEdit1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.CheckEdit1.ToolTipTitle = resources.GetString("CheckEdit1.ToolTipTitle")
        Me.CheckEdit1.Visible = CType(resources.GetObject("CheckEdit1.Visible"), Boolean)
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Anchor = CType(resources.GetObject("LookUpEdit2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LookUpEdit2.BackgroundImage = CType(resources.GetObject("LookUpEdit2.BackgroundImage"), System.Drawing.Image)
        Me.LookUpEdit2.Dock = CType(resources.GetObject("LookUpEdit2.Dock"), System.Windows.Forms.DockStyle)
        Me.LookUpEdit2.EditValue = resources.GetObject("LookUpEdit2.EditValue")
        Me.LookUpEdit2.Enabled = CType(resources.GetObject("LookUpEdit2.Enabled"), Boolean)
        Me.LookUpEdit2.ImeMode = CType(resources.GetObject("LookUpEdit2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LookUpEdit2.Location = CType(resources.GetObject("LookUpEdit2.Location"), System.Drawing.Point)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.AccessibleDescription = resources.GetString("LookUpEdit2.Properties.AccessibleDescription")
        Me.LookUpEdit2.Properties.AccessibleName = resources.GetString("LookUpEdit2.Properties.AccessibleName")
        Me.LookUpEdit2.Properties.AutoHeight = CType(resources.GetObject("LookUpEdit2.Properties.AutoHeight"), Boolean)
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Mask.AutoComplete = CType(resources.GetObject("LookUpEdit2.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.LookUpEdit2.Properties.Mask.BeepOnError = CType(resources.GetObject("LookUpEdit2.Properties.Mask.BeepOnError"), Boolean)
        Me.LookUpEdit2.Properties.Mask.EditMask = resources.GetString("LookUpEdit2.Properties.Mask.EditMask")
        Me.LookUpEdit2.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("LookUpEdit2.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.LookUpEdit2.Properties.Mask.MaskType = CType(resources.GetObject("LookUpEdit2.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.LookUpEdit2.Properties.Mask.PlaceHolder = CType(resources.GetObject("LookUpEdit2.Properties.Mask.PlaceHolder"), Char)
        Me.LookUpEdit2.Properties.Mask.SaveLiteral = CType(resources.GetObject("LookUpEdit2.Properties.Mask.SaveLiteral"), Boolean)
        Me.LookUpEdit2.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("LookUpEdit2.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.LookUpEdit2.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("LookUpEdit2.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.LookUpEdit2.Properties.NullText = resources.GetString("LookUpEdit2.Properties.NullText")
        Me.LookUpEdit2.RightToLeft = CType(resources.GetObject("LookUpEdit2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LookUpEdit2.Size = CType(resources.GetObject("LookUpEdit2.Size"), System.Drawing.Size)
        Me.LookUpEdit2.TabIndex = CType(resources.GetObject("LookUpEdit2.TabIndex"), Integer)
        Me.LookUpEdit2.ToolTip = resources.GetString("LookUpEdit2.ToolTip")
        Me.LookUpEdit2.ToolTipIconType = CType(resources.GetObject("LookUpEdit2.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.LookUpEdit2.ToolTipTitle = resources.GetString("LookUpEdit2.ToolTipTitle")
        Me.LookUpEdit2.Visible = CType(resources.GetObject("LookUpEdit2.Visible"), Boolean)
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Anchor = CType(resources.GetObject("LookUpEdit1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LookUpEdit1.BackgroundImage = CType(resources.GetObject("LookUpEdit1.BackgroundImage"), System.Drawing.Image)
        Me.LookUpEdit1.Dock = CType(resources.GetObject("LookUpEdit1.Dock"), System.Windows.Forms.DockStyle)
        Me.LookUpEdit1.EditValue = resources.GetObject("LookUpEdit1.EditValue")
        Me.LookUpEdit1.Enabled = CType(resources.GetObject("LookUpEdit1.Enabled"), Boolean)
        Me.LookUpEdit1.ImeMode = CType(resources.GetObject("LookUpEdit1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LookUpEdit1.Location = CType(resources.GetObject("LookUpEdit1.Location"), System.Drawing.Point)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.AccessibleDescription = resources.GetString("LookUpEdit1.Properties.AccessibleDescription")
        Me.LookUpEdit1.Properties.AccessibleName = resources.GetString("LookUpEdit1.Properties.AccessibleName")
        Me.LookUpEdit1.Properties.AutoHeight = CType(resources.GetObject("LookUpEdit1.Properties.AutoHeight"), Boolean)
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Mask.AutoComplete = CType(resources.GetObject("LookUpEdit1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.LookUpEdit1.Properties.Mask.BeepOnError = CType(resources.GetObject("LookUpEdit1.Properties.Mask.BeepOnError"), Boolean)
        Me.LookUpEdit1.Properties.Mask.EditMask = resources.GetString("LookUpEdit1.Properties.Mask.EditMask")
        Me.LookUpEdit1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("LookUpEdit1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.LookUpEdit1.Properties.Mask.MaskType = CType(resources.GetObject("LookUpEdit1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.LookUpEdit1.Properties.Mask.PlaceHolder = CType(resources.GetObject("LookUpEdit1.Properties.Mask.PlaceHolder"), Char)
        Me.LookUpEdit1.Properties.Mask.SaveLiteral = CType(resources.GetObject("LookUpEdit1.Properties.Mask.SaveLiteral"), Boolean)
        Me.LookUpEdit1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("LookUpEdit1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.LookUpEdit1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("LookUpEdit1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.LookUpEdit1.Properties.NullText = resources.GetString("LookUpEdit1.Properties.NullText")
        Me.LookUpEdit1.RightToLeft = CType(resources.GetObject("LookUpEdit1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LookUpEdit1.Size = CType(resources.GetObject("LookUpEdit1.Size"), System.Drawing.Size)
        Me.LookUpEdit1.TabIndex = CType(resources.GetObject("LookUpEdit1.TabIndex"), Integer)
        Me.LookUpEdit1.ToolTip = resources.GetString("LookUpEdit1.ToolTip")
        Me.LookUpEdit1.ToolTipIconType = CType(resources.GetObject("LookUpEdit1.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.LookUpEdit1.ToolTipTitle = resources.GetString("LookUpEdit1.ToolTipTitle")
        Me.LookUpEdit1.Visible = CType(resources.GetObject("LookUpEdit1.Visible"), Boolean)
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
        Me.Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.LookUpEdit5)
        Me.GroupBox3.Controls.Add(Me.LookUpEdit4)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'LookUpEdit5
        '
        Me.LookUpEdit5.Anchor = CType(resources.GetObject("LookUpEdit5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LookUpEdit5.BackgroundImage = CType(resources.GetObject("LookUpEdit5.BackgroundImage"), System.Drawing.Image)
        Me.LookUpEdit5.Dock = CType(resources.GetObject("LookUpEdit5.Dock"), System.Windows.Forms.DockStyle)
        Me.LookUpEdit5.EditValue = resources.GetObject("LookUpEdit5.EditValue")
        Me.LookUpEdit5.Enabled = CType(resources.GetObject("LookUpEdit5.Enabled"), Boolean)
        Me.LookUpEdit5.ImeMode = CType(resources.GetObject("LookUpEdit5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LookUpEdit5.Location = CType(resources.GetObject("LookUpEdit5.Location"), System.Drawing.Point)
        Me.LookUpEdit5.Name = "LookUpEdit5"
        Me.LookUpEdit5.Properties.AccessibleDescription = resources.GetString("LookUpEdit5.Properties.AccessibleDescription")
        Me.LookUpEdit5.Properties.AccessibleName = resources.GetString("LookUpEdit5.Properties.AccessibleName")
        Me.LookUpEdit5.Properties.AutoHeight = CType(resources.GetObject("LookUpEdit5.Properties.AutoHeight"), Boolean)
        Me.LookUpEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit5.Properties.Mask.AutoComplete = CType(resources.GetObject("LookUpEdit5.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.LookUpEdit5.Properties.Mask.BeepOnError = CType(resources.GetObject("LookUpEdit5.Properties.Mask.BeepOnError"), Boolean)
        Me.LookUpEdit5.Properties.Mask.EditMask = resources.GetString("LookUpEdit5.Properties.Mask.EditMask")
        Me.LookUpEdit5.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("LookUpEdit5.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.LookUpEdit5.Properties.Mask.MaskType = CType(resources.GetObject("LookUpEdit5.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.LookUpEdit5.Properties.Mask.PlaceHolder = CType(resources.GetObject("LookUpEdit5.Properties.Mask.PlaceHolder"), Char)
        Me.LookUpEdit5.Properties.Mask.SaveLiteral = CType(resources.GetObject("LookUpEdit5.Properties.Mask.SaveLiteral"), Boolean)
        Me.LookUpEdit5.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("LookUpEdit5.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.LookUpEdit5.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("LookUpEdit5.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.LookUpEdit5.Properties.NullText = resources.GetString("LookUpEdit5.Properties.NullText")
        Me.LookUpEdit5.RightToLeft = CType(resources.GetObject("LookUpEdit5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LookUpEdit5.Size = CType(resources.GetObject("LookUpEdit5.Size"), System.Drawing.Size)
        Me.LookUpEdit5.TabIndex = CType(resources.GetObject("LookUpEdit5.TabIndex"), Integer)
        Me.LookUpEdit5.ToolTip = resources.GetString("LookUpEdit5.ToolTip")
        Me.LookUpEdit5.ToolTipIconType = CType(resources.GetObject("LookUpEdit5.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.LookUpEdit5.ToolTipTitle = resources.GetString("LookUpEdit5.ToolTipTitle")
        Me.LookUpEdit5.Visible = CType(resources.GetObject("LookUpEdit5.Visible"), Boolean)
        '
        'LookUpEdit4
        '
        Me.LookUpEdit4.Anchor = CType(resources.GetObject("LookUpEdit4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LookUpEdit4.BackgroundImage = CType(resources.GetObject("LookUpEdit4.BackgroundImage"), System.Drawing.Image)
        Me.LookUpEdit4.Dock = CType(resources.GetObject("LookUpEdit4.Dock"), System.Windows.Forms.DockStyle)
        Me.LookUpEdit4.EditValue = resources.GetObject("LookUpEdit4.EditValue")
        Me.LookUpEdit4.Enabled = CType(resources.GetObject("LookUpEdit4.Enabled"), Boolean)
        Me.LookUpEdit4.ImeMode = CType(resources.GetObject("LookUpEdit4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LookUpEdit4.Location = CType(resources.GetObject("LookUpEdit4.Location"), System.Drawing.Point)
        Me.LookUpEdit4.Name = "LookUpEdit4"
        Me.LookUpEdit4.Properties.AccessibleDescription = resources.GetString("LookUpEdit4.Properties.AccessibleDescription")
        Me.LookUpEdit4.Properties.AccessibleName = resources.GetString("LookUpEdit4.Properties.AccessibleName")
        Me.LookUpEdit4.Properties.AutoHeight = CType(resources.GetObject("LookUpEdit4.Properties.AutoHeight"), Boolean)
        Me.LookUpEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit4.Properties.Mask.AutoComplete = CType(resources.GetObject("LookUpEdit4.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.LookUpEdit4.Properties.Mask.BeepOnError = CType(resources.GetObject("LookUpEdit4.Properties.Mask.BeepOnError"), Boolean)
        Me.LookUpEdit4.Properties.Mask.EditMask = resources.GetString("LookUpEdit4.Properties.Mask.EditMask")
        Me.LookUpEdit4.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("LookUpEdit4.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.LookUpEdit4.Properties.Mask.MaskType = CType(resources.GetObject("LookUpEdit4.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.LookUpEdit4.Properties.Mask.PlaceHolder = CType(resources.GetObject("LookUpEdit4.Properties.Mask.PlaceHolder"), Char)
        Me.LookUpEdit4.Properties.Mask.SaveLiteral = CType(resources.GetObject("LookUpEdit4.Properties.Mask.SaveLiteral"), Boolean)
        Me.LookUpEdit4.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("LookUpEdit4.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.LookUpEdit4.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("LookUpEdit4.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.LookUpEdit4.Properties.NullText = resources.GetString("LookUpEdit4.Properties.NullText")
        Me.LookUpEdit4.RightToLeft = CType(resources.GetObject("LookUpEdit4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LookUpEdit4.Size = CType(resources.GetObject("LookUpEdit4.Size"), System.Drawing.Size)
        Me.LookUpEdit4.TabIndex = CType(resources.GetObject("LookUpEdit4.TabIndex"), Integer)
        Me.LookUpEdit4.ToolTip = resources.GetString("LookUpEdit4.ToolTip")
        Me.LookUpEdit4.ToolTipIconType = CType(resources.GetObject("LookUpEdit4.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.LookUpEdit4.ToolTipTitle = resources.GetString("LookUpEdit4.ToolTipTitle")
        Me.LookUpEdit4.Visible = CType(resources.GetObject("LookUpEdit4.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = resources.GetString("OpenFileDialog1.Filter")
        Me.OpenFileDialog1.Title = resources.GetString("OpenFileDialog1.Title")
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
        'BtPreviewImport
        '
        Me.BtPreviewImport.AccessibleDescription = resources.GetString("BtPreviewImport.AccessibleDescription")
        Me.BtPreviewImport.AccessibleName = resources.GetString("BtPreviewImport.AccessibleName")
        Me.BtPreviewImport.Anchor = CType(resources.GetObject("BtPreviewImport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BtPreviewImport.BackgroundImage = CType(resources.GetObject("BtPreviewImport.BackgroundImage"), System.Drawing.Image)
        Me.BtPreviewImport.Dock = CType(resources.GetObject("BtPreviewImport.Dock"), System.Windows.Forms.DockStyle)
        Me.BtPreviewImport.Enabled = CType(resources.GetObject("BtPreviewImport.Enabled"), Boolean)
        Me.BtPreviewImport.ImeMode = CType(resources.GetObject("BtPreviewImport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BtPreviewImport.Location = CType(resources.GetObject("BtPreviewImport.Location"), System.Drawing.Point)
        Me.BtPreviewImport.Name = "BtPreviewImport"
        Me.BtPreviewImport.RightToLeft = CType(resources.GetObject("BtPreviewImport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BtPreviewImport.Size = CType(resources.GetObject("BtPreviewImport.Size"), System.Drawing.Size)
        Me.BtPreviewImport.TabIndex = CType(resources.GetObject("BtPreviewImport.TabIndex"), Integer)
        Me.BtPreviewImport.Text = resources.GetString("BtPreviewImport.Text")
        Me.BtPreviewImport.ToolTip = resources.GetString("BtPreviewImport.ToolTip")
        Me.BtPreviewImport.ToolTipIconType = CType(resources.GetObject("BtPreviewImport.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.BtPreviewImport.ToolTipTitle = resources.GetString("BtPreviewImport.ToolTipTitle")
        Me.BtPreviewImport.Visible = CType(resources.GetObject("BtPreviewImport.Visible"), Boolean)
        '
        'btStartImport
        '
        Me.btStartImport.AccessibleDescription = resources.GetString("btStartImport.AccessibleDescription")
        Me.btStartImport.AccessibleName = resources.GetString("btStartImport.AccessibleName")
        Me.btStartImport.Anchor = CType(resources.GetObject("btStartImport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btStartImport.BackgroundImage = CType(resources.GetObject("btStartImport.BackgroundImage"), System.Drawing.Image)
        Me.btStartImport.Dock = CType(resources.GetObject("btStartImport.Dock"), System.Windows.Forms.DockStyle)
        Me.btStartImport.Enabled = CType(resources.GetObject("btStartImport.Enabled"), Boolean)
        Me.btStartImport.ImeMode = CType(resources.GetObject("btStartImport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btStartImport.Location = CType(resources.GetObject("btStartImport.Location"), System.Drawing.Point)
        Me.btStartImport.Name = "btStartImport"
        Me.btStartImport.RightToLeft = CType(resources.GetObject("btStartImport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btStartImport.Size = CType(resources.GetObject("btStartImport.Size"), System.Drawing.Size)
        Me.btStartImport.TabIndex = CType(resources.GetObject("btStartImport.TabIndex"), Integer)
        Me.btStartImport.Text = resources.GetString("btStartImport.Text")
        Me.btStartImport.ToolTip = resources.GetString("btStartImport.ToolTip")
        Me.btStartImport.ToolTipIconType = CType(resources.GetObject("btStartImport.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.btStartImport.ToolTipTitle = resources.GetString("btStartImport.ToolTipTitle")
        Me.btStartImport.Visible = CType(resources.GetObject("btStartImport.Visible"), Boolean)
        '
        'chkHeader
        '
        Me.chkHeader.Anchor = CType(resources.GetObject("chkHeader.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkHeader.BackgroundImage = CType(resources.GetObject("chkHeader.BackgroundImage"), System.Drawing.Image)
        Me.chkHeader.Dock = CType(resources.GetObject("chkHeader.Dock"), System.Windows.Forms.DockStyle)
        Me.chkHeader.EditValue = resources.GetObject("chkHeader.EditValue")
        Me.chkHeader.Enabled = CType(resources.GetObject("chkHeader.Enabled"), Boolean)
        Me.chkHeader.ImeMode = CType(resources.GetObject("chkHeader.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkHeader.Location = CType(resources.GetObject("chkHeader.Location"), System.Drawing.Point)
        Me.chkHeader.Name = "chkHeader"
        Me.chkHeader.Properties.AccessibleDescription = resources.GetString("chkHeader.Properties.AccessibleDescription")
        Me.chkHeader.Properties.AccessibleName = resources.GetString("chkHeader.Properties.AccessibleName")
        Me.chkHeader.Properties.AutoHeight = CType(resources.GetObject("chkHeader.Properties.AutoHeight"), Boolean)
        Me.chkHeader.Properties.Caption = resources.GetString("chkHeader.Properties.Caption")
        Me.chkHeader.Properties.NullText = resources.GetString("chkHeader.Properties.NullText")
        Me.chkHeader.RightToLeft = CType(resources.GetObject("chkHeader.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkHeader.Size = CType(resources.GetObject("chkHeader.Size"), System.Drawing.Size)
        Me.chkHeader.TabIndex = CType(resources.GetObject("chkHeader.TabIndex"), Integer)
        Me.chkHeader.ToolTip = resources.GetString("chkHeader.ToolTip")
        Me.chkHeader.ToolTipIconType = CType(resources.GetObject("chkHeader.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.chkHeader.ToolTipTitle = resources.GetString("chkHeader.ToolTipTitle")
        Me.chkHeader.Visible = CType(resources.GetObject("chkHeader.Visible"), Boolean)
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
        'GridControl1
        '
        Me.GridControl1.AccessibleDescription = resources.GetString("GridControl1.AccessibleDescription")
        Me.GridControl1.AccessibleName = resources.GetString("GridControl1.AccessibleName")
        Me.GridControl1.Anchor = CType(resources.GetObject("GridControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.BackgroundImage = CType(resources.GetObject("GridControl1.BackgroundImage"), System.Drawing.Image)
        Me.GridControl1.DataMember = resources.GetString("GridControl1.DataMember")
        Me.GridControl1.Dock = CType(resources.GetObject("GridControl1.Dock"), System.Windows.Forms.DockStyle)
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.AccessibleDescription = resources.GetString("GridControl1.EmbeddedNavigator.AccessibleDescription")
        Me.GridControl1.EmbeddedNavigator.AccessibleName = resources.GetString("GridControl1.EmbeddedNavigator.AccessibleName")
        Me.GridControl1.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridControl1.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("GridControl1.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.GridControl1.EmbeddedNavigator.Enabled = CType(resources.GetObject("GridControl1.EmbeddedNavigator.Enabled"), Boolean)
        Me.GridControl1.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridControl1.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.EmbeddedNavigator.Text = resources.GetString("GridControl1.EmbeddedNavigator.Text")
        Me.GridControl1.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridControl1.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = resources.GetString("GridControl1.EmbeddedNavigator.TextStringFormat")
        Me.GridControl1.EmbeddedNavigator.ToolTip = resources.GetString("GridControl1.EmbeddedNavigator.ToolTip")
        Me.GridControl1.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridControl1.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridControl1.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridControl1.EmbeddedNavigator.ToolTipTitle")
        Me.GridControl1.Enabled = CType(resources.GetObject("GridControl1.Enabled"), Boolean)
        Me.GridControl1.Font = CType(resources.GetObject("GridControl1.Font"), System.Drawing.Font)
        Me.GridControl1.ImeMode = CType(resources.GetObject("GridControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridControl1.Location = CType(resources.GetObject("GridControl1.Location"), System.Drawing.Point)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RightToLeft = CType(resources.GetObject("GridControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GridControl1.Size = CType(resources.GetObject("GridControl1.Size"), System.Drawing.Size)
        Me.GridControl1.TabIndex = CType(resources.GetObject("GridControl1.TabIndex"), Integer)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl1.Visible = CType(resources.GetObject("GridControl1.Visible"), Boolean)
        '
        'GridView2
        '
        Me.GridView2.ChildGridLevelName = resources.GetString("GridView2.ChildGridLevelName")
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.GroupFormat = resources.GetString("GridView2.GroupFormat")
        Me.GridView2.GroupPanelText = resources.GetString("GridView2.GroupPanelText")
        Me.GridView2.Name = "GridView2"
        Me.GridView2.NewItemRowText = resources.GetString("GridView2.NewItemRowText")
        Me.GridView2.PreviewFieldName = resources.GetString("GridView2.PreviewFieldName")
        Me.GridView2.VertScrollTipFieldName = resources.GetString("GridView2.VertScrollTipFieldName")
        Me.GridView2.ViewCaption = resources.GetString("GridView2.ViewCaption")
        '
        'Import
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.chkHeader)
        Me.Controls.Add(Me.btStartImport)
        Me.Controls.Add(Me.BtPreviewImport)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.VGridControl1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lvDemo)
        Me.Controls.Add(Me.GroupBox3)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Import"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.lvDemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkHeader As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lvDemo As DevExpress.XtraGrid.GridControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LookUpEdit3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit4 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit5 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BtPreviewImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btStartImport As DevExpress.XtraEditors.SimpleButton
End Class
