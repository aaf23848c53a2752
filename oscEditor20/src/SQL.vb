Option Explicit On 
Imports System.Windows.Forms


<System.Serializable()> Partial Public Class SQL


    Private Sub SQL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tbSQL.Text = MainForm.SQLstring
        ' Each time the form loads, the shown query text is also put on the clipboard.
        Clipboard.SetDataObject(tbSQL.Text)
    End Sub
End Class
