Imports System.Xml

''' <summary>
''' Reads and writes add elements under configuration/appSettings in one XML file per product.
''' </summary>
Public Class AppSettings

#Region " Constructor "
    ''' <summary>
    ''' Constructor. Creates a new config file if it isn't already created
    ''' </summary>
    ''' <param name="ConfigFileType">Shared config file will work outside of UAC virtualization (Vista)</param>
    Sub New(ByVal ConfigFileType As Config)
        ' Must be set before InitializeConfigFile, which picks the folder from it.
        _configFileType = ConfigFileType

        InitializeConfigFile()
    End Sub

#End Region

#Region " Members "

    Private _configFileName As String

    Private _configFileType As Config

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Initialize the config file name and create it if it doesn't exist
    ''' </summary>
    Private Sub InitializeConfigFile()

        Dim appDataPath As New System.Text.StringBuilder

        ' Change the file path to shared configuration if need be
        Select Case _configFileType
            Case Config.PrivateFile
                appDataPath.Append(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
            Case Config.SharedFile
                appDataPath.Append(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData))
        End Select

        ' Get the directory for the application data (aka: "c:\docs and settings\username\application data\" )
        appDataPath.Append("\")
        appDataPath.Append(Application.ProductName)

        ' If the directory doesn't exist then create it
        If Not System.IO.Directory.Exists(appDataPath.ToString) Then
            System.IO.Directory.CreateDirectory(appDataPath.ToString)
        End If

        ' Create a config file path string (aka: c:\docs and settings\username\application data\MyApplication\MyApplication.config)
        appDataPath.Append("\")
        appDataPath.Append(Application.ProductName)
        appDataPath.Append(".config")
        ' With ProductName "Editor" and a private file, this gives
        ' "<ApplicationData>\Editor\Editor.config".
        _configFileName = appDataPath.ToString()

        ' Create the config file if it doesn't already exist
        If Not System.IO.File.Exists(_configFileName) Then

            ' FileMode.Create truncates any file that appears between the check and the open.
            ' StreamWriter writes UTF-8 here, which matches the declaration below.
            Dim appSettingsFile As New System.IO.StreamWriter _
                (System.IO.File.Open( _
                    _configFileName, IO.FileMode.Create _
                ) _
            )

            ' Seems like there should be a better way to do this, but I ve tried everything.
            ' TextWriter and XmlTextWriter did not allow for indention and using the xml document
            ' in the SaveSetting tries to save and overwrite the xml declaration.
            With appSettingsFile
                .WriteLine("<?xml version=""1.0"" encoding=""utf-8""?>")
                .WriteLine("<configuration>")
                .WriteLine("  <appSettings>")
                .WriteLine("    <!--   User application and configured property settings go here.-->")
                .WriteLine("    <!--   Example: <add key=""settingName"" value=""settingValue""/> -->")
                .WriteLine("  </appSettings>")
                .WriteLine("</configuration>")
                ' Close flushes the text and releases the file so XmlDocument.Load can open
                ' it.
                .Close()
            End With

        End If

    End Sub

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Lookup a setting value and return it from the apps config file
    ''' </summary>
    ''' <param name="key">The name of the setting</param>
    ''' <returns>The string value of the setting</returns>
    Public Function GetSetting(ByVal key As String) As String
        ' The file is read on every call, so changes made by other instances or by hand are
        ' seen without restarting.
        Dim xDoc As New XmlDocument
        Dim xNode As XmlNode

        ' Open the .config file
        xDoc.Load(_configFileName)
        ' Search for the key value
        xNode = xDoc.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" & key & """]")

        If Not xNode Is Nothing Then
            ' If returned node is not nothing then this key was found and return the value. 
            Return xNode.Attributes.GetNamedItem("value").Value
        Else
            ' key not found
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Saves a setting to the apps config file. If it exists then overwrite. If it doesn't exist then create. 
    ''' </summary>
    ''' <param name="key">The setting key name</param>
    ''' <param name="value">The setting value</param>
    Public Sub SaveSetting(ByVal key As String, ByVal value As String)
        ' Each save reloads the file from disk and rewrites it whole, so when two instances
        ' save at once, the last save wins.
        Dim xDoc As New XmlDocument
        Dim xNode As XmlElement
        ' Open the .config file
        xDoc.Load(_configFileName)
        ' Search for the key value
        xNode = xDoc.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" & key & """]")

        ' Only the first add element with this key is updated; any later duplicates keep their
        ' old value.
        If Not xNode Is Nothing Then
            ' If returned node is not nothing then this key was found. Update its value.
            xNode.Attributes.GetNamedItem("value").Value = value
        Else
            ' key not found. Now I must create it.
            xNode = xDoc.CreateElement("add")
            xNode.SetAttribute("key", key)
            xNode.SetAttribute("value", value)

            ' Search for appsettings node.
            Dim xNodeAppSettings As XmlNode = xDoc.DocumentElement.SelectSingleNode("/configuration/appSettings")
            If Not xNodeAppSettings Is Nothing Then
                ' If appfsettings has been created by the user (aka Application Configuration window), then add the node.
                xNodeAppSettings.AppendChild(xNode)
            Else
                ' If appfsettings hasn't been created then create and add node.
                Try
                    ' If the root element is not named configuration, this returns Nothing and
                    ' the next line throws, which surfaces as "Could not set value" with the
                    ' original exception inside.
                    xNodeAppSettings = xDoc.DocumentElement.SelectSingleNode("/configuration")
                    xNodeAppSettings.AppendChild(xDoc.CreateElement("appSettings"))
                    ' Selected again because xNodeAppSettings still points at configuration;
                    ' the new appSettings goes after its existing children.
                    xNodeAppSettings = xDoc.DocumentElement.SelectSingleNode("/configuration/appSettings")
                    xNodeAppSettings.AppendChild(xNode)
                Catch ex As Exception
                    Throw New Exception("Could not set value", ex)
                End Try
            End If
        End If

        ' Save the document
        xDoc.Save(_configFileName)

    End Sub

#End Region

#Region " Enumerables "

    ''' <summary>
    ''' SharedFile is 0, the default value of a Config variable.
    ''' </summary>
    Enum Config
        SharedFile
        PrivateFile
    End Enum

#End Region

End Class
