Partial Class settings
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents tbEmailFrom As System.Windows.Forms.TextBox
End Class
