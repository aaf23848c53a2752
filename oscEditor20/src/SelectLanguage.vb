' Lets the user choose the UI culture at startup and remembers that choice between runs.
' LoadSettingsAndShow reads the saved startup mode and culture from a per-user isolated-storage
' XML file. It shows this form when forced or when the mode asks for it, saves the result and
' applies the culture to the current thread. While loading, the form lists the subfolders of the
' program's directory as cultures and preselects the closest match. StartupMode and
' SelectedCulture are shared by the load, the dialog handlers and the save, so LoadSettings must
' run before the form opens.
Imports System.Globalization
Imports System.Resources
Imports System.Threading
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Xml

Public Class SelectLanguage

    Private StartupMode As enumStartupMode
    Private SelectedCulture As CultureInfo

    ''' <summary>
    ''' Saved to XML as the integers 0, 1 and 2, so reordering these members changes what existing
    ''' settings files mean.
    ''' </summary>
    Public Enum enumStartupMode
        UseDefaultCulture
        UseSavedCulture
        ShowDialog
    End Enum

    Public Sub LoadSettingsAndShow(Optional ByVal ForceShow As Boolean = False)
        LoadSettings()

        If ForceShow OrElse StartupMode = enumStartupMode.ShowDialog Then
            Me.ShowDialog()
            If lstCultures.SelectedItem IsNot Nothing Then
                SelectedCulture = CType(lstCultures.SelectedItem, CultureInfo)
            End If
            ' Runs after every shown dialog, even one closed without a selection, in which case
            ' the culture loaded earlier is written back.
            SaveSettings()
        End If

        ' In default mode the thread culture is left alone, although a selected culture is still
        ' saved.
        If StartupMode <> enumStartupMode.UseDefaultCulture Then
            If SelectedCulture IsNot Nothing Then
                Thread.CurrentThread.CurrentUICulture = SelectedCulture

                If ForceShow Then
                    MessageBox.Show(MLString.ml_string(810, "The settings have been saved.") & vbCrLf & _
                        MLString.ml_string(811, "The language change will take full effect the next time you start the program."), MLString.ml_string(812, "Select language"))
                End If
            End If
        End If
    End Sub

    Private Sub LoadSettings()
        ' These defaults stand when no settings file exists: ask on startup and keep the current
        ' UI culture.
        StartupMode = enumStartupMode.ShowDialog
        SelectedCulture = System.Threading.Thread.CurrentThread.CurrentUICulture

        Dim isoStore As IsolatedStorageFile = IsolatedStorageFile.GetUserStoreForDomain
        If isoStore.GetFileNames("CultureSettings.xml").Length > 0 Then
            Dim settingsReader As New StreamReader(New IsolatedStorageFileStream("CultureSettings.xml", _
               FileMode.Open, isoStore))
            Dim xmlSettings As New XmlTextReader(settingsReader)
            While xmlSettings.Read()
                Select Case xmlSettings.Name
                    Case "StartupMode"
                        ' The cast is not range-checked, and a non-numeric value makes
                        ' Integer.Parse throw out of LoadSettings.
                        StartupMode = CType(Integer.Parse(xmlSettings.ReadString()), _
                           enumStartupMode)
                    Case "Culture"
                        SelectedCulture = New System.Globalization.CultureInfo(xmlSettings.ReadString())
                End Select
            End While
            xmlSettings.Close()
            settingsReader.Close()
        End If
        isoStore.Close()
    End Sub

    Private Sub SaveSettings()
        Dim isoStore As IsolatedStorageFile = IsolatedStorageFile.GetUserStoreForDomain
        ' FileMode.Create replaces any earlier settings file.
        Dim settingsStream As New IsolatedStorageFileStream("CultureSettings.xml", _
           FileMode.Create, isoStore)
        Dim xmlSettings As New XmlTextWriter(settingsStream, System.Text.Encoding.UTF8)
        xmlSettings.Formatting = Xml.Formatting.Indented
        xmlSettings.WriteStartDocument()
        xmlSettings.WriteStartElement("CultureSettings")
        xmlSettings.WriteStartElement("StartupMode")
        xmlSettings.WriteString(CInt(StartupMode).ToString())
        xmlSettings.WriteEndElement()
        xmlSettings.WriteStartElement("Culture")
        ' The culture's name, such as "de-DE", is what LoadSettings later passes back to the
        ' CultureInfo constructor.
        xmlSettings.WriteString(SelectedCulture.Name)
        xmlSettings.WriteEndElement()
        xmlSettings.WriteEndElement()
        xmlSettings.Flush()
        xmlSettings.Close()
        settingsStream.Close()
        isoStore.Close()
    End Sub

    ''' <summary>
    ''' Wraps CultureInfo so the list box shows the native language name, for example "Deutsch" for
    ''' "de".
    ''' </summary>
    Private Class CultureListInfo
        Inherits CultureInfo

        Public Sub New(ByVal Name As String)
            MyBase.New(Name)
        End Sub

        Public Overloads Overrides Function ToString() As String
            Return NativeName
        End Function
    End Class

    ''' <summary>
    ''' Declaration order is the priority: a higher value replaces the current selection in the Load
    ''' handler.
    ''' </summary>
    Private Enum enumCultureMatch
        None
        Language
        Neutral
        Region
    End Enum

    Private Sub SelectLanguage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CurrentMatch As enumCultureMatch = enumCultureMatch.None

        Dim AssemblyPath As String = System.Reflection.Assembly.GetExecutingAssembly().Location
        Dim Path As String = System.IO.Path.GetDirectoryName(AssemblyPath)

        Dim ListMatch As enumCultureMatch

        ' Each folder name is tried as a culture name. A folder that is not a culture throws in
        ' the constructor before Add and is skipped by the empty Catch.
        For Each folder As String In System.IO.Directory.GetDirectories(Path)
            Try
                Dim name As String = System.IO.Path.GetFileName(folder)
                Dim ci As New SelectLanguage.CultureListInfo(name)

                lstCultures.Items.Add(ci)

                ' With the selected culture en-US, folder "en-US" ranks Region, "en" ranks Neutral
                ' and "en-GB" ranks Language, so "en" wins over "en-GB".
                If SelectedCulture.Equals(ci) Then
                    ListMatch = enumCultureMatch.Region
                ElseIf ci.TwoLetterISOLanguageName = SelectedCulture.TwoLetterISOLanguageName Then
                    If ci.IsNeutralCulture Then
                        ListMatch = enumCultureMatch.Neutral
                    Else
                        ListMatch = enumCultureMatch.Language
                    End If
                End If

                ' The comparison is strict, so the first folder found at a rank keeps the
                ' selection.
                If ListMatch > CurrentMatch Then
                    CurrentMatch = ListMatch
                    lstCultures.SelectedItem = ci
                End If
            Catch
            End Try
        Next

        ' Checking a button raises CheckedChanged, which sets StartupMode to the value it already
        ' has.
        Select Case StartupMode
            Case enumStartupMode.ShowDialog
                rbShow.Checked = True
            Case enumStartupMode.UseDefaultCulture
                rbDefault.Checked = True
            Case enumStartupMode.UseSavedCulture
                rbSelected.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' A double-click on the list accepts the highlighted culture, just as the button does.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCultures.DoubleClick
        If lstCultures.SelectedItem IsNot Nothing Then
            SelectedCulture = CType(lstCultures.SelectedItem, CultureInfo)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Three buttons share this handler. It fires for the button being cleared as well, but it
    ''' reads only the final checked state.
    ''' </summary>
    Private Sub OnStartup_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbShow.CheckedChanged, rbSelected.CheckedChanged, rbDefault.CheckedChanged
        If rbShow.Checked Then
            StartupMode = enumStartupMode.ShowDialog
        ElseIf rbSelected.Checked Then
            StartupMode = enumStartupMode.UseSavedCulture
        ElseIf rbDefault.Checked Then
            StartupMode = enumStartupMode.UseDefaultCulture
        End If
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If lstCultures.SelectedItem IsNot Nothing Then
            SelectedCulture = CType(lstCultures.SelectedItem, CultureInfo)
        End If
        Me.Close()
    End Sub


End Class
