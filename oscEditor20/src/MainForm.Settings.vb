' Loads and saves the program's settings, which are held in shared fields of MainForm. When the
' form loads, it runs a licensing block and then LoadSettings. If default.osc exists next to the
' executable and has more than two bytes, LoadSettings reads it with LoadXMLSettings. If the file
' is missing, it pulls each value through a.GetSetting and then writes them out to that file with
' SaveXMLSettings. SaveSettings passes the same fields back through a.SaveSetting under the key
' names LoadSettings reads, so the two key lists must stay matched.
Imports System.Web.HttpUtility
Imports System.Data.OleDb
Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm
    Implements Manco.Licensing.ILicenseKeyProvider

    ''' <summary>
    ''' Runs through Handles MyBase.Load. The licensing block and the settings load have separate
    ''' Try blocks. Any exception in the first shows the license2.ini path and ExpireMode, then End
    ''' stops the process at once, so LoadSettings never runs. A failure in LoadSettings only shows
    ''' a message, and the form keeps loading.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaultfile is the same path that LoadSettings builds on its own. If the file name
        ' changes, both places must change.
        Defaultfile = Application.StartupPath & "\default.osc"
        ValidDemo = False
        Try
            If ValidDemo = True Then

            Else
                If RegisteredApplication = True Then
                Else
                End If

            End If
        Catch ex As Exception
            ' The text includes ExpireMode and the license2.ini path so the user can see which
            ' file and mode were involved before End terminates the application.
            MessageBox.Show("license file startup error: " & ex.Message & vbCrLf & "File: " & Application.StartupPath & "\license2.ini" & vbCrLf & "EXP: " & ExpireMode)
            End
        End Try
        ' This is kept apart from the licensing Try so that a settings failure is reported but the
        ' form still opens. It also catches exceptions from the unguarded FTPPassive read inside
        ' LoadSettings.
        Try
            LoadSettings()
        Catch ex As Exception
            MessageBox.Show("load settings error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shared, and works only on shared fields. A file of 0, 1 or 2 bytes takes neither branch. It
    ''' is not loaded and not rebuilt, so every field keeps its earlier value and no message
    ''' appears. Only a missing file triggers the rebuild from a.GetSetting.
    ''' </summary>
    Public Shared Function LoadSettings()

        ' The path is built here rather than taken from Defaultfile, so LoadSettings can run
        ' before MainForm_Load has set that field.
        Dim myfile As String = Application.StartupPath & "\default.osc"
        ' Starts False. Several of the Catch blocks below set it to True, so one summary message
        ' can be shown after all the required groups have been tried.
        Dim urlinvalid As Boolean
        If System.IO.File.Exists(myfile) Then
            ' FileLen counts bytes. For example, a 2-byte file fails the test and falls through
            ' with nothing loaded, while a 3-byte file is handed to LoadXMLSettings.
            If FileLen(myfile) > 2 Then
                Try
                    ' If the file is malformed, the exception is caught here and the user sees
                    ' text 765 from MLString, with the English default. Fields already set by
                    ' LoadXMLSettings before it failed keep those values.
                    LoadXMLSettings(myfile)
                Catch ex As Exception
                    MessageBox.Show(MLString.ml_string(765, "Could not load settings file. Please check that file format is correct."))
                End Try
            End If
        Else
            ' Passes Version under the key "osc" to a.SaveSetting before any value is read back on
            ' this path.
            a.SaveSetting("osc", Version)
            Try
                ' If this read throws, Language keeps its earlier value and urlinvalid is set. The
                ' message on the next line still runs.
                Language = a.GetSetting("Language")
            Catch ex As Exception
                MessageBox.Show("Language not defined" & ex.Message)
                urlinvalid = True
            End Try
            ' Shown on every run of the rebuild path, even when Language is empty.
            MessageBox.Show("get old settings - language: " & Language)
            ' One Try covers the whole database group, in order. If, say, "MySQLHost" throws, then
            ' db, user, pass and TablePrefix are never assigned and keep their earlier values,
            ' message 849 appears, and urlinvalid is set.
            Try
                phpPassword = a.GetSetting("phpPassword")
                url = a.GetSetting("phpURL")
                host = a.GetSetting("MySQLHost")

                db = a.GetSetting("MySQLDatabase")
                user = a.GetSetting("MySQLUser")
                pass = a.GetSetting("MySQLPassword")
                TablePrefix = a.GetSetting("TablePrefix")
            Catch
                MessageBox.Show(MLString.ml_string(849, "Please set the path to the phpbridge script and your MySQL details"))
                urlinvalid = True
            End Try
            ' The port has its own Try with an empty Catch. A failure here leaves mySQLPort
            ' unchanged and does not set urlinvalid.
            Try
                mySQLPort = a.GetSetting("MySQLPort")
            Catch ex As Exception

            End Try

            ' Same pattern as the database group. The first FTP key that throws skips the
            ' remaining FTP assignments, shows message 850, and sets urlinvalid.
            Try
                FTPHost = a.GetSetting("FTPHost")
                FTPUser = a.GetSetting("FTPUser")
                FTPPassword = a.GetSetting("FTPPassword")
                FTPBasedir = a.GetSetting("FTPBasedir")
                FTPCatalogdir = a.GetSetting("FTPCatalogdir")
                FTPImages = a.GetSetting("FTPImagesdir")
            Catch ex As Exception
                MessageBox.Show(MLString.ml_string(850, "Please set your ftp details"))
                urlinvalid = True
            End Try

            ' An optional group that fails silently. If "FTPProxy" throws, FTPPort and TaxInc are
            ' skipped too, which is why TaxInc is read again further down.
            Try
                FTPProxy = a.GetSetting("FTPProxy")
                FTPPort = a.GetSetting("FTPPort")
                TaxInc = a.GetSetting("TaxInc")
            Catch
            End Try
            ' An empty port, whether never stored or skipped above, becomes 21. For example,
            ' FTPPort = "" gives FTPPort = 21. A stored "2121" is kept as it is.
            If FTPPort = "" Then FTPPort = 21
            ' This sits outside any Try, so an exception here leaves LoadSettings and is reported
            ' by MainForm_Load as "load settings error". An empty value gives False. Any other
            ' value is read a second time and assigned directly.
            If a.GetSetting("FTPPassive") = "" Then
                FTPPassive = False

            Else
                FTPPassive = a.GetSetting("FTPPassive")
            End If
            ' The first key that throws skips the remaining URL and image-path assignments. This
            ' group also sets urlinvalid.
            Try
                imagepath = a.GetSetting("ImagesFolder")
                URLCatalog = a.GetSetting("URLCatalog")
                URLWebsite = a.GetSetting("URLWebsite")
                URLcss = a.GetSetting("URLcss")
            Catch ex As Exception
                MessageBox.Show("No images URL configured yet")
                urlinvalid = True
            End Try

            ' A single reminder after all the groups. Any one failed required group (language,
            ' database, FTP or URLs) is enough to trigger it.
            If urlinvalid = True Then
                MessageBox.Show("Please check that you have filled in all " & vbCrLf & "information under File-->Settings")
            End If
            ' The application language is not counted in urlinvalid. A failure only shows its own
            ' message.
            Try
                applang = a.GetSetting("AppLanguage")
            Catch ex As Exception
                MessageBox.Show("No application language configured yet")
            End Try
            ' Ten numbered slots: key suffix 1 to 10 maps to array index 0 to 9, so
            ' "ProductsAddFieldCaption3" fills index 2. Each slot has its own silent Try, so a
            ' missing slot does not stop later ones. Within a slot, a failure on Caption skips
            ' Name and Active. An array shorter than ten elements also fails silently here.
            Try
                ProductsAddFieldCaption(0) = a.GetSetting("ProductsAddFieldCaption1")
                ProductsAddFieldName(0) = a.GetSetting("ProductsAddFieldName1")
                ProductsAddFieldActive(0) = a.GetSetting("ProductsAddFieldActive1")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(1) = a.GetSetting("ProductsAddFieldCaption2")
                ProductsAddFieldName(1) = a.GetSetting("ProductsAddFieldName2")
                ProductsAddFieldActive(1) = a.GetSetting("ProductsAddFieldActive2")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(2) = a.GetSetting("ProductsAddFieldCaption3")
                ProductsAddFieldName(2) = a.GetSetting("ProductsAddFieldName3")
                ProductsAddFieldActive(2) = a.GetSetting("ProductsAddFieldActive3")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(3) = a.GetSetting("ProductsAddFieldCaption4")
                ProductsAddFieldName(3) = a.GetSetting("ProductsAddFieldName4")
                ProductsAddFieldActive(3) = a.GetSetting("ProductsAddFieldActive4")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(4) = a.GetSetting("ProductsAddFieldCaption5")
                ProductsAddFieldName(4) = a.GetSetting("ProductsAddFieldName5")
                ProductsAddFieldActive(4) = a.GetSetting("ProductsAddFieldActive5")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(5) = a.GetSetting("ProductsAddFieldCaption6")
                ProductsAddFieldName(5) = a.GetSetting("ProductsAddFieldName6")
                ProductsAddFieldActive(5) = a.GetSetting("ProductsAddFieldActive6")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(6) = a.GetSetting("ProductsAddFieldCaption7")
                ProductsAddFieldName(6) = a.GetSetting("ProductsAddFieldName7")
                ProductsAddFieldActive(6) = a.GetSetting("ProductsAddFieldActive7")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(7) = a.GetSetting("ProductsAddFieldCaption8")
                ProductsAddFieldName(7) = a.GetSetting("ProductsAddFieldName8")
                ProductsAddFieldActive(7) = a.GetSetting("ProductsAddFieldActive8")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(8) = a.GetSetting("ProductsAddFieldCaption9")
                ProductsAddFieldName(8) = a.GetSetting("ProductsAddFieldName9")
                ProductsAddFieldActive(8) = a.GetSetting("ProductsAddFieldActive9")
            Catch ex As Exception
            End Try
            Try
                ProductsAddFieldCaption(9) = a.GetSetting("ProductsAddFieldCaption10")
                ProductsAddFieldName(9) = a.GetSetting("ProductsAddFieldName10")
                ProductsAddFieldActive(9) = a.GetSetting("ProductsAddFieldActive10")
            Catch ex As Exception
            End Try
            ' The attribute field arrays use only two slots, suffixes 1 and 2 mapping to indexes 0
            ' and 1. These must match the two written by SaveSettings.
            Try
                ProductsAddAttrFieldCaption(0) = a.GetSetting("ProductsAddAttrFieldCaption1")
                ProductsAddAttrFieldName(0) = a.GetSetting("ProductsAddAttrFieldName1")
                ProductsAddAttrFieldActive(0) = a.GetSetting("ProductsAddAttrFieldActive1")
            Catch ex As Exception
            End Try
            Try
                ProductsAddAttrFieldCaption(1) = a.GetSetting("ProductsAddAttrFieldCaption2")
                ProductsAddAttrFieldName(1) = a.GetSetting("ProductsAddAttrFieldName2")
                ProductsAddAttrFieldActive(1) = a.GetSetting("ProductsAddAttrFieldActive2")
            Catch ex As Exception
            End Try
            ' Ten description slots, using the same suffix-to-index rule and the same per-slot
            ' silent failure as the product fields above.
            Try
                ProductsAddDescrFieldCaption(0) = a.GetSetting("ProductsAddDescrFieldCaption1")
                ProductsAddDescrFieldName(0) = a.GetSetting("ProductsAddDescrFieldName1")
                ProductsAddDescrFieldActive(0) = a.GetSetting("ProductsAddDescrFieldActive1")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(1) = a.GetSetting("ProductsAddDescrFieldCaption2")
                ProductsAddDescrFieldName(1) = a.GetSetting("ProductsAddDescrFieldName2")
                ProductsAddDescrFieldActive(1) = a.GetSetting("ProductsAddDescrFieldActive2")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(2) = a.GetSetting("ProductsAddDescrFieldCaption3")
                ProductsAddDescrFieldName(2) = a.GetSetting("ProductsAddDescrFieldName3")
                ProductsAddDescrFieldActive(2) = a.GetSetting("ProductsAddDescrFieldActive3")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(3) = a.GetSetting("ProductsAddDescrFieldCaption4")
                ProductsAddDescrFieldName(3) = a.GetSetting("ProductsAddDescrFieldName4")
                ProductsAddDescrFieldActive(3) = a.GetSetting("ProductsAddDescrFieldActive4")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(4) = a.GetSetting("ProductsAddDescrFieldCaption5")
                ProductsAddDescrFieldName(4) = a.GetSetting("ProductsAddDescrFieldName5")
                ProductsAddDescrFieldActive(4) = a.GetSetting("ProductsAddDescrFieldActive5")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(5) = a.GetSetting("ProductsAddDescrFieldCaption6")
                ProductsAddDescrFieldName(5) = a.GetSetting("ProductsAddDescrFieldName6")
                ProductsAddDescrFieldActive(5) = a.GetSetting("ProductsAddDescrFieldActive6")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(6) = a.GetSetting("ProductsAddDescrFieldCaption7")
                ProductsAddDescrFieldName(6) = a.GetSetting("ProductsAddDescrFieldName7")
                ProductsAddDescrFieldActive(6) = a.GetSetting("ProductsAddDescrFieldActive7")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(7) = a.GetSetting("ProductsAddDescrFieldCaption8")
                ProductsAddDescrFieldName(7) = a.GetSetting("ProductsAddDescrFieldName8")
                ProductsAddDescrFieldActive(7) = a.GetSetting("ProductsAddDescrFieldActive8")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(8) = a.GetSetting("ProductsAddDescrFieldCaption9")
                ProductsAddDescrFieldName(8) = a.GetSetting("ProductsAddDescrFieldName9")
                ProductsAddDescrFieldActive(8) = a.GetSetting("ProductsAddDescrFieldActive9")
            Catch ex As Exception
            End Try
            Try
                ProductsAddDescrFieldCaption(9) = a.GetSetting("ProductsAddDescrFieldCaption10")
                ProductsAddDescrFieldName(9) = a.GetSetting("ProductsAddDescrFieldName10")
                ProductsAddDescrFieldActive(9) = a.GetSetting("ProductsAddDescrFieldActive10")
            Catch ex As Exception
            End Try
            ' Reads TaxInc a second time. This covers the case where the earlier optional group
            ' stopped at FTPProxy or FTPPort before reaching it.
            Try
                TaxInc = a.GetSetting("TaxInc")
            Catch ex As Exception
            End Try
            Try

                ' Writes every value gathered above to default.osc. On later starts the file
                ' branch is taken, unless the file is still missing or has two bytes or fewer, in
                ' which case this path runs again.
                SaveXMLSettings(myfile)
            Catch ex As Exception
                ' The values read on this run stay in the shared fields even if the conversion
                ' fails, so the current session can still use them.
                MessageBox.Show("Error Converting Settings")
            End Try
        End If
    End Function
    ''' <summary>
    ''' Writes the shared fields back under the keys LoadSettings reads. Language and AppLanguage
    ''' are not written here. The connection, URL and FTP writes are not guarded, so an exception in
    ''' them reaches the caller. Only the product field writes are caught.
    ''' </summary>
    Public Shared Function SaveSettings()
        a.SaveSetting("phpURL", url)
        a.SaveSetting("phpPassword", phpPassword)
        a.SaveSetting("MySQLHost", host)
        a.SaveSetting("MySQLDatabase", db)
        a.SaveSetting("MySQLUser", user)
        a.SaveSetting("MySQLPassword", pass)
        ' The port is written from mySQLPort even when LoadSettings could not read it, so whatever
        ' value the field held at the time is stored.
        a.SaveSetting("MySQLPort", mySQLPort)
        a.SaveSetting("TablePrefix", TablePrefix)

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
        a.SaveSetting("FTPProxy", FTPProxy)
        ' If LoadSettings defaulted an empty port, 21 is written here, so the next read no longer
        ' sees an empty value.
        a.SaveSetting("FTPPort", FTPPort)
        ' Written from the field as it stands. A False set by the empty-value default in
        ' LoadSettings is stored too, so later reads take the non-empty branch.
        a.SaveSetting("FTPPassive", FTPPassive)
        a.SaveSetting("TaxInc", TaxInc)
        ' One Try covers all 66 product field writes (30 plain, 6 attribute, 30 description). The
        ' first failure stops every write after it and shows its message, unlike the per-slot
        ' handling in LoadSettings.
        Try
            a.SaveSetting("ProductsAddFieldCaption1", ProductsAddFieldCaption(0))
            a.SaveSetting("ProductsAddFieldName1", ProductsAddFieldName(0))
            a.SaveSetting("ProductsAddFieldActive1", ProductsAddFieldActive(0))
            a.SaveSetting("ProductsAddFieldCaption2", ProductsAddFieldCaption(1))
            a.SaveSetting("ProductsAddFieldName2", ProductsAddFieldName(1))
            a.SaveSetting("ProductsAddFieldActive2", ProductsAddFieldActive(1))
            a.SaveSetting("ProductsAddFieldCaption3", ProductsAddFieldCaption(2))
            a.SaveSetting("ProductsAddFieldName3", ProductsAddFieldName(2))
            a.SaveSetting("ProductsAddFieldActive3", ProductsAddFieldActive(2))
            a.SaveSetting("ProductsAddFieldCaption4", ProductsAddFieldCaption(3))
            a.SaveSetting("ProductsAddFieldName4", ProductsAddFieldName(3))
            a.SaveSetting("ProductsAddFieldActive4", ProductsAddFieldActive(3))
            a.SaveSetting("ProductsAddFieldCaption5", ProductsAddFieldCaption(4))
            a.SaveSetting("ProductsAddFieldName5", ProductsAddFieldName(4))
            a.SaveSetting("ProductsAddFieldActive5", ProductsAddFieldActive(4))
            a.SaveSetting("ProductsAddFieldCaption6", ProductsAddFieldCaption(5))
            a.SaveSetting("ProductsAddFieldName6", ProductsAddFieldName(5))
            a.SaveSetting("ProductsAddFieldActive6", ProductsAddFieldActive(5))
            a.SaveSetting("ProductsAddFieldCaption7", ProductsAddFieldCaption(6))
            a.SaveSetting("ProductsAddFieldName7", ProductsAddFieldName(6))
            a.SaveSetting("ProductsAddFieldActive7", ProductsAddFieldActive(6))
            a.SaveSetting("ProductsAddFieldCaption8", ProductsAddFieldCaption(7))
            a.SaveSetting("ProductsAddFieldName8", ProductsAddFieldName(7))
            a.SaveSetting("ProductsAddFieldActive8", ProductsAddFieldActive(7))
            a.SaveSetting("ProductsAddFieldCaption9", ProductsAddFieldCaption(8))
            a.SaveSetting("ProductsAddFieldName9", ProductsAddFieldName(8))
            a.SaveSetting("ProductsAddFieldActive9", ProductsAddFieldActive(8))
            a.SaveSetting("ProductsAddFieldCaption10", ProductsAddFieldCaption(9))
            a.SaveSetting("ProductsAddFieldName10", ProductsAddFieldName(9))
            a.SaveSetting("ProductsAddFieldActive10", ProductsAddFieldActive(9))

            ' Only attribute slots 1 and 2 are written, matching the two slots LoadSettings reads.
            a.SaveSetting("ProductsAddAttrFieldCaption1", ProductsAddAttrFieldCaption(0))
            a.SaveSetting("ProductsAddAttrFieldName1", ProductsAddAttrFieldName(0))
            a.SaveSetting("ProductsAddAttrFieldActive1", ProductsAddAttrFieldActive(0))
            a.SaveSetting("ProductsAddAttrFieldCaption2", ProductsAddAttrFieldCaption(1))
            a.SaveSetting("ProductsAddAttrFieldName2", ProductsAddAttrFieldName(1))
            a.SaveSetting("ProductsAddAttrFieldActive2", ProductsAddAttrFieldActive(1))

            ' Description slots 1 to 10 come from indexes 0 to 9, the same suffix-to-index rule as
            ' the plain product fields.
            a.SaveSetting("ProductsAddDescrFieldCaption1", ProductsAddDescrFieldCaption(0))
            a.SaveSetting("ProductsAddDescrFieldName1", ProductsAddDescrFieldName(0))
            a.SaveSetting("ProductsAddDescrFieldActive1", ProductsAddDescrFieldActive(0))
            a.SaveSetting("ProductsAddDescrFieldCaption2", ProductsAddDescrFieldCaption(1))
            a.SaveSetting("ProductsAddDescrFieldName2", ProductsAddDescrFieldName(1))
            a.SaveSetting("ProductsAddDescrFieldActive2", ProductsAddDescrFieldActive(1))
            a.SaveSetting("ProductsAddDescrFieldCaption3", ProductsAddDescrFieldCaption(2))
            a.SaveSetting("ProductsAddDescrFieldName3", ProductsAddDescrFieldName(2))
            a.SaveSetting("ProductsAddDescrFieldActive3", ProductsAddDescrFieldActive(2))
            a.SaveSetting("ProductsAddDescrFieldCaption4", ProductsAddDescrFieldCaption(3))
            a.SaveSetting("ProductsAddDescrFieldName4", ProductsAddDescrFieldName(3))
            a.SaveSetting("ProductsAddDescrFieldActive4", ProductsAddDescrFieldActive(3))
            a.SaveSetting("ProductsAddDescrFieldCaption5", ProductsAddDescrFieldCaption(4))
            a.SaveSetting("ProductsAddDescrFieldName5", ProductsAddDescrFieldName(4))
            a.SaveSetting("ProductsAddDescrFieldActive5", ProductsAddDescrFieldActive(4))
            a.SaveSetting("ProductsAddDescrFieldCaption6", ProductsAddDescrFieldCaption(5))
            a.SaveSetting("ProductsAddDescrFieldName6", ProductsAddDescrFieldName(5))
            a.SaveSetting("ProductsAddDescrFieldActive6", ProductsAddDescrFieldActive(5))
            a.SaveSetting("ProductsAddDescrFieldCaption7", ProductsAddDescrFieldCaption(6))
            a.SaveSetting("ProductsAddDescrFieldName7", ProductsAddDescrFieldName(6))
            a.SaveSetting("ProductsAddDescrFieldActive7", ProductsAddDescrFieldActive(6))
            a.SaveSetting("ProductsAddDescrFieldCaption8", ProductsAddDescrFieldCaption(7))
            a.SaveSetting("ProductsAddDescrFieldName8", ProductsAddDescrFieldName(7))
            a.SaveSetting("ProductsAddDescrFieldActive8", ProductsAddDescrFieldActive(7))
            a.SaveSetting("ProductsAddDescrFieldCaption9", ProductsAddDescrFieldCaption(8))
            a.SaveSetting("ProductsAddDescrFieldName9", ProductsAddDescrFieldName(8))
            a.SaveSetting("ProductsAddDescrFieldActive9", ProductsAddDescrFieldActive(8))
            a.SaveSetting("ProductsAddDescrFieldCaption10", ProductsAddDescrFieldCaption(9))
            a.SaveSetting("ProductsAddDescrFieldName10", ProductsAddDescrFieldName(9))
            a.SaveSetting("ProductsAddDescrFieldActive10", ProductsAddDescrFieldActive(9))

        Catch ex As Exception
            ' Keys written before the failing one keep their new values, and the rest keep
            ' whatever was stored before.
            MessageBox.Show("Error Saving Settings: " & ex.Message)
        End Try
    End Function

End Class
