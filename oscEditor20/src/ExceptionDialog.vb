' Shows an unhandled-exception dialog whose buttons turn their captions into a DialogResult. On
' load it sizes its rich-text boxes to their text, and its Details button toggles an extra text
' box by growing or shrinking the form. Links clicked in the text boxes are opened with
' Process.Start. The report button copies the sender address and log checkbox into fields, then
' starts a thread that builds an SMTP message from exception text held on
' UnhandledExceptionManager and records there whether sending succeeded.
Imports System.Windows.Forms.Form
Imports System.Windows.Forms.DialogResult
Imports System.Threading
Imports SimpleMail

Friend Class ExceptionDialog

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region " private variables "

    ''' <summary>
    ''' Gap in pixels between stacked controls, used both on load and in the Details layout.
    ''' </summary>
    Private Const _intSpacing As Integer = 10
    ''' <summary>
    ''' Filled from the form's controls on the UI thread before the mail thread starts, so that
    ''' thread reads plain fields rather than controls.
    ''' </summary>
    Private _strEmailFrom As String = ""
    Private _blnAttachLog As Boolean

#End Region

#Region " private functions "

    ''' <summary>
    ''' A SecurityException from the launch is swallowed, so a refused link leaves the dialog open
    ''' without an error.
    ''' </summary>
    Private Sub LaunchLink(ByVal strUrl As String)
        Try
            Process.Start(strUrl)
        Catch ex As Security.SecurityException
        End Try
    End Sub
    ''' <summary>
    ''' Measures the text within the box's current size and sets the height to the rounded measured
    ''' height plus 5. For example, a measured height of 42.6 gives 43 + 5 = 48.
    ''' </summary>
    Private Sub SizeBox(ByVal ctl As RichTextBox)
        Dim g As Graphics = Nothing
        Try
            Dim Size As SizeF
            Try
                g = Graphics.FromHwnd(ctl.Handle)
                Size = g.MeasureString(ctl.Text, ctl.Font, New SizeF(ctl.Width, ctl.Height))
                g.Dispose()
                ctl.Height = Convert.ToInt32(Size.Height) + 5
            Catch ex As Security.SecurityException
            End Try
        Finally
            If Not g Is Nothing Then g.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Removing the &amp; mnemonic markers and lower-casing means "&amp;Retry" maps to Retry. Text
    ''' matching no case returns the enum default, None.
    ''' </summary>
    Private Function DetermineDialogResult(ByVal strButtonText As String) As System.Windows.Forms.DialogResult
        strButtonText = strButtonText.Replace("&", "")
        Select Case strButtonText.ToLower
            Case "abort" : Return System.Windows.Forms.DialogResult.Abort
            Case "cancel" : Return System.Windows.Forms.DialogResult.Cancel
            Case "ignore" : Return System.Windows.Forms.DialogResult.Ignore
            Case "no" : Return System.Windows.Forms.DialogResult.No
            Case "none" : Return System.Windows.Forms.DialogResult.None
            Case "ok" : Return System.Windows.Forms.DialogResult.OK
            Case "retry" : Return System.Windows.Forms.DialogResult.Retry
            Case "yes" : Return System.Windows.Forms.DialogResult.Yes
        End Select
    End Function

    ''' <summary>
    ''' Each of the three buttons takes its result from its own caption, so editing a caption
    ''' changes what the dialog returns.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1.Click
        Me.Close()
        Me.DialogResult = DetermineDialogResult(btn1.Text)
    End Sub

    Private Sub btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn2.Click
        Me.Close()
        Me.DialogResult = DetermineDialogResult(btn2.Text)
    End Sub

    Private Sub btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn3.Click
        Me.Close()
        Me.DialogResult = DetermineDialogResult(btn3.Text)
    End Sub

    Private Sub ExceptionDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting TopMost on and then off brings the dialog to the front without keeping it above
        ' other windows.
        Me.TopMost = True
        Me.TopMost = False
        ' The Details box is detached and hidden so it does not stretch while the form height is
        ' set below.
        Me.txtMore.Anchor = Nothing
        Me.txtMore.Visible = False
        SizeBox(Me.ActionBox)
        SizeBox(Me.ErrorBox)
        Me.ActionBox.Top = Me.lblActionHeading.Top + Me.lblActionHeading.Height + _intSpacing

        Me.Height = Me.btnMore.Top + Me.btnMore.Height + _intSpacing + 70

        Me.CenterToScreen()
    End Sub

    Private Sub btnMore_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnMore.Click
        ' The button caption doubles as the toggle state: "Details" means collapsed and "<<" means
        ' expanded. Renaming either string breaks the toggle.
        If Me.btnMore.Text = "Details" Then
            Me.Height = Me.Height + 300
            With Me.txtMore
                ' The box sits under the Details button and fills the remaining client height less
                ' 45. Anchoring is set after sizing so that it then resizes with the form.
                .Location = New Point(Me.btnMore.Left, Me.btnMore.Top + Me.btnMore.Height + _intSpacing)
                .Height = Me.ClientSize.Height - Me.txtMore.Top - 45
                .Width = Me.ClientSize.Width - 20
                .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                .Visible = True
            End With
            Me.btn3.Focus()
            Me.btnMore.Text = "<<"
        Else
            ' Suspending layout applies the caption, height and visibility changes as one pass.
            Me.SuspendLayout()
            Me.btnMore.Text = "Details"
            Me.Height = Me.btnMore.Top + Me.btnMore.Height + _intSpacing + 45
            Me.txtMore.Visible = False
            Me.txtMore.Anchor = Nothing
            Me.ResumeLayout()
        End If
    End Sub

    Private Sub ErrorBox_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ErrorBox.LinkClicked
        LaunchLink(e.LinkText)
    End Sub

    Private Sub ScopeBox_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs)
        LaunchLink(e.LinkText)
    End Sub

    Private Sub ActionBox_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ActionBox.LinkClicked
        LaunchLink(e.LinkText)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btReport.Click
        ExceptionToEmail()
        ' The thanks appears at once while sending continues on the worker thread, so it shows
        ' whether or not the mail succeeds.
        MessageBox.Show(MLString.ml_string(756, "Thank you for your help"))
    End Sub
#End Region

#Region " email handling "
    Private Sub ExceptionToEmail()
        _strEmailFrom = tbEmailFrom.Text
        _blnAttachLog = cbErrorLog.Checked
        ' A separate thread keeps the dialog responsive while the SMTP send runs.
        Dim thr As New Thread(New ThreadStart(AddressOf ThreadHandler))
        thr.Name = "SendExceptionEmail"
        thr.Start()
    End Sub

    Private Sub ThreadHandler()
        Dim client As New SMTPClient()
        Dim message As New SMTPMailMessage()
        With message
            .To = "support@bugreports.example"
            ' Subject and body come from shared fields on UnhandledExceptionManager, which must
            ' already be filled.
            .Subject = "Unhandled Exception notification - " & UnhandledExceptionManager._strExceptionType
            .Body = UnhandledExceptionManager._strException
            ' The sender is set only for a non-empty typed address. The attachment is error.log in
            ' the folder returned by WriteToFile.strPath.
            If _strEmailFrom <> "" Then .From = _strEmailFrom
            If _blnAttachLog = True Then .AttachmentPath = WriteToFile.strPath() & "\error.log"
        End With
        Try
            ' The outcome goes into _blnLogToEmailOK. A failure also shows the exception message.
            client.SendMail(message)
            UnhandledExceptionManager._blnLogToEmailOK = True
        Catch ex As Exception
            UnhandledExceptionManager._blnLogToEmailOK = False
            MsgBox("exception email failed to send:" & System.Environment.NewLine & System.Environment.NewLine & ex.Message)
        End Try
    End Sub

    Private Sub CheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


#End Region

    Private Sub tbEmailFrom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEmailFrom.TextChanged

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
