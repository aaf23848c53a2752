' Loads a user-chosen .osc settings file, writes the shared connection, FTP, URL and product
' extra-field settings to XML through the typed oscSettings dataset and reads them back, and
' handles the license, registration and restriction state of the main form. Loading copies one
' Main row into the shared fields and then rewrites the default settings file from them. The menu
' handler then passes the same fields to a.SaveSetting and shows the file's base name in the
' window title. The license status routine uses the demo, expiry and license flags to decide
' whether EnableRestrictions lifts or imposes restrictions, which mainly sets whether the products
' grid form's load-data button is enabled. AppInitialized, set at the end of that routine, keeps
' the demo screen from appearing on later calls.
Imports DevExpress.XtraBars
Imports Manco.Licensing
Imports System.IO
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList

Partial Public Class MainForm : Inherits DevExpress.XtraEditors.XtraForm

#Region "xml_settings"
    ''' <summary>
    ''' Order matters here: LoadXMLSettings must run before the SaveSetting calls, because those
    ''' calls pass on the shared fields that the load has just filled from the file.
    ''' </summary>
    Private Sub BarButtonLoad_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonLoad.ItemClick

        'retrieve appnamed
        Dim openDia As New OpenFileDialog
        Dim appname As String
        Dim lastindex As Integer
        ' The first filter entry limits the dialog to .osc files, and the second lets the user
        ' pick any file.
        openDia.Filter = "oscEditor Settings|*.osc|All files (*.*)|*.*"
        ' ml_string is given a number and fallback text, and its result is used as the dialog
        ' title.
        openDia.Title = ml_string(777, "Load oscEditor settings")
        ' The dialog result is not checked. A cancelled dialog leaves FileName empty, and the test
        ' below relies on that.
        openDia.ShowDialog()

        ' Loading also rewrites the default settings file, because LoadXMLSettings ends by calling
        ' SaveXMLSettings.
        If openDia.FileName <> "" Then
            LoadXMLSettings(openDia.FileName)
        Else
            ' On cancel nothing is loaded, and the title and stored settings stay as they were.
            Exit Sub
        End If

        ' The next steps reduce the full path to the bare file name for the title, for example
        ' C:\cfg\shop.osc becomes C:\cfg\shop, the last separator is at index 6, Substring gives
        ' \shop, and TrimStart leaves shop.
        appname = openDia.FileName.Replace(".osc", "")
        lastindex = appname.LastIndexOf(Path.DirectorySeparatorChar)
        ' Substring keeps the separator itself, so the TrimStart below is needed to drop it.
        appname = appname.Substring(lastindex)
        appname = appname.TrimStart(Path.DirectorySeparatorChar)
        ' The title is rebuilt from a fixed prefix each time, so loading a second file replaces
        ' the earlier name and does not append to it.
        Me.Text = "Pelmero oscEditor <" + appname + ">"

        ' store xml settings registry data
        a.SaveSetting("phpURL", url)
        ' Every value handed to SaveSetting comes from the shared fields, so fields the file left
        ' null pass on their earlier values.
        a.SaveSetting("phpPassword", phpPassword)
        a.SaveSetting("MySQLHost", host)
        a.SaveSetting("MySQLDatabase", db)
        a.SaveSetting("MySQLUser", user)
        a.SaveSetting("MySQLPassword", pass)
        a.SaveSetting("ImagesFolder", imagepath)
        a.SaveSetting("URLWebsite", URLWebsite)
        a.SaveSetting("URLCatalog", URLCatalog)
        a.SaveSetting("URLcss", URLcss)
        a.SaveSetting("FTPHost", FTPHost)
        a.SaveSetting("FTPUser", FTPUser)
        a.SaveSetting("FTPPassword", FTPPassword)
        a.SaveSetting("FTPBasedir", FTPBasedir)
        a.SaveSetting("FTPCatalogdir", FTPCatalogdir)
        a.SaveSetting("FTPImagesdir", FTPImages)
        ' MySQLPort, TablePrefix, the tax, FTP passive, port and proxy flags, the profile name,
        ' the connection type and the extra-field arrays are written to the XML file but are not
        ' passed to SaveSetting here.
        a.SaveSetting("AppLanguage", applang)

    End Sub

    ''' <summary>
    ''' The call is Shared and reads only shared fields, so it can be called without a form
    ''' instance, as LoadXMLSettings does. The Default placeholder is swapped for Defaultfile, so a
    ''' call with no argument writes the default settings file.
    ''' </summary>
    Public Shared Sub SaveXMLSettings(Optional ByVal FileName As String = "Default")

        ' The comparison is case-sensitive, so only the exact text Default is redirected to
        ' Defaultfile.
        If FileName = "Default" Then FileName = Defaultfile

        'oscSettings write
        File.Delete(FileName)
        ' The writer is only closed at the end. If an exception occurs before then, the file may
        ' be left open or partly written.
        Dim TextWriter As New StreamWriter(FileName)

        ' A new, empty dataset is built for each save, so the Main table holds exactly one row
        ' when it is written.
        Dim ds As New oscSettings
        Dim dr As oscSettings.MainRow
        dr = ds.Main.NewMainRow
        ' Only the three FTP login values are trimmed. All other text fields are written as they
        ' stand.
        dr.FTPHost = FTPHost.Trim
        dr.FTPUser = FTPUser.Trim
        dr.FTPPassword = FTPPassword.Trim
        dr.APPLanguage1 = applang
        dr.FTPBasedir = FTPBasedir
        dr.FTPCatalogdir = FTPCatalogdir
        dr.FTPImagesDir1 = FTPImages
        dr.ImagesFolder = imagepath
        dr.MySQLHost = host
        dr.MySQLDatabase = db
        dr.MySQLUser = user
        dr.MySQLPassword = pass
        ' Trim is called on FTPHost, FTPUser and FTPPassword, so those three fields must not be
        ' Nothing when this runs.
        dr.MySQLPort = mySQLPort
        dr.TablePrefix = TablePrefix
        dr.phpPassword = phpPassword
        dr.phpURL = url
        dr.URLCatalog = URLCatalog
        dr.URLcss = URLcss
        dr.URLWebsite = URLWebsite
        ' Slot n is written from index n-1. Slots 1 to 5 of each group, and description slots 6 to 10, are written here.
        dr.ProductsAddFieldCaption1 = ProductsAddFieldCaption(0)
        dr.ProductsAddFieldName1 = ProductsAddFieldName(0)
        dr.ProductsAddFieldActive1 = ProductsAddFieldActive(0)
        dr.ProductsAddFieldCaption2 = ProductsAddFieldCaption(1)
        dr.ProductsAddFieldName2 = ProductsAddFieldName(1)
        dr.ProductsAddFieldActive2 = ProductsAddFieldActive(1)
        dr.ProductsAddFieldCaption3 = ProductsAddFieldCaption(2)
        dr.ProductsAddFieldName3 = ProductsAddFieldName(2)
        dr.ProductsAddFieldActive3 = ProductsAddFieldActive(2)
        dr.ProductsAddFieldCaption4 = ProductsAddFieldCaption(3)
        dr.ProductsAddFieldName4 = ProductsAddFieldName(3)
        dr.ProductsAddFieldActive4 = ProductsAddFieldActive(3)
        dr.ProductsAddFieldCaption5 = ProductsAddFieldCaption(4)
        dr.ProductsAddFieldName5 = ProductsAddFieldName(4)
        dr.ProductsAddFieldActive5 = ProductsAddFieldActive(4)

        ' The attribute group follows the same slot-to-index rule, for example slot 3 takes index
        ' 2.
        dr.ProductsAddAttrFieldCaption1 = ProductsAddAttrFieldCaption(0)
        dr.ProductsAddAttrFieldName1 = ProductsAddAttrFieldName(0)
        dr.ProductsAddAttrFieldActive1 = ProductsAddAttrFieldActive(0)
        dr.ProductsAddAttrFieldCaption2 = ProductsAddAttrFieldCaption(1)
        dr.ProductsAddAttrFieldName2 = ProductsAddAttrFieldName(1)
        dr.ProductsAddAttrFieldActive2 = ProductsAddAttrFieldActive(1)
        dr.ProductsAddAttrFieldCaption3 = ProductsAddAttrFieldCaption(2)
        dr.ProductsAddAttrFieldName3 = ProductsAddAttrFieldName(2)
        dr.ProductsAddAttrFieldActive3 = ProductsAddAttrFieldActive(2)
        dr.ProductsAddAttrFieldCaption4 = ProductsAddAttrFieldCaption(3)
        dr.ProductsAddAttrFieldName4 = ProductsAddAttrFieldName(3)
        dr.ProductsAddAttrFieldActive4 = ProductsAddAttrFieldActive(3)
        dr.ProductsAddAttrFieldCaption5 = ProductsAddAttrFieldCaption(4)
        dr.ProductsAddAttrFieldName5 = ProductsAddAttrFieldName(4)
        dr.ProductsAddAttrFieldActive5 = ProductsAddAttrFieldActive(4)

        ' The description group has ten slots, so ProductsAddDescrField arrays are read up to
        ' index 9.
        dr.ProductsAddDescrFieldCaption1 = ProductsAddDescrFieldCaption(0)
        dr.ProductsAddDescrFieldName1 = ProductsAddDescrFieldName(0)
        dr.ProductsAddDescrFieldActive1 = ProductsAddDescrFieldActive(0)
        dr.ProductsAddDescrFieldCaption2 = ProductsAddDescrFieldCaption(1)
        dr.ProductsAddDescrFieldName2 = ProductsAddDescrFieldName(1)
        dr.ProductsAddDescrFieldActive2 = ProductsAddDescrFieldActive(1)
        dr.ProductsAddDescrFieldCaption3 = ProductsAddDescrFieldCaption(2)
        dr.ProductsAddDescrFieldName3 = ProductsAddDescrFieldName(2)
        dr.ProductsAddDescrFieldActive3 = ProductsAddDescrFieldActive(2)
        dr.ProductsAddDescrFieldCaption4 = ProductsAddDescrFieldCaption(3)
        dr.ProductsAddDescrFieldName4 = ProductsAddDescrFieldName(3)
        dr.ProductsAddDescrFieldActive4 = ProductsAddDescrFieldActive(3)
        dr.ProductsAddDescrFieldCaption5 = ProductsAddDescrFieldCaption(4)
        dr.ProductsAddDescrFieldName5 = ProductsAddDescrFieldName(4)
        dr.ProductsAddDescrFieldActive5 = ProductsAddDescrFieldActive(4)
        dr.ProductsAddDescrFieldCaption6 = ProductsAddDescrFieldCaption(5)
        dr.ProductsAddDescrFieldName6 = ProductsAddDescrFieldName(5)
        dr.ProductsAddDescrFieldActive6 = ProductsAddDescrFieldActive(5)
        dr.ProductsAddDescrFieldCaption7 = ProductsAddDescrFieldCaption(6)
        dr.ProductsAddDescrFieldName7 = ProductsAddDescrFieldName(6)
        dr.ProductsAddDescrFieldActive7 = ProductsAddDescrFieldActive(6)
        dr.ProductsAddDescrFieldCaption8 = ProductsAddDescrFieldCaption(7)
        dr.ProductsAddDescrFieldName8 = ProductsAddDescrFieldName(7)
        dr.ProductsAddDescrFieldActive8 = ProductsAddDescrFieldActive(7)
        dr.ProductsAddDescrFieldCaption9 = ProductsAddDescrFieldCaption(8)
        dr.ProductsAddDescrFieldName9 = ProductsAddDescrFieldName(8)
        dr.ProductsAddDescrFieldActive9 = ProductsAddDescrFieldActive(8)
        dr.ProductsAddDescrFieldCaption10 = ProductsAddDescrFieldCaption(9)
        dr.ProductsAddDescrFieldName10 = ProductsAddDescrFieldName(9)
        dr.ProductsAddDescrFieldActive10 = ProductsAddDescrFieldActive(9)

        ' These non-text settings are copied unchanged. They are read back only when the file has
        ' a non-null value for them.
        dr.TaxInc = TaxInc
        dr.FTPPassive = FTPPassive
        dr.FTPPort = FTPPort
        dr.FTPProxy = FTPProxy
        dr.TablePrefix = TablePrefix
        ' ConnectionName is stored as ProfileName, and LoadXMLSettings maps it back the same way.
        dr.ProfileName = ConnectionName
        dr.ConnectionType = ConnectionType
        ' The row must be added to the table before WriteXml, or the file would contain no data
        ' row.
        ds.Main.AddMainRow(dr)
        ' IgnoreSchema writes only the data without an inline schema, so the reader depends on the
        ' schema built into oscSettings.
        ds.WriteXml(TextWriter, XmlWriteMode.IgnoreSchema)
        TextWriter.Close()

    End Sub

    ''' <summary>
    ''' Overwrites the shared settings from the file and then rewrites the default file from the
    ''' result. Loading any file therefore also makes its values the new defaults.
    ''' </summary>
    Public Shared Sub LoadXMLSettings(ByVal FileName As String)

        Dim ds As New oscSettings
        ' With IgnoreSchema, any inline schema in the file is skipped and the elements are matched
        ' against the typed dataset's own tables and columns. Elements it does not know are
        ' dropped.
        ds.ReadXml(FileName, XmlReadMode.IgnoreSchema)

        ' A file with no Main row changes no setting, but the default file is still rewritten
        ' below from the current values.
        If ds.Main.Rows.Count > 0 Then
            Dim dsr As oscSettings.MainRow
            ' Only the first row is used. Any further Main rows in the file are ignored.
            dsr = ds.Main.Rows(0)

            ' Each field is overwritten only when the file has a value for it. A missing or null
            ' element leaves the field's earlier value in place, so an older file with fewer
            ' columns still loads.
            If Not dsr.IsFTPHostNull Then FTPHost = dsr.FTPHost
            If Not dsr.IsFTPUserNull Then FTPUser = dsr.FTPUser
            If Not dsr.IsFTPPasswordNull Then FTPPassword = dsr.FTPPassword
            If Not dsr.IsAPPLanguage1Null Then applang = dsr.APPLanguage1
            If Not dsr.IsFTPBasedirNull Then FTPBasedir = dsr.FTPBasedir
            If Not dsr.IsFTPCatalogdirNull Then FTPCatalogdir = dsr.FTPCatalogdir
            If Not dsr.IsFTPImagesDir1Null Then FTPImages = dsr.FTPImagesDir1
            If Not dsr.IsImagesFolderNull Then imagepath = dsr.ImagesFolder
            If Not dsr.IsMySQLHostNull Then host = dsr.MySQLHost
            If Not dsr.IsMySQLDatabaseNull Then db = dsr.MySQLDatabase
            If Not dsr.IsMySQLUserNull Then user = dsr.MySQLUser
            If Not dsr.IsMySQLPasswordNull Then pass = dsr.MySQLPassword
            If Not dsr.IsMySQLPortNull Then mySQLPort = dsr.MySQLPort
            If Not dsr.IsTablePrefixNull Then TablePrefix = dsr.TablePrefix
            If Not dsr.IsphpPasswordNull Then phpPassword = dsr.phpPassword
            If Not dsr.IsphpURLNull Then url = dsr.phpURL
            If Not dsr.IsURLCatalogNull Then URLCatalog = dsr.URLCatalog
            If Not dsr.IsURLcssNull Then URLcss = dsr.URLcss
            If Not dsr.IsURLWebsiteNull Then URLWebsite = dsr.URLWebsite
            If Not dsr.IsTaxIncNull Then TaxInc = dsr.TaxInc
            If Not dsr.IsFTPPassiveNull Then FTPPassive = dsr.FTPPassive
            If Not dsr.IsFTPProxyNull Then FTPProxy = dsr.FTPProxy
            If Not dsr.IsFTPPortNull Then FTPPort = dsr.FTPPort
            ' This reverses the save mapping, with slot n going back to index n-1, for example
            ' ProductsAddFieldCaption3 fills index 2.
            If Not dsr.IsProductsAddFieldCaption1Null Then ProductsAddFieldCaption(0) = dsr.ProductsAddFieldCaption1
            If Not dsr.IsProductsAddFieldName1Null Then ProductsAddFieldName(0) = dsr.ProductsAddFieldName1
            If Not dsr.IsProductsAddFieldActive1Null Then ProductsAddFieldActive(0) = dsr.ProductsAddFieldActive1
            If Not dsr.IsProductsAddFieldCaption2Null Then ProductsAddFieldCaption(1) = dsr.ProductsAddFieldCaption2
            If Not dsr.IsProductsAddFieldName2Null Then ProductsAddFieldName(1) = dsr.ProductsAddFieldName2
            If Not dsr.IsProductsAddFieldActive2Null Then ProductsAddFieldActive(1) = dsr.ProductsAddFieldActive2
            If Not dsr.IsProductsAddFieldCaption3Null Then ProductsAddFieldCaption(2) = dsr.ProductsAddFieldCaption3
            If Not dsr.IsProductsAddFieldName3Null Then ProductsAddFieldName(2) = dsr.ProductsAddFieldName3
            If Not dsr.IsProductsAddFieldActive3Null Then ProductsAddFieldActive(2) = dsr.ProductsAddFieldActive3
            If Not dsr.IsProductsAddFieldCaption4Null Then ProductsAddFieldCaption(3) = dsr.ProductsAddFieldCaption4
            If Not dsr.IsProductsAddFieldName4Null Then ProductsAddFieldName(3) = dsr.ProductsAddFieldName4
            If Not dsr.IsProductsAddFieldActive4Null Then ProductsAddFieldActive(3) = dsr.ProductsAddFieldActive4
            If Not dsr.IsProductsAddFieldCaption5Null Then ProductsAddFieldCaption(4) = dsr.ProductsAddFieldCaption5
            If Not dsr.IsProductsAddFieldName5Null Then ProductsAddFieldName(4) = dsr.ProductsAddFieldName5
            If Not dsr.IsProductsAddFieldActive5Null Then ProductsAddFieldActive(4) = dsr.ProductsAddFieldActive5

            If Not dsr.IsProductsAddAttrFieldCaption1Null Then ProductsAddAttrFieldCaption(0) = dsr.ProductsAddAttrFieldCaption1
            If Not dsr.IsProductsAddAttrFieldName1Null Then ProductsAddAttrFieldName(0) = dsr.ProductsAddAttrFieldName1
            If Not dsr.IsProductsAddAttrFieldActive1Null Then ProductsAddAttrFieldActive(0) = dsr.ProductsAddAttrFieldActive1
            If Not dsr.IsProductsAddAttrFieldCaption2Null Then ProductsAddAttrFieldCaption(1) = dsr.ProductsAddAttrFieldCaption2
            If Not dsr.IsProductsAddAttrFieldName2Null Then ProductsAddAttrFieldName(1) = dsr.ProductsAddAttrFieldName2
            If Not dsr.IsProductsAddAttrFieldActive2Null Then ProductsAddAttrFieldActive(1) = dsr.ProductsAddAttrFieldActive2
            If Not dsr.IsProductsAddAttrFieldCaption3Null Then ProductsAddAttrFieldCaption(2) = dsr.ProductsAddAttrFieldCaption3
            If Not dsr.IsProductsAddAttrFieldName3Null Then ProductsAddAttrFieldName(2) = dsr.ProductsAddAttrFieldName3
            If Not dsr.IsProductsAddAttrFieldActive3Null Then ProductsAddAttrFieldActive(2) = dsr.ProductsAddAttrFieldActive3
            If Not dsr.IsProductsAddAttrFieldCaption4Null Then ProductsAddAttrFieldCaption(3) = dsr.ProductsAddAttrFieldCaption4
            If Not dsr.IsProductsAddAttrFieldName4Null Then ProductsAddAttrFieldName(3) = dsr.ProductsAddAttrFieldName4
            If Not dsr.IsProductsAddAttrFieldActive4Null Then ProductsAddAttrFieldActive(3) = dsr.ProductsAddAttrFieldActive4
            If Not dsr.IsProductsAddAttrFieldCaption5Null Then ProductsAddAttrFieldCaption(4) = dsr.ProductsAddAttrFieldCaption5
            If Not dsr.IsProductsAddAttrFieldName5Null Then ProductsAddAttrFieldName(4) = dsr.ProductsAddAttrFieldName5
            If Not dsr.IsProductsAddAttrFieldActive5Null Then ProductsAddAttrFieldActive(4) = dsr.ProductsAddAttrFieldActive5

            ' The description slots run to 10, so these arrays need at least ten entries, matching
            ' what SaveXMLSettings writes.
            If Not dsr.IsProductsAddDescrFieldCaption1Null Then ProductsAddDescrFieldCaption(0) = dsr.ProductsAddDescrFieldCaption1
            If Not dsr.IsProductsAddDescrFieldName1Null Then ProductsAddDescrFieldName(0) = dsr.ProductsAddDescrFieldName1
            If Not dsr.IsProductsAddDescrFieldActive1Null Then ProductsAddDescrFieldActive(0) = dsr.ProductsAddDescrFieldActive1
            If Not dsr.IsProductsAddDescrFieldCaption2Null Then ProductsAddDescrFieldCaption(1) = dsr.ProductsAddDescrFieldCaption2
            If Not dsr.IsProductsAddDescrFieldName2Null Then ProductsAddDescrFieldName(1) = dsr.ProductsAddDescrFieldName2
            If Not dsr.IsProductsAddDescrFieldActive2Null Then ProductsAddDescrFieldActive(1) = dsr.ProductsAddDescrFieldActive2
            If Not dsr.IsProductsAddDescrFieldCaption3Null Then ProductsAddDescrFieldCaption(2) = dsr.ProductsAddDescrFieldCaption3
            If Not dsr.IsProductsAddDescrFieldName3Null Then ProductsAddDescrFieldName(2) = dsr.ProductsAddDescrFieldName3
            If Not dsr.IsProductsAddDescrFieldActive3Null Then ProductsAddDescrFieldActive(2) = dsr.ProductsAddDescrFieldActive3
            If Not dsr.IsProductsAddDescrFieldCaption4Null Then ProductsAddDescrFieldCaption(3) = dsr.ProductsAddDescrFieldCaption4
            If Not dsr.IsProductsAddDescrFieldName4Null Then ProductsAddDescrFieldName(3) = dsr.ProductsAddDescrFieldName4
            If Not dsr.IsProductsAddDescrFieldActive4Null Then ProductsAddDescrFieldActive(3) = dsr.ProductsAddDescrFieldActive4
            If Not dsr.IsProductsAddDescrFieldCaption5Null Then ProductsAddDescrFieldCaption(4) = dsr.ProductsAddDescrFieldCaption5
            If Not dsr.IsProductsAddDescrFieldName5Null Then ProductsAddDescrFieldName(4) = dsr.ProductsAddDescrFieldName5
            If Not dsr.IsProductsAddDescrFieldActive5Null Then ProductsAddDescrFieldActive(4) = dsr.ProductsAddDescrFieldActive5
            If Not dsr.IsProductsAddDescrFieldCaption6Null Then ProductsAddDescrFieldCaption(5) = dsr.ProductsAddDescrFieldCaption6
            If Not dsr.IsProductsAddDescrFieldName6Null Then ProductsAddDescrFieldName(5) = dsr.ProductsAddDescrFieldName6
            If Not dsr.IsProductsAddDescrFieldActive6Null Then ProductsAddDescrFieldActive(5) = dsr.ProductsAddDescrFieldActive6
            If Not dsr.IsProductsAddDescrFieldCaption7Null Then ProductsAddDescrFieldCaption(6) = dsr.ProductsAddDescrFieldCaption7
            If Not dsr.IsProductsAddDescrFieldName7Null Then ProductsAddDescrFieldName(6) = dsr.ProductsAddDescrFieldName7
            If Not dsr.IsProductsAddDescrFieldActive7Null Then ProductsAddDescrFieldActive(6) = dsr.ProductsAddDescrFieldActive7
            If Not dsr.IsProductsAddDescrFieldCaption8Null Then ProductsAddDescrFieldCaption(7) = dsr.ProductsAddDescrFieldCaption8
            If Not dsr.IsProductsAddDescrFieldName8Null Then ProductsAddDescrFieldName(7) = dsr.ProductsAddDescrFieldName8
            If Not dsr.IsProductsAddDescrFieldActive8Null Then ProductsAddDescrFieldActive(7) = dsr.ProductsAddDescrFieldActive8
            If Not dsr.IsProductsAddDescrFieldCaption9Null Then ProductsAddDescrFieldCaption(8) = dsr.ProductsAddDescrFieldCaption9
            If Not dsr.IsProductsAddDescrFieldName9Null Then ProductsAddDescrFieldName(8) = dsr.ProductsAddDescrFieldName9
            If Not dsr.IsProductsAddDescrFieldActive9Null Then ProductsAddDescrFieldActive(8) = dsr.ProductsAddDescrFieldActive9
            If Not dsr.IsProductsAddDescrFieldCaption10Null Then ProductsAddDescrFieldCaption(9) = dsr.ProductsAddDescrFieldCaption10
            If Not dsr.IsProductsAddDescrFieldName10Null Then ProductsAddDescrFieldName(9) = dsr.ProductsAddDescrFieldName10
            If Not dsr.IsProductsAddDescrFieldActive10Null Then ProductsAddDescrFieldActive(9) = dsr.ProductsAddDescrFieldActive10

            ' ProfileName in the file maps back to ConnectionName, the reverse of the save
            ' mapping.
            If Not dsr.IsProfileNameNull Then ConnectionName = dsr.ProfileName
            If Not dsr.IsConnectionTypeNull Then ConnectionType = dsr.ConnectionType
        End If

        ' This runs whether or not a row was found, so the default file always ends up holding the
        ' shared values that are now active.
        SaveXMLSettings()

    End Sub
#End Region

    ''' <summary>
    ''' Closes the main form, which ends the normal run of the application when this is the startup
    ''' form.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler is wired to BarButtonItemRegister despite its name. A dialog for an unlock key
    ''' is shown only while the license is an evaluation license, and the license state is then
    ''' reported in every case.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRegister.ItemClick

        Dim registr As registration
        Dim unk As Long

        ' A license that is already full skips the dialog and goes straight to the status message
        ' below.
        If license.IsEvaluation Then
            registr = New registration
            ' ShowDialog returning 1 is DialogResult.OK. The key is only applied when the user
            ' confirms and the entered key is not blank after trimming.
            If registr.ShowDialog = 1 And registr.UnlockKey.Trim <> String.Empty Then
                license.UnlockKey = registr.UnlockKey
            End If
        End If

        ' A valid license without an expiry counts as activated. A valid license that still
        ' expires falls through to the not-activated message.
        If license.IsValid And Not license.HasExpiration Then
            MsgBox(ml_string(251, "Activation success!"))
        ElseIf license.IsValid = False Then
            ' An invalid license shows the raw validator text and expiry flag instead of a
            ' translated message.
            MsgBox("Error: " & license.IllegalValidator & " ExP: " & license.HasExpiration)
        Else
            MsgBox(ml_string(252, "Product NOT activated!"))
        End If

    End Sub

    ''' <summary>
    ''' Opens the support web page through the shell, which normally uses the default browser.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        System.Diagnostics.Process.Start("http://www.catalog-tools.example/support.php")
    End Sub

    ''' <summary>
    ''' Opens the product's home page through the shell in the same way.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        System.Diagnostics.Process.Start("http://www.catalog-tools.example/")
    End Sub

    ''' <summary>
    ''' Sets the restriction state from ISDemo, DaysLeft, Expired and Licensed, and shows the demo
    ''' screen at most once per run. The startup parameter is not read in the code shown.
    ''' </summary>
    Private Sub LFile1_StatusChanged1(ByVal startup As Boolean)

        Try
            If ISDemo Then

                ' A demo counts as running only while days remain and it is not marked expired.
                ' Otherwise the demo path below imposes restrictions.
                If (DaysLeft > 0 And ISDemo And Expired = False) Then
                    ' ValidDemo must be set before EnableRestrictions, which checks it for
                    ' ProgramVersion 1.
                    ValidDemo = True ' enable or disable parts in dependence of which demo is running

                    EnableRestrictions(False)
                Else

                    MessageBox.Show(ml_string(779, "Expired Demo"))
                    EnableRestrictions(True)
                    Dim demos As New DemoScreen
                End If

            ElseIf Expired = True Then 'For Trial expired
                ' Setting AppInitialized here means an expired trial that is not a demo sees only
                ' this message and skips the demo screen below.
                MessageBox.Show(ml_string(780, "Trial is Expired"))
                RegisteredApplication = False
                EnableRestrictions(True)
                AppInitialized = True
            Else 'For Reg Version
                ' Neither demo nor expired is treated as a registered copy, and that flag lets
                ' ProgramVersion 1 enable the load button.
                RegisteredApplication = True
                EnableRestrictions(False)
            End If

        Catch ex As Exception

            ' Any error while checking falls back to full restrictions, so a failed check leaves
            ' the load button disabled.
            MessageBox.Show("License Status Error " & ex.Message)
            EnableRestrictions(True)

        End Try

        ' An expired demo does not set AppInitialized above, so on the first call it still reaches
        ' the modal demo screen.
        If ISDemo Or (Expired = True) Then 'Checks the demos run every time the application is started
            If AppInitialized = False Then
                Dim demos As New DemoScreen
                LicenseInitialized = True
                ' ShowDialog blocks until the demo screen is closed, so the flags below are only
                ' set after the user dismisses it.
                demos.ShowDialog()
                demos = Nothing
            End If
        End If

        ' Licensed is checked last, so it lifts restrictions even when the demo or expiry branches
        ' above imposed them.
        If Licensed = True Then
            StatusBar1.Caption = "Licensed Application"
            EnableRestrictions(False)
        End If
        LicenseInitialized = True
        ' Once these are set, a later call to this routine no longer shows the demo screen.
        AppInitialized = True

    End Sub

    ''' <summary>
    ''' Sets the load-data button according to ProgramVersion, ValidDemo, RegisteredApplication and
    ''' the deactivate flag, and DebugModus can override the result at the end. For example,
    ''' ProgramVersion 1 with RegisteredApplication and deactivate True enables the button in the
    ''' branch below, and the deactivate check then disables it again.
    ''' </summary>
    Public Sub EnableRestrictions(ByVal deactivate As Boolean)
        'Enable restricitons here

        If ProgramVersion = 1 And ValidDemo And deactivate = False Then ' if a valid trial
            ' A valid version 1 demo enables loading and also turns on the demo screen's try
            ' button.
            frmProductsGrid.BarButtonItemLoadData.Enabled = True
            Try ' Must hide the expired demo screen
                ' Any exception from this line is swallowed, so the load button stays enabled even
                ' when the demo screen cannot be reached.
                DemoScr.SimpleButtonTry.Enabled = True 'turn on the simple button
            Catch ex As Exception
            End Try
        ElseIf ProgramVersion = 1 And Me.RegisteredApplication Then
            frmProductsGrid.BarButtonItemLoadData.Enabled = True
        ElseIf ProgramVersion = 2 And deactivate = False Then ' Set for Multi Level Marketing Restrictions
            frmProductsGrid.BarButtonItemLoadData.Enabled = True
        ElseIf ProgramVersion = 3 And deactivate = False Then ' Set for standard restrictions
            frmProductsGrid.BarButtonItemLoadData.Enabled = True
        ElseIf ProgramVersion = 4 And deactivate = False Then ' Set for standard restrictions
            frmProductsGrid.BarButtonItemLoadData.Enabled = True
        Else
            Me.DeactivateAll()
        End If
        ' A True deactivate flag always ends with the button disabled here, whatever branch ran
        ' above.
        If deactivate = True Then Me.DeactivateAll()


        ' This check comes after all the others, so debug mode always leaves the load button
        ' enabled.
        If DebugModus = True Then
            frmProductsGrid.BarButtonItemLoadData.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shared, so it can be called without a form instance. It only disables the products grid
    ''' form's load-data button.
    ''' </summary>
    Public Shared Sub DeactivateAll()
        'Restrict all here
        frmProductsGrid.BarButtonItemLoadData.Enabled = False
    End Sub

#Region "Version and Demo Code"

#End Region

    'Functional Objects

End Class
