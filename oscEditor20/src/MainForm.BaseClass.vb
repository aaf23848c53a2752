Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

End Class
