' Holds the application-wide settings, licence status and shared child forms as Shared fields, and
' checks the licence in its constructor before the main form is used. The constructor validates
' through the licensing attribute on the class and copies the result into the Shared status flags.
' It may ask for an unlock key or end the process. It then sorts the licence into valid demo,
' expired demo or registered and switches restrictions through EnableRestrictions. It shows a demo
' screen when the app is a demo or expired and AppInitialized is still False.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports landeDex
Imports CoreLab.MySql
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraVerticalGrid

<System.ComponentModel.LicenseProvider(GetType(Manco.Licensing.LicenseProvider))> Partial Public Class MainForm
	Inherits DevExpress.XtraEditors.XtraForm
	Implements Manco.Licensing.ILicenseKeyProvider

	Public Shared Version As Integer = 31 ' database version

	''' <summary>
	''' Set True in the constructor on one specific machine name; while True, an expired or invalid
	''' licence does not block startup.
	''' </summary>
	Public Shared DebugModus = False
	Public Shared Beta = True
	Public Shared ProgramVersion = 1
	Public Shared ds As New DataSet
	Public Shared DataViewCategories As New DataView
	''' <summary>
	''' Set True only when the licence is an evaluation with days left that has not expired.
	''' </summary>
	Public Shared ValidDemo As Boolean = False
	Public Shared RegisteredApplication As Boolean = False

	''' <summary>
	''' Upper bound 10 gives 11 slots (0 to 10); the Name, Caption and Active arrays of each group
	''' line up by index.
	''' </summary>
	Public Shared ProductsAddFieldName(10) As String
	Public Shared ProductsAddFieldCaption(10) As String
	Public Shared ProductsAddFieldActive(10) As Boolean
	''' <summary>
	''' Bounds (20, 2) give 21 rows of 3 columns; AddAttrFieldsRef below has 11 rows of 3.
	''' </summary>
	Public Shared AddFieldsRef(20, 2) As String
	Public Shared ProductsAddAttrFieldName(10) As String
	Public Shared ProductsAddAttrFieldCaption(10) As String
	Public Shared ProductsAddAttrFieldActive(10) As Boolean
	Public Shared AddAttrFieldsRef(10, 2) As String
	Public Shared ProductsAddDescrFieldName(10) As String
	Public Shared ProductsAddDescrFieldCaption(10) As String
	Public Shared ProductsAddDescrFieldActive(10) As Boolean
	Public Shared AddDescrFieldsRef(20, 2) As String

	Public Shared AddFieldsRefCount As Integer
	Public Shared AddFieldsRefCountTotal As Integer
	Public Shared AddFieldsRefCountCounter As Integer
	Public Shared AddDescrFieldsRefCountCounter As Integer
	Public Shared AddAttrFieldsRefCount As Integer
	Public Shared AddDescrFieldsRefCount As Integer

	''' <summary>
	''' Set True at the end of the constructor, and earlier in the expired-trial branch so the demo
	''' screen is skipped there.
	''' </summary>
	Public Shared AppInitialized As Boolean = False
	Public Shared InsertingNewRow As Boolean = False

	Dim LicenseInitialized As Boolean = False

	Public Shared TaxInc As Boolean = False
	Public Shared DemoScreenOpen As Boolean = False

	Public Shared Language As String
	Public Shared CategoryNbr As String
	Public Shared ProductNbr As String
	Public Shared RowNbr As String
	Public Shared CurrentImagePath As String
	Public Shared TablePrefix As String

	Public Shared user As String
	Public Shared pass As String
	Public Shared host As String
	Public Shared db As String
	Public Shared url As String
	Public Shared imagepath As String
	Public Shared applang As String
	Public Shared CultureName As String
	Public Shared XMLRes As String

	Public Shared LastInsertID As String

	Public Shared imageObject As System.Drawing.Image ' stores image that is added

	Public Shared FTPHost As String
	Public Shared FTPUser As String
	Public Shared FTPPassword As String
	Public Shared FTPBasedir As String
	Public Shared FTPCatalogdir As String
	Public Shared FTPImages As String

	Public Shared URLWebsite As String
	Public Shared URLCatalog As String
	Public Shared URLcss As String

	Public Shared phpPassword As String
	Public Shared ConnectionName As String
	Public Shared ConnectionType As String
	Public Shared mySQLPort As Integer

	Public Shared Init As Integer

	Public Shared TreelistLoaded As Boolean

	''' <summary>
	''' Each child form is created once, with the class's Shared fields, so every caller reaches the
	''' same instance through MainForm.
	''' </summary>
	Public Shared frmProductsTreelist As New ProductsTreelist
	Public Shared frmLanguages As New Languages
	Public Shared frmProductsGrid As New ProductsForm
	Public Shared frmCustomers As New CustomersForm
	Public Shared frmOrders As New OrdersForm
	Public Shared frmImage As New Image

	Public Shared ExpireMode As String

	Public Shared a As AppSettings = New AppSettings(AppSettings.Config.PrivateFile)
	Private Shared Writer As WriteToFile = New WriteToFile()

	Public Shared mConnection As New CoreLab.MySql.MySqlConnection
	Public Shared mySQLDataTableB As New CoreLab.MySql.MySqlDataTable

	Public Shared SQLstring As String
	Public Shared Defaultfile As String
	Public Shared FTPPassive As Boolean
	Public Shared FTPPort As String
	Public Shared FTPProxy As String
	Public Shared vgProductDet As New VGridControl
	Public Shared Datasuccess As Boolean = False
	''' <summary>
	''' Starts out as demo, expired and unlicensed until the constructor copies the real licence
	''' values over them.
	''' </summary>
	Public Shared ISDemo As Boolean = True
	Public Shared Expired As Boolean = True
	Public Shared DaysLeft As Integer = 0
	Public Shared Licensed As Boolean = False
	Public Shared filterString As String = ""

#Region " License Unit "


	Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
	Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
	Friend WithEvents DefaultBarAndDockingController1 As DevExpress.XtraBars.DefaultBarAndDockingController
	Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager

	Private components As System.ComponentModel.IContainer
	Public WithEvents StatusBar As DevExpress.XtraBars.Bar
	Friend WithEvents NavigationBar As DevExpress.XtraBars.Bar
	Friend WithEvents BarMdiChildrenListItem1 As DevExpress.XtraBars.BarMdiChildrenListItem
	Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
	Friend WithEvents BarButtoSettings As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
	Public Shared WithEvents StatusBar1 As DevExpress.XtraBars.BarStaticItem
	Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
	Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonSave As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonLoad As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarMdiChildrenListItem2 As DevExpress.XtraBars.BarMdiChildrenListItem

	Public Shared license As Manco.Licensing.License

#End Region


#Region "New License sub"

	''' <summary>
	''' Runs the whole licence check; a failed check ends the process before the form is ever shown.
	''' </summary>
	Public Sub New()
		MyBase.New()

		InitializeComponent()

		' LicenseManager.Validate asks the provider named in the class attribute and throws a
		' LicenseException if no licence can be granted.
		license = CType(System.ComponentModel.LicenseManager.Validate(GetType(MainForm), Me), Manco.Licensing.License)
		license.CallingAssembly = System.Reflection.Assembly.GetCallingAssembly()
		license.LicensedAssembly = System.Reflection.Assembly.GetExecutingAssembly()
		If Environment.MachineName.ToString = "DEVMACHINE01" Then
			DebugModus = True
		End If
		' Snapshot of the licence status; Licensed keeps the value from before any unlock key is
		' entered below, while license.IsValid is read again at each later check.
		Expired = license.IsExpired
		DaysLeft = CInt(license.DaysLeft)
		ISDemo = license.IsEvaluation
		Licensed = license.IsValid

		Console.Write(vbCrLf + "lic name: " + license.LicenseName + " key: " + license.LicenseKey + " has exp: " & license.HasExpiration)


		' And does not short-circuit, so both sides are evaluated; the dialog runs only when the
		' licence is expired outside the debug machine.
		If license.IsExpired And (DebugModus = False) Then
			Dim registration As New registration
			' The key is applied only if the dialog returns OK and the trimmed key is not empty;
			' Application.Exit only asks message loops to close, so the rest of the constructor
			' still runs.
			If registration.ShowDialog = Windows.Forms.DialogResult.OK And registration.UnlockKey.Trim <> String.Empty Then
				license.UnlockKey = registration.UnlockKey
			Else
				Application.Exit()
			End If
		End If
		If license.IsValid = False Then
			MessageBox.Show("License problem: " + license.IllegalValidator + vbCrLf)
		End If


		' The Then branch is empty on purpose; only the Else path acts, and End stops the process
		' at once.
		If license.IsValid Or (DebugModus = True) Then   ' geldige license
		Else
			MessageBox.Show("License Not Valid - please buy at www.catalog-tool.example or contact support@catalog-tool.example", "oscEditor", MessageBoxButtons.OK, MessageBoxIcon.Error)
			End
		End If
		If Licensed = True Then
			Console.Write(vbNewLine + "Licensed Application")
			EnableRestrictions(False)
		End If
		' Worked case: ISDemo True, DaysLeft 12, Expired False gives ValidDemo True with
		' restrictions off. An evaluation with DaysLeft 0 that is not expired matches neither
		' inner branch and changes nothing. A non-evaluation licence that is not valid reaches
		' End.
		Try
			If ISDemo Then
				If (DaysLeft > 0) And ISDemo And (Expired = False) Then
					ValidDemo = True
					EnableRestrictions(False)
					Console.Write("Valid Demo")
				ElseIf Expired Then
					MessageBox.Show(MLString.ml_string(780, "Trial is Expired"))
					RegisteredApplication = False
					EnableRestrictions(True)
					' Marking the app initialised here stops the demo screen below from also
					' opening after the expiry message.
					AppInitialized = True
					Console.Write("Expired")
				End If
			ElseIf (ISDemo = False) And license.IsValid Then
				RegisteredApplication = True
				EnableRestrictions(False)
				Console.Write("Fully licensed")
			Else
				End
			End If
		Catch ex As Exception
			' Any exception while sorting the licence leaves the app with restrictions switched
			' on.
			MessageBox.Show("License Status Error " + ex.Message)
			EnableRestrictions(True)
		End Try
		' The demo screen is modal, so the constructor waits until the user closes it.
		If (ISDemo = True Or Expired = True) Then

			If Not AppInitialized Then
				Dim DemoScr As DemoScreen
				DemoScr = New DemoScreen()
				LicenseInitialized = True
				DemoScr.ShowDialog()
				DemoScr = Nothing
			End If
		End If
		' Set on every path that gets this far, whichever licence branch was taken.
		LicenseInitialized = True
		AppInitialized = True

	End Sub
#End Region

#Region "Form Dispose"
	' form dispose
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' Only a managed dispose (disposing True) releases the designer's component container; the
		' base class always gets the call.
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
#End Region

#Region "Barmanager"
	Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
	Friend WithEvents BarButtonItemRegister As DevExpress.XtraBars.BarButtonItem
#End Region

	Private DemoScr As DemoScreen

	Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem

	''' <summary>
	''' Per-instance printing system and grid print link.
	''' </summary>
	Private ps As New PrintingSystem
	Private printLink As New DataGridLink
	''' <summary>
	''' Shared, so these command, connection and table objects are the same for every MainForm
	''' instance.
	''' </summary>
	Public Shared WithEvents mySqlSelectCommand As CoreLab.MySql.MySqlCommand
	Public Shared WithEvents MySqlConnection As CoreLab.MySql.MySqlConnection
	Public Shared WithEvents MySqlDataTable As CoreLab.MySql.MySqlDataTable
	Friend WithEvents MySqlConnection1 As CoreLab.MySql.MySqlConnection
	Friend WithEvents MySqlConnection2 As CoreLab.MySql.MySqlConnection
	Friend WithEvents MySqlCommand4 As CoreLab.MySql.MySqlCommand
	Friend WithEvents MySqlConnection5 As CoreLab.MySql.MySqlConnection
	Friend WithEvents BarButtonItemCustomersModule As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonItemProductsModule As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents MySqlMonitor1 As CoreLab.MySql.MySqlMonitor
	Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
	Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
	''' <summary>
	''' Created with the form; WithEvents lets handlers on this form receive the FTP client's
	''' events.
	''' </summary>
	Public WithEvents AxFTP As New landeDex.clsFTPClass
	Friend WithEvents BarButtonItemOrders As DevExpress.XtraBars.BarButtonItem

End Class
