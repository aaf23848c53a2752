''' <summary>The PHP bridge's refusal of a wrong database password (a wrong bridge password: SettingsTests; lists, UPDATE and INSERT through it: DataTests' PHP cases).</summary>
Public Class BridgeTests

    <Fact>
    Public Sub WrongDatabasePasswordReplyGoesToTheErrorLog()
        Shop.Use("PHP")
        MainForm.pass = "wrong"
        Try
            Using d As New Dialogs()
                MainForm.ShowMessages(0, "Select languages_id,name from languages", "Languages", 2)
                Assert.Empty(d.Seen)
            End Using
            Dim log = WriteToFile.ReadError()
            Assert.Contains("Returned Data: error: Access denied for user", log.Substring(log.LastIndexOf("MySQL Connection error:")))
        Finally
            Shop.Use("PHP")
        End Try
    End Sub
End Class
