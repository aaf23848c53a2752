''' <summary>
''' Dialog that fills its passive-mode, proxy and port controls from MainForm settings on load, then
''' either writes them back and persists them or closes without saving.
''' </summary>
Public Class FTPAdvanced
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        MainForm.FTPPassive = tbFTPPassive.Checked
        MainForm.FTPProxy = tbFTPProxy.Text
        MainForm.FTPPort = tbFTPPort.Text
        ' Runs only after all three fields are assigned, so the saved settings include these
        ' edits.
        MainForm.SaveSettings()
        Me.Close()
    End Sub


    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Nothing is copied back, so edits are discarded.
        Me.Close()
    End Sub

    Private Sub FTPAdvanced_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        tbFTPPassive.Checked = MainForm.FTPPassive
        tbFTPProxy.Text = MainForm.FTPProxy
        tbFTPPort.Text = MainForm.FTPPort

    End Sub

 
End Class
