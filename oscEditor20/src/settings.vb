' Edits the program's connection settings: it loads shared values kept as fields on MainForm into
' the form's controls, lets the user test or derive them, and writes them back. LoadSettings and
' SaveSettings are the two copy paths between the controls and MainForm, and SaveSettings then
' calls MainForm.SaveSettings and MainForm.SaveXMLSettings. Auto-configure and the bridge check
' query the remote script through MainForm.ShowMessages and read each answer from MainForm.XMLRes,
' so MainForm.url must be set before any query. Uploading the bridge script first rewrites the
' local phpbridge.php beside the executable with the password line, then sends that file through
' the AxFTP control. Other buttons probe the MySQL port over TCP, step between tab pages, open
' helper dialogs and mail the error log on a worker thread.
Imports System.Net.Sockets
Imports System.IO
Imports System.Threading
Partial Public Class settings
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Each time the form opens, MainForm.Version is written under the key "osc" in the private
    ''' settings file. LoadSettings runs before the TabPHP lines below because setting the
    ''' connection radio there fires the CheckedChanged handlers, and TabPHP is then set again from
    ''' the radio's final state.
    ''' </summary>
    Private Sub settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'save osc version
        Dim saveOsc As New AppSettings(AppSettings.Config.PrivateFile)
        saveOsc.SaveSetting("osc", MainForm.Version)

        LoadSettings()

        ' Tax-included and table prefix are not part of LoadSettings, so they are filled only
        ' here; a reload after the wizard does not refresh them.
        cbTaxInc.Checked = MainForm.TaxInc
        tbTablePrefix.Text = MainForm.TablePrefix
        TabPHP.Enabled = False
        btnSQL.Enabled = False
        If btnConnectionPHP.Checked = True Then
            TabPHP.Enabled = True
        End If

        ' Outside debug mode the SQL button is hidden rather than only disabled.
        If MainForm.DebugModus Then
            btnSQL.Enabled = True
        Else
            btnSQL.Visible = False
        End If


    End Sub


    ''' <summary>
    ''' OK path: every control value is pushed to MainForm and stored before the form closes.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        SaveSettings()
        Me.Close()
    End Sub

    
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Closes without SaveSettings. Auto-config or Check may already have changed MainForm.url, and a
        ' script upload or Check MainForm.phpPassword; closing does not undo either.
        Me.Close()
    End Sub
 

 
    Private Sub btnAutoConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If phpURL.Text <> "" And phpURL.Text.EndsWith("phpbridge.php") Then

            MainForm.url = phpURL.Text
            MainForm.ShowMessages(1, "includes/configure.php-DB_DATABASE", "Config", 1)
            MySQLDatabase.Text = MainForm.XMLRes
            MainForm.ShowMessages(1, "includes/configure.php-DB_SERVER_PASSWORD", "Config", 1)
            MySQLPassword.Text = MainForm.XMLRes
            MainForm.ShowMessages(1, "includes/configure.php-DB_SERVER_USERNAME", "Config", 1)
            MySQLUser.Text = MainForm.XMLRes
            MainForm.ShowMessages(1, "includes/configure.php-DB_SERVER", "Config", 1)
            MySQLHost.Text = MainForm.XMLRes
            MainForm.ShowMessages(1, "includes/configure.php-HTTP_SERVER", "Config", 1)
            tbURLWebsite.Text = MainForm.XMLRes
            MainForm.ShowMessages(1, "includes/configure.php-DIR_WS_HTTP_CATALOG", "Config", 1)
            tbURLCatalog.Text = tbURLWebsite.Text & MainForm.XMLRes
            MainForm.ShowMessages(1, "includes/configure.php-DIR_WS_IMAGES", "Config", 1)
            tbImagesFolder.Text = tbURLCatalog.Text & "/" & MainForm.XMLRes
            tbURLcss.Text = tbURLCatalog.Text & "/stylesheet.css"


        Else
            If phpURL.Text.EndsWith("phpbridge.php") = True Then
                MessageBox.Show("Please enter the URL for the phpbridge.php script")
                If tbPHPpassword.Text = "" Then
                    MessageBox.Show("Please also enter a password to protect the phpbridge.php script")
                End If
            Else
                MessageBox.Show("Please make sure you enter the complete URL to the phpbridge.php script, including the script name, eg. http://www.domain.com/catalog/phpbridge.php")
            End If

        End If

    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newsrc As String
        Dim startupFolder As String = Application.StartupPath

        'upload script
        AxFTP.Host = FTPHost.Text
        AxFTP.InitDir = FTPCatalogdir.Text
        AxFTP.UserName = FTPUser.Text
        AxFTP.Password = FTPPassword.Text

        'configure PHP script with password
        fWriteFile(Application.StartupPath & "\phpbridge.php", "If($acc ==", "")

        newsrc = "phpbridge.php"

        Try
            AxFTP.connect()
        Catch ex As Exception
            MessageBox.Show("FTP connection error: " & ex.Message)
        End Try

        AxFTP.SetCurrDirectory(FTPCatalogdir.Text)
        Try
            If AxFTP.PutFileProgress(newsrc, startupFolder & "\" & newsrc) = True Then
                StatusBar1.Text = "PHP Script uploaded"
            Else
                StatusBar1.Text = "FTP Error: Script not uploaded - please check FTP settings"
            End If



        Catch ex As Exception
            MessageBox.Show("FTP upload error: " & ex.Message)
        End Try

        AxFTP.Disconnect()

    End Sub
    ''' <summary>
    ''' Opening with OpenOrCreate makes a missing file exist as an empty file, so the StreamReader
    ''' that follows in both callers does not fail on a missing path.
    ''' </summary>
    Private Sub CheckFile(ByVal theFile As String)
        Dim fs As New FileStream(theFile, FileMode.OpenOrCreate)
        fs.Close()
        fs = Nothing
    End Sub

    ''' <summary>
    ''' Counts the lines of the file. ndx is incremented once per ReadLine, including the final read
    ''' that returns Nothing, so a three-line file gives 4, and an empty file gives 1. The count
    ''' goes into FileContents and is shown in a message box.
    ''' </summary>
    Private Sub fReadFile(ByVal theFile As String)
        Dim ndx As Long
        Dim newLine As String
        Dim str As String
        Dim sr As StreamReader

        Try
            CheckFile(theFile)
            ndx = 0
            sr = New StreamReader(theFile)
            Do
                ndx += 1
                newLine = sr.ReadLine       ' Next line
                str &= newLine & ControlChars.CrLf   ' Add line to str
            Loop Until newLine Is Nothing    ' Read until the end of file
            sr.Close()
            sr = Nothing
            FileContents = ndx
            MessageBox.Show(FileContents)

        Catch ex As Exception
            MessageBox.Show("Error Reading File: " & ex.Message, "File Access Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the file line by line in theFileContent, replacing each line that contains
    ''' searchText with the password line, then overwrites the file with the result. Errors at any
    ''' step are caught and shown, and the caller carries on afterwards.
    ''' </summary>
    Private Sub fWriteFile(ByVal theFile As String, ByVal searchText As String, ByVal textToAdd As String)
        Dim ndx As Long
        Dim sw As StreamWriter
        Dim newText As String
        Dim testIndex As Long
        Dim newLine As String
        Dim sr As StreamReader
        Dim isString As Boolean
        Dim theFileContent As String

        Try
            CheckFile(theFile)
            sr = New StreamReader(theFile)
            Do
                ndx += 1
                newLine = sr.ReadLine       ' Next line


                ' The window start runs from 1 to Len(line) - Len(search) - 1. With the
                ' 10-character search text, a 20-character line tests starts 1 through 9, and a
                ' line needs at least 12 characters before any start is tested.
                For testIndex = 1 To Len(newLine) - Len(searchText) - 1
                    If Mid(newLine, testIndex, Len(searchText)) = searchText Then
                        ' The whole matching line is replaced, dropping its indentation and
                        ' anything after the match. The password goes between single quotes in the
                        ' PHP line. tbPHPpassword_TextChanged only warns about other characters, so
                        ' backslashes and quotes are escaped for PHP's single-quoted string.
                        newLine = "If($acc == '" & tbPHPpassword.Text.Replace("\", "\\").Replace("'", "\'") & "')"
                        theFileContent &= newLine & ControlChars.CrLf 'add line
                        isString = True
                        Exit For
                    End If

                Next
                ' isString marks that the replacement was already appended, so the original line
                ' is not added as well; it is reset so the next line is judged on its own.
                If isString = True Then
                    'do nothing
                    isString = False
                Else
                    ' The final ReadLine returns Nothing, and Nothing & CrLf appends a bare CrLf,
                    ' so the buffer always ends with one extra CrLf. For lines "a" and "b" the
                    ' buffer is 8 characters: a, CrLf, b, CrLf, CrLf.
                    theFileContent &= newLine & ControlChars.CrLf 'add line unchanged
                End If

            Loop Until newLine Is Nothing    ' Read until the end of file
            sr.Close()
            sr = Nothing

            ' Cuts the last three characters of the buffer. For an empty or missing file the
            ' buffer is only one CrLf (length 2), so Mid gets length -1 and throws, which the
            ' Catch below reports before the file is opened for writing.
            newText = Mid(theFileContent, 1, Len(theFileContent) - 3)
            ' The StreamWriter constructor replaces the file's contents, so the cut text from the
            ' line above becomes the whole file.
            sw = New StreamWriter(theFile)
            sw.Flush()
            sw.Write(newText)
            sw.Close()
            sw = Nothing

            StatusBar1.Text = ml_string(269, "PHP Script successfully configured with your password")


        Catch ex As Exception
            MessageBox.Show("Error Writing PHP File (Please configure phpscript.php with your password manually before uploading according to documentation): " & ControlChars.CrLf & ex.Message, "File Access Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Upload button. It needs a non-empty password and stamps it into the local script before
    ''' connecting, so the uploaded copy carries the password typed in the box. If the password line
    ''' cannot be written, fWriteFile only shows a message and the upload still goes ahead.
    ''' </summary>
    Private Sub SimpleButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        If tbPHPpassword.Text <> "" Then
            Dim newsrc As String
            Dim startupFolder As String = Application.StartupPath


            'upload script
            AxFTP.Host = FTPHost.Text
            AxFTP.InitDir = FTPCatalogdir.Text
            AxFTP.UserName = FTPUser.Text
            AxFTP.Password = FTPPassword.Text

            AxFTP.LicName = "FTP_LICENSE_NAME"
            AxFTP.LicKey = "FTP_LICENSE_KEY"

            'configure PHP script with password
            fWriteFile(Application.StartupPath & "\phpbridge.php", "If($acc ==", "")

            newsrc = "phpbridge.php"

            Try
                ' A connect that returns False sets the status text and leaves before the
                ' directory change and upload.
                If AxFTP.connect() = False Then
                    StatusBar1.Text = ml_string(262, "FTP Error: Script not uploaded - please check FTP settings")
                    Exit Sub
                End If
            Catch ex As Exception
                ' A failed connect shows a message and stops before the upload.
                MessageBox.Show("FTP connection error: " & ex.Message)
                Exit Sub
            End Try

            AxFTP.SetCurrDirectory(FTPCatalogdir.Text)
            Try
                'upload twice - sometimes upload is interrupted
                AxFTP.PutFileProgress(newsrc, startupFolder & "\" & newsrc)

                ' Only the second transfer's return value decides the status text.
                If AxFTP.PutFileProgress(newsrc, startupFolder & "\" & newsrc) = True Then
                    StatusBar1.Text = ml_string(261, "PHP Script uploaded")
                Else
                    StatusBar1.Text = ml_string(262, "FTP Error: Script not uploaded - please check FTP settings")
                End If

            Catch ex As Exception
                MessageBox.Show("FTP upload error: " & ex.Message)
            End Try

            ' Reached after either upload result, including a caught upload exception, so
            ' MainForm.phpPassword takes the box value whenever the connection succeeded.
            AxFTP.Disconnect()

            'save password
            MainForm.phpPassword = tbPHPpassword.Text
        Else
            MessageBox.Show(ml_string(814, "Please enter any password to protect phpbridge.php before uploading!"))
        End If

    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Function ftpconnect()

    End Function

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Wizard.FTPListDir = ""
        Dim path As New ListFTP
        path.ShowDialog()
        If Wizard.FTPSelectedDir <> "" Then
            FTPBasedir.Text = Wizard.FTPSelectedDir
        End If
    End Sub

    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tbFTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FTPBasedir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AxFTP_FTPError(ByRef ErrorNumber As Integer, ByRef Description As String)

        MessageBox.Show("FTP error: " & Description)
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub SimpleButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim modulescreen As New Modules
        modulescreen.ShowDialog()
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Wizard.FTPListDir = FTPBasedir.Text
        Dim path As New ListFTP
        path.ShowDialog()
        If Wizard.FTPSelectedDir <> "" Then
            FTPBasedir.Text = Wizard.FTPSelectedDir
        End If
    End Sub

    Private Sub btSetupWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newwizard As New Wizard
        newwizard.ShowDialog()

        LoadSettings()


        Me.Close()

    End Sub
    ''' <summary>
    ''' Copies the MainForm fields into the controls. A port text shorter than two characters, such
    ''' as "" or "0", is replaced by 3306. Any ConnectionType other than exactly "PHP", an empty one
    ''' included, selects the direct connection radio.
    ''' </summary>
    Private Sub LoadSettings()
        phpURL.Text = MainForm.url
        tbPHPpassword.Text = MainForm.phpPassword
        MySQLHost.Text = MainForm.host
        MySQLDatabase.Text = MainForm.db
        MySQLUser.Text = MainForm.user
        MySQLPassword.Text = MainForm.pass
        MySQLPort.Text = MainForm.mySQLPort
        If MySQLPort.Text.Length < 2 Then
            MySQLPort.Text = 3306
        End If
        tbImagesFolder.Text = MainForm.imagepath
        FTPHost.Text = MainForm.FTPHost
        FTPUser.Text = MainForm.FTPUser
        FTPPassword.Text = MainForm.FTPPassword
        FTPBasedir.Text = MainForm.FTPBasedir
        FTPCatalogdir.Text = MainForm.FTPCatalogdir
        tbFTPImages.Text = MainForm.FTPImages
        tbImagesFolder.Text = MainForm.imagepath
        tbURLWebsite.Text = MainForm.URLWebsite
        tbURLCatalog.Text = MainForm.URLCatalog
        tbURLcss.Text = MainForm.URLcss
        tbConnectionName.Text = MainForm.ConnectionName
        If MainForm.ConnectionType = "PHP" Then
            btnConnectionPHP.Checked = True
        Else
            btnConnectDirect.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' MySQL values are trimmed before storing; FTP, URL and name values are stored exactly as
    ''' typed.
    ''' </summary>
    Private Sub SaveSettings()
        MainForm.phpPassword = tbPHPpassword.Text
        MainForm.FTPHost = FTPHost.Text
        MainForm.FTPUser = FTPUser.Text
        MainForm.FTPPassword = FTPPassword.Text
        MainForm.FTPBasedir = FTPBasedir.Text
        MainForm.FTPCatalogdir = FTPCatalogdir.Text
        MainForm.host = MySQLHost.Text.Trim
        MainForm.db = MySQLDatabase.Text.Trim
        MainForm.user = MySQLUser.Text.Trim
        MainForm.pass = MySQLPassword.Text.Trim
        ' The length test uses the untrimmed text and the numeric test the trimmed text. "5"
        ' becomes 3306, "abc" becomes 3306, and "3307 " passes and is stored as 3307. The field is
        ' also rewritten, so the dialog shows the port that was stored.
        If MySQLPort.Text.Length < 2 OrElse Not IsNumeric(MySQLPort.Text.Trim) Then
            MainForm.mySQLPort = 3306
            MySQLPort.Text = "3306"
            Console.Write(ControlChars.CrLf & "port set to 3306")
        Else

            ' Non-numeric text falls back to 3306 above, as SimpleButton8_Click does with IsNumeric.
            MainForm.mySQLPort = CInt(MySQLPort.Text.Trim)
            Console.Write(ControlChars.CrLf & "port is " & MySQLPort.Text)

        End If
        MainForm.imagepath = tbImagesFolder.Text
        MainForm.url = phpURL.Text
        MainForm.URLCatalog = tbURLCatalog.Text
        MainForm.URLWebsite = tbURLWebsite.Text
        MainForm.URLcss = tbURLcss.Text
        MainForm.FTPImages = tbFTPImages.Text
        MainForm.TaxInc = cbTaxInc.Checked
        MainForm.TablePrefix = tbTablePrefix.Text
        MainForm.ConnectionName = tbConnectionName.Text
        If btnConnectionPHP.Checked = True Then
            MainForm.ConnectionType = "PHP"
        Else
            MainForm.ConnectionType = "Direct"
        End If
        ' Both persistence calls run only after every MainForm field above has been assigned from
        ' the dialog.
        MainForm.SaveSettings()
        'save to XML
        MainForm.SaveXMLSettings("Default")
    End Sub

    Private Sub cbTaxInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MainForm.TaxInc = cbTaxInc.Checked
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FTPBasedir.TextChanged

    End Sub

    Private Sub btSetupWizard_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim newwizard As New Wizard
        newwizard.ShowDialog()
        LoadSettings()

    End Sub

    ''' <summary>
    ''' Fills the database, URL and image fields from the shop's configure.php through the bridge.
    ''' Each ShowMessages call leaves its answer in MainForm.XMLRes, which the next call overwrites,
    ''' so every value is read right after its own query.
    ''' </summary>
    Private Sub btnAutoConfig_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoConfig.Click

        If phpURL.Text <> "" And phpURL.Text.EndsWith("phpbridge.php") Then

            ' Set before querying, so the calls go through the bridge at the URL as typed. Both stay
            ' in MainForm even if the dialog is then cancelled.
            MainForm.url = phpURL.Text
            MainForm.ConnectionType = "PHP"
            MainForm.ShowMessages(1, "includes/configure.php-DB_DATABASE", "Config", 1)
            MySQLDatabase.Text = MainForm.XMLRes
            ' An empty database name counts as a failed bridge: the database field has already
            ' been blanked and the remaining queries are skipped.
            If MainForm.XMLRes <> "" Then
                MainForm.ShowMessages(1, "includes/configure.php-DB_SERVER_PASSWORD", "Config", 1)
                MySQLPassword.Text = MainForm.XMLRes
                MainForm.ShowMessages(1, "includes/configure.php-DB_SERVER_USERNAME", "Config", 1)
                MySQLUser.Text = MainForm.XMLRes
                MainForm.ShowMessages(1, "includes/configure.php-DB_SERVER", "Config", 1)
                MySQLHost.Text = MainForm.XMLRes
                MainForm.ShowMessages(1, "includes/configure.php-HTTP_SERVER", "Config", 1)
                tbURLWebsite.Text = MainForm.XMLRes
                ' The catalog URL is the server value followed by the catalog directory, and the
                ' images and stylesheet paths build on it. With server "X", catalog dir "/cat" and
                ' images dir "img/", the fields become "X/cat", "X/cat/img/" and
                ' "X/cat/stylesheet.css".
                MainForm.ShowMessages(1, "includes/configure.php-DIR_WS_HTTP_CATALOG", "Config", 1)
                tbURLCatalog.Text = tbURLWebsite.Text & MainForm.XMLRes
                MainForm.ShowMessages(1, "includes/configure.php-DIR_WS_IMAGES", "Config", 1)
                tbImagesFolder.Text = tbURLCatalog.Text & "/" & MainForm.XMLRes
                tbURLcss.Text = tbURLCatalog.Text & "/stylesheet.css"
            Else
                ShowBridgeHelp()
            End If
            
        Else
            If phpURL.Text.EndsWith("phpbridge.php") = True Then
                MessageBox.Show(ml_string(819, "Please enter the correct URL for the phpbridge.php script"))
                If tbPHPpassword.Text = "" Then
                    MessageBox.Show(ml_string(433, "Please also enter a password to protect the phpbridge.php script"))
                End If

            Else
                ' Shown whenever the URL lacks the script name at its end, an empty URL included.
                MessageBox.Show(ml_string(434, "Please make sure you enter the complete URL to the phpbridge.php script, including the script name, eg. http://www.domain.com/catalog/phpbridge.php"))
            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the advanced FTP dialog modally; nothing from it is read back here.
    ''' </summary>
    Private Sub SimpleButton5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Dim ftpadvanced As New FTPAdvanced
        ftpadvanced.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only the notice is shown here; the tax setting reaches MainForm when SaveSettings runs.
    ''' </summary>
    Private Sub cbTaxInc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTaxInc.Click
        MessageBox.Show(ml_string(435, "You have to reload product data to reflect this change"))
    End Sub

    Private Sub SimpleButton4_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Dim modulescreen As New Modules
        modulescreen.ShowDialog()

    End Sub

    ''' <summary>
    ''' Tests the FTP fields by connecting with them; the session is closed again only when the
    ''' connect returns True.
    ''' </summary>
    Private Sub SimpleButton6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        AxFTP.Host = FTPHost.Text
        AxFTP.InitDir = FTPCatalogdir.Text
        AxFTP.UserName = FTPUser.Text
        AxFTP.Password = FTPPassword.Text

        AxFTP.LicName = "FTP_LICENSE_NAME"
        AxFTP.LicKey = "FTP_LICENSE_KEY"

        If AxFTP.connect() = True Then
            MessageBox.Show(ml_string(432, "FTP settings ok!"))
            AxFTP.Disconnect()
        Else
            MessageBox.Show(ml_string(357, "FTP connection failed - please check host, user and password!"))
        End If

    End Sub

    Private Sub phpURL_TextLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles phpURL.Leave
        If phpURL.Text.EndsWith("phpbridge.php") = False Then
            MessageBox.Show(ml_string(820, "The URL should end with '/phpbridge.php'"))
        End If
        If phpURL.Text.StartsWith("http://") = False And phpURL.Text.StartsWith("https://") = False Then
            MessageBox.Show(ml_string(821, "The URL should start with 'http://'"))
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change of the text. Any character other than an ASCII letter or digit sets the
    ''' error icon, shows a message box and puts focus back on the box, but the text itself is kept.
    ''' </summary>
    Private Sub tbPHPpassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPHPpassword.TextChanged
        'validate
        If ValidLetterNumbers(tbPHPpassword.Text) Then
            ErrorProvider1.SetError(tbPHPpassword, "")
        Else
            ErrorProvider1.SetError(tbPHPpassword, ml_string(822, "Please use only numbers and letters for your password"))
            MessageBox.Show(ml_string(822, "Please use only numbers and letters for your password"))
            tbPHPpassword.Focus()

        End If
    End Sub
    ''' <summary>
    ''' The pattern matches any single character outside A-Z, a-z and 0-9, so the result is True
    ''' when no such character exists. "" and "abc1" give True; "ab-c" and an accented letter give
    ''' False.
    ''' </summary>
    Public Function ValidLetterNumbers(ByVal input As String) As Boolean
        Dim pattern As String = "[^A-Za-z0-9]"
        Return Not System.Text.RegularExpressions.Regex.IsMatch(input, pattern)

    End Function

    Private Sub XtraTabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabDebug.Enter


    End Sub

    ''' <summary>
    ''' The thanks message appears as soon as the thread starts, before the mail has been sent or
    ''' has failed.
    ''' </summary>
    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        ExceptionToEmail()
        MessageBox.Show(ml_string(756, "Thank you for your help"))
    End Sub
    ''' <summary>
    ''' A new Thread is a foreground thread unless IsBackground is set, so it can keep the process
    ''' running until the send returns.
    ''' </summary>
    Private Sub ExceptionToEmail()

        'declare background thread
        Dim SendExceptionEmail As New Thread(New ThreadStart(AddressOf ThreadHandler))

        'set name
        SendExceptionEmail.Name = "SendExceptionEmail"

        'start thread
        SendExceptionEmail.Start()

    End Sub
    ''' <summary>
    ''' Builds the log mail with error.log from WriteToFile.strPath() as its attachment. The sender
    ''' is set only when the sender box has text. The outcome is recorded in
    ''' UnhandledExceptionManager._blnLogToEmailOK, and a failed send is also shown in a message
    ''' box.
    ''' </summary>
    Private Sub ThreadHandler()
        Dim SMTP As New SimpleMail.SMTPClient
        Dim msg As New SimpleMail.SMTPMailMessage
        With msg  'define email    subject and body
            .To = "support@helpdesk.example"
            .Subject = "Unhandled Exception notification - " & UnhandledExceptionManager._strExceptionType
            .Body = "oscEditor Error Log" & ControlChars.CrLf & ControlChars.CrLf
            If tbEmailFrom.Text <> "" Then
                .From = tbEmailFrom.Text
            End If
            .AttachmentPath = WriteToFile.strPath() & "\error.log"
        End With
        Try
            SMTP.SendMail(msg)
            UnhandledExceptionManager._blnLogToEmailOK = True
        Catch ex As Exception
            UnhandledExceptionManager._blnLogToEmailOK = False
            MsgBox("exception email failed to send:" & Environment.NewLine & Environment.NewLine & ex.Message)
        End Try

    End Sub

    Private Sub XtraTabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XtraTabControl1.Click

    End Sub


    ''' <summary>
    ''' The log is re-read each time the tab control gets focus; any exception from the read shows
    ''' the placeholder text instead.
    ''' </summary>
    Private Sub XtraTabControl1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles XtraTabControl1.GotFocus
        'read error log
        Try
            tbErrorLog.Text = WriteToFile.ReadError()
        Catch
            tbErrorLog.Text = "Error log is empty or does not exist."
        End Try

    End Sub

   
    Private Sub tbConnectionName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbConnectionName.TextChanged

    End Sub

    ''' <summary>
    ''' Enables the PHP tab when this radio's checked state changes.
    ''' </summary>
    Private Sub btnConnectionPHP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectionPHP.CheckedChanged
        TabPHP.Enabled = True
    End Sub

    Private Sub btnConnectDirect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectDirect.CheckedChanged
        TabPHP.Enabled = False
    End Sub

    ''' <summary>
    ''' Probes only whether a TCP connection to the host and port can be opened; no MySQL login is
    ''' tried. An empty or non-numeric port is replaced by 3306 in the field before it is used.
    ''' </summary>
    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        If MySQLPort.Text = "" Or IsNumeric(MySQLPort.Text) = False Then
            MySQLPort.Text = 3306
        End If

        Dim port As Integer = CInt(MySQLPort.Text)
        Dim server As [String] = MySQLHost.Text

        Dim client As New TcpClient()
        Try
            client.Connect(server, port)
            ' If GetStream fails, the note goes only to the console and the method returns without
            ' a success message; Finally still closes the client.
            Try
                ' Get a client stream for reading and writing. 
                Dim stream As Stream = client.GetStream()
            Catch ex As System.InvalidOperationException

                Console.WriteLine("Cannot connect to server: {0}", server)
                Return

            End Try
            MessageBox.Show(ml_string(823, "Connection to MySQL Port successful"))
        Catch
            ' Any failure of Connect, such as an unknown host or a refused port, ends up in this
            ' message.
            MessageBox.Show(ml_string(824, "Connection to MySQL Port not possible. Please contact your Web Hosting provider or choose connection via PHP script"))

        Finally
            client.Close()
        End Try

    End Sub

    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sqlform As New SQL
        sqlform.Show()
    End Sub

    Private Sub XtraTabPage1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabDebug.Paint

    End Sub


    ''' <summary>
    ''' Direct mode warns only when an FTP field is empty and moves to tab index 4. PHP mode always
    ''' shows its note and moves to tab index 3.
    ''' </summary>
    Private Sub btNextFTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNextFTP.Click
        If btnConnectDirect.Checked = True Then
            If FTPHost.Text = "" Or FTPUser.Text = "" Or FTPPassword.Text = "" Then
                MessageBox.Show("Please note: FTP access information is needed to upload new product images. If you want to upload images you should complete these fields.")
            End If
            XtraTabControl1.SelectedTabPageIndex = 4
        ElseIf btnConnectionPHP.Checked = True Then
            MessageBox.Show("Please note: FTP access information is needed to upload new product images and to upload the phpbridge script. If you want to upload images you should complete these fields.")
            XtraTabControl1.SelectedTabPageIndex = 3
        Else
            MessageBox.Show(ml_string(825, "Please select a connection type"))
        End If
       
    End Sub

    ''' <summary>
    ''' Selects the next page from the connection type: tab index 1 for direct MySQL, tab index 2
    ''' for the PHP bridge.
    ''' </summary>
    Private Sub btNextConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNextConnection.Click
        If btnConnectDirect.Checked = True Then
            XtraTabControl1.SelectedTabPageIndex = 1
        ElseIf btnConnectionPHP.Checked = True Then
            XtraTabControl1.SelectedTabPageIndex = 2
        Else
            MessageBox.Show(ml_string(825, "Please select a connection type"))
        End If
    End Sub

    Private Sub btNextmySQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNextmySQL.Click
        ' The page switches to index 2 only after all fields are checked.
        If MySQLHost.Text = "" Then
            ' Fields are checked in the order host, database, user, password, and only the first
            ' empty one is reported.
            MessageBox.Show("Please enter the MySQL Host name or IP address. If you don't know what to enter here please have a look at the file /includes/configure.php of your osCommerce installation. It contains all database connection information. You can also contact support@helpdesk.example")
        ElseIf MySQLDatabase.Text = "" Then
            MessageBox.Show("Please enter the MySQL Database Name. If you don't know what to enter here please have a look at the file /includes/configure.php of your osCommerce installation. It contains all database connection information. You can also contact support@helpdesk.example")
        ElseIf MySQLUser.Text = "" Then
            MessageBox.Show("Please enter the MySQL User. If you don't know what to enter here please have a look at the file /includes/configure.php of your osCommerce installation. It contains all database connection information. You can also contact support@helpdesk.example")
        ElseIf MySQLPassword.Text = "" Then
            MessageBox.Show("Please enter the MySQL Password. If you don't know what to enter here please have a look at the file /includes/configure.php of your osCommerce installation. It contains all database connection information. You can also contact support@helpdesk.example")
        Else
            XtraTabControl1.SelectedTabPageIndex = 2
        End If
    End Sub

    ''' <summary>
    ''' Queries only DB_DATABASE; any non-empty answer counts as a working bridge.
    ''' </summary>
    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckPHPBridge.Click
        ' URL, password and connection type stay in MainForm even if the dialog is cancelled, as auto-configure's do.
        MainForm.url = phpURL.Text
        MainForm.phpPassword = tbPHPpassword.Text
        MainForm.ConnectionType = "PHP"
        MainForm.ShowMessages(1, "includes/configure.php-DB_DATABASE", "Config", 1)
        If MainForm.XMLRes <> "" Then
            MessageBox.Show(ml_string(813, "Connection to phpbridge.php successful"))
        Else
            ShowBridgeHelp()
        End If
    End Sub

    Private Sub ShowBridgeHelp()
        'create warning message    
        MessageBox.Show(ml_string(815, "No connection to osCommerce shop. Please check the following:") _
                                            & ControlChars.CrLf & ml_string(816, "-Password to phpscript: is it correct? Have you uploaded the script after changing/entering the password?") & ControlChars.CrLf _
                                            & ml_string(817, "-Have you uploaded the script by clicking on the 'Upload' button?") & ControlChars.CrLf _
                                            & ml_string(818, "-Check the URL to the script. Copy the URL to your browser - you should see a blank, white page. "))
    End Sub

    ''' <summary>
    ''' SaveSettings pushes the dialog's values into MainForm and stores them before the SQL window
    ''' opens non-modally.
    ''' </summary>
    Private Sub SimpleButton9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSQL.Click
        If MainForm.DebugModus Then
            SaveSettings()
            Dim sqlform As New SQL
            sqlform.Show()
        End If
        
    End Sub

    ''' <summary>
    ''' FTPSelectedDir is cleared first, so closing the listing dialog without a choice leaves the
    ''' images field unchanged.
    ''' </summary>
    Private Sub SimpleButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImages.Click
        FTPSelectedDir = ""
        If FTPCatalogdir.Text <> "" Then
            FTPDirectory = FTPCatalogdir.Text
        Else
            If FTPBasedir.Text <> "" Then
                FTPDirectory = FTPBasedir.Text
            Else
                FTPDirectory = "/"
            End If
        End If

        FTPDirectory = FTPBasedir.Text ' try if it's faster listing the full directory from base dir

        Dim FTPdialog As New ListFTP
        FTPdialog.ShowDialog()
        FTPdialog.Dispose()
        If FTPSelectedDir <> "" Then
            tbFTPImages.Text = FTPSelectedDir
        End If

    End Sub

    ''' <summary>
    ''' As with the images picker, an empty selection from the dialog keeps the current base
    ''' directory.
    ''' </summary>
    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWebRoot.Click
        FTPSelectedDir = ""
        If FTPBasedir.Text <> "" Then
            FTPDirectory = FTPBasedir.Text
        Else
            FTPDirectory = "/"

        End If

        FTPDirectory = FTPBasedir.Text ' try if it's faster listing the full directory from base dir

        Dim FTPdialog As New ListFTP
        FTPdialog.ShowDialog()
        FTPdialog.Dispose()
        If FTPSelectedDir <> "" Then
            FTPBasedir.Text = FTPSelectedDir
        End If

    End Sub
End Class
