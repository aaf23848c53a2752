' Entry point: installs a global exception handler, shows a blocking language selection before any
' main window exists, then runs MainForm, reporting a startup failure together with version
' details.
Imports System
Module modMain

    <STAThread()> _
    Sub main()
        UnhandledExceptionManager.AddHandler(False)


        Dim Select_Language As New SelectLanguage()
        Select_Language.LoadSettingsAndShow(False)
        Select_Language.Dispose()
        Select_Language = Nothing

        Try
            Application.Run(New MainForm)
        Catch ex As Exception
            ' Split(","c)(1) takes the second comma-separated part of the assembly's full name,
            ' which is the " Version=..." part.
            MessageBox.Show("Unable to run application: " & ex.Message & vbCrLf & "(oscEditor " & Reflection.Assembly.GetExecutingAssembly.FullName.Split(","c)(1) & "  " & MainForm.ExpireMode & " " & MainForm.Version & ")")
        End Try


    End Sub

End Module
