' Sets up the products form's window and toolbar. Each time the form is activated, it removes
' Close from its system menu through user32 calls. When it loads, it links the bar manager to the
' dock manager, sends grid navigator clicks to a handler, hides the details grid and disables the
' toolbar commands.
Imports System
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Drawing
Imports System.Drawing.SystemIcons
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Resources
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.Control
Imports System.Drawing.Printing
Imports MySql.Data.Types
Imports MySql.Data.MySqlClient
Imports CoreLab.MySql
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars

Partial Public Class ProductsForm
Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

#End Region

#Region "Disable Close Button"

	Private Sub ProductsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
		Dim iMenu As Integer
		Try
			' Passing 0 asks for the window menu handle that can be changed, rather than resetting
			' the menu to its default.
			iMenu = GetSystemMenu(Me.Handle.ToInt32, 0)

			Call RemoveMenu(iMenu, SC_CLOSE, MF_BYCOMMAND)
			' Redraws the menu so the removal shows at once; this runs on every activation, and
			' the result of RemoveMenu is not checked.
			Call DrawMenuBar(Me.Handle.ToInt32)
		Catch
			' user32 is Windows-only; elsewhere the close button stays.
		End Try
	End Sub
#End Region

	Private Sub ProductsGrid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

		BarManager1.DockManager = DockManager1

        ' Subscribed at runtime, so each load of the form adds one handler for navigator button
        ' clicks.
        AddHandler gcProductList.EmbeddedNavigator.ButtonClick, AddressOf Grid_DataNavigator1_ButtonClick
		' The details grid and each toolbar command listed below start off when the form loads.
		Me.vgProductDetails.Visible = False
        Me.BarButtonItemEditHTML.Enabled = False
        Me.BarButtonItemEditText.Enabled = False
        Me.BarButtonItemPreview.Enabled = False
        Me.BarButtonItemLanguages.Enabled = False
        Me.BarButtonItemAttributes.Enabled = False
        Me.BarButtonItemImport.Enabled = False
		Me.BarButtonItemAddProduct.Enabled = False
		Me.ShowAllProducts.Enabled = False

	End Sub

End Class
