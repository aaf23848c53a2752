''' <summary>
''' Returns the given name unchanged for any culture, except the two demo-expiry keys, which yield
''' fixed English sentence fragments.
''' </summary>
Public Class ResMgr
    Public Shared Function getstring(ByVal Name As String)
        Dim tempname As String

        Select Case MainForm.CultureName
            Case "de-DE"
                tempname = Name
            Case Else
                tempname = Name
        End Select

        If Name = "DemoExpireA" Then
            tempname = "This demo will expire in "
        End If
        If Name = "DemoExpireB" Then
            tempname = " days. "
        End If

        Return (tempname)
    End Function
End Class
