''' <summary>
''' The form MainForm keeps in its shared field frmLanguages; no code shows it or uses a member.
''' </summary>
Public Class Languages
    Inherits System.Windows.Forms.Form
End Class
