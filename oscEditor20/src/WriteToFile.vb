' Appends messages with a time stamp to actions.log or error.log in the application's startup
' folder, and reads error.log back in full. Each write opens, prints to and closes file number 2.
Imports System.IO

Public Class WriteToFile

    Public Shared Function strPath() As String
        strPath = System.Windows.Forms.Application.StartupPath()
    End Function

    Public Sub WriteLog(ByVal strLog As String)
        FileOpen(2, strPath() & "\actions.log", OpenMode.Append, OpenAccess.ReadWrite, OpenShare.Shared)
        ' Append mode creates the file if it is missing; each entry is "[date time]: ", a newline,
        ' the message and a newline.
        Print(2, "[" & Today & " " & TimeOfDay & "]: " + vbNewLine + strLog + vbNewLine)
        FileClose(2)
    End Sub

    Public Sub WriteError(ByVal strErr As String)
        FileOpen(2, strPath() & "\error.log", OpenMode.Append, OpenAccess.ReadWrite, OpenShare.Shared)
        Print(2, "[" & Today & " " & TimeOfDay & "]: " + vbNewLine + strErr + vbNewLine)
        FileClose(2)
    End Sub

    ''' <summary>
    ''' Any read error, such as a missing file, is ignored, so the result is Nothing.
    ''' </summary>
    Public Shared Function ReadError()
        Dim fInfo As FileInfo = New FileInfo(strPath() & "\error.log")
        Dim strContents As String
        Try
            Dim sr As StreamReader = fInfo.OpenText
            strContents = sr.ReadToEnd
            sr.Close()
        Catch e As Exception

        End Try

        Return strContents
    End Function

End Class
