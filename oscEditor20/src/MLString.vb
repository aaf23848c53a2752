' Resolves localized strings by integer ID through one shared ResourceManager on the executing
' assembly, using the base name "MultiLang". ml_string falls back to caller-supplied text when the
' lookup fails, while ml_resource returns the raw lookup result.
Imports System.Reflection
Imports System.Resources

Module MLString

    ''' <summary>
    ''' Built once when the module is first used, so every lookup shares the base name returned by
    ''' ml_resource_name.
    ''' </summary>
    Public ResMgr As System.Resources.ResourceManager = New System.Resources.ResourceManager(ml_resource_name, Assembly.GetExecutingAssembly())

    Private Function ml_resource_name() As String
        Dim exe As System.Reflection.Assembly = Assembly.GetExecutingAssembly
        Dim MyAppName As String = exe.GetName.Name
        Dim res_name As String = MyAppName.Replace(" "c, "_"c) ' leerzeichen entfernen, stattdessen underscore
        Return "MultiLang"
    End Function

    Public Function ml_string(ByVal StringID As Integer, Optional ByVal Text As String = "") As String
        Try
            ' Text is returned when the lookup throws or when GetString finds no entry and
            ' returns Nothing.
            Dim s As String = MLString.ResMgr.GetString(StringID.ToString)
            If s Is Nothing Then Return Text
            Return s
        Catch ex As Exception
            Return Text
        End Try
    End Function

    ''' <summary>
    ''' Has no fallback: a missing entry yields Nothing and lookup exceptions reach the caller.
    ''' </summary>
    Public Function ml_resource(ByVal StringID As Integer) As String
        Return MLString.ResMgr.GetString(StringID.ToString)
    End Function

End Module
