' Shows a grid that, on load, binds to a data table shared through the main form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class TestGridForm

    Private Sub TestGridForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The grid binds to the object the field holds at load, so reassigning the field later
        ' does not rebind it.
        Me.TestGrid.DataSource = MainForm.mySQLDataTableB

    End Sub

End Class
