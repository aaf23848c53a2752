' Declares the product-editing window, a DevExpress form built from a product grid, a category
' tree list, a vertical details grid, a language lookup, an image editor and dockable panels, plus
' a toolbar with text-edit and export items. Some state is kept in Shared fields, so every
' instance and other classes see the same values. The constructor creates the FTP client and a
' grid view before InitializeComponent builds the designer controls. Dispose releases the
' designer's component container before the base form cleans up.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraVerticalGrid

Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private InsertingNewRow As Boolean = False
    ''' <summary>
    ''' These Shared values belong to the type rather than a form instance, so a second open
    ''' ProductsForm reads and overwrites the same language, category and product ID.
    ''' </summary>
    Public Shared language As Integer
    Public Shared Category As String
    Public Shared ProdID As String

    ''' <summary>
    ''' Created once when the type is first used and shared by all instances, so any filter or sort
    ''' set on this view is seen everywhere it is read.
    ''' </summary>
    Public Shared DataViewCategories As New DataView

    ''' <summary>
    ''' Win32 calls for editing a window's system menu: GetSystemMenu gets the menu handle,
    ''' RemoveMenu deletes an item, and DrawMenuBar repaints the menu so the change shows.
    ''' </summary>
    Private Declare Function RemoveMenu Lib "user32" Alias "RemoveMenu" (ByVal hMenu As Integer, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
    Private Declare Function DrawMenuBar Lib "user32" Alias "DrawMenuBar" (ByVal hWnd As Integer) As Integer
    Private Declare Function GetSystemMenu Lib "user32" Alias "GetSystemMenu" (ByVal hWnd As Integer, ByVal bRevert As Integer) As Integer
    ''' <summary>
    ''' With this flag, RemoveMenu reads its position argument as a command ID such as SC_CLOSE, not
    ''' as a zero-based index.
    ''' </summary>
    Private Const MF_BYCOMMAND = &H0&
    ''' <summary>
    ''' Standard Windows system-menu command IDs: close, maximize, minimize, move, restore and size.
    ''' </summary>
    Private Const SC_CLOSE = &HF060
    Private Const SC_MAXIMIZE = &HF030
    Private Const SC_MINIMIZE = &HF020
    Private Const SC_MOVE = &HF010
    Private Const SC_RESTORE = &HF120
    Private Const SC_SIZE = &HF000

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive this FTP client's events.
    ''' </summary>
    Public WithEvents AxFTP As landeDex.clsFTPClass

    ''' <summary>
    ''' Separate from the designer's GridView1, and built in the constructor before
    ''' InitializeComponent runs.
    ''' </summary>
    Public WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView

    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents gcProductList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents luLanguages As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageEdit1 As DevExpress.XtraEditors.ImageEdit
    Friend WithEvents vgProductDetails As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents StatusBar1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ShowAllProducts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarButtonItemEditText As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItemExportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExportHTML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExportPDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExportText As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelContainer3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanelLanguage As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanelCategories As DevExpress.XtraBars.Docking.DockPanel

    ''' <summary>
    ''' The FTP client and GridView are created first, then InitializeComponent builds and wires the
    ''' designer controls.
    ''' </summary>
    Public Sub New()
        Me.AxFTP = New landeDex.clsFTPClass()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView(Me.gcProductList)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only disposes the container when called through Dispose, not from the finalizer, then always
    ''' lets the base form release its own resources.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
