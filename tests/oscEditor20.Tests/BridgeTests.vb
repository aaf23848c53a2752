''' <summary>The PHP bridge's refusals (lists, UPDATE and INSERT through it: DataTests' PHP cases).</summary>
Public Class BridgeTests

    <Theory, InlineData("bridge", "error: wrong bridge password"), InlineData("database", "error: Access denied for user")>
    Public Sub WrongPasswordReplyGoesToTheErrorLog(wrong As String, reply As String)
        Shop.Use("PHP")
        If wrong = "bridge" Then MainForm.phpPassword = "wrong" Else MainForm.pass = "wrong"
        Try
            Using d As New Dialogs()
                MainForm.ShowMessages(0, "Select languages_id,name from languages", "Languages", 2)
                Assert.Empty(d.Seen)
            End Using
            Dim log = WriteToFile.ReadError()
            Assert.Contains("Returned Data: " & reply, log.Substring(log.LastIndexOf("MySQL Connection error:")))
        Finally
            Shop.Use("PHP")
        End Try
    End Sub
End Class
