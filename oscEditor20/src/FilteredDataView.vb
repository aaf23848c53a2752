''' <summary>
''' The view the product list, the product details and the category tree are bound to: a DataView
''' over one table of MainForm.ds whose RowFilter the SetFilterString* methods of MainForm set.
''' </summary>
Public Class FilteredDataView
    Inherits DataView

    Public Sub New(ByVal table As DataTable)
        MyBase.New(table)
    End Sub
End Class
