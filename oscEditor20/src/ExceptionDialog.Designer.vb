Partial Friend Class ExceptionDialog
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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

    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblErrorHeading As System.Windows.Forms.Label
    Friend WithEvents lblActionHeading As System.Windows.Forms.Label
    Friend WithEvents txtMore As System.Windows.Forms.TextBox
    Friend WithEvents btnMore As System.Windows.Forms.Button
    Friend WithEvents ErrorBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ActionBox As System.Windows.Forms.RichTextBox
    Friend WithEvents btReport As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents tbEmailFrom As System.Windows.Forms.TextBox
    Friend WithEvents cbErrorLog As DevExpress.XtraEditors.CheckEdit
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ExceptionDialog))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblErrorHeading = New System.Windows.Forms.Label
        Me.ErrorBox = New System.Windows.Forms.RichTextBox
        Me.lblActionHeading = New System.Windows.Forms.Label
        Me.ActionBox = New System.Windows.Forms.RichTextBox
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.txtMore = New System.Windows.Forms.TextBox
        Me.btnMore = New System.Windows.Forms.Button
        Me.btReport = New System.Windows.Forms.Button
        Me.tbEmailFrom = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbErrorLog = New DevExpress.XtraEditors.CheckEdit
        CType(Me.cbErrorLog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'lblErrorHeading
        '
        Me.lblErrorHeading.AccessibleDescription = resources.GetString("lblErrorHeading.AccessibleDescription")
        Me.lblErrorHeading.AccessibleName = resources.GetString("lblErrorHeading.AccessibleName")
        Me.lblErrorHeading.Anchor = CType(resources.GetObject("lblErrorHeading.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblErrorHeading.AutoSize = CType(resources.GetObject("lblErrorHeading.AutoSize"), Boolean)
        Me.lblErrorHeading.Dock = CType(resources.GetObject("lblErrorHeading.Dock"), System.Windows.Forms.DockStyle)
        Me.lblErrorHeading.Enabled = CType(resources.GetObject("lblErrorHeading.Enabled"), Boolean)
        Me.lblErrorHeading.Font = CType(resources.GetObject("lblErrorHeading.Font"), System.Drawing.Font)
        Me.lblErrorHeading.Image = CType(resources.GetObject("lblErrorHeading.Image"), System.Drawing.Image)
        Me.lblErrorHeading.ImageAlign = CType(resources.GetObject("lblErrorHeading.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblErrorHeading.ImageIndex = CType(resources.GetObject("lblErrorHeading.ImageIndex"), Integer)
        Me.lblErrorHeading.ImeMode = CType(resources.GetObject("lblErrorHeading.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblErrorHeading.Location = CType(resources.GetObject("lblErrorHeading.Location"), System.Drawing.Point)
        Me.lblErrorHeading.Name = "lblErrorHeading"
        Me.lblErrorHeading.RightToLeft = CType(resources.GetObject("lblErrorHeading.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblErrorHeading.Size = CType(resources.GetObject("lblErrorHeading.Size"), System.Drawing.Size)
        Me.lblErrorHeading.TabIndex = CType(resources.GetObject("lblErrorHeading.TabIndex"), Integer)
        Me.lblErrorHeading.Text = resources.GetString("lblErrorHeading.Text")
        Me.lblErrorHeading.TextAlign = CType(resources.GetObject("lblErrorHeading.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblErrorHeading.Visible = CType(resources.GetObject("lblErrorHeading.Visible"), Boolean)
        '
        'ErrorBox
        '
        Me.ErrorBox.AccessibleDescription = resources.GetString("ErrorBox.AccessibleDescription")
        Me.ErrorBox.AccessibleName = resources.GetString("ErrorBox.AccessibleName")
        Me.ErrorBox.Anchor = CType(resources.GetObject("ErrorBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ErrorBox.AutoSize = CType(resources.GetObject("ErrorBox.AutoSize"), Boolean)
        Me.ErrorBox.BackColor = System.Drawing.SystemColors.Control
        Me.ErrorBox.BackgroundImage = CType(resources.GetObject("ErrorBox.BackgroundImage"), System.Drawing.Image)
        Me.ErrorBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ErrorBox.BulletIndent = CType(resources.GetObject("ErrorBox.BulletIndent"), Integer)
        Me.ErrorBox.CausesValidation = False
        Me.ErrorBox.Dock = CType(resources.GetObject("ErrorBox.Dock"), System.Windows.Forms.DockStyle)
        Me.ErrorBox.Enabled = CType(resources.GetObject("ErrorBox.Enabled"), Boolean)
        Me.ErrorBox.Font = CType(resources.GetObject("ErrorBox.Font"), System.Drawing.Font)
        Me.ErrorBox.ImeMode = CType(resources.GetObject("ErrorBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ErrorBox.Location = CType(resources.GetObject("ErrorBox.Location"), System.Drawing.Point)
        Me.ErrorBox.MaxLength = CType(resources.GetObject("ErrorBox.MaxLength"), Integer)
        Me.ErrorBox.Multiline = CType(resources.GetObject("ErrorBox.Multiline"), Boolean)
        Me.ErrorBox.Name = "ErrorBox"
        Me.ErrorBox.ReadOnly = True
        Me.ErrorBox.RightMargin = CType(resources.GetObject("ErrorBox.RightMargin"), Integer)
        Me.ErrorBox.RightToLeft = CType(resources.GetObject("ErrorBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ErrorBox.ScrollBars = CType(resources.GetObject("ErrorBox.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.ErrorBox.Size = CType(resources.GetObject("ErrorBox.Size"), System.Drawing.Size)
        Me.ErrorBox.TabIndex = CType(resources.GetObject("ErrorBox.TabIndex"), Integer)
        Me.ErrorBox.Text = resources.GetString("ErrorBox.Text")
        Me.ErrorBox.Visible = CType(resources.GetObject("ErrorBox.Visible"), Boolean)
        Me.ErrorBox.WordWrap = CType(resources.GetObject("ErrorBox.WordWrap"), Boolean)
        Me.ErrorBox.ZoomFactor = CType(resources.GetObject("ErrorBox.ZoomFactor"), Single)
        '
        'lblActionHeading
        '
        Me.lblActionHeading.AccessibleDescription = resources.GetString("lblActionHeading.AccessibleDescription")
        Me.lblActionHeading.AccessibleName = resources.GetString("lblActionHeading.AccessibleName")
        Me.lblActionHeading.Anchor = CType(resources.GetObject("lblActionHeading.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblActionHeading.AutoSize = CType(resources.GetObject("lblActionHeading.AutoSize"), Boolean)
        Me.lblActionHeading.Dock = CType(resources.GetObject("lblActionHeading.Dock"), System.Windows.Forms.DockStyle)
        Me.lblActionHeading.Enabled = CType(resources.GetObject("lblActionHeading.Enabled"), Boolean)
        Me.lblActionHeading.Font = CType(resources.GetObject("lblActionHeading.Font"), System.Drawing.Font)
        Me.lblActionHeading.Image = CType(resources.GetObject("lblActionHeading.Image"), System.Drawing.Image)
        Me.lblActionHeading.ImageAlign = CType(resources.GetObject("lblActionHeading.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblActionHeading.ImageIndex = CType(resources.GetObject("lblActionHeading.ImageIndex"), Integer)
        Me.lblActionHeading.ImeMode = CType(resources.GetObject("lblActionHeading.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblActionHeading.Location = CType(resources.GetObject("lblActionHeading.Location"), System.Drawing.Point)
        Me.lblActionHeading.Name = "lblActionHeading"
        Me.lblActionHeading.RightToLeft = CType(resources.GetObject("lblActionHeading.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblActionHeading.Size = CType(resources.GetObject("lblActionHeading.Size"), System.Drawing.Size)
        Me.lblActionHeading.TabIndex = CType(resources.GetObject("lblActionHeading.TabIndex"), Integer)
        Me.lblActionHeading.Text = resources.GetString("lblActionHeading.Text")
        Me.lblActionHeading.TextAlign = CType(resources.GetObject("lblActionHeading.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblActionHeading.Visible = CType(resources.GetObject("lblActionHeading.Visible"), Boolean)
        '
        'ActionBox
        '
        Me.ActionBox.AccessibleDescription = resources.GetString("ActionBox.AccessibleDescription")
        Me.ActionBox.AccessibleName = resources.GetString("ActionBox.AccessibleName")
        Me.ActionBox.Anchor = CType(resources.GetObject("ActionBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ActionBox.AutoSize = CType(resources.GetObject("ActionBox.AutoSize"), Boolean)
        Me.ActionBox.BackColor = System.Drawing.SystemColors.Control
        Me.ActionBox.BackgroundImage = CType(resources.GetObject("ActionBox.BackgroundImage"), System.Drawing.Image)
        Me.ActionBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ActionBox.BulletIndent = CType(resources.GetObject("ActionBox.BulletIndent"), Integer)
        Me.ActionBox.CausesValidation = False
        Me.ActionBox.Dock = CType(resources.GetObject("ActionBox.Dock"), System.Windows.Forms.DockStyle)
        Me.ActionBox.Enabled = CType(resources.GetObject("ActionBox.Enabled"), Boolean)
        Me.ActionBox.Font = CType(resources.GetObject("ActionBox.Font"), System.Drawing.Font)
        Me.ActionBox.ImeMode = CType(resources.GetObject("ActionBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ActionBox.Location = CType(resources.GetObject("ActionBox.Location"), System.Drawing.Point)
        Me.ActionBox.MaxLength = CType(resources.GetObject("ActionBox.MaxLength"), Integer)
        Me.ActionBox.Multiline = CType(resources.GetObject("ActionBox.Multiline"), Boolean)
        Me.ActionBox.Name = "ActionBox"
        Me.ActionBox.ReadOnly = True
        Me.ActionBox.RightMargin = CType(resources.GetObject("ActionBox.RightMargin"), Integer)
        Me.ActionBox.RightToLeft = CType(resources.GetObject("ActionBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ActionBox.ScrollBars = CType(resources.GetObject("ActionBox.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.ActionBox.Size = CType(resources.GetObject("ActionBox.Size"), System.Drawing.Size)
        Me.ActionBox.TabIndex = CType(resources.GetObject("ActionBox.TabIndex"), Integer)
        Me.ActionBox.Text = resources.GetString("ActionBox.Text")
        Me.ActionBox.Visible = CType(resources.GetObject("ActionBox.Visible"), Boolean)
        Me.ActionBox.WordWrap = CType(resources.GetObject("ActionBox.WordWrap"), Boolean)
        Me.ActionBox.ZoomFactor = CType(resources.GetObject("ActionBox.ZoomFactor"), Single)
        '
        'btn1
        '
        Me.btn1.AccessibleDescription = resources.GetString("btn1.AccessibleDescription")
        Me.btn1.AccessibleName = resources.GetString("btn1.AccessibleName")
        Me.btn1.Anchor = CType(resources.GetObject("btn1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn1.Dock = CType(resources.GetObject("btn1.Dock"), System.Windows.Forms.DockStyle)
        Me.btn1.Enabled = CType(resources.GetObject("btn1.Enabled"), Boolean)
        Me.btn1.FlatStyle = CType(resources.GetObject("btn1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn1.Font = CType(resources.GetObject("btn1.Font"), System.Drawing.Font)
        Me.btn1.Image = CType(resources.GetObject("btn1.Image"), System.Drawing.Image)
        Me.btn1.ImageAlign = CType(resources.GetObject("btn1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn1.ImageIndex = CType(resources.GetObject("btn1.ImageIndex"), Integer)
        Me.btn1.ImeMode = CType(resources.GetObject("btn1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn1.Location = CType(resources.GetObject("btn1.Location"), System.Drawing.Point)
        Me.btn1.Name = "btn1"
        Me.btn1.RightToLeft = CType(resources.GetObject("btn1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn1.Size = CType(resources.GetObject("btn1.Size"), System.Drawing.Size)
        Me.btn1.TabIndex = CType(resources.GetObject("btn1.TabIndex"), Integer)
        Me.btn1.Text = resources.GetString("btn1.Text")
        Me.btn1.TextAlign = CType(resources.GetObject("btn1.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn1.Visible = CType(resources.GetObject("btn1.Visible"), Boolean)
        '
        'btn2
        '
        Me.btn2.AccessibleDescription = resources.GetString("btn2.AccessibleDescription")
        Me.btn2.AccessibleName = resources.GetString("btn2.AccessibleName")
        Me.btn2.Anchor = CType(resources.GetObject("btn2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn2.BackgroundImage = CType(resources.GetObject("btn2.BackgroundImage"), System.Drawing.Image)
        Me.btn2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn2.Dock = CType(resources.GetObject("btn2.Dock"), System.Windows.Forms.DockStyle)
        Me.btn2.Enabled = CType(resources.GetObject("btn2.Enabled"), Boolean)
        Me.btn2.FlatStyle = CType(resources.GetObject("btn2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn2.Font = CType(resources.GetObject("btn2.Font"), System.Drawing.Font)
        Me.btn2.Image = CType(resources.GetObject("btn2.Image"), System.Drawing.Image)
        Me.btn2.ImageAlign = CType(resources.GetObject("btn2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn2.ImageIndex = CType(resources.GetObject("btn2.ImageIndex"), Integer)
        Me.btn2.ImeMode = CType(resources.GetObject("btn2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn2.Location = CType(resources.GetObject("btn2.Location"), System.Drawing.Point)
        Me.btn2.Name = "btn2"
        Me.btn2.RightToLeft = CType(resources.GetObject("btn2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn2.Size = CType(resources.GetObject("btn2.Size"), System.Drawing.Size)
        Me.btn2.TabIndex = CType(resources.GetObject("btn2.TabIndex"), Integer)
        Me.btn2.Text = resources.GetString("btn2.Text")
        Me.btn2.TextAlign = CType(resources.GetObject("btn2.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn2.Visible = CType(resources.GetObject("btn2.Visible"), Boolean)
        '
        'btn3
        '
        Me.btn3.AccessibleDescription = resources.GetString("btn3.AccessibleDescription")
        Me.btn3.AccessibleName = resources.GetString("btn3.AccessibleName")
        Me.btn3.Anchor = CType(resources.GetObject("btn3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn3.BackgroundImage = CType(resources.GetObject("btn3.BackgroundImage"), System.Drawing.Image)
        Me.btn3.Dock = CType(resources.GetObject("btn3.Dock"), System.Windows.Forms.DockStyle)
        Me.btn3.Enabled = CType(resources.GetObject("btn3.Enabled"), Boolean)
        Me.btn3.FlatStyle = CType(resources.GetObject("btn3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn3.Font = CType(resources.GetObject("btn3.Font"), System.Drawing.Font)
        Me.btn3.Image = CType(resources.GetObject("btn3.Image"), System.Drawing.Image)
        Me.btn3.ImageAlign = CType(resources.GetObject("btn3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn3.ImageIndex = CType(resources.GetObject("btn3.ImageIndex"), Integer)
        Me.btn3.ImeMode = CType(resources.GetObject("btn3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn3.Location = CType(resources.GetObject("btn3.Location"), System.Drawing.Point)
        Me.btn3.Name = "btn3"
        Me.btn3.RightToLeft = CType(resources.GetObject("btn3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn3.Size = CType(resources.GetObject("btn3.Size"), System.Drawing.Size)
        Me.btn3.TabIndex = CType(resources.GetObject("btn3.TabIndex"), Integer)
        Me.btn3.Text = resources.GetString("btn3.Text")
        Me.btn3.TextAlign = CType(resources.GetObject("btn3.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn3.Visible = CType(resources.GetObject("btn3.Visible"), Boolean)
        '
        'txtMore
        '
        Me.txtMore.AccessibleDescription = resources.GetString("txtMore.AccessibleDescription")
        Me.txtMore.AccessibleName = resources.GetString("txtMore.AccessibleName")
        Me.txtMore.Anchor = CType(resources.GetObject("txtMore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMore.AutoSize = CType(resources.GetObject("txtMore.AutoSize"), Boolean)
        Me.txtMore.BackgroundImage = CType(resources.GetObject("txtMore.BackgroundImage"), System.Drawing.Image)
        Me.txtMore.CausesValidation = False
        Me.txtMore.Dock = CType(resources.GetObject("txtMore.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMore.Enabled = CType(resources.GetObject("txtMore.Enabled"), Boolean)
        Me.txtMore.Font = CType(resources.GetObject("txtMore.Font"), System.Drawing.Font)
        Me.txtMore.ImeMode = CType(resources.GetObject("txtMore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMore.Location = CType(resources.GetObject("txtMore.Location"), System.Drawing.Point)
        Me.txtMore.MaxLength = CType(resources.GetObject("txtMore.MaxLength"), Integer)
        Me.txtMore.Multiline = CType(resources.GetObject("txtMore.Multiline"), Boolean)
        Me.txtMore.Name = "txtMore"
        Me.txtMore.PasswordChar = CType(resources.GetObject("txtMore.PasswordChar"), Char)
        Me.txtMore.ReadOnly = True
        Me.txtMore.RightToLeft = CType(resources.GetObject("txtMore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMore.ScrollBars = CType(resources.GetObject("txtMore.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMore.Size = CType(resources.GetObject("txtMore.Size"), System.Drawing.Size)
        Me.txtMore.TabIndex = CType(resources.GetObject("txtMore.TabIndex"), Integer)
        Me.txtMore.Text = resources.GetString("txtMore.Text")
        Me.txtMore.TextAlign = CType(resources.GetObject("txtMore.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtMore.Visible = CType(resources.GetObject("txtMore.Visible"), Boolean)
        Me.txtMore.WordWrap = CType(resources.GetObject("txtMore.WordWrap"), Boolean)
        '
        'btnMore
        '
        Me.btnMore.AccessibleDescription = resources.GetString("btnMore.AccessibleDescription")
        Me.btnMore.AccessibleName = resources.GetString("btnMore.AccessibleName")
        Me.btnMore.Anchor = CType(resources.GetObject("btnMore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnMore.BackgroundImage = CType(resources.GetObject("btnMore.BackgroundImage"), System.Drawing.Image)
        Me.btnMore.Dock = CType(resources.GetObject("btnMore.Dock"), System.Windows.Forms.DockStyle)
        Me.btnMore.Enabled = CType(resources.GetObject("btnMore.Enabled"), Boolean)
        Me.btnMore.FlatStyle = CType(resources.GetObject("btnMore.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnMore.Font = CType(resources.GetObject("btnMore.Font"), System.Drawing.Font)
        Me.btnMore.Image = CType(resources.GetObject("btnMore.Image"), System.Drawing.Image)
        Me.btnMore.ImageAlign = CType(resources.GetObject("btnMore.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnMore.ImageIndex = CType(resources.GetObject("btnMore.ImageIndex"), Integer)
        Me.btnMore.ImeMode = CType(resources.GetObject("btnMore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnMore.Location = CType(resources.GetObject("btnMore.Location"), System.Drawing.Point)
        Me.btnMore.Name = "btnMore"
        Me.btnMore.RightToLeft = CType(resources.GetObject("btnMore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnMore.Size = CType(resources.GetObject("btnMore.Size"), System.Drawing.Size)
        Me.btnMore.TabIndex = CType(resources.GetObject("btnMore.TabIndex"), Integer)
        Me.btnMore.Text = resources.GetString("btnMore.Text")
        Me.btnMore.TextAlign = CType(resources.GetObject("btnMore.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnMore.Visible = CType(resources.GetObject("btnMore.Visible"), Boolean)
        '
        'btReport
        '
        Me.btReport.AccessibleDescription = resources.GetString("btReport.AccessibleDescription")
        Me.btReport.AccessibleName = resources.GetString("btReport.AccessibleName")
        Me.btReport.Anchor = CType(resources.GetObject("btReport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btReport.BackgroundImage = CType(resources.GetObject("btReport.BackgroundImage"), System.Drawing.Image)
        Me.btReport.Dock = CType(resources.GetObject("btReport.Dock"), System.Windows.Forms.DockStyle)
        Me.btReport.Enabled = CType(resources.GetObject("btReport.Enabled"), Boolean)
        Me.btReport.FlatStyle = CType(resources.GetObject("btReport.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btReport.Font = CType(resources.GetObject("btReport.Font"), System.Drawing.Font)
        Me.btReport.Image = CType(resources.GetObject("btReport.Image"), System.Drawing.Image)
        Me.btReport.ImageAlign = CType(resources.GetObject("btReport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btReport.ImageIndex = CType(resources.GetObject("btReport.ImageIndex"), Integer)
        Me.btReport.ImeMode = CType(resources.GetObject("btReport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btReport.Location = CType(resources.GetObject("btReport.Location"), System.Drawing.Point)
        Me.btReport.Name = "btReport"
        Me.btReport.RightToLeft = CType(resources.GetObject("btReport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btReport.Size = CType(resources.GetObject("btReport.Size"), System.Drawing.Size)
        Me.btReport.TabIndex = CType(resources.GetObject("btReport.TabIndex"), Integer)
        Me.btReport.Text = resources.GetString("btReport.Text")
        Me.btReport.TextAlign = CType(resources.GetObject("btReport.TextAlign"), System.Drawing.ContentAlignment)
        Me.btReport.Visible = CType(resources.GetObject("btReport.Visible"), Boolean)
        '
        'tbEmailFrom
        '
        Me.tbEmailFrom.AccessibleDescription = resources.GetString("tbEmailFrom.AccessibleDescription")
        Me.tbEmailFrom.AccessibleName = resources.GetString("tbEmailFrom.AccessibleName")
        Me.tbEmailFrom.Anchor = CType(resources.GetObject("tbEmailFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbEmailFrom.AutoSize = CType(resources.GetObject("tbEmailFrom.AutoSize"), Boolean)
        Me.tbEmailFrom.BackgroundImage = CType(resources.GetObject("tbEmailFrom.BackgroundImage"), System.Drawing.Image)
        Me.tbEmailFrom.Dock = CType(resources.GetObject("tbEmailFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.tbEmailFrom.Enabled = CType(resources.GetObject("tbEmailFrom.Enabled"), Boolean)
        Me.tbEmailFrom.Font = CType(resources.GetObject("tbEmailFrom.Font"), System.Drawing.Font)
        Me.tbEmailFrom.ImeMode = CType(resources.GetObject("tbEmailFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbEmailFrom.Location = CType(resources.GetObject("tbEmailFrom.Location"), System.Drawing.Point)
        Me.tbEmailFrom.MaxLength = CType(resources.GetObject("tbEmailFrom.MaxLength"), Integer)
        Me.tbEmailFrom.Multiline = CType(resources.GetObject("tbEmailFrom.Multiline"), Boolean)
        Me.tbEmailFrom.Name = "tbEmailFrom"
        Me.tbEmailFrom.PasswordChar = CType(resources.GetObject("tbEmailFrom.PasswordChar"), Char)
        Me.tbEmailFrom.RightToLeft = CType(resources.GetObject("tbEmailFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbEmailFrom.ScrollBars = CType(resources.GetObject("tbEmailFrom.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbEmailFrom.Size = CType(resources.GetObject("tbEmailFrom.Size"), System.Drawing.Size)
        Me.tbEmailFrom.TabIndex = CType(resources.GetObject("tbEmailFrom.TabIndex"), Integer)
        Me.tbEmailFrom.Text = resources.GetString("tbEmailFrom.Text")
        Me.tbEmailFrom.TextAlign = CType(resources.GetObject("tbEmailFrom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbEmailFrom.Visible = CType(resources.GetObject("tbEmailFrom.Visible"), Boolean)
        Me.tbEmailFrom.WordWrap = CType(resources.GetObject("tbEmailFrom.WordWrap"), Boolean)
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
        'cbErrorLog
        '
        Me.cbErrorLog.Anchor = CType(resources.GetObject("cbErrorLog.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbErrorLog.BackgroundImage = CType(resources.GetObject("cbErrorLog.BackgroundImage"), System.Drawing.Image)
        Me.cbErrorLog.Dock = CType(resources.GetObject("cbErrorLog.Dock"), System.Windows.Forms.DockStyle)
        Me.cbErrorLog.EditValue = resources.GetObject("cbErrorLog.EditValue")
        Me.cbErrorLog.Enabled = CType(resources.GetObject("cbErrorLog.Enabled"), Boolean)
        Me.cbErrorLog.ImeMode = CType(resources.GetObject("cbErrorLog.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbErrorLog.Location = CType(resources.GetObject("cbErrorLog.Location"), System.Drawing.Point)
        Me.cbErrorLog.Name = "cbErrorLog"
        Me.cbErrorLog.Properties.AccessibleDescription = resources.GetString("cbErrorLog.Properties.AccessibleDescription")
        Me.cbErrorLog.Properties.AccessibleName = resources.GetString("cbErrorLog.Properties.AccessibleName")
        Me.cbErrorLog.Properties.AutoHeight = CType(resources.GetObject("cbErrorLog.Properties.AutoHeight"), Boolean)
        Me.cbErrorLog.Properties.Caption = resources.GetString("cbErrorLog.Properties.Caption")
        Me.cbErrorLog.Properties.NullText = resources.GetString("cbErrorLog.Properties.NullText")
        Me.cbErrorLog.RightToLeft = CType(resources.GetObject("cbErrorLog.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbErrorLog.Size = CType(resources.GetObject("cbErrorLog.Size"), System.Drawing.Size)
        Me.cbErrorLog.TabIndex = CType(resources.GetObject("cbErrorLog.TabIndex"), Integer)
        Me.cbErrorLog.ToolTip = resources.GetString("cbErrorLog.ToolTip")
        Me.cbErrorLog.ToolTipIconType = CType(resources.GetObject("cbErrorLog.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.cbErrorLog.ToolTipTitle = resources.GetString("cbErrorLog.ToolTipTitle")
        Me.cbErrorLog.Visible = CType(resources.GetObject("cbErrorLog.Visible"), Boolean)
        '
        'ExceptionDialog
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.cbErrorLog)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tbEmailFrom)
        Me.Controls.Add(Me.btReport)
        Me.Controls.Add(Me.btnMore)
        Me.Controls.Add(Me.txtMore)
        Me.Controls.Add(Me.lblActionHeading)
        Me.Controls.Add(Me.lblErrorHeading)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.ActionBox)
        Me.Controls.Add(Me.ErrorBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "ExceptionDialog"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TopMost = True
        CType(Me.cbErrorLog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
