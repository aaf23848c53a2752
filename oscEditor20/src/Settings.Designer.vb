Partial Class settings
    Inherits DevExpress.XtraEditors.XtraForm

    Public a As New AppSettings(AppSettings.Config.PrivateFile)
    Public FileContents As String
    Public Shared FTPDirectory As String
    Public Shared FTPSelectedDir As String
    Private components As System.ComponentModel.IContainer

    Public WithEvents AxFTP As New landeDex.clsFTPClass()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabFTP As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPHP As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabMySQL As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabURL As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabAdvanced As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FTPHost As System.Windows.Forms.TextBox
    Friend WithEvents FTPUser As System.Windows.Forms.TextBox
    Friend WithEvents FTPPassword As System.Windows.Forms.TextBox
    Friend WithEvents FTPBasedir As System.Windows.Forms.TextBox
    Friend WithEvents FTPCatalogdir As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents phpURL As System.Windows.Forms.TextBox
    Friend WithEvents tbPHPpassword As System.Windows.Forms.TextBox
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAutoConfig As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MySQLUser As System.Windows.Forms.TextBox
    Friend WithEvents MySQLDatabase As System.Windows.Forms.TextBox
    Friend WithEvents MySQLHost As System.Windows.Forms.TextBox
    Friend WithEvents cbTaxInc As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tbFTPImages As System.Windows.Forms.TextBox
    Friend WithEvents tbURLcss As System.Windows.Forms.TextBox
    Friend WithEvents tbImagesFolder As System.Windows.Forms.TextBox
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbURLWebsite As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents tbTablePrefix As System.Windows.Forms.TextBox
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tbErrorLog As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TabConnection As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnConnectDirect As System.Windows.Forms.RadioButton
    Friend WithEvents tbURLCatalog As System.Windows.Forms.TextBox
    Friend WithEvents btnConnectionPHP As System.Windows.Forms.RadioButton
    Friend WithEvents tbConnectionName As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MySQLPort As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btNextConnection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFTP As System.Windows.Forms.Label
    Friend WithEvents btNextFTP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btNextPHPScript As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btNextmySQL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MySQLPassword As System.Windows.Forms.TextBox
    Friend WithEvents TabDebug As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnCheckPHPBridge As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSQL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btImages As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btosCommerce As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btWebRoot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
