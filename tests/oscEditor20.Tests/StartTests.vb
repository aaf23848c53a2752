Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Globalization

''' <summary>The start: language choice, the licence check (always refused here), the licence screens, the exception report.</summary>
Public Class StartTests
    ''' <summary>MainForm's constructor ends the process at the refused licence; an unconstructed MainForm stands for its Me.</summary>
    Private Shared Function Unbuilt() As MainForm
        Dim m = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(MainForm)), MainForm)
        GC.SuppressFinalize(m)
        Return m
    End Function

    ''' <summary>
    ''' The licence is refused twice: first by LicenseManager.Validate, then again after a key is
    ''' typed into the registration form opened from the demo screen. The Register menu handler must
    ''' then report that second refusal.
    ''' </summary>
    <Fact> Public Sub LicenceIsRefusedAndAnUnlockKeyDoesNotPassIt()
        ' saved holds the shared licence so that the Finally block can put it back for the other
        ' tests.
        Dim m = Unbuilt(), saved = MainForm.license
        Try
            ' Validate hands back the provider's licence, and the cast is needed to read IsValid
            ' and IllegalValidator. The cast throws if the provider returns some other License
            ' type.
            MainForm.license = CType(ComponentModel.LicenseManager.Validate(GetType(MainForm), m), Manco.Licensing.License)
            Assert.False(MainForm.license.IsValid)
            Assert.Contains("no licence can be validated", MainForm.license.IllegalValidator)
            Using d As New Dialogs("OK"), demo As New DemoScreen
                ' The handler fills the key box only when the registration form comes up; every
                ' other dialog just gets the OK answer.
                d.OnDialog = Sub(f) If TypeOf f Is registration Then CType(f, registration).tbKey.Text = "ABCD-1234-EFGH"
                demo.Show()
                demo.SimpleButtonRegister.PerformClick()
                Assert.True(d.Said("Enter your unlock key"))
                Assert.False(MainForm.license.IsValid)
                ' After the key is refused, the shared licence stays invalid and now carries the
                ' refusal reason instead of the first one.
                Assert.Contains("unlock key refused", MainForm.license.IllegalValidator)
                ' The Register menu's handler reports the refusal.
                GetType(MainForm).GetMethod("BarButtonItem4_ItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {Nothing, Nothing})
                ' The handler shows the licence's current reason after "Error: ", and the success
                ' message must never appear.
                Assert.True(d.Said("Error: unlock key refused"))
                Assert.False(d.Said("Activation success!"))
                demo.Close()
            End Using
        Finally
            MainForm.license = saved
            ' Showing a DemoScreen sets this shared flag, so it is cleared for the tests that
            ' follow.
            MainForm.DemoScreenOpen = False
        End Try
    End Sub

    ''' <summary>
    ''' One start saves the choice, because LoadSettingsAndShow(True) shows the form. The next
    ''' start, LoadSettingsAndShow(False), must show nothing and set the UI culture from what was
    ''' stored.
    ''' </summary>
    <Fact> Public Sub LanguageChoiceIsSavedAndReadAtTheNextStart()
        ' The build puts the culture folders beside the exe; a shadow copy of the exe leaves them behind.
        Dim dir = Path.GetDirectoryName(GetType(SelectLanguage).Assembly.Location)
        Directory.CreateDirectory(Path.Combine(dir, "de")) : Directory.CreateDirectory(Path.Combine(dir, "en"))
        ' The settings live in SelectLanguage's own isolated store: read them through it, to put them back after.
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance, ui = Thread.CurrentThread.CurrentUICulture, before As New SelectLanguage
        ' LoadSettings is private and is run on before, so before keeps the stored choice for
        ' SaveSettings in the Finally block.
        GetType(SelectLanguage).GetMethod("LoadSettings", flags).Invoke(before, Nothing)
        ' A choice other than the stored one, so that only a saved choice can be read back.
        Dim pick = If(CType(GetType(SelectLanguage).GetField("SelectedCulture", flags).GetValue(before), CultureInfo).Name = "de", "en", "de")
        Try
            Using d As New Dialogs("OK")
                d.OnDialog = Sub(f)
                                 Dim s = TryCast(f, SelectLanguage)
                                 If s Is Nothing Then Return
                                 ' First throws if the list lacks the picked culture, which is why
                                 ' both culture folders were created.
                                 s.lstCultures.SelectedItem = s.lstCultures.Items.Cast(Of CultureInfo).First(Function(c) c.Name = pick)
                                 s.rbSelected.Checked = True
                             End Sub
                Using s As New SelectLanguage : s.LoadSettingsAndShow(True) : End Using
                Assert.True(d.Said("The settings have been saved."))
                ' shown counts the dialogs seen so far; the second start must add none.
                Dim shown = d.Seen.Count
                ' With the culture reset to invariant, the last assertion can pass only if the
                ' second start sets the culture from the saved file.
                Thread.CurrentThread.CurrentUICulture = CultureInfo.InvariantCulture
                Using s As New SelectLanguage : s.LoadSettingsAndShow(False) : End Using
                Assert.Equal(shown, d.Seen.Count)
                Assert.Equal(pick, Thread.CurrentThread.CurrentUICulture.Name)
            End Using
        Finally
            Thread.CurrentThread.CurrentUICulture = ui
            ' Saving through before writes back the choice that was stored before the test ran.
            GetType(SelectLanguage).GetMethod("SaveSettings", flags).Invoke(before, Nothing)
            before.Dispose()
        End Try
    End Sub

    <Fact> Public Sub UnhandledExceptionIsRecordedShownAndMailed()
        Dim fault = "Test fault " & Guid.NewGuid().ToString("N"), flags = BindingFlags.NonPublic Or BindingFlags.Static
        ' Delegates are built to the private handlers so that RemoveHandler can detach what
        ' AddHandler attached. Delegate equality compares method and target, so fresh delegates to
        ' the same static methods match.
        Dim handler = CType([Delegate].CreateDelegate(GetType(ThreadExceptionEventHandler), GetType(UnhandledExceptionManager).GetMethod("ThreadExceptionHandler", flags)), ThreadExceptionEventHandler)
        Dim domainHandler = CType([Delegate].CreateDelegate(GetType(UnhandledExceptionEventHandler), GetType(UnhandledExceptionManager).GetMethod("UnhandledExceptionHandler", flags)), UnhandledExceptionEventHandler)
        ' The flag is cleared so the wait below can succeed only if this run's mailing sets it.
        UnhandledExceptionManager._blnLogToEmailOK = False
        UnhandledExceptionManager.AddHandler(False)
        Try
            Dim thanked As Boolean
            Using d As New Dialogs("OK")
                d.OnDialog = Sub(f)
                                 ' The early return skips other forms and stops the report button
                                 ' from being clicked again once the thank-you has been seen.
                                 If Not TypeOf f Is ExceptionDialog OrElse thanked Then Return
                                 ' The thank-you box opens inside this tick: a second Dialogs answers it.
                                 Using inner As New Dialogs("OK")
                                     CType(f, ExceptionDialog).btReport.PerformClick()
                                     thanked = inner.Said("Thank you for your help")
                                 End Using
                             End Sub
                ' With a handler attached, OnThreadException raises Application.ThreadException on
                ' this thread, so the dialog is handled before the next line runs.
                Application.OnThreadException(New InvalidOperationException(fault))
                Assert.True(d.Said(fault))
            End Using
            Assert.True(thanked)
            Assert.Equal("System.InvalidOperationException", UnhandledExceptionManager._strExceptionType)
            Assert.Contains(fault, UnhandledExceptionManager._strException)
            Assert.Contains("Unhandled exception: System.InvalidOperationException: " & fault, CStr(WriteToFile.ReadError()))
            Dim until = DateTime.Now.AddSeconds(10)
            ' The flag is polled every 100 ms for up to ten seconds, so a slow send fails the
            ' assertion instead of blocking the run.
            While Not UnhandledExceptionManager._blnLogToEmailOK AndAlso DateTime.Now < until : Thread.Sleep(100) : End While
            Assert.True(UnhandledExceptionManager._blnLogToEmailOK)
        Finally
            RemoveHandler Application.ThreadException, handler
            RemoveHandler AppDomain.CurrentDomain.UnhandledException, domainHandler
        End Try
    End Sub

    ''' <summary>
    ''' The rows cover a demo with 5 days left, a demo at 0 days, the Expired flag, and a licence
    ''' error. Try closes the screen only where it is enabled.
    ''' </summary>
    <Theory>
    <InlineData(True, 5, False, False, "This trial will run for 5 more days", True, Nothing)>
    <InlineData(True, 0, False, False, "This trial version has expired", True, "Expired")>
    <InlineData(False, 0, True, False, "This trial version has expired", True, "Expired")>
    <InlineData(False, 0, False, True, "License Error", False, "Expired")>
    Public Sub DemoScreenTellsTheLicenceState(demo As Boolean, days As Integer, expired As Boolean, licensed As Boolean, text As String, tryEnabled As Boolean, tryText As String)
        ' The shared flags are saved here and restored in the Finally block, since other tests
        ' read them.
        Dim was = {MainForm.ISDemo, MainForm.Expired, MainForm.Licensed}, wasDays = MainForm.DaysLeft
        MainForm.ISDemo = demo : MainForm.DaysLeft = days : MainForm.Expired = expired : MainForm.Licensed = licensed
        Try
            Using d As New Dialogs("OK"), s As New DemoScreen
                s.Show()
                ' Messages are pumped so the shown screen's start-up work has run before its label
                ' and button are checked.
                Dialogs.Pump(100)
                Assert.True(MainForm.DemoScreenOpen)
                Assert.StartsWith(text, s.lblExpire.Text)
                Assert.Equal(tryEnabled, s.SimpleButtonTry.Enabled)
                If tryText IsNot Nothing Then Assert.Equal(tryText, s.SimpleButtonTry.Text)
                s.SimpleButtonTry.PerformClick()
                ' In the last row Try is disabled, so the click leaves DemoScreenOpen True:
                ' tryEnabled is False, which equals Not True.
                Assert.Equal(tryEnabled, Not MainForm.DemoScreenOpen)
                Assert.False(d.Said("Label Error"))
            End Using
        Finally
            MainForm.ISDemo = was(0) : MainForm.Expired = was(1) : MainForm.Licensed = was(2) : MainForm.DaysLeft = wasDays
            MainForm.DemoScreenOpen = False
        End Try
    End Sub
End Class
