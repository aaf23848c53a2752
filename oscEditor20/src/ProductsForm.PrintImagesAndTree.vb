Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data
Imports System.Data.OleDb
Imports System.Net
Imports System.IO
Imports System.Web.HttpUtility
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraExport
Imports DevExpress.XtraGrid.Export
Imports DevExpress.Data
Imports System.ComponentModel
Imports VB = Microsoft.VisualBasic
Imports CoreLab.MySql


Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows a print preview of the first row of the product details grid on MainForm's products
    ''' grid form, not of a control on this form. The wait cursor is saved first and restored after
    ''' either branch; ShowPreview exceptions are caught and shown, so the restore line is still
    ''' reached.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemPrint2.ItemClick
        Dim SaveCursor As System.Windows.Forms.Cursor = System.Windows.Forms.Cursor.Current
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If PrintHelper.IsPrintingAvailable Then
            Try
                PrintHelper.ShowPreview(MainForm.frmProductsGrid.vgProductDetails.Rows(0))
            Catch ex As Exception
                MessageBox.Show("Printing error " & ex.Message)
            End Try
        Else
            MessageBox.Show(Me, "XtraPrinting Library is not found...", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Cursor.Current = SaveCursor
    End Sub

    ''' <summary>
    ''' Same preview flow as the details print above, but it previews the category tree on
    ''' MainForm's products grid form. A failure is reported with its own "Printing error 2" prefix.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemPrint1.ItemClick
        Dim SaveCursor As System.Windows.Forms.Cursor = System.Windows.Forms.Cursor.Current
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If PrintHelper.IsPrintingAvailable Then
            Try
                PrintHelper.ShowPreview(MainForm.frmProductsGrid.TreeList1)
            Catch ex As Exception
                MessageBox.Show("Printing error 2 " & ex.Message)
            End Try
        Else
            MessageBox.Show(Me, "XtraPrinting Library is not found...", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Cursor.Current = SaveCursor
    End Sub

    ''' <summary>
    ''' Downloads one product image from MainForm.imagepath plus ImageName into a matching path
    ''' under StartupPath\images\, and records that local path in MainForm.CurrentImagePath for the
    ''' image editor below. ImageName keeps forward slashes for the URL and gets backslashes for the
    ''' local path; for example "sub/a.jpg" becomes StartupPath\images\sub\a.jpg.
    ''' </summary>
    Private Sub DownloadImage(ByVal ImageName As String)
        Dim strTo As String
        Dim ImageFrom As String
        ImageFrom = MainForm.imagepath & ImageName

        strTo = Application.StartupPath
        ImageName = ImageName.Replace("/", "\")
        strTo = strTo & "\images\" & ImageName
        Dim imagesDir As String = Path.GetFullPath(Application.StartupPath & "\images\")
        ' GetFullPath resolves any ".." segments before the prefix test. A name such as "../x.jpg"
        ' resolves to StartupPath\x.jpg and is rejected before CurrentImagePath is touched.
        If Not Path.GetFullPath(strTo).StartsWith(imagesDir, StringComparison.OrdinalIgnoreCase) Then
            Console.Write("Error Image " & ImageName)
            Exit Sub
        End If
        ' CurrentImagePath is set before the download, so it points at this file even if the
        ' download below fails.
        MainForm.CurrentImagePath = strTo
        Dim f1 As FileInfo

        f1 = New FileInfo(strTo)
        Dim dir As DirectoryInfo = f1.Directory

        ' DirectoryInfo.Create also creates missing parent folders, so nested image subfolders
        ' like images\sub\ are made in one step.
        If Not dir.Exists Then
            dir.Create()
            Console.Write(ControlChars.NewLine & "Directory created " & strTo)
        Else
            Console.Write(ControlChars.NewLine & "Directory exists " & strTo)
        End If
        ImageName = ImageName.Replace("\", "/")
        Dim request As New WebClient
        Try
            ' Download errors are only written to the console and are not rethrown. The WebClient
            ' is disposed in Finally on both paths, and the URL/path log line after the Try runs
            ' in every case.
            request.DownloadFile(ImageFrom, strTo) ' Try to download
        Catch ex As Exception
            Console.Write("Error Image " & ex.Message) ' Display error
        Finally
            request.Dispose()
        End Try
        Console.Write("Image URL: " & ImageFrom & " Path " & strTo)
    End Sub

    ''' <summary>
    ''' Builds an INSERT into the prefixed "specials" table for MainForm.ProductNbr with status 0
    ''' and passes it to MainForm.ShowMessages tagged "insert". For example, with a prefix "osc_"
    ''' and ProductNbr 42 it sends "INSERT INTO osc_specials (products_id,status) VALUES (42,0)".
    ''' </summary>
    Public Function InsertSpecial()

        Dim StringInsert As String
        Dim TableName As String
        Dim Message As String
        Dim SpecialsNbr As String = 0

        TableName = MainForm.TablePrefix & "specials"

        Dim FieldsArr As String = ""
        Dim ValuesArr As String
        Dim fields As String = "products_id,status"

        Try

            StringInsert = "INSERT INTO " & TableName & " (" & fields & ") VALUES (" & MainForm.ProductNbr & ",0)"
            MainForm.ShowMessages(0, StringInsert, "insert", 0)

        Catch exc As Exception
            MessageBox.Show("Error Inserting Special 1:" & exc.Message)
        End Try

        ' If MainForm.LastInsertID is still empty after the insert call, a fixed fallback value is
        ' stored so it is not left empty.
        If MainForm.LastInsertID = "" Then
            MainForm.LastInsertID = 111
        End If
    End Function

    ''' <summary>
    ''' Applies the chosen language to the product grid filter, the category tree filter and the
    ''' categories DataView. While MainForm.Init is 1, the lookup's value is not copied into
    ''' MainForm.Language, so the existing language is used. Example: CategoryNbr 5 and Language 2
    ''' give the grid filter "[f1] = '5' and [f19]='2'" and the tree filter "[f4] = '2'".
    ''' </summary>
    Private Sub luLanguages_EditValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles luLanguages.EditValueChanged
        Dim FilterString As String
        Dim FilterStringTree As String 'Will be applied for TreeList when language changed!
        Dim TableName As String
        If MainForm.Init <> 1 Then
            MainForm.Language = luLanguages.EditValue
        End If
        FilterString = "[f1] = '" & MainForm.CategoryNbr & "' and [f19]='" & MainForm.Language & "'"
        MainForm.SetFilterString(FilterString)

        FilterStringTree = "[f4] = '" & MainForm.Language & "'"
        MainForm.SetFilterStringTree(FilterStringTree)
        MainForm.DataViewCategories.RowFilter = "[f4] = '" & MainForm.Language & "'"
    End Sub

    ''' <summary>
    ''' Shows the FTP component's error description in a message box; the error number is not shown.
    ''' </summary>
    Private Sub AxFTP_FTPError1(ByRef ErrorNumber As Integer, ByRef Description As String)
        MessageBox.Show("FTP Error Message: " & Description)
    End Sub

    ''' <summary>
    ''' Makes the focused tree node's f1 value the current category and filters the product grid to
    ''' that category in the current language. The filter is also kept in the form-level Category
    ''' field.
    ''' </summary>
    Private Sub TreeList1_AfterFocusNode1(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.NodeEventArgs) Handles TreeList1.AfterFocusNode
        Dim strStatus As String = "Category IS " & e.Node("f1")
        MainForm.CategoryNbr = e.Node("f1")
        Category = "[f1] = '" & e.Node("f1") & "' and [f19]='" & MainForm.Language & "'"
        MainForm.SetFilterString(Category)
    End Sub

    ''' <summary>
    ''' Runs the same category filter as AfterFocusNode, but for the node about to receive focus, so
    ''' the grid switches before focus moves.
    ''' </summary>
    Private Sub TreeList1_BeforeFocusNode(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.BeforeFocusNodeEventArgs) Handles TreeList1.BeforeFocusNode
        Dim strStatus As String = "Category IS " & e.Node("f1")
        MainForm.CategoryNbr = e.Node("f1")
        Category = "[f1] = '" & e.Node("f1") & "' and [f19]='" & MainForm.Language & "'"
        MainForm.SetFilterString(Category)
    End Sub

    ''' <summary>
    ''' Writes an edited tree cell back to the database as categories_name in the prefixed
    ''' categories_description table. The row is chosen by the node's f1 value as categories_id and
    ''' by the current language, whichever column was edited.
    ''' </summary>
    Private Sub TreeList1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CellValueChangedEventArgs) Handles TreeList1.CellValueChanged
        Cursor.Current = Cursors.WaitCursor
        Dim fieldSql As String = "categories_name"
        Dim tableSql As String = MainForm.TablePrefix & "categories_description"
        Dim sql As String
        Dim delimeter As String = "'"
        Dim append As String = " and language_id=" & MainForm.Language
        Dim IDValue As String = e.Node("f1")
        Try
            If fieldSql <> "" Then
                ' Backslashes are doubled and single quotes are doubled before the value goes
                ' inside quotes. For example, O'Neil\ becomes O''Neil\\.
                Dim safeValue As String = Convert.ToString(e.Value).Replace("\", "\\").Replace("'", "''")
                sql = "Update " & tableSql & " SET " & fieldSql & " = " & delimeter & safeValue & delimeter & " where categories_id = " & IDValue & append
                MainForm.ShowMessages(0, sql, "Update", 0)
                StatusBar1.Caption = MLString.ml_string(807, "Cateogory Name Updated.")
            Else
                StatusBar1.Caption = MLString.ml_string(224, "Nothing updated.")
            End If
        Catch e1 As Exception
            ' On any failure, the status bar says nothing was updated and the exception text is
            ' shown; the cursor is then set to Default, not to a saved cursor.
            StatusBar1.Caption = MLString.ml_string(224, "Nothing updated.")
            MessageBox.Show("Error updating category name: " & e1.Message)
        End Try

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Reorders the category tree by drag and drop. The drop's screen coordinates are converted to
    ''' tree coordinates to hit-test the target node. If the dragged data holds no node, or the drop
    ''' misses every node, the drop is refused.
    ''' </summary>
    Private Sub TreeList1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeList1.DragDrop
        Dim tl As TreeList = CType(sender, TreeList)
        Dim p As Point = tl.PointToClient(New Point(e.X, e.Y))
        Dim dragNode, targetNode As TreeListNode
        dragNode = GetDragNode(e.Data)
        targetNode = tl.CalcHitInfo(p).Node
        If dragNode Is Nothing OrElse targetNode Is Nothing Then
            e.Effect = DragDropEffects.None
            Return
        End If
        ' Shows both node ids, then gives the dragged node the target's index; only the position
        ' index is changed here, the node is not given a new parent.
        MessageBox.Show("dragnode=" & dragNode.Id & " targetnode=" & targetNode.Id)
        ' Drop the node.
        tl.SetNodeIndex(dragNode, tl.GetNodeIndex(targetNode))
        e.Effect = DragDropEffects.None
    End Sub
    ''' <summary>
    ''' Joins the display text of every tree column for one node, with "; " between values and "."
    ''' after the last. For example, columns A, B, C give "A; B; C."; with no columns the result is
    ''' "".
    ''' </summary>
    Private Function GetStringByNode(ByVal node As TreeListNode) As String
        Dim result As String = ""
        Dim i As Integer
        For i = 0 To TreeList1.Columns.Count - 1
            result = result & CStr(node.GetDisplayText(i)) & _
                IIf(i < TreeList1.Columns.Count - 1, "; ", ".")
        Next
        Return result
    End Function

    ''' <summary>
    ''' GetData returns Nothing when the drag data holds no TreeListNode, so the result is Nothing
    ''' for drags from other sources.
    ''' </summary>
    Private Function GetDragNode(ByVal data As IDataObject) As TreeListNode

        Return CType(data.GetData(GetType(TreeListNode)), TreeListNode)

    End Function

    ''' <summary>
    ''' Drops the category condition and filters the product grid by language only, so products of
    ''' every category are listed.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllProducts.Click
        Dim FilterString As String
        FilterString = "[f19]='" & MainForm.Language & "'"
        MainForm.SetFilterString(FilterString)
        Dim FilterStringTree As String
    End Sub

    ''' <summary>
    ''' Opens the HTML description editor modally. Any exception from showing it produces the
    ''' runtime-files message, whatever the cause.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemEditHTML.ItemClick
        Dim Edit As New DescriptionEditor
        Try

            Edit.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(MLString.ml_string(808, "Please make sure that you have installed the Microsoft VB6 Runtime files. If you have not installed VB6 Runtime, please visit http://www.downloads.example/download.php for the Link"))
        End Try

    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLoadData.ItemClick
        LoadData()

    End Sub

    ''' <summary>
    ''' Opens the catalog's product_info.php page for the current product number with the system's
    ''' default handler.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemPreview.ItemClick
        Process.Start(MainForm.URLCatalog + "/product_info.php?products_id=" + MainForm.ProductNbr)

    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemEditText.ItemClick
        Dim edit As New DescriptionTextEditor

        edit.ShowDialog()
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLanguages.ItemClick
        Dim editlang As New LangDetails
        editlang.ShowDialog()

    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAttributes.ItemClick
        Dim editattrib As New ProductsAttributes
        editattrib.ShowDialog()
    End Sub

    Private Sub SimpleButton6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rep As DetailsReport = New DetailsReport((CType(MainForm.frmProductsGrid.vgProductDetails, Control)))
        rep.ShowPreviewDialog()
    End Sub

    Private Sub GridView1_ColumnWidthChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.ColumnEventArgs) Handles GridView1.ColumnWidthChanged

    End Sub

    ''' <summary>
    ''' Each export handler follows the same order: ask for a file name, export GridView1 through a
    ''' provider, then offer to open the file. An empty name from a cancelled dialog skips both
    ''' steps.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExportExcel.ItemClick
        Dim fileName As String = ShowSaveFileDialog("Microsoft Excel Document", "Microsoft Excel|*.xls")
        If fileName <> "" Then
            ExportTo(New ExportXlsProvider(fileName))
            OpenFile(fileName)
        End If
    End Sub

    Private Sub BarButtonItemExportHTML_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExportHTML.ItemClick
        Dim fileName As String = ShowSaveFileDialog(MLString.ml_string(414, "HTML Document"), MLString.ml_string(417, "HTML Documents|*.html"))
        If fileName <> "" Then
            ExportTo(New ExportHtmlProvider(fileName))
            OpenFile(fileName)
        End If
    End Sub

    ''' <summary>
    ''' This handler writes the grid as an XML document through ExportXmlProvider.
    ''' </summary>
    Private Sub BarButtonItemExportPDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExportPDF.ItemClick
        Dim fileName As String = ShowSaveFileDialog("XML Document", "XML Documents|*.xml")
        If fileName <> "" Then
            ExportTo(New ExportXmlProvider(fileName))
            OpenFile(fileName)
        End If
    End Sub

    Private Sub BarButtonItemExportText_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExportText.ItemClick
        Dim fileName As String = ShowSaveFileDialog("Text Document", "Text Files|*.txt")
        If fileName <> "" Then
            ExportTo(New ExportTxtProvider(fileName))
            OpenFile(fileName)
        End If
    End Sub

    ''' <summary>
    ''' Opens the exported file with the shell "Open" verb after the user confirms. Any failure to
    ''' start it, such as no application being associated with the extension, shows the error box
    ''' instead.
    ''' </summary>
    Private Sub OpenFile(ByVal fileName As String)
        If MessageBox.Show(MLString.ml_string(809, "Do you want to open this file?"), "Export To...", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Try
                Dim proc As New Process
                proc.StartInfo.FileName = fileName
                proc.StartInfo.Verb = "Open"
                proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                proc.Start()
            Catch
                MessageBox.Show(Me, "Cannot find an application on your system suitable for opening the file with exported data.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Exports GridView1 through the given provider. ExpandAll = False keeps collapsed groups
    ''' collapsed in the output. A new link is created per export, and the progress handler attached
    ''' to it repaints the form during the link phase.
    ''' </summary>
    Private Sub ExportTo(ByVal provider As IExportProvider)
        Dim saveCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor
        Dim link As BaseExportLink = GridView1.CreateExportLink(provider)
        CType(link, GridViewExportLink).ExpandAll = False
        AddHandler link.Progress, AddressOf Export_Progerss
        link.ExportTo(True)
        Cursor.Current = saveCursor
    End Sub

    ''' <summary>
    ''' Shows a save dialog whose default file name is the part of Application.ProductName after its
    ''' last dot, and returns the chosen path, or "" on cancel. Example: "Company.Editor" gives
    ''' "Editor"; a name without a dot makes n 0, so the whole name is kept.
    ''' </summary>
    Private Function ShowSaveFileDialog(ByVal title As String, ByVal filter As String) As String
        Dim saveDialog As New SaveFileDialog()
        Dim sTitle As String = Application.ProductName
        Dim n As Integer = sTitle.LastIndexOf(".") + 1
        If n > 0 Then
            sTitle = sTitle.Substring(n, sTitle.Length - n)
        End If
        saveDialog.Title = "Export To " & title
        saveDialog.FileName = sTitle
        saveDialog.Filter = filter
        If (saveDialog.ShowDialog() = DialogResult.OK) Then
            Return saveDialog.FileName
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Update repaints the form while the export is in its link phase, so the window does not look
    ''' frozen during a long export.
    ''' </summary>
    Private Sub Export_Progerss(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Export.ProgressEventArgs)
        If e.Phase = DevExpress.XtraGrid.Export.ExportPhase.Link Then
            Update()
        End If
    End Sub

    Private Sub BarButtonItem4_ItemClick_2(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemImport.ItemClick
        Dim importfrm As New Import
        importfrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The toolbar's Add Product item below opens the same product details dialog as this button.
    ''' </summary>
    Private Sub btAddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddProduct.Click
        Dim editForm As New ProductDetailsForm
        editForm.ShowDialog()

    End Sub

    Private Sub BarButtonItem2_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAddProduct.ItemClick
        Dim editForm As New ProductDetailsForm
        editForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlike the tree print handler above, this previews this form's own TreeList1 rather than the
    ''' tree on MainForm's products grid form.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim SaveCursor As System.Windows.Forms.Cursor = System.Windows.Forms.Cursor.Current
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If PrintHelper.IsPrintingAvailable Then
            Try
                PrintHelper.ShowPreview(TreeList1)
            Catch ex As Exception
                MessageBox.Show("Printing error 2 " & ex.Message)
            End Try
        Else
            MessageBox.Show(Me, "XtraPrinting Library is not found...", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Cursor.Current = SaveCursor
    End Sub

    ''' <summary>
    ''' The export layout and the main layout of gcProductList's main view are kept under two
    ''' separate registry keys. Saving one never overwrites the other, and each Load button restores
    ''' only its own key.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_2(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemSaveProductList.ItemClick
        Dim key As String = "DevExpress\XtraGrid\Layouts\ExportLayout"
        gcProductList.MainView.SaveLayoutToRegistry(key)
    End Sub

    Private Sub BarButtonItem3_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLoadProductList.ItemClick
        Dim key As String = "DevExpress\XtraGrid\Layouts\ExportLayout"
        gcProductList.MainView.RestoreLayoutFromRegistry(key)
    End Sub

    Private Sub btSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSave.Click
        Dim key As String = "DevExpress\XtraGrid\Layouts\MainLayout"
        gcProductList.MainView.SaveLayoutToRegistry(key)
    End Sub

    Private Sub btLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLoad.Click
        Dim key As String = "DevExpress\XtraGrid\Layouts\MainLayout"
        gcProductList.MainView.RestoreLayoutFromRegistry(key)
    End Sub


    Private Sub ImageEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageEdit1.EditValueChanged

    End Sub

    ''' <summary>
    ''' A picture the user loads or pastes into ImageEdit1 replaces the selected product's image:
    ''' it is saved over the downloaded copy (MainForm.CurrentImagePath) and uploaded by FTP under
    ''' the same name below the FTP images folder.
    ''' </summary>
    Private Sub ImageEdit1_Modified(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageEdit1.Modified
        ' Takes the image's relative name by cutting the StartupPath\images\ prefix off
        ' CurrentImagePath. For example, with StartupPath C:\App and a path
        ' C:\App\images\sub\a.jpg, Mid starts at position 15 and yields "sub\a.jpg". An empty
        ' CurrentImagePath yields "" and the handler stops.
        Dim imageName As String = Mid(MainForm.CurrentImagePath, Len(Application.StartupPath & "\images\") + 1)
        If ImageEdit1.Image Is Nothing Or imageName = "" Then Exit Sub
        ' The edited picture is copied into a new Bitmap, and that copy is what is shown, kept in
        ' MainForm.imageObject and saved.
        Dim newImage As New Bitmap(ImageEdit1.Image)
        ' The save format follows the file's extension, compared in lower case: .gif and .png keep
        ' their formats, and any other extension is saved as JPEG.
        Dim format As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
        If LCase(Path.GetExtension(imageName)) = ".gif" Then format = System.Drawing.Imaging.ImageFormat.Gif
        If LCase(Path.GetExtension(imageName)) = ".png" Then format = System.Drawing.Imaging.ImageFormat.Png
        PictureBox1.Image = newImage
        ' The old picture was read from the same file and holds it open until disposed.
        If Not MainForm.imageObject Is Nothing Then MainForm.imageObject.Dispose()
        MainForm.imageObject = newImage
        Try
            ' The local file is overwritten first, then the same file is uploaded. The remote name
            ' is the relative name with forward slashes under the FTP images folder. The status
            ' bar changes only when PutFileProgress returns True. Disconnect runs only after a
            ' successful connect, and any exception from the save or the FTP calls is shown in a
            ' message box.
            newImage.Save(MainForm.CurrentImagePath, format)
            AxFTP.Host = MainForm.FTPHost
            AxFTP.InitDir = MainForm.FTPImages
            AxFTP.UserName = MainForm.FTPUser
            AxFTP.Password = MainForm.FTPPassword
            If AxFTP.connect() = True Then
                If AxFTP.PutFileProgress(imageName.Replace("\", "/"), MainForm.CurrentImagePath) = True Then StatusBar1.Caption = "Image uploaded: " & imageName
                AxFTP.Disconnect()
            Else
                MessageBox.Show(MLString.ml_string(357, "FTP connection failed - please check host, user and password!"))
            End If
        Catch ex As Exception
            MessageBox.Show("Image upload error: " & ex.Message)
        End Try
    End Sub

End Class
