' An about dialog that, on load, fills its labels with the version, UI culture and license state
' read from MainForm, and closes when its button is clicked.
Imports System.Threading

Public Class AboutOSC

  Public Sub New()
    InitializeComponent()
  End Sub

  Private Sub AboutOSC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Element 1 of the comma-split assembly full name is the " Version=..." segment, including its
    ' leading space.
    txtVersion.Text = "oscEditor " & System.Reflection.Assembly.GetExecutingAssembly.FullName.Split(","c)(1) & " " & Thread.CurrentThread.CurrentUICulture.DisplayName & " " & Thread.CurrentThread.CurrentUICulture.Name & " " & MainForm.ExpireMode
    lbBuild.Text = "Build " & MainForm.Version
    lblLicense.Text = "License: Trial " & MainForm.ISDemo & " Days Left " & MainForm.DaysLeft & " Lic " & MainForm.Licensed & " Exp " & MainForm.Expired
  End Sub

  Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
    Me.Close()
  End Sub

End Class
