Imports System.Threading

''' <summary>
''' Catches the exceptions no code handled: records them, writes them to error.log and shows them
''' in ExceptionDialog, whose Report button mails _strException and sets _blnLogToEmailOK.
''' </summary>
Public Class UnhandledExceptionManager
    Public Shared _strExceptionType As String = ""
    Public Shared _strException As String = ""
    Public Shared _blnLogToEmailOK As Boolean

    ''' <summary>
    ''' Hooks the Windows Forms thread's and the application domain's unhandled-exception events.
    ''' The program is a windowed application and passes False for blnConsoleApp.
    ''' </summary>
    Public Shared Sub [AddHandler](ByVal blnConsoleApp As Boolean)
        RemoveHandler Application.ThreadException, AddressOf ThreadExceptionHandler
        AddHandler Application.ThreadException, AddressOf ThreadExceptionHandler
        RemoveHandler AppDomain.CurrentDomain.UnhandledException, AddressOf UnhandledExceptionHandler
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf UnhandledExceptionHandler
    End Sub

    Private Shared Sub ThreadExceptionHandler(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        HandleException(e.Exception)
    End Sub

    Private Shared Sub UnhandledExceptionHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        HandleException(CType(e.ExceptionObject, Exception))
    End Sub

    Private Shared Sub HandleException(ByVal ex As Exception)
        _strExceptionType = ex.GetType.FullName
        _strException = ex.ToString
        Try
            Dim Writer As New WriteToFile
            Writer.WriteError("Unhandled exception: " & _strException)
        Catch
        End Try
        Dim dialog As New ExceptionDialog
        dialog.ErrorBox.Text = ex.Message
        dialog.txtMore.Text = _strException
        dialog.ShowDialog()
        dialog.Dispose()
    End Sub
End Class
