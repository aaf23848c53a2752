' Backs up and restores a MySQL database from a form with two buttons. Both handlers fill the
' shared MainForm connection with the stored user, password, host and database, trimmed of
' surrounding spaces. They then attach that connection to one shared dump component and move its
' dump text to or from a file the user picks. Backup opens the connection itself and writes the
' text as UTF-16, and restore reads a file back with the same encoding before calling Restore.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.Text
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports CoreLab.MySql

Partial Public Class DumpRestore

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' One dump component serves both handlers and every form instance, so its Connection and
    ''' DumpText are assigned again before each use.
    ''' </summary>
    Public Shared MySQLDump As New MySqlDump

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Dim tmpStream As Stream
            Dim triesLeft As Integer
            Dim ex As MySqlException
            ' The file is opened before the connection is tried, so a failed connection has to
            ' close it again.
            tmpStream = SaveFileDialog.OpenFile()
            triesLeft = 3
            MainForm.mConnection.UserId = MainForm.user.Trim()
            MainForm.mConnection.Password = MainForm.pass.Trim()
            MainForm.mConnection.Host = MainForm.host.Trim()
            MainForm.mConnection.Port = 3306
            MainForm.mConnection.Database = MainForm.db.Trim()
            Try
                MainForm.mConnection.Open()
            Catch ex
                triesLeft -= 1
                If triesLeft = 0 Then
                End If

                ' Codes 1045 and 2005 show a localized hint before the exception is rethrown; 2003
                ' adds no message of its own.
                Select Case (ex.Code)
                    Case 1045
                        MessageBox.Show(MLString.ml_string(766, "Check MySQL Password"))
                        Exit Select
                    Case 2003
                        Exit Select
                    Case 2005
                        MessageBox.Show(MLString.ml_string(767, "Check MySQL Host"))
                        Exit Select
                End Select

                ' Closing here keeps the chosen file from staying open once the exception leaves
                ' the handler.
                If tmpStream IsNot Nothing Then tmpStream.Close()
                Throw 'показать ошибку
            End Try

            MySQLDump.Connection = MainForm.mConnection

            If tmpStream IsNot Nothing Then
                StatusBar.Panels(0).Text = MLString.ml_string(847, "Backup in progress")
                Dim enc As Encoding
                enc = Encoding.Unicode
                ' Encoding.Unicode is UTF-16 little-endian, so a 10-character dump becomes 20
                ' bytes; GetBytes writes no byte-order mark.
                tmpStream.Write(enc.GetBytes(MySQLDump.DumpText), 0, enc.GetBytes(MySQLDump.DumpText).Length)
                tmpStream.Close()
                StatusBar.Panels(0).Text = MLString.ml_string(848, "Backup copmlete")
            End If
            MainForm.mConnection.Close()
        End If
    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Dim tmpStream As Stream
            tmpStream = OpenFileDialog.OpenFile()
            If tmpStream IsNot Nothing Then
                StatusBar.Panels(0).Text = "Load in progress"
                Dim strBuf As Byte()
                Dim enc As Encoding
                enc = Encoding.Unicode
                ' The buffer is sized to the whole file so that one Read call can fill it before
                ' decoding.
                ReDim strBuf(CInt(tmpStream.Length) - 1)
                tmpStream.Read(strBuf, 0, CInt(tmpStream.Length))
                MySQLDump.DumpText = enc.GetString(strBuf)
                tmpStream.Close()
                MainForm.mConnection.UserId = MainForm.user.Trim()
                MainForm.mConnection.Password = MainForm.pass.Trim()
                MainForm.mConnection.Host = MainForm.host.Trim()
                MainForm.mConnection.Port = 3306
                MainForm.mConnection.Database = MainForm.db.Trim()
                ' Unlike backup, this handler does not open the connection before calling Restore.
                MySQLDump.Connection = MainForm.mConnection
                MySQLDump.Restore()
                StatusBar.Panels(0).Text = "Load complete"
            End If
        End If
    End Sub

    Private Sub DumpRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
