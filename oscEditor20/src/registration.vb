Public Class registration

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public ReadOnly Property UnlockKey() As String
        Get
            ' Returns the typed text as is; nothing here checks it.
            Return (tbKey.Text)
        End Get
    End Property

End Class
