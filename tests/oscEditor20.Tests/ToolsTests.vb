Imports System.IO
Imports System.Reflection

''' <summary>File → save/load profile, Help → check for updates and about.</summary>
Public Class ToolsTests
    Implements IDisposable
    Private ReadOnly Kept As New KeepSettings

    Public Sub Dispose() Implements IDisposable.Dispose
        Kept.Dispose()
    End Sub

    ''' <summary>
    ''' Runs a MainForm menu handler that reads only MainForm's shared state on a bare MainForm object: its
    ''' constructor, and so the licence check, never runs, and the object is never shown.
    ''' </summary>
    Private Shared Sub MenuClick(handler As String)
        Dim bare = Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(MainForm))
        GC.SuppressFinalize(bare)
        GetType(MainForm).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bare, {Nothing, Nothing})
    End Sub

    ''' <summary>File → save profile writes SaveXMLSettings' .osc file, load profile reads it with LoadXMLSettings (the
    ''' menu handlers around them are MainForm's and need a MainForm).</summary>
    <Fact>
    Public Sub Profiles_ASavedOscFileLoadsBackIntoTheProgram()
        Dim profile = Kept.Keep(Path.Combine(Path.GetTempPath(), "test_shop.osc"))
        MainForm.Defaultfile = Kept.Keep(Path.Combine(Path.GetTempPath(), "test_default.osc"))
        File.Delete(MainForm.Defaultfile)
        Shop.Use("PHP")
        MainForm.ConnectionName = "Test shop" : MainForm.TablePrefix = "osc_" : MainForm.FTPPassive = True : MainForm.mySQLPort = 3307
        MainForm.ProductsAddFieldName(0) = "products_extra1" : MainForm.ProductsAddFieldActive(0) = True
        MainForm.ProductsAddDescrFieldName(5) = "products_extra_text6"
        MainForm.SaveXMLSettings(profile)
        Shop.Use("Direct")
        MainForm.ConnectionName = "" : MainForm.TablePrefix = "" : MainForm.FTPPassive = False : MainForm.host = ""
        MainForm.ProductsAddFieldName(0) = "" : MainForm.ProductsAddFieldActive(0) = False : MainForm.ProductsAddDescrFieldName(5) = ""
        MainForm.LoadXMLSettings(profile)
        Assert.Equal({"PHP", "Test shop", "osc_", "True", "3307", "127.0.0.1", "products_extra1", "True", "products_extra_text6"},
                     {MainForm.ConnectionType, MainForm.ConnectionName, MainForm.TablePrefix, MainForm.FTPPassive.ToString, MainForm.mySQLPort.ToString, MainForm.host, MainForm.ProductsAddFieldName(0), MainForm.ProductsAddFieldActive(0).ToString, MainForm.ProductsAddDescrFieldName(5)})
        ' the loaded profile becomes the default settings file
        Assert.Equal(File.ReadAllText(profile), File.ReadAllText(MainForm.Defaultfile))
    End Sub

    <Theory, InlineData(1, "There is a new oscEditor version available"), InlineData(0, "You are running the current oscEditor version")>
    Public Sub CheckForUpdates_SaysWhetherANewerVersionIsOut(ahead As Integer, answer As String)
        Dim newest = Kept.Keep(Shop.Env("OSC_UPDATE_VERSION_FILE", "/tmp/osc-run/version.txt"))
        File.WriteAllText(newest, CStr(MainForm.Version + ahead) & vbLf)
        ' "No": the download page is not opened in a browser
        Using d = KeepSettings.Answer("No")
            MenuClick("BarButtonItem2_ItemClick")
            Assert.True(d.Said(answer), String.Join(" | ", d.Seen))
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsBuildAndLicenceState()
        Dim about As New AboutOSC
        about.Show()
        Assert.Equal("Build " & MainForm.Version, about.lbBuild.Text)
        Assert.Contains("Lic False", about.lblLicense.Text)
        about.SimpleButton1.PerformClick()
        Assert.False(about.Visible)
    End Sub
End Class
