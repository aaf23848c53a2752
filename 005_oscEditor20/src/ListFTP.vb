Partial Public Class ListFTP
    Inherits DevExpress.XtraEditors.XtraForm
    Public WithEvents AxFTP As New landeDex.clsFTPClass

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        AddHandler Me.Load, AddressOf ListFTP_Load
    End Sub

    Public FileContents As String

    Private Sub lbRemote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbRemote.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub lstRemote_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRemote.SelectedIndexChanged
        ' This event also fires when the selection is cleared. With nothing selected, the folder
        ' stored earlier is kept.
        If lstRemote.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        If lstRemote.SelectedItems.Item(0).Selected Then
            ' Selecting an item already stores it, so pressing Cancel afterwards does not undo the
            ' choice. Each name becomes a root-relative path, e.g. "docs" gives "/docs".
            settings.FTPSelectedDir = "/" & lstRemote.SelectedItems.Item(0).Text
        End If
    End Sub
    Private Sub lstRemote_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRemote.DoubleClick


        If lstRemote.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        ' MultiSelect is off, so Item(0) is the only selected item.
        If lstRemote.SelectedItems.Item(0).Selected Then
            settings.FTPSelectedDir = "/" & lstRemote.SelectedItems.Item(0).Text
        End If
        Me.Close()

    End Sub



    Private Sub lstRemote_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lstRemote.ItemCheck
        If lstRemote.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        If lstRemote.SelectedItems.Item(0).Selected Then
            settings.FTPSelectedDir = "/" & lstRemote.SelectedItems.Item(0).Text
        End If
    End Sub

    Private Sub btCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancel.Click
        Me.Close()
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' With nothing selected, OK does nothing and the dialog stays open.
        If lstRemote.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        If lstRemote.SelectedItems.Item(0).Selected Then
            settings.FTPSelectedDir = "/" & lstRemote.SelectedItems.Item(0).Text
        End If
        Me.Close()
    End Sub
End Class
