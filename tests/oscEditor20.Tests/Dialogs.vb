''' <summary>
''' Answers the modal dialogs and message boxes that the program shows while a test runs: each one is
''' recorded (title and text) and closed by clicking the button named in Answer, else by closing it.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Public Answer As String = "OK"
    Public OnDialog As Action(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 150}

    Public Sub New(Optional answer As String = "OK")
        Me.Answer = answer
        Ticker.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal Then Continue For
            Seen.Add(f.Text & ": " & String.Join(" ", AllText(f)))
            If OnDialog IsNot Nothing Then OnDialog(f) : If Not f.Visible Then Continue For
            Dim b = AllControls(f).OfType(Of Button).FirstOrDefault(Function(x) x.Text.Replace("&", "") = Answer)
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    Public Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Private Shared Function AllText(f As Form) As IEnumerable(Of String)
        ' Mono draws a message box's text instead of putting it in a control: it is in a private field.
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim boxText = If(field Is Nothing, "", CStr(field.GetValue(f)))
        Return {boxText}.Concat(AllControls(f).Select(Function(x) x.Text)).Where(Function(t) t <> "")
    End Function

    ''' <summary>Runs the message loop for a while, so that shown forms lay out and timers fire.</summary>
    Public Shared Sub Pump(Optional ms As Integer = 200)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Function Said(part As String) As Boolean
        Return Seen.Any(Function(s) s.Contains(part))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        Ticker.Dispose()
    End Sub
End Class
