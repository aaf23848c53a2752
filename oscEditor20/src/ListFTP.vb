' A folder picker for an FTP server. On load it connects once, fills lstRemote with the remote
' folder tree and disconnects, so the handlers below never talk to the server. Selecting or
' checking an item writes it to settings.FTPSelectedDir at once and remembers the earlier value on
' the first change. OK and double-click confirm the selection and close; Cancel puts the
' remembered value back.
Partial Public Class ListFTP
    Inherits DevExpress.XtraEditors.XtraForm
    Public WithEvents AxFTP As New landeDex.clsFTPClass

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' ListFTP_Load has no Handles clause, so this line is what makes it run when the form
        ' loads.
        AddHandler Me.Load, AddressOf ListFTP_Load
    End Sub

    Public FileContents As String

    ''' <summary>
    ''' Holds settings.FTPSelectedDir as it was before this dialog first changed it.
    ''' </summary>
    Private savedSelectedDir As String
    ''' <summary>
    ''' Separate flag, so that a saved value of Nothing or "" still counts as saved and is restored.
    ''' </summary>
    Private selectedDirSaved As Boolean

    ''' <summary>
    ''' Only the first call captures the value. Later calls do nothing, so Cancel restores the
    ''' folder from before the dialog changed it, not an intermediate pick.
    ''' </summary>
    Private Sub RememberSelectedDir()
        If Not selectedDirSaved Then
            savedSelectedDir = settings.FTPSelectedDir
            selectedDirSaved = True
        End If
    End Sub

    ''' <summary>
    ''' Lists the folders below settings.FTPDirectory, three levels deep, with the FTP login typed
    ''' into the open settings dialog (the stored login if none is open). Each entry is the folder's
    ''' path without its leading "/", which the selection handlers put back.
    ''' </summary>
    Private Sub ListFTP_Load(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As Form
        AxFTP.Host = MainForm.FTPHost
        AxFTP.UserName = MainForm.FTPUser
        AxFTP.Password = MainForm.FTPPassword
        ' If more than one settings form is open, the last one enumerated supplies the login.
        For Each frm In Application.OpenForms
            If TypeOf frm Is settings Then
                AxFTP.Host = CType(frm, settings).FTPHost.Text
                AxFTP.UserName = CType(frm, settings).FTPUser.Text
                AxFTP.Password = CType(frm, settings).FTPPassword.Text
            End If
        Next
        ' A non-numeric port leaves AxFTP's port unchanged.
        If IsNumeric(MainForm.FTPPort) Then AxFTP.set_FTPPort(CInt(MainForm.FTPPort))
        AxFTP.Passive = MainForm.FTPPassive
        Cursor.Current = Cursors.WaitCursor
        If AxFTP.connect() = True Then
            ' An empty FTPDirectory means the server root. A depth of 3 lists children,
            ' grandchildren and great-grandchildren.
            ListFolders(IIf(settings.FTPDirectory = "", "/", settings.FTPDirectory), 3)
            AxFTP.Disconnect()
        Else
            MessageBox.Show(ml_string(357, "FTP connection failed - please check host, user and password!"))
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' The subfolder paths are collected first and recursed into only after the loop. Each nested
    ''' call runs SetCurrDirectory and GetDirectoryListing on the same AxFTP whose DirectoryList
    ''' this loop reads.
    ''' </summary>
    Private Sub ListFolders(ByVal folder As String, ByVal depth As Integer)
        Dim i As Object
        Dim entry As landeDex.clsDirectoryItem
        Dim child As String
        Dim folders As New ArrayList
        ' A folder that cannot be entered or listed is skipped silently, together with everything
        ' below it.
        If Not AxFTP.SetCurrDirectory(folder) OrElse Not AxFTP.GetDirectoryListing("*") Then Exit Sub
        ' DirectoryList is indexed from 1 here.
        For i = 1 To AxFTP.DirectoryList.Count
            entry = AxFTP.DirectoryList.Item(i)
            If entry.IsDirectory And entry.Name <> "." And entry.Name <> ".." Then
                ' TrimEnd stops double slashes. With folder "/" and entry "docs" this gives
                ' "/docs", and with folder "/docs/" and entry "img" it gives "/docs/img".
                child = folder.TrimEnd("/"c) & "/" & entry.Name
                folders.Add(child)
                With lstRemote.Items.Add(child.TrimStart("/"c))
                    .SubItems.Add(entry.Size.ToString)
                    .SubItems.Add(entry.Modified.ToString)
                End With
            End If
        Next
        If depth > 1 Then
            For Each child In folders
                ListFolders(child, depth - 1)
            Next
        End If
    End Sub

    Private Sub lbRemote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbRemote.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub lstRemote_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRemote.SelectedIndexChanged
        If lstRemote.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        If lstRemote.SelectedItems.Item(0).Selected Then
            ' Selecting an item already stores it; Cancel puts back the folder held before the
            ' first change. Each name becomes a root-relative path, e.g. "docs" gives "/docs".
            RememberSelectedDir()
            settings.FTPSelectedDir = "/" & lstRemote.SelectedItems.Item(0).Text
        End If
    End Sub
    ''' <summary>
    ''' Works like OK: it stores the selection and closes, without recording a value for Cancel.
    ''' </summary>
    Private Sub lstRemote_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRemote.DoubleClick


        If lstRemote.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        If lstRemote.SelectedItems.Item(0).Selected Then
            settings.FTPSelectedDir = "/" & lstRemote.SelectedItems.Item(0).Text
        End If
        Me.Close()

    End Sub



    ''' <summary>
    ''' Stores the currently selected item, exactly as a selection change does.
    ''' </summary>
    Private Sub lstRemote_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lstRemote.ItemCheck
        If lstRemote.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        If lstRemote.SelectedItems.Item(0).Selected Then
            RememberSelectedDir()
            settings.FTPSelectedDir = "/" & lstRemote.SelectedItems.Item(0).Text
        End If
    End Sub

    Private Sub btCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancel.Click
        ' If nothing was ever changed, the setting is left untouched.
        If selectedDirSaved Then
            settings.FTPSelectedDir = savedSelectedDir
        End If
        Me.Close()
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' OK with no selection does nothing and leaves the dialog open.
        If lstRemote.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        If lstRemote.SelectedItems.Item(0).Selected Then
            settings.FTPSelectedDir = "/" & lstRemote.SelectedItems.Item(0).Text
        End If
        Me.Close()
    End Sub
End Class
