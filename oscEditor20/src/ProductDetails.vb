Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.IO.File

Partial Public Class ProductDetails
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent loads size, position and caption from this form's resources,
    ''' overwriting any earlier values.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Private Sub ProductDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
