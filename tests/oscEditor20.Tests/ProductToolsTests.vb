Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraBars

''' <summary>Products window tools: description editors, languages, CSV preview, export, layouts, print preview.</summary>
Public Class ProductToolsTests
    ''' <summary>
    ''' Exercises the products window's tool buttons: HTML and text description editors, the
    ''' language list, CSV import preview, exports, grid layout and print preview. LoadAndSelect
    ''' loads the catalogue and makes product 2 of category 3 current, then a tool is clicked
    ''' through reflection and the form it opens is driven from a Dialogs OnDialog callback. Results
    ''' are checked in both the database (Descr) and the in-memory Products table (InMemory), and
    ''' Finally blocks write the original description back and delete temporary files. Products is
    ''' the shared products window, read when the test class is constructed.
    ''' </summary>
    Private ReadOnly Products As ProductsForm = MainForm.frmProductsGrid

    ''' <summary>Loads the catalogue (Load Data) and selects product 2 as a click on its grid row does, with the grid showing category 3 in language 1.</summary>
    Private Sub LoadAndSelect(connectionType As String)
        Shop.Use(connectionType)
        Click(Products.BarButtonItemLoadData)
        MainForm.Language = "1"
        MainForm.SetFilterString("[f1] = '3' and [f19]='1'")
        MainForm.ProductNbr = "2"
        ' Picks the grid index of product 2, found by the display text of column 1; First throws
        ' if the filter leaves product 2 out.
        MainForm.RowNbr = Enumerable.Range(0, Products.GridView1.RowCount).First(Function(r) Products.GridView1.GetRowCellDisplayText(r, Products.GridView1.Columns(1)) = "2")
    End Sub

    Private Shared Sub Click(item As BarItem)
        ' OnItemClick is non-public on BarItem, so reflection raises the item's click handlers as
        ' a toolbar click would.
        GetType(BarItem).GetMethod("OnItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    Private Shared Function Descr(product As Integer, language As Integer) As String
        ' Shop.Scalar binds @p0 and @p1 to the arguments in the order they are given.
        Return CStr(Shop.Scalar("select products_description from products_description where products_id=@p0 and language_id=@p1", product, language))
    End Function

    Private Shared Function InMemory(product As Integer, language As Integer) As String
        ' Finds the row by product in f2 and language in f19 and returns its description from f18;
        ' indexing (0) throws if no row matches.
        Return MainForm.ds.Tables("Products").Select("[f2]='" & product & "' and [f19]='" & language & "'")(0)("f18").ToString
    End Function

    Private Shared Sub SetDescr(product As Integer, language As Integer, text As String)
        ' The parameter order matches the placeholders: @p0 product, @p1 language, @p2 new text.
        Shop.Scalar("update products_description set products_description=@p2 where products_id=@p0 and language_id=@p1", product, language, text)
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub HtmlEditorUploadsImagesAndSavesDescription(connectionType As String)
        LoadAndSelect(connectionType)
        ' before is the stored text of product 2 in language 1; others, product 1 in language 2,
        ' is checked afterwards to prove that the save touched only one row.
        Dim before = Descr(2, 1), others = InMemory(1, 2)
        ' A GUID in the name keeps files from separate runs apart, so cleanup deletes only this
        ' run's upload.
        Dim name = "upload_" & Guid.NewGuid.ToString("N") & ".png"
        ' uploaded is where the upload is expected to appear in the catalogue's image directory.
        Dim local = Path.Combine(Path.GetTempPath(), name), uploaded = Path.Combine("/tmp/osc-run/www/catalog/images", name)
        ' Any bytes will do; the editor only has to find a local file to upload.
        File.WriteAllBytes(local, {137, 80, 78, 71})
        Dim editor As DescriptionEditor = Nothing, loaded As String = Nothing
        Try
            Using d As New Dialogs()
                d.OnDialog = Sub(f)
                                 If TypeOf f IsNot DescriptionEditor Then Return
                                 editor = f
                                 ' loaded records what the editor opened with, so the test can
                                 ' check that it shows the stored description.
                                 loaded = editor.AxHTMLed2.DocumentHTML
                                 ' The img src points at a local path, which the save is expected
                                 ' to upload and rewrite.
                                 editor.AxHTMLed2.DocumentHTML = "<p>New</p><img src=""" & local & """>"
                                 editor.SimpleButton1.PerformClick()
                             End Sub
                Click(Products.BarButtonItemEditHTML)
            End Using
            ' After the save the src holds MainForm.imagepath plus the file name instead of the
            ' local temp path.
            Dim saved = "<p>New</p><img src=""" & MainForm.imagepath & name & """>"
            Assert.Equal(before, loaded)
            Assert.True(File.Exists(uploaded))
            Assert.Equal(saved, Descr(2, 1))
            Assert.Equal(saved, InMemory(2, 1))
            Assert.Equal(others, InMemory(1, 2))
            Assert.Equal("FTP: " & name & " uploaded", editor.StatusBar1.Text)
        Finally
            ' Restores the description even when an assertion failed, so tests that run later read
            ' the original text.
            SetDescr(2, 1, before)
            File.Delete(local)
            File.Delete(uploaded)
        End Try
    End Sub

    <Fact>
    Public Sub HtmlEditorShowsFtpErrorInStatusBar()
        LoadAndSelect("Direct")
        Dim before = Descr(2, 1)
        ' Points FTP at a port where nothing listens, so the upload triggered by saving fails.
        MainForm.FTPHost = "127.0.0.1:1"
        ' GetTempFileName creates an empty file, which is enough for the editor to attempt an
        ' upload.
        Dim local = Path.GetTempFileName()
        Dim editor As DescriptionEditor = Nothing
        Try
            Using d As New Dialogs()
                d.OnDialog = Sub(f)
                                 If TypeOf f IsNot DescriptionEditor Then Return
                                 editor = f
                                 editor.AxHTMLed2.DocumentHTML = "<img src=""" & local & """>"
                                 editor.SimpleButton1.PerformClick()
                             End Sub
                Click(Products.BarButtonItemEditHTML)
            End Using
            ' The failure is reported in the editor's status bar text, which starts with "FTP
            ' Error:".
            Assert.StartsWith("FTP Error:", editor.StatusBar1.Text)
        Finally
            Shop.Use("Direct")
            SetDescr(2, 1, before)
            File.Delete(local)
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub TextEditorSavesDescription(connectionType As String)
        LoadAndSelect(connectionType)
        Dim before = Descr(2, 1), others = InMemory(1, 2), loaded As String = Nothing
        Try
            Using d As New Dialogs()
                d.OnDialog = Sub(f)
                                 Dim editor = TryCast(f, DescriptionTextEditor)
                                 If editor Is Nothing Then Return
                                 loaded = editor.TextBox1.Text
                                 ' The apostrophe and backslash check that quoting and escaping
                                 ' survive a round trip on both connection types.
                                 editor.TextBox1.Text = "It's a red mug \o/"
                                 editor.SimpleButton1.PerformClick()
                             End Sub
                Click(Products.BarButtonItemEditText)
            End Using
            Assert.Equal(before, loaded)
            Assert.Equal("It's a red mug \o/", Descr(2, 1))
            Assert.Equal("It's a red mug \o/", InMemory(2, 1))
            Assert.Equal(others, InMemory(1, 2))
        Finally
            SetDescr(2, 1, before)
        End Try
    End Sub

    <Theory, InlineData("Direct"), InlineData("PHP")>
    Public Sub LanguagesOpenTheEditorForTheChosenLanguage(connectionType As String)
        LoadAndSelect(connectionType)
        ' before, product 2 in language 2, is the row this test changes; current, language 1 in
        ' memory, must stay untouched.
        Dim before = Descr(2, 2), current = InMemory(2, 1), listed As String = Nothing
        Try
            Using d As New Dialogs()
                d.OnDialog = Sub(f)
                                 Dim langs = TryCast(f, LangDetails)
                                 ' OnDialog can be called again while the list is still open;
                                 ' listed being set means the work was already done once.
                                 If langs Is Nothing OrElse listed IsNot Nothing Then Return
                                 listed = String.Join(",", langs.lvLanguages.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                                 ' Item 1 is the second listed language, "Deutsch" according to
                                 ' the assertion below.
                                 langs.lvLanguages.Items(1).Selected = True
                                 ' btText opens the text editor from inside this handler, where
                                 ' Dialogs cannot see it, so Nested hands the open forms to this
                                 ' lambda instead.
                                 Nested(Sub(x)
                                            Dim editor = TryCast(x, DescriptionTextEditor)
                                            ' The timer offers every open form; it acts only once
                                            ' the editor is actually visible.
                                            If editor Is Nothing OrElse Not editor.Visible Then Return
                                            editor.TextBox1.Text = "Neue Tasse"
                                            editor.SimpleButton1.PerformClick()
                                        End Sub, AddressOf langs.btText.PerformClick)
                                 langs.Close()
                             End Sub
                Click(Products.BarButtonItemLanguages)
            End Using
            Assert.Equal("English,Deutsch", listed)
            Assert.Equal("Neue Tasse", Descr(2, 2))
            Assert.Equal("Neue Tasse", InMemory(2, 2))
            Assert.Equal(current, InMemory(2, 1))
            ' LanguageDetailsID is expected to return to 0 once the language window has closed.
            Assert.Equal(0, LangDetails.LanguageDetailsID)
        Finally
            SetDescr(2, 2, before)
        End Try
    End Sub

    <Fact>
    Public Sub ImportPreviewsCsvFile()
        Dim file = Path.GetTempFileName()
        ' Semicolon-separated with a header, a quoted field that contains the separator, and a
        ' quoted field with doubled quotes and an embedded line feed, which should read as The
        ' "tea" book, a line feed and 2nd ed.
        IO.File.WriteAllText(file, "model;name;price" & vbLf & "M1;""Mug; blue"";4.50" & vbLf & "M2;""The """"tea"""" book" & vbLf & "2nd ed."";9" & vbLf)
        Dim table As DataTable = Nothing
        Try
            Using d As New Dialogs()
                d.OnDialog = Sub(f)
                                 Dim import = TryCast(f, Import)
                                 ' Acts once, and only on the Import form after it has become
                                 ' visible.
                                 If import Is Nothing OrElse Not import.Visible OrElse table IsNot Nothing Then Return
                                 import.chkHeader.Checked = True
                                 ' SimpleButton1 opens a file dialog, which Choose fills with the
                                 ' temp file's path and confirms with Open.
                                 Nested(Sub(x) Choose(x, file, "Open"), AddressOf import.SimpleButton1.PerformClick)
                                 ' The preview grid's data source is taken as a DataTable, so its
                                 ' columns and rows can be compared with the CSV.
                                 table = import.lvDemo.DataSource
                                 import.Close()
                             End Sub
                Click(Products.BarButtonItemImport)
            End Using
            Assert.Equal({"model", "name", "price"}, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
            Assert.Equal({"M1", "Mug; blue", "4.50"}, table.Rows(0).ItemArray)
            Assert.Equal({"M2", "The ""tea"" book" & vbLf & "2nd ed.", "9"}, table.Rows(1).ItemArray)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>Types the file name into a file dialog and clicks its button; other dialogs are left to Dialogs.</summary>
    Private Shared Sub Choose(f As Form, fileName As String, button As String)
        Dim label = Dialogs.AllControls(f).OfType(Of Label).FirstOrDefault(Function(l) l.Text = "File name:")
        ' No "File name:" label means this is not a file dialog, so every open form can be passed
        ' in safely.
        If label Is Nothing Then Return
        ' Only controls of exactly type ComboBox are candidates, and the one nearest the label
        ' vertically wins: with the label at Top 300 and combos at 40 and 298, the one at 298 gets
        ' the name.
        Dialogs.AllControls(f).OfType(Of ComboBox).Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First().Text = fileName
        ' Removing "&" lets "&Open" or "&Save" match the plain button text.
        Dialogs.AllControls(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
    End Sub

    ''' <summary>Runs action while a timer of its own hands each open form to handle: a dialog opened from a Dialogs handler is not seen by Dialogs, whose timer is still busy.</summary>
    Private Shared Sub Nested(handle As Action(Of Form), action As Action)
        ' The timer's Tick runs on the UI thread, so it can reach forms while action blocks in a
        ' modal loop; Using stops and disposes it once action returns.
        Using t As New Timer With {.Interval = 150}
            ' ToList copies OpenForms first, because handling a form can close it and change the
            ' collection during iteration.
            AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form).ToList().ForEach(handle)
            t.Start()
            action()
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridRows()
        LoadAndSelect("Direct")
        Dim dir = Path.Combine(Path.GetTempPath(), "export_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        Try
            Using d As New Dialogs("No")
                d.OnDialog = Sub(f)
                                 ' Each save dialog gets the same base name "list" in the temp
                                 ' directory, and the expected file names differ only by
                                 ' extension.
                                 Choose(f, Path.Combine(dir, "list"), "Save")
                             End Sub
                For Each item In {Products.BarButtonItemExportExcel, Products.BarButtonItemExportHTML, Products.BarButtonItemExportPDF, Products.BarButtonItemExportText}
                    Click(item)
                Next
            End Using
            ' The file names are sorted so that the comparison with the expected list does not
            ' depend on directory order.
            Dim written = Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f)
            Assert.Equal({"list.html", "list.txt", "list.xls", "list.xml"}, written)
            For Each f In Directory.GetFiles(dir)
                Dim text = File.ReadAllText(f)
                Assert.Contains("Blue mug", text)
                Assert.Contains("Red mug", text)
                ' Rote Tasse is a language 2 name, so its absence shows that only the grid's
                ' language 1 rows were exported.
                Assert.DoesNotContain("Rote Tasse", text)
            Next
        Finally
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub GridLayoutIsSavedAndRestored()
        LoadAndSelect("Direct")
        Dim column = Products.GridView1.Columns(2)
        Dim width = column.Width
        ' Saves the layout, then widens column 2 by 40, so btLoad restoring it brings back the
        ' saved width.
        Products.btSave.PerformClick()
        column.Width = width + 40
        Products.btLoad.PerformClick()
        Assert.Equal(width, column.Width)
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsTheCategoryTree()
        LoadAndSelect("Direct")
        Using d As New Dialogs()
            Click(Products.BarButtonItem1)
            ' d.Said reports whether any recorded dialog text contains the phrase; the message
            ' lists everything seen.
            Assert.True(d.Said("TreeList1"), String.Join(" | ", d.Seen))
            Assert.False(d.Said("Printing error"))
        End Using
    End Sub
End Class
