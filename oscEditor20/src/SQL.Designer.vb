Option Explicit On 
Option Strict On


Partial Public Class SQL
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


    End Sub

    'form overrides dispose to clean up the component list.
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

    Friend WithEvents tbSQL As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SQL))
        Me.tbSQL = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'tbSQL
        '
        Me.tbSQL.AccessibleDescription = resources.GetString("tbSQL.AccessibleDescription")
        Me.tbSQL.AccessibleName = resources.GetString("tbSQL.AccessibleName")
        Me.tbSQL.Anchor = CType(resources.GetObject("tbSQL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbSQL.AutoSize = CType(resources.GetObject("tbSQL.AutoSize"), Boolean)
        Me.tbSQL.BackgroundImage = CType(resources.GetObject("tbSQL.BackgroundImage"), System.Drawing.Image)
        Me.tbSQL.Dock = CType(resources.GetObject("tbSQL.Dock"), System.Windows.Forms.DockStyle)
        Me.tbSQL.Enabled = CType(resources.GetObject("tbSQL.Enabled"), Boolean)
        Me.tbSQL.Font = CType(resources.GetObject("tbSQL.Font"), System.Drawing.Font)
        Me.tbSQL.ImeMode = CType(resources.GetObject("tbSQL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbSQL.Location = CType(resources.GetObject("tbSQL.Location"), System.Drawing.Point)
        Me.tbSQL.MaxLength = CType(resources.GetObject("tbSQL.MaxLength"), System.Int32)
        Me.tbSQL.Multiline = CType(resources.GetObject("tbSQL.Multiline"), Boolean)
        Me.tbSQL.Name = "tbSQL"
        Me.tbSQL.PasswordChar = CType(resources.GetObject("tbSQL.PasswordChar"), Char)
        Me.tbSQL.RightToLeft = CType(resources.GetObject("tbSQL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tbSQL.ScrollBars = CType(resources.GetObject("tbSQL.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tbSQL.Size = CType(resources.GetObject("tbSQL.Size"), System.Drawing.Size)
        Me.tbSQL.TabIndex = CType(resources.GetObject("tbSQL.TabIndex"), System.Int32)
        Me.tbSQL.Text = resources.GetString("tbSQL.Text")
        Me.tbSQL.TextAlign = CType(resources.GetObject("tbSQL.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tbSQL.Visible = CType(resources.GetObject("tbSQL.Visible"), Boolean)
        Me.tbSQL.WordWrap = CType(resources.GetObject("tbSQL.WordWrap"), Boolean)
        '
        'SQL
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.tbSQL)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "SQL"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
