Imports System.Reflection
Imports System.Threading

''' <summary>Every form of the program opens (MainForm aside: its constructor runs the licence check).</summary>
Public Class FormsTests
    ''' <summary>
    ''' Opens each program form in turn, shows it, runs the message loop briefly and closes it,
    ''' collecting every failure so that one run reports all broken forms. Before the loop the
    ''' catalogue is loaded over the Direct connection and product 2 of category 3 is made current,
    ''' so forms that read MainForm's current product find one. The second test builds a MainForm
    ''' without its own constructor, opens the three module windows through MainForm's private click
    ''' handlers, switches between them, and asserts that no "Error:" dialog appeared. Shared
    ''' windows and handlers are restored in Finally blocks so later tests see the same state.
    ''' </summary>
    <Fact> Public Sub EveryFormOpens()
        ' Factories rather than instances, so each constructor runs inside the per-form Try and a
        ' constructor exception is recorded under that form's key instead of aborting the test.
        Dim forms As New Dictionary(Of String, Func(Of Form)) From {
            {"AboutOSC", Function() New AboutOSC}, {"ConnectForm", Function() New ConnectForm}, {"CustomerDetailsForm", Function() New CustomerDetailsForm},
            {"CustomersForm", Function() New CustomersForm}, {"DemoScreen", Function() New DemoScreen}, {"DescriptionEditor", Function() New DescriptionEditor},
            {"DescriptionTextEditor", Function() New DescriptionTextEditor}, {"DumpRestore", Function() New DumpRestore}, {"ExceptionDialog", Function() New ExceptionDialog},
            {"FTPAdvanced", Function() New FTPAdvanced}, {"Image", Function() New Image}, {"Import", Function() New Import},
            {"ListAdditionalFieldsDescr", Function() New ListAdditionalFieldsDescr}, {"ListFTP", Function() New ListFTP}, {"Modules", Function() New Modules},
            {"OrdersForm", Function() New OrdersForm}, {"ProductDetails", Function() New ProductDetails}, {"ProductDetailsForm", Function() New ProductDetailsForm},
            {"ProductsAttributes", Function() New ProductsAttributes}, {"ProductsForm", Function() New ProductsForm}, {"ProductsTreelist", Function() New ProductsTreelist},
            {"SQL", Function() New SQL}, {"SelectLanguage", Function() New SelectLanguage}, {"TestGridForm", Function() New TestGridForm},
            {"Wizard", Function() New Wizard}, {"registration", Function() New registration}, {"settings", Function() New settings},
            {"LangDetails", Function() New LangDetails}, {"Languages", Function() New Languages}, {"ListAdditionalFields", Function() New ListAdditionalFields}}
        ' current names the form being processed, because the thread-exception handler only gets
        ' the exception and needs this to label its entry.
        Dim failed As New List(Of String), current As String = Nothing
        ' An exception in a handler run by the message loop arrives here, not at Show.
        Dim caught As ThreadExceptionEventHandler = Sub(s, e) failed.Add(current & ": " & e.Exception.GetBaseException().ToString())
        ' The product tools open on the product picked in the loaded catalogue, as the products window leaves it.
        Shop.Use("Direct")
        ' OnItemClick is non-public on BarItem, so reflection is the way to raise the Load Data
        ' button's click handlers without a toolbar click.
        GetType(DevExpress.XtraBars.BarItem).GetMethod("OnItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(MainForm.frmProductsGrid.BarButtonItemLoadData, Nothing)
        MainForm.SetFilterString("[f1] = '3' and [f19]='1'")
        MainForm.ProductNbr = "2"
        Dim grid = MainForm.frmProductsGrid.GridView1
        ' RowNbr is the grid index of the first row whose column 1 shows "2"; First throws if the
        ' filter hides product 2, which fails the test before any form opens.
        MainForm.RowNbr = Enumerable.Range(0, grid.RowCount).First(Function(r) grid.GetRowCellDisplayText(r, grid.Columns(1)) = "2")
        AddHandler Application.ThreadException, caught
        Try
            Using d As New Dialogs("OK")
                For Each f In forms
                    current = f.Key
                    Try
                        Using form = f.Value.Invoke()
                            form.Show()
                            ' Pumping before Close lets work queued by Show run while current
                            ' still names this form, so an exception from it is charged to the
                            ' right form.
                            Dialogs.Pump(100)
                            form.Close()
                        End Using
                    Catch ex As Exception
                        failed.Add(f.Key & ": " & ex.GetBaseException().ToString())
                    End Try
                Next
            End Using
        Finally
            RemoveHandler Application.ThreadException, caught
            ' Cleared in Finally whatever the loop did, so later tests start with the flag off.
            MainForm.DemoScreenOpen = False
        End Try
        ' Joining with line feeds puts every failed form, with its base exception, into one
        ' assertion message.
        Assert.True(failed.Count = 0, String.Join(vbLf, failed))
    End Sub

    ''' <summary>Modules → products, customers, orders, then switching between them, with the program's exception handler.
    ''' MainForm's constructor runs the licence check: only Form's runs here, on an unconstructed MainForm.</summary>
    <Fact> Public Sub ModuleWindowsOpenAndSwitchWithoutTheExceptionDialog()
        ' GetUninitializedObject allocates a MainForm with no constructor run at all; Form's
        ' parameterless constructor is then invoked on that same object so it can be used as a
        ' window.
        Dim m = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(MainForm)), MainForm)
        GetType(Form).GetConstructor(Type.EmptyTypes).Invoke(m, Nothing)
        m.IsMdiContainer = True
        ' MainForm's own constructor never ran, so these bar item fields stay Nothing until they
        ' are set here.
        m.BarButtonItemProductsModule = New DevExpress.XtraBars.BarButtonItem
        m.BarButtonItemCustomersModule = New DevExpress.XtraBars.BarButtonItem
        m.BarButtonItemOrders = New DevExpress.XtraBars.BarButtonItem
        ' The shared module windows are saved here and put back in Finally, so other tests keep
        ' using the same instances.
        Dim kept As Form() = {MainForm.frmProductsGrid, MainForm.frmCustomers, MainForm.frmOrders}
        MainForm.frmProductsGrid = New ProductsForm : MainForm.frmCustomers = New CustomersForm : MainForm.frmOrders = New OrdersForm
        Dim windows As Form() = {MainForm.frmProductsGrid, MainForm.frmCustomers, MainForm.frmOrders}
        ' A delegate to the same static method compares equal to the one the program subscribes,
        ' which is what lets RemoveHandler in Finally detach it.
        Dim handler = CType([Delegate].CreateDelegate(GetType(ThreadExceptionEventHandler), GetType(UnhandledExceptionManager).GetMethod("ThreadExceptionHandler", BindingFlags.NonPublic Or BindingFlags.Static)), ThreadExceptionEventHandler)
        UnhandledExceptionManager.AddHandler(False)
        Try
            Using d As New Dialogs("OK")
                m.Show()
                For Each item In {"BarButtonItem4_ItemClick_1", "BarButtonItemCustomersModule_ItemClick", "BarButtonItemOrders_ItemClick"}
                    ' Each name is a private click handler, called with Nothing for both sender
                    ' and event arguments.
                    GetType(MainForm).GetMethod(item, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {Nothing, Nothing})
                    Dialogs.Pump(200)
                Next
                ' Activating each window in turn, with a pump after each, is the switching step
                ' that the MdiParent and dialog checks below cover.
                For Each w In windows : w.Activate() : Dialogs.Pump(200) : Next
                Assert.True(windows.All(Function(w) w.MdiParent Is m))
                ' Any dialog text recorded by d that starts with "Error:" counts as the exception
                ' dialog; the message lists everything seen.
                Assert.False(d.Seen.Any(Function(s) s.StartsWith("Error:")), String.Join(vbLf, d.Seen))
            End Using
        Finally
            RemoveHandler Application.ThreadException, handler
            For Each w In windows : w.Dispose() : Next
            m.Dispose()
            MainForm.frmProductsGrid = CType(kept(0), ProductsForm) : MainForm.frmCustomers = CType(kept(1), CustomersForm) : MainForm.frmOrders = CType(kept(2), OrdersForm)
        End Try
    End Sub
End Class
