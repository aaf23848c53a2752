Imports System.IO
Imports System.Reflection

''' <summary>
''' Puts back, after a test, MainForm's shared settings and the files the settings jobs write (the
''' AppSettings file, default.osc, ...), so that no other test meets what a settings test stored.
''' </summary>
Public Class KeepSettings
    Implements IDisposable
    ''' <summary>
    ''' Holds each assignable shared field of MainForm with its value when the object was built;
    ''' Dispose writes every entry back, so any reassignment a test makes is undone.
    ''' </summary>
    Private ReadOnly Fields As New Dictionary(Of FieldInfo, Object)
    ''' <summary>
    ''' Maps a path to its bytes as first seen; a Nothing value means the file did not exist then,
    ''' so Dispose deletes it rather than rewriting it.
    ''' </summary>
    Private ReadOnly Files As New Dictionary(Of String, Byte())
    ''' <summary>
    ''' Field initializers run before the constructor body, so this list holds the forms open before
    ''' the test began; Dispose closes only the forms opened after it.
    ''' </summary>
    Private ReadOnly FormsBefore As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()

    Public Sub New()
        ' ReadOnly (IsInitOnly) fields are skipped; only fields the test can reassign are recorded
        ' and written back.
        For Each f In GetType(MainForm).GetFields(BindingFlags.Public Or BindingFlags.Static).Where(Function(x) Not x.IsInitOnly)
            Dim v = f.GetValue(Nothing)
            ' Arrays are cloned, so a test that writes an element (AdditionalColumns sets
            ' ProductsAddFieldName(5)) leaves the kept copy unchanged. Other values are kept as
            ' the reference itself, so only reassignment of those fields is undone.
            Fields(f) = If(TypeOf v Is Array, CType(v, Array).Clone(), v)
        Next
        ' Reads the private config path of the AppSettings instance in MainForm.a by reflection,
        ' so values stored with SaveSetting are put back too; MainForm.a must already be set when
        ' a KeepSettings is built.
        Keep(CStr(GetType(AppSettings).GetField("_configFileName", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(MainForm.a)))
    End Sub

    ''' <summary>Keeps a file's bytes (or its absence) to be put back at the end.</summary>
    Public Function Keep(file As String) As String
        ' The first Keep of a path wins: later calls neither read nor replace the kept bytes, so
        ' the file comes back as it was before the test's first write. The path is returned so a
        ' call can be wrapped around an assignment.
        If Not Files.ContainsKey(file) Then Files(file) = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), Nothing)
        Return file
    End Function

    ''' <summary>
    ''' Forms are disposed first and fields and files restored after them, so the restore is the
    ''' last thing written.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because disposing a form changes Application.OpenForms while
        ' it is being enumerated.
        For Each f In Application.OpenForms.Cast(Of Form).Except(FormsBefore).ToList() : f.Dispose() : Next
        For Each p In Fields : p.Key.SetValue(Nothing, p.Value) : Next
        For Each p In Files
            If p.Value Is Nothing Then File.Delete(p.Key) Else File.WriteAllBytes(p.Key, p.Value)
        Next
    End Sub

    ''' <summary>A Dialogs that also records each message box's text (Mono draws it, no control holds it).</summary>
    Public Shared Function Answer(Optional button As String = "OK", Optional onForm As Action(Of Form) = Nothing) As Dialogs
        Dim d As New Dialogs(button)
        d.OnDialog = Sub(f)
                         ' Reads the private msgbox_text field; a form without it gives Nothing
                         ' through ?. and then "", so each OnDialog call adds exactly one entry to
                         ' Seen.
                         d.Seen.Add(If(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f)), ""))
                         ' The test's own handler runs after the text is recorded, so a handler
                         ' that presses a button still leaves its dialog counted in Seen.
                         If onForm IsNot Nothing Then onForm(f)
                     End Sub
        Return d
    End Function
End Class

''' <summary>Stored settings at start and the connection settings dialog (File → settings) with its tools.</summary>
Public Class SettingsTests
    Implements IDisposable
    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes it after, so every test starts its
    ''' own KeepSettings and has its changes put back at the end.
    ''' </summary>
    Private ReadOnly Kept As New KeepSettings

    Public Sub Dispose() Implements IDisposable.Dispose
        Kept.Dispose()
    End Sub

    Private Function OpenSettings(connectionType As String) As settings
        Shop.Use(connectionType)
        ' Points Defaultfile at a kept temporary file and deletes it, so a test can tell whether
        ' the dialog wrote it (Cancel checks that it is still absent).
        MainForm.Defaultfile = Kept.Keep(Path.Combine(Path.GetTempPath(), "test_default.osc"))
        File.Delete(MainForm.Defaultfile)
        Dim f As New settings
        f.Show()
        Dialogs.Pump(100)
        Return f
    End Function

    <Fact>
    Public Sub StoredSettingsAtStart_OldSettingsAreMigratedOnceThenDefaultOscIsRead()
        ' Keeps the real default.osc beside the program, since LoadSettings reads and writes it
        ' there.
        Dim osc = Kept.Keep(Path.Combine(Application.StartupPath, "default.osc"))
        MainForm.Defaultfile = osc
        Shop.Use("PHP")
        MainForm.TablePrefix = "osc_" : MainForm.FTPPort = "2121"
        ' Stores the values in the AppSettings store only; deleting default.osc next leaves
        ' LoadSettings nothing but that store, which takes the migration path with its "get old
        ' settings" message.
        MainForm.SaveSettings()
        File.Delete(osc)
        ' Clearing the fields shows that the values asserted below came from the store, not from
        ' what was left in memory.
        MainForm.host = "" : MainForm.TablePrefix = "" : MainForm.FTPPort = ""
        Using d = KeepSettings.Answer()
            MainForm.LoadSettings()
            Assert.True(d.Said("get old settings"))
        End Using
        Assert.Equal({"127.0.0.1", "osc_", "2121"}, {MainForm.host, MainForm.TablePrefix, MainForm.FTPPort})
        Assert.True(File.Exists(osc))
        ' the next start reads default.osc, not the old store
        MainForm.a.SaveSetting("MySQLHost", "elsewhere")
        MainForm.host = ""
        Using d = KeepSettings.Answer()
            MainForm.LoadSettings()
            Assert.False(d.Said("get old settings"))
        End Using
        Assert.Equal("127.0.0.1", MainForm.host)
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub SettingsDialog_ShowsCurrentValuesAndOkStoresThem(connectionType As String)
        Using d = KeepSettings.Answer()
            Dim f = OpenSettings(connectionType)
            ' The port is compared with the literal "3306", the OSC_DB_PORT default, because
            ' mySQLPort is held as an Integer.
            Assert.Equal({MainForm.host, MainForm.db, "3306", MainForm.FTPHost, MainForm.FTPCatalogdir, MainForm.url, MainForm.URLCatalog},
                         {f.MySQLHost.Text, f.MySQLDatabase.Text, f.MySQLPort.Text, f.FTPHost.Text, f.FTPCatalogdir.Text, f.phpURL.Text, f.tbURLCatalog.Text})
            Assert.Equal(connectionType = "PHP", f.btnConnectionPHP.Checked)
            Assert.Equal(connectionType = "PHP", f.TabPHP.Enabled)
            ' The spaces around localhost check that OK stores the host trimmed.
            f.MySQLHost.Text = " localhost " : f.tbTablePrefix.Text = "osc_" : f.tbFTPImages.Text = "/catalog/pics"
            ' Flips the connection type to the other one, so the saved type shows the radio choice
            ' was taken: with "PHP", Direct is checked and other becomes "Direct".
            f.btnConnectDirect.Checked = connectionType = "PHP" : f.btnConnectionPHP.Checked = connectionType = "Direct"
            f.SimpleButton1.PerformClick()
            Assert.False(f.Visible)
        End Using
        Dim other = If(connectionType = "PHP", "Direct", "PHP")
        Assert.Equal({"localhost", "osc_", "/catalog/pics", other}, {MainForm.host, MainForm.TablePrefix, MainForm.FTPImages, MainForm.ConnectionType})
        ' The same values are checked in the shared fields, in the AppSettings store and in the
        ' oscSettings XML that OK writes to Defaultfile.
        Assert.Equal("localhost", MainForm.a.GetSetting("MySQLHost"))
        Dim saved As New oscSettings
        saved.ReadXml(MainForm.Defaultfile, XmlReadMode.IgnoreSchema)
        Assert.Equal({"localhost", "osc_", other}, {saved.Main(0).MySQLHost, saved.Main(0).TablePrefix, saved.Main(0).ConnectionType})
    End Sub

    <Fact>
    Public Sub SettingsDialog_CancelLeavesTheSettings()
        Using d = KeepSettings.Answer()
            Dim f = OpenSettings("PHP")
            f.MySQLHost.Text = "elsewhere" : f.btnConnectDirect.Checked = True
            f.SimpleButton2.PerformClick()
            Assert.False(f.Visible)
        End Using
        Assert.Equal({"127.0.0.1", "PHP"}, {MainForm.host, MainForm.ConnectionType})
        Assert.NotEqual("elsewhere", MainForm.a.GetSetting("MySQLHost"))
        ' Defaultfile was deleted when the dialog opened, so its absence shows that Cancel wrote
        ' no file.
        Assert.False(File.Exists(MainForm.Defaultfile))
    End Sub

    <Fact>
    Public Sub SettingsDialog_NextButtonsMoveBetweenTabsAndTheChecksAnswer()
        Using d = KeepSettings.Answer()
            Dim f = OpenSettings("Direct"), tabs = f.XtraTabControl1
            ' With Direct the Next buttons go Connection, MySQL, FTP, URL; with PHP checked,
            ' Connection leads to FTP and FTP to the PHP tab, skipping MySQL.
            f.btNextConnection.PerformClick() : Assert.Same(f.TabMySQL, tabs.SelectedTabPage)
            f.btNextmySQL.PerformClick() : Assert.Same(f.TabFTP, tabs.SelectedTabPage)
            f.btNextFTP.PerformClick() : Assert.Same(f.TabURL, tabs.SelectedTabPage)
            f.btnConnectionPHP.Checked = True
            f.btNextConnection.PerformClick() : Assert.Same(f.TabFTP, tabs.SelectedTabPage)
            f.btNextFTP.PerformClick() : Assert.Same(f.TabPHP, tabs.SelectedTabPage)
            ' The fields hold the values from Shop.Use, so no step may ask for a missing entry.
            Assert.Empty(d.Seen.Where(Function(s) s.Contains("Please enter")))

            f.phpURL.Text = "ftp://shop.example/catalog/bridge.php"
            ' The Leave handler is called by reflection, since Leave only fires on a real focus
            ' change.
            f.GetType().GetMethod("phpURL_TextLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.phpURL, EventArgs.Empty})
            Assert.True(d.Said("should end with '/phpbridge.php'") And d.Said("should start with 'http://'"))
            ' Setting Text alone raises the check; the hyphen is what it rejects.
            f.tbPHPpassword.Text = "pass-word"
            Assert.True(d.Said("only numbers and letters"))
            f.MySQLPort.Text = "33o6"
            Assert.True(d.Said("MySQL Port has to be a numeric value"))
            ' After the non-numeric entry (letter o in place of zero) the field goes back to 3306.
            Assert.Equal("3306", f.MySQLPort.Text)
            ' Raises the Click of cbTaxInc through Control.OnClick by reflection.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.cbTaxInc, {EventArgs.Empty})
            Assert.True(d.Said("reload product data"))
        End Using
    End Sub

    <Fact>
    Public Sub TestMySqlPort_AnswersForAnOpenAndAClosedPort()
        Using d = KeepSettings.Answer()
            Dim f = OpenSettings("Direct")
            f.SimpleButton8.PerformClick()
            Assert.True(d.Said("Connection to MySQL Port successful"))
            ' Port 1 stands for a closed port next to the shop's open MySQL port.
            f.MySQLPort.Text = "1"
            f.SimpleButton8.PerformClick()
            Assert.True(d.Said("Connection to MySQL Port not possible"))
        End Using
    End Sub

    <Fact>
    Public Sub TestFtpLogin_OkForTheRightAndFailureForAWrongPassword()
        Using d = KeepSettings.Answer()
            Dim f = OpenSettings("Direct")
            f.SimpleButton6.PerformClick()
            Assert.True(d.Said("FTP settings ok!"))
            Assert.False(d.Said("FTP connection failed"))
            ' Only the password changes, so the failure comes from the login and not from the
            ' host.
            f.FTPPassword.Text = "wrong"
            f.SimpleButton6.PerformClick()
            Assert.True(d.Said("FTP connection failed"))
        End Using
    End Sub

    <Theory, InlineData("btWebRoot", "catalog"), InlineData("btosCommerce", "catalog"), InlineData("btImages", "catalog/images")>
    Public Sub BrowseFtpFolders_ListsTheFoldersAndThePickFillsTheField(button As String, pick As String)
        Dim listed As New List(Of String)
        ' The handler acts only on the ListFTP dialog: it records every listed name, selects the
        ' pick and presses OK. First throws if the pick is not listed, failing the test there.
        Using d = KeepSettings.Answer("OK", Sub(dlg)
                                                Dim l = TryCast(dlg, ListFTP)
                                                If l Is Nothing Then Exit Sub
                                                listed.AddRange(l.lstRemote.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                                                l.lstRemote.Items.Cast(Of ListViewItem).First(Function(i) i.Text = pick).Selected = True
                                                l.btOK.PerformClick()
                                            End Sub)
            Dim f = OpenSettings("Direct")
            ' The base folder "/" makes the listing start at the root; the other two fields are
            ' cleared so that only the picked value can match below.
            f.FTPBasedir.Text = "/" : f.FTPCatalogdir.Text = "" : f.tbFTPImages.Text = ""
            ' The button is found by name among all nested controls, since the buttons sit inside
            ' tab pages.
            Dialogs.AllControls(f).OfType(Of DevExpress.XtraEditors.SimpleButton).Single(Function(b) b.Name = button).PerformClick()
            Assert.Contains("catalog/images", listed)
            ' The pick comes back with a leading slash in whichever field the button fills:
            ' btImages with "catalog/images" gives "/catalog/images" in tbFTPImages.
            Assert.Contains("/" & pick, {f.FTPBasedir.Text, f.FTPCatalogdir.Text, f.tbFTPImages.Text})
            Assert.False(d.Said("FTP connection failed"))
        End Using
    End Sub

    <Fact>
    Public Sub AdvancedFtpOptions_OkSavesPassivePortAndProxy()
        Using d = KeepSettings.Answer("OK", Sub(dlg)
                                                Dim a = TryCast(dlg, FTPAdvanced)
                                                If a Is Nothing Then Exit Sub
                                                ' The dialog must show the shared values set before
                                                ' SimpleButton5 was clicked: passive off, port 21,
                                                ' no proxy.
                                                Assert.Equal({"False", "21", ""}, {a.tbFTPPassive.Checked.ToString, a.tbFTPPort.Text, a.tbFTPProxy.Text})
                                                a.tbFTPPassive.Checked = True : a.tbFTPPort.Text = "2121" : a.tbFTPProxy.Text = "proxy.example:3128"
                                                a.SimpleButton1.PerformClick()
                                            End Sub)
            Dim f = OpenSettings("Direct")
            ' Set after OpenSettings, because Shop.Use sets these fields too; only the click below
            ' reads them.
            MainForm.FTPPassive = False : MainForm.FTPPort = "21" : MainForm.FTPProxy = ""
            f.SimpleButton5.PerformClick()
            ' Seen gains an entry for each dialog, so a non-empty Seen shows the FTPAdvanced
            ' handler ran.
            Assert.True(d.Seen.Count > 0)
        End Using
        Assert.Equal({"True", "2121", "proxy.example:3128"}, {MainForm.FTPPassive.ToString, MainForm.FTPPort, MainForm.FTPProxy})
        Assert.Equal({"True", "2121", "proxy.example:3128"}, {"FTPPassive", "FTPPort", "FTPProxy"}.Select(Function(k) MainForm.a.GetSetting(k)))
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub AdditionalColumns_AreDiscoveredSavedAndLoadedWithTheProducts(connectionType As String)
        ' The extra columns are added straight on the database; IF NOT EXISTS lets a rerun pass
        ' after a cleanup that did not finish.
        Shop.Scalar("ALTER TABLE products ADD IF NOT EXISTS products_extra1 varchar(32)")
        Shop.Scalar("ALTER TABLE products_attributes ADD IF NOT EXISTS attributes_extra1 varchar(16)")
        Shop.Scalar("ALTER TABLE products_description ADD IF NOT EXISTS products_extra_text varchar(32)")
        Shop.Scalar("UPDATE products SET products_extra1 = 'EXTRA-1' WHERE products_id = 1")
        Dim listed As New List(Of String), products As New ProductsForm
        Try
            Using d = KeepSettings.Answer("OK", Sub(dlg)
                                                    Dim l = Dialogs.AllControls(dlg).OfType(Of ListView).FirstOrDefault()
                                                    ' Each listed row is recorded as name and second
                                                    ' column, such as "products_viewed Standard Field".
                                                    If l IsNot Nothing Then listed.AddRange(l.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text))
                                                End Sub)
                Shop.Use(connectionType)
                ' A sixth name the discovery does not fill, to check that Save keeps it;
                ' KeepSettings restores the array element afterwards.
                MainForm.ProductsAddFieldName(5) = "products_sixth"
                Dim m As New Modules
                m.Show()
                m.btQueryProducts.PerformClick() : m.SimpleButton1.PerformClick() : m.SimpleButton2.PerformClick()
                Assert.Equal({"products_extra1", "attributes_extra1", "products_extra_text"}, {m.tbfieldname1.Text, m.tbAttrFieldName1.Text, m.tbDescrFieldName1.Text})
                m.SimpleButton3.PerformClick() : m.SimpleButton4.PerformClick()
                ' Only the two columns added to products and products_description are marked as
                ' additional in the lists shown.
                Assert.Equal({"products_extra1 >>Additional Field<<", "products_extra_text >>Additional Field<<"}, listed.Where(Function(s) s.Contains("Additional")))
                Assert.Contains("products_viewed Standard Field", listed)
                m.tbfieldcaption1.Text = "Extra" : m.cbfieldactive1.Checked = True
                m.btSave.PerformClick()
                Assert.Equal({"products_extra1", "Extra", "True", "products_sixth"}, {MainForm.ProductsAddFieldName(0), MainForm.ProductsAddFieldCaption(0), MainForm.a.GetSetting("ProductsAddFieldActive1"), MainForm.ProductsAddFieldName(5)})
                ' the products window as at the next start: its grid takes the columns of its first load
                MainForm.frmProductsGrid = products
                products.LoadData()
                Assert.Contains(MainForm.ds.Tables("Products").Rows.Cast(Of DataRow), Function(r) r.ItemArray.Contains("EXTRA-1"))
            End Using
        Finally
            ' Disposed and the columns dropped in Finally, so a failing assert still leaves the
            ' shop tables as they were.
            products.Dispose()
            ' COPY rebuilds the table: MariaDB's instant drop keeps the column's room, and repeated runs outgrow the row size
            Shop.Scalar("ALTER TABLE products DROP products_extra1, ALGORITHM=COPY")
            Shop.Scalar("ALTER TABLE products_attributes DROP attributes_extra1, ALGORITHM=COPY")
            Shop.Scalar("ALTER TABLE products_description DROP products_extra_text, ALGORITHM=COPY")
        End Try
    End Sub

    <Fact>
    Public Sub DebugTab_ShowsTheErrorLogAndMailsItWithTheLogAttached()
        ' A fresh mark picks out this run's log line and mail among earlier ones; the SMTP log
        ' path comes from OSC_SMTP_LOG.
        Dim mark = "mark" & Guid.NewGuid().ToString("N"), smtpLog = Shop.Env("OSC_SMTP_LOG", "/tmp/osc-run/smtp.log")
        Call New WriteToFile().WriteError("test error " & mark)
        Using d = KeepSettings.Answer()
            Dim f = OpenSettings("Direct")
            f.XtraTabControl1.SelectedTabPage = f.TabDebug
            ' Focus and a pump let the Debug tab fill tbErrorLog before it is read.
            f.XtraTabControl1.Focus() : Dialogs.Pump(100)
            Assert.Contains(mark, f.tbErrorLog.Text)
            f.tbEmailFrom.Text = mark & "@example.test"
            f.SimpleButton7.PerformClick()
            Assert.True(d.Said("Thank you for your help"))
        End Using
        Dim mail = ""
        ' The mail arrives asynchronously, so the log is polled up to 50 times 200 ms, about ten
        ' seconds. FileShare.ReadWrite lets it be read while the server still writes it.
        For i = 1 To 50
            Using r As New StreamReader(New FileStream(smtpLog, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                mail = r.ReadToEnd()
            End Using
            ' Cuts from this run's From line to the next END MESSAGE, so earlier messages in the
            ' log are skipped; either marker missing leaves mail empty and the loop retries.
            Dim at = mail.IndexOf("From: " & mark), ends = If(at < 0, -1, mail.IndexOf("END MESSAGE", at))
            mail = If(ends < 0, "", mail.Substring(at, ends - at))
            If mail <> "" Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotEqual("", mail)
        ' the attachment, base64 between its headers and the closing boundary
        Dim part = mail.Substring(mail.IndexOf("filename=error.log"))
        ' The base64 body starts at the first blank line after the filename header and ends at the
        ' first "--", which begins the boundary; base64 holds no hyphen.
        part = part.Substring(part.IndexOf(vbLf & vbLf)).Split({"--"}, StringSplitOptions.None)(0)
        Dim attached = Text.Encoding.UTF8.GetString(Convert.FromBase64String(part.Replace(vbLf, "").Replace(vbCr, "")))
        Assert.Contains(mark, attached)
    End Sub

    <Fact>
    Public Sub SqlWindow_ShowsTheLastStatementSent()
        Shop.Use("Direct")
        MainForm.ShowMessages(0, "SELECT languages_id, name FROM languages", "Languages", 2)
        ' With DebugModus on, the SQL button opens the SQL window showing the last statement sent.
        MainForm.DebugModus = True
        Using d = KeepSettings.Answer()
            Dim f = OpenSettings("Direct")
            f.btnSQL.PerformClick()
            Dialogs.Pump(100)
            Assert.Equal("SELECT languages_id, name FROM languages", Application.OpenForms.OfType(Of SQL).Single().tbSQL.Text)
        End Using
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub AutoConfigure_FillsTheFieldsFromTheShopsConfigureThroughTheBridge(passwordStored As Boolean)
        Using d = KeepSettings.Answer()
            ' a first set-up: the bridge is chosen in the dialog, no connection type is stored yet
            Dim f = OpenSettings("Direct")
            ' An empty ConnectionType stands for a first set-up; the bridge is then chosen only by
            ' the radio button.
            MainForm.ConnectionType = ""
            ' Without a stored password the bridge refuses, and the fields cleared below must stay
            ' empty.
            If Not passwordStored Then MainForm.phpPassword = ""
            f.btnConnectionPHP.Checked = True
            f.MySQLDatabase.Text = "" : f.MySQLHost.Text = "" : f.tbURLWebsite.Text = ""
            f.btnAutoConfig.PerformClick()
            If Not passwordStored Then
                Assert.True(d.Said("Have you uploaded the script after changing/entering the password?"))
                Assert.Equal({"", "", ""}, {f.MySQLDatabase.Text, f.MySQLHost.Text, f.tbURLWebsite.Text})
                Return
            End If
            Assert.Empty(d.Seen)
            ' These are the Shop.Use defaults, which the shop's configure returns through the
            ' bridge.
            Assert.Equal({"shop", "shoppass", "shop", "127.0.0.1", "http://127.0.0.1:8088", "http://127.0.0.1:8088/catalog", "http://127.0.0.1:8088/catalog/images/", "http://127.0.0.1:8088/catalog/stylesheet.css"},
                         {f.MySQLDatabase.Text, f.MySQLPassword.Text, f.MySQLUser.Text, f.MySQLHost.Text, f.tbURLWebsite.Text, f.tbURLCatalog.Text, f.tbImagesFolder.Text, f.tbURLcss.Text})
        End Using
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub CheckButton_AsksTheBridgeAtTheTypedUrlWithTheTypedPassword(rightPassword As Boolean)
        Using d = KeepSettings.Answer()
            Dim f = OpenSettings("PHP")
            f.tbPHPpassword.Text = If(rightPassword, MainForm.phpPassword, "wrong")
            ' The shared url and password are cleared and the type set to Direct, so success can
            ' come only from what is typed in the dialog.
            MainForm.url = "" : MainForm.phpPassword = "" : MainForm.ConnectionType = "Direct"
            f.btnCheckPHPBridge.PerformClick()
            Assert.True(d.Said(If(rightPassword, "Connection to phpbridge.php successful", "Have you uploaded the script")))
        End Using
    End Sub

    <Fact>
    Public Sub BridgeUpload_PatchesThePasswordAndUploadsTheBridgeToTheCatalogFolder()
        Dim local = Kept.Keep(Path.Combine(Application.StartupPath, "phpbridge.php"))
        ' The bridge is copied from the build output into the program folder; Keep restores or
        ' deletes it afterwards.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "phpbridge.php"), local, True)
        ' a catalog folder of its own, so that the shop's bridge stays as it is for the other tests
        Dim folder = Path.Combine(Shop.Env("OSC_FTP_ROOT", "/tmp/osc-run/www"), "bridge_upload")
        Directory.CreateDirectory(folder)
        Try
            Using d = KeepSettings.Answer()
                Dim f = OpenSettings("PHP")
                f.FTPCatalogdir.Text = "/bridge_upload" : f.tbPHPpassword.Text = "newPass7"
                f.SimpleButton3.PerformClick()
                Assert.Equal("PHP Script uploaded", f.StatusBar1.Text)
                Assert.Empty(d.Seen)
            End Using
            ' The uploaded copy must carry the typed password in its check line.
            Assert.Contains("If($acc == 'newPass7')", File.ReadAllLines(Path.Combine(folder, "phpbridge.php")))
            Assert.Equal("newPass7", MainForm.phpPassword)
            ' A query through the uploaded bridge with the new password shows the upload works;
            ' the second language's code is expected to be "de".
            MainForm.url = Shop.Env("OSC_WEB_URL", "http://127.0.0.1:8088") & "/bridge_upload/phpbridge.php"
            MainForm.ShowMessages(0, "SELECT code FROM languages WHERE languages_id = 2", "Languages", 1)
            Assert.Contains("<f1>de</f1>", MainForm.XMLRes)
        Finally
            ' Deleted in Finally, so the folder never outlives the test even when an assert fails.
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
