''' <summary>
''' A form that holds an event-raising FTP client, shared directory strings, settings from the
''' private file and a FileContents buffer; its constructor runs the designer setup.
''' </summary>
Public Class Wizard

    Public WithEvents AxFTP As New landeDex.clsFTPClass
    Public Shared FTPListDir, FTPSelectedDir, FTPBasedirText As String
    Public a As New AppSettings(AppSettings.Config.PrivateFile)
    Public FileContents As String

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
