Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Resources
Imports Manco.Licensing
Imports System.Web

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm
    Implements Manco.Licensing.ILicenseKeyProvider

    ''' <summary>
    ''' The members from here down to ProtectedStorage answer the license library through
    ''' ILicenseKeyProvider, and each getter returns a fixed value except HttpServer, which forwards
    ''' to the license field.
    ''' </summary>
    Public ReadOnly Property LicenseParameters() As String Implements Manco.Licensing.ILicenseKeyProvider.LicenseParameters
        Get
            Return "YOUR_LICENSE_PARAMETERS"
        End Get
    End Property

    Public ReadOnly Property LicenseKey() As String Implements Manco.Licensing.ILicenseKeyProvider.LicenseKey
        Get
            Return "YOUR_LICENSE_KEY"
        End Get
    End Property
    Public ReadOnly Property LicenseFileName() As String Implements Manco.Licensing.ILicenseKeyProvider.LicenseFileName
        Get
            Return "osc.ini"
        End Get
    End Property
    ''' <summary>
    ''' When license is Nothing, the getter returns Nothing and the setter drops the assigned value,
    ''' so a value set before license exists is not kept.
    ''' </summary>
    Public Property HttpServer() As HttpServerUtility Implements Manco.Licensing.ILicenseKeyProvider.HttpServer
        Get
            If license IsNot Nothing Then Return license.HttpServer
            Return Nothing
        End Get
        Set(ByVal Value As HttpServerUtility)
            If license IsNot Nothing Then license.HttpServer = Value
        End Set
    End Property
    ''' <summary>
    ''' BypassExpirationCheck, UseMachineKeyStore, EmbeddedOnly and BypassSignatureForEmbedded all
    ''' return False on every call.
    ''' </summary>
    Public ReadOnly Property BypassExpirationCheck() As Boolean Implements Manco.Licensing.ILicenseKeyProvider.BypassExpirationCheck
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property UseMachineKeyStore() As Boolean Implements Manco.Licensing.ILicenseKeyProvider.UseMachineKeyStore
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property EmbeddedOnly() As Boolean Implements Manco.Licensing.ILicenseKeyProvider.EmbeddedOnly
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property BypassSignatureForEmbedded() As Boolean Implements Manco.Licensing.ILicenseKeyProvider.BypassSignatureForEmbedded
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property ServiceIndex() As Integer Implements Manco.Licensing.ILicenseKeyProvider.ServiceIndex
        Get
            Return 1
        End Get
    End Property
    ''' <summary>
    ''' The 0 is converted to the ProtectedStorage enum member whose value is zero.
    ''' </summary>
    Public ReadOnly Property ProtectedStorage() As ProtectedStorage Implements Manco.Licensing.ILicenseKeyProvider.ProtectedStorage
        Get
            Return 0
        End Get
    End Property

    Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        ' A new dialog is built on each click and disposed once the call returns.
        Dim sl As New SelectLanguage
        sl.LoadSettingsAndShow(True)
        sl.Dispose()
        sl = Nothing
    End Sub

    ''' <summary>
    ''' Opens the same language dialog as the BarButtonItem11 handler, building a new SelectLanguage
    ''' on each click and disposing it once LoadSettingsAndShow returns.
    ''' </summary>
    Private Sub BarButtonItem12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        Dim sl As New SelectLanguage
        sl.LoadSettingsAndShow(True)
        sl.Dispose()
    End Sub

    ''' <summary>
    ''' Disabling the button first stops further clicks on this item while the screen is open.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemProductsModule.ItemClick
        BarButtonItemProductsModule.Enabled = False
        ' MdiParent has to be set before Show so the screen opens inside the main window rather
        ' than as a separate top-level window.
        frmProductsGrid.MdiParent = Me
        frmProductsGrid.Show()
    End Sub

    ''' <summary>
    ''' Follows the same order as the products item: disable, set MdiParent, then Show. Show does
    ''' not wait for the form to close, so the button is still disabled when this handler returns.
    ''' </summary>
    Private Sub BarButtonItemCustomersModule_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemCustomersModule.ItemClick
        BarButtonItemCustomersModule.Enabled = False
        frmCustomers.MdiParent = Me
        frmCustomers.Show()
    End Sub

    ''' <summary>
    ''' frmOrders is the form whose gcOrders grid CreateOrdersList rebinds to each freshly built
    ''' orders table, so that loader works on this same form reference.
    ''' </summary>
    Private Sub BarButtonItemOrders_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemOrders.ItemClick
        BarButtonItemOrders.Enabled = False
        frmOrders.MdiParent = Me
        frmOrders.Show()

    End Sub

    ''' <summary>
    ''' A new DumpRestore instance is created for each click, so its instance fields start from
    ''' their initial values every time.
    ''' </summary>
    Private Sub BarButtonItem10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick

        ' ShowDialog blocks the main window until the dump/restore dialog closes.
        Dim d As New DumpRestore
        d.ShowDialog()

    End Sub


End Class
