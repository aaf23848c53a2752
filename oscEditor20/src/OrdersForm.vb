' Declares an orders form built on a DevExpress form, whose bar manager and dock manager host
' docked panels with a search box and buttons, a lookup editor, an orders grid, a vertical grid of
' one order's details, grids of ordered products and an orders summary, and a reports menu with an
' invoice item. The controls are declared WithEvents so handlers can bind to them by Handles
' clauses, and the constructor builds their layout through InitializeComponent. Shared fields hold
' a customer view and load flags common to every instance, and user32 declarations with
' system-command constants reach the window's system menu.
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Configuration
Imports DevExpress.XtraEditors.Base
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraEditors


Partial Public Class OrdersForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanelOrders As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btShowSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btShowLast As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btShowAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcOrders As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StatusBar1 As DevExpress.XtraBars.Bar

    Friend WithEvents vgOrdersDetails As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents gcOrderedProducts As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcOrdersSummary As DevExpress.XtraGrid.GridControl
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItemReports As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItemReportsInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents DockPanelSelection As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents btInvoice As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Held per instance, unlike the Shared members that follow.
    ''' </summary>
    Private SQL As String
    ''' <summary>
    ''' Shared, so one DataView is created with the type and every OrdersForm reads and writes that
    ''' same view.
    ''' </summary>
    Public Shared DataViewCustomers As New DataView
    ''' <summary>
    ''' These Shared flags start False and keep their value across form instances, so a flag set by
    ''' one form is seen by later ones.
    ''' </summary>
    Public Shared CountriesLoaded As Boolean = False
    Public Shared ZonesLoaded As Boolean = False
    Public Shared CustomersLoaded As Boolean = False
    ''' <summary>
    ''' MF_BYCOMMAND is zero, and with it RemoveMenu reads nPosition as a command identifier, such
    ''' as the SC_ values below, rather than a zero-based menu position.
    ''' </summary>
    Const MF_BYCOMMAND As Long = &H0&

    ''' <summary>
    ''' Win32 system-command identifiers for the system menu's Maximize, Minimize, Move, Restore and
    ''' Size entries.
    ''' </summary>
    Const SC_MAXIMIZE As Integer = &HF030
    Const SC_MINIMIZE As Integer = &HF020
    Const SC_MOVE As Integer = &HF010
    Const SC_RESTORE As Integer = &HF120
    Const SC_SIZE As Integer = &HF000

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' RemoveMenu returns nonzero when the entry was removed.
    ''' </summary>
    Private Declare Function RemoveMenu Lib "user32" (ByVal hMenu As Integer, _
       ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer

    ''' <summary>
    ''' A change to the system menu shows only after the menu bar is redrawn.
    ''' </summary>
    Private Declare Function DrawMenuBar Lib "user32" (ByVal hWnd As Integer) As Integer
    ''' <summary>
    ''' A zero bRevert returns the window's current system menu for editing, and a nonzero value
    ''' resets it to the default.
    ''' </summary>
    Private Declare Function GetSystemMenu Lib "user32" (ByVal hWnd As Integer, ByVal bRevert As Integer) As Integer


    ''' <summary>
    ''' InitializeComponent runs first so the WithEvents fields exist before any handler or caller
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call; from the finalizer only the base
        ' cleanup runs.
        If disposing Then
            ' components stays Nothing when the designer adds no component to it.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs in both cases so the form frees its controls and window handle.
        MyBase.Dispose(disposing)
    End Sub
End Class
