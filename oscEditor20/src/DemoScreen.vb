''' <summary>
''' Trial and license screen: on load it fills a label and sets up the Try button from MainForm's
''' demo, days-left, expired and licensed values, and it offers buy, register, try and exit actions.
''' Load sets MainForm.DemoScreenOpen and Closing clears it, so other code can tell the screen is
''' showing. Registering stores a key from the registration dialog into license.
''' </summary>
Public Class DemoScreen

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonBuy.Click
        ' Hands the address to the shell, which opens it with the system's default handler.
        System.Diagnostics.Process.Start("http://www.trial-shop.example")
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonRegister.Click
        Dim reg As New registration
        ' The key is stored only when the dialog returns OK and the key is not blank after
        ' trimming.
        If reg.ShowDialog() = DialogResult.OK And reg.UnlockKey.Trim <> String.Empty Then
            license.UnlockKey = reg.UnlockKey
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub SimpleButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonExit.Click
        End
    End Sub

    Private Sub SimpleButtonTry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonTry.Click
        Me.Close()
    End Sub

    Private Sub DemoScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before the checks, so the flag stays true even if filling the label fails.
        MainForm.DemoScreenOpen = True
        Try
            If MainForm.ISDemo Then
                ' With DaysLeft = 5 the label reads the trial text, then 5, then the localized
                ' days text; zero or less takes the expired branch.
                If MainForm.DaysLeft > 0 Then
                    lblExpire.Text = ml_string(748, "This trial will run for ") & MainForm.DaysLeft & " " & ResMgr.getstring(ml_string(751, "more days"))
                    SimpleButtonTry.Enabled = True
                Else
                    ' If the localized lookup throws, the same English text is set directly.
                    Try

                        lblExpire.Text = ml_string(752, "This trial version has expired. You have to buy a license if you want to continue using oscEditor.")
                    Catch ex As Exception
                        lblExpire.Text = "This trial version has expired. You have to buy a license if you want to continue using oscEditor."
                    End Try
                    SimpleButtonTry.Enabled = True
                    SimpleButtonTry.Text = "Expired"
                    If DebugModus = True Then
                        SimpleButtonTry.Enabled = True
                    End If
                End If
            Else
                ' Outside demo mode, expired is checked before licensed; if neither holds, the
                ' label and button keep their designer values.
                If MainForm.Expired Then
                    lblExpire.Text = ml_string(752, "This trial version has expired. You have to buy a license if you want to continue using oscEditor.")
                    SimpleButtonTry.Enabled = True
                    SimpleButtonTry.Text = "Expired"
                ElseIf ISDemo = False And MainForm.Licensed Then
                    lblExpire.Text = "License Error"
                    SimpleButtonTry.Enabled = False
                    SimpleButtonTry.Text = "Expired"
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Label Error")
        End Try
    End Sub

    Private Sub DemoScreen_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        MainForm.DemoScreenOpen = False
    End Sub


    ''' <summary>
    ''' Shows a localized warning, then ends the process.
    ''' </summary>
    Sub LFile1_ClockTurnedBack()
        MsgBox(ml_string(754, "The clock has been turned back!"))
        End
    End Sub


End Class
