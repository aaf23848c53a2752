Partial Public Class Modules
    Inherits System.Windows.Forms.Form

End Class
