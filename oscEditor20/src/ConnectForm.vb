' Edits the settings of a MySqlConnection in a dialog and tries to open it, reporting OK on
' success. Failed attempts use up a retry budget, move focus to the field that is probably at
' fault, and rethrow the error.
Imports CoreLab.MySql
Partial Public Class ConnectForm

    Friend Connection As MySqlConnection
    ''' <summary>
    ''' Each failed open subtracts one, so with 3 the third failure sets Cancel.
    ''' </summary>
    Friend Retries As Integer = 3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Load runs after this, so MainForm's values replace the user, password, host and database
    ''' fields shown here.
    ''' </summary>
    Public Sub New(ByVal Connection As MySqlConnection)
        MyBase.New()
        InitializeComponent()
        Me.Connection = Connection
        edUser.Text = Connection.UserId
        edPassword.Text = Connection.Password
        edHost.Text = Connection.Host
        edPort.Text = Connection.Port.ToString
        edDatabase.Text = Connection.Database
    End Sub

    Private Sub btConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btConnect.Click

        ' Closed before the settings are changed, then reopened below.
        Connection.Close()

        Connection.UserId = edUser.Text
        Connection.Password = edPassword.Text
        Connection.Host = edHost.Text
        ' A non-numeric port throws here, outside the Try, so it uses no retry.
        Connection.Port = Convert.ToInt32(edPort.Text)
        Connection.Database = edDatabase.Text

        Try
            Cursor.Current = Cursors.WaitCursor
            Connection.Open()
            Cursor.Current = Cursors.Default
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As MySqlException
            Cursor.Current = Cursors.Default
            Retries -= 1
            If Retries = 0 Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
            ' 1045 is access denied. 2003 and 2005 are server-unreachable and unknown-host errors.
            Select Case ex.Code
                Case 1045
                    Me.ActiveControl = edPassword
                Case 2003, 2005
                    Me.ActiveControl = edHost
            End Select
            Throw
        End Try


    End Sub

    Private Sub ConnectForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Port is not set here, so it keeps the connection's value.
        edUser.Text = MainForm.user
        edPassword.Text = MainForm.pass
        edHost.Text = MainForm.host
        edDatabase.Text = MainForm.db
    End Sub

End Class
