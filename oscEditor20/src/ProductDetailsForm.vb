' Adds a product through a form with one tab per language. On load, the form builds the tabs from
' the shared Languages table and binds three lookups to other shared tables. The add button runs
' three SQL steps through MainForm.ShowMessages: it inserts the product row, reads back
' MainForm.LastInsertID, and then inserts a category link and one description row per language. It
' then appends matching rows to the in-memory Products table. Both language loops walk the
' Languages rows in the same order as the tabs, so index N in the tab control and in the arrays
' refers to the same language.
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.XtraVerticalGrid
Public Class ProductDetailsForm

    ''' <summary>
    ''' These are Shared, so the values set by the add handler outlive the form instance, and the
    ''' second language loop reads them back into the in-memory rows.
    ''' </summary>
    Public Shared category, MyLastInsertID, TaxClass, Quantity As Integer
    Public Shared Manufacturer, Status As Integer
    Public Shared Weight As Double
    Public Shared Price As Double
    Public Shared Model As String

    ''' <summary>
    ''' Each array has indexes 0 to 10 and is filled by language position, the same index as the tab
    ''' page.
    ''' </summary>
    Public Shared Names(10), Languages(10), Url(10), Description(10) As String

    ''' <summary>
    ''' Doubles backslashes first, then single quotes, so O'Brien\x becomes O''Brien\\x before it is
    ''' wrapped in quotes in the SQL text.
    ''' </summary>
    Private Shared Function EscapeSql(ByVal value As String) As String
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    Private Sub GroupControl1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    ''' <summary>
    ''' Builds the language tabs, then binds the manufacturer, tax class and category lookups so
    ''' each shows a single column.
    ''' </summary>
    Private Sub ProductDetailsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        Dim row1 As DataRow
        Dim row2 As DataRow
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim mmD As DevExpress.XtraEditors.MemoEdit
        Dim myTab As DevExpress.XtraTab.XtraTabPage
        Dim tb As DevExpress.XtraEditors.TextEdit
        Dim HLo As DevExpress.XtraEditors.HyperLinkEdit

        For Each row1 In MainForm.ds.Tables("Languages").Rows()
        Next row1
        For Each row2 In MainForm.ds.Tables("Languages").Rows()
            ' The first language reuses the tab page from the designer and only renames it; every
            ' later language gets a new page filled with its own controls.
            If I = 0 Then
                XtraTabPage1.Text = row2("f2")
            Else
                myTab = New DevExpress.XtraTab.XtraTabPage
                myTab.Text = row2("f2")
                ' For I = 1 the new page is named XtraTabPage2, so the names follow position.
                myTab.Name = "XtraTabPage" + CStr(I + 1)
                XtraTabControl1.TabPages.Add(myTab)

                tb = New DevExpress.XtraEditors.TextEdit
                tb.Location = New System.Drawing.Point(88, 8)
                tb.Name = "tbName"
                tb.Size = New System.Drawing.Size(464, 20)
                tb.TabIndex = 14

                Label1 = New System.Windows.Forms.Label
                Label1.Location = New System.Drawing.Point(8, 8)
                Label1.Name = "lblName"
                Label1.Size = New System.Drawing.Size(72, 23)
                Label1.TabIndex = 2
                Label1.Text = "Name"

                HLo = New DevExpress.XtraEditors.HyperLinkEdit
                HLo.Location = New System.Drawing.Point(88, 32)
                HLo.Name = "hlURL"
                HLo.Size = New System.Drawing.Size(464, 20)
                HLo.TabIndex = 14
                HLo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard

                Label2 = New System.Windows.Forms.Label
                Label2.Location = New System.Drawing.Point(8, 32)
                Label2.Name = "lblURL"
                Label2.Size = New System.Drawing.Size(72, 23)
                Label2.TabIndex = 2
                Label2.Text = "URL"

                mmD = New DevExpress.XtraEditors.MemoEdit
                mmD.Location = New System.Drawing.Point(88, 64)
                mmD.Name = "mmDescription"
                mmD.Size = New System.Drawing.Size(488, 96)
                mmD.TabIndex = 14

                Label3 = New System.Windows.Forms.Label
                Label3.Location = New System.Drawing.Point(8, 56)
                Label3.Name = "lblDescription"
                Label3.Size = New System.Drawing.Size(72, 23)
                Label3.TabIndex = 2
                Label3.Text = "Description"

                ' TabPages(I) is the page just added only while the control holds exactly one page
                ' per earlier language.
                XtraTabControl1.TabPages(I).Controls.Add(Label1)
                XtraTabControl1.TabPages(I).Controls.Add(Label2)
                XtraTabControl1.TabPages(I).Controls.Add(Label3)
                ' Controls go in as three labels and then the name, URL and description editors,
                ' so on these pages the editors sit at indexes 3, 4 and 5, which the add handler
                ' reads by number.
                XtraTabControl1.TabPages(I).Controls.Add(tb)
                XtraTabControl1.TabPages(I).Controls.Add(HLo)
                XtraTabControl1.TabPages(I).Controls.Add(mmD)

            End If

            I = I + 1
        Next row2

        luManufacturer.Properties.DataSource = MainForm.ds.Tables("Manufacturers")
        luManufacturer.Properties.DisplayMember = "f2"
        luManufacturer.Properties.ValueMember = "f1"
        ' PopulateColumns creates a column per table field, and the backward loop then drops all
        ' but f2. Removing from the end keeps the lower indexes valid: for f1, f2, f3 it removes
        ' f3, keeps f2 and removes f1, so f2 ends up at Columns(0).
        luManufacturer.Properties.PopulateColumns()
        For I = luManufacturer.Properties.Columns.Count - 1 To 0 Step -1
            If luManufacturer.Properties.Columns(I).FieldName <> "f2" Then
                luManufacturer.Properties.Columns.Remove(luManufacturer.Properties.Columns(I))
            End If
        Next

        luManufacturer.Properties.Columns(0).Caption = "Manufacturer"

        luTaxClass.Properties.DataSource = MainForm.ds.Tables("Tax")
        luTaxClass.Properties.DisplayMember = "f2"
        luTaxClass.Properties.ValueMember = "f1"
        Dim I2 As Integer = 0

        luTaxClass.Properties.PopulateColumns()
        For I = luTaxClass.Properties.Columns.Count - 1 To 0 Step -1
            If luTaxClass.Properties.Columns(I).FieldName <> "f2" Then
                luTaxClass.Properties.Columns.Remove(luTaxClass.Properties.Columns(I))
            End If
        Next
        luTaxClass.Properties.Columns(0).Caption = "Tax Class"

        luCategory.Properties.DataSource = MainForm.ds.Tables("Categories")
        luCategory.Properties.DisplayMember = "f3"
        luCategory.Properties.ValueMember = "f1"
        ' Preselects the category that MainForm currently holds, which is also the fallback when
        ' no category is picked on add.
        luCategory.EditValue = MainForm.CategoryNbr
        I2 = 0
        luCategory.Properties.PopulateColumns()
        For I = luCategory.Properties.Columns.Count - 1 To 0 Step -1
            If luCategory.Properties.Columns(I).FieldName <> "f3" Then
                luCategory.Properties.Columns.Remove(luCategory.Properties.Columns(I))
            End If
        Next
        luCategory.Properties.Columns(0).Caption = "Category"

    End Sub

    ''' <summary>
    ''' Runs in order: the product insert, an id check that stops on failure, the category link,
    ''' per-language descriptions, and finally the in-memory rows.
    ''' </summary>
    Private Sub btnAddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddProduct.Click
        Dim cTable As String = "" & MainForm.TablePrefix & "products"
        Dim cField As String
        Dim cValue As String
        Dim paramName As String
        Dim insertSql As String
        Dim categoryTable As String

        ' The column order here must match the value order built below.
        cField = "products_model,products_weight,products_status,products_price,products_quantity,manufacturers_id, products_tax_class_id"
        If cbStatus.Checked Then
            Status = 1
        Else
            Status = 0
        End If
        ' Any value that is not above zero, including no selection, is stored as 0.
        If luTaxClass.EditValue > 0 Then
            TaxClass = luTaxClass.EditValue
        Else
            TaxClass = 0
        End If

        Try
            ' An empty box stores 0 rather than failing conversion.
            If tbWeight.Text <> "" Then
                ' Text is converted to Double implicitly. Non-numeric text throws here, the Catch
                ' below shows it, and no insert runs.
                Weight = tbWeight.Text
            Else
                Weight = 0
            End If
            If tbQuantity.Text <> "" Then
                ' Implicit conversion to Integer rounds, so "3.7" is stored as 4.
                Quantity = tbQuantity.Text
            Else
                Quantity = 0
            End If
            If tbPrice.Text <> "" Then
                Price = tbPrice.Text
            Else
                Price = 0
            End If
        Catch ex As Exception
            MessageBox.Show("Error insert part 1:" & ex.Message)
            Exit Sub
        End Try
        If tbModel.Text <> "" Then
            Model = tbModel.Text
        Else
            Model = ""
        End If
        If luManufacturer.EditValue > 0 Then
            Manufacturer = luManufacturer.EditValue
        Else
            Manufacturer = 0
        End If

        ' With model A1, status 1, quantity 3, manufacturer 4 and tax class 1, this gives
        ' 'A1',w,1,p,3,4,1, where w and p are the weight and price formatted by
        ' MainForm.FixNumber.
        cValue = "'" & EscapeSql(Model) & "'," & MainForm.FixNumber(Weight) & "," & Status & "," & MainForm.FixNumber(Price) & "," & Quantity & "," & Manufacturer & "," & TaxClass

        Try
            insertSql = "INSERT INTO " & cTable & " (" & cField & ") VALUES (" & cValue & ")"
            Console.Write(vbCrLf & insertSql)

            ' Clearing the id first means the check below only passes if this insert sets a new
            ' one, so a stale id from an earlier insert is never reused.
            MainForm.LastInsertID = ""
            MainForm.ShowMessages(0, insertSql, "insert", 0)

        Catch ex As Exception
            MessageBox.Show("Error insert part 1:" & ex.Message)
        End Try
        ' A failed products insert leaves no id, and nothing may be attached to another product.
        ' The category and description inserts both use it as products_id.
        If MainForm.LastInsertID = "" Then
            MessageBox.Show("Error insert part 1: no product id")
            Exit Sub
        End If
        MyLastInsertID = CInt(MainForm.LastInsertID)
        Console.Write("LastInsert: " & MyLastInsertID)

        cTable = "" & MainForm.TablePrefix & "products_to_categories"
        categoryTable = ""

        cField = "products_id,categories_id"


        If Me.luCategory.EditValue > 0 Then
            category = Me.luCategory.EditValue
        Else
            ' Falls back to the category preset on load when the lookup holds nothing above zero.
            category = CInt(MainForm.CategoryNbr)
        End If
        Try
            insertSql = "INSERT INTO " & cTable & " (" & cField & ") VALUES (" & MyLastInsertID & "," & category & ")"
            Console.Write(vbCrLf & "SQL Prod to Cat: " & insertSql)

            MainForm.ShowMessages(0, insertSql, "insert", 0)

        Catch ex As Exception
            MessageBox.Show("Error ins Prod to Cat:" & ex.Message)
        End Try

        Dim countTabs As Integer = 0
        ' Each language row gives one products_description insert, and countTabs picks the tab
        ' page at the same position.
        For Each row1 As DataRow In MainForm.ds.Tables("Languages").Rows()

            cTable = "" & MainForm.TablePrefix & "products_description"
            categoryTable = ""

            cField = "products_id,language_id,products_name,products_url,products_description"

            Try
                ' Starts the values with the quoted product id and the language id, and records
                ' the language id for the in-memory rows.
                cValue = "'" & MyLastInsertID & "'," & row1("f1") & ","
                Languages(countTabs) = row1("f1")

            Catch ex As Exception
                MessageBox.Show("Error insert part 2:" & ex.Message)
                Console.Write(vbCrLf & "Language:" & row1("f1"))
            End Try
            Console.Write(vbCrLf & "Lang Tab Counter:" & countTabs)
            Try
                ' Each piece has its own Try, so if one fails, a message is shown and the loop
                ' goes on with cValue as it stood.
                cValue = cValue & "'" & EscapeSql(XtraTabControl1.TabPages(countTabs).Controls(3).Text) & "',"
                Names(countTabs) = XtraTabControl1.TabPages(countTabs).Controls(3).Text
            Catch ex As Exception
                MessageBox.Show("Error insert part 3:" & ex.Message)
            End Try
            Try
                cValue = cValue & "'" & EscapeSql(XtraTabControl1.TabPages(countTabs).Controls(4).Text) & "',"
                Url(countTabs) = XtraTabControl1.TabPages(countTabs).Controls(4).Text
            Catch ex As Exception
                MessageBox.Show("Error insert part 4:" & ex.Message)
            End Try
            Try
                ' The last value has no trailing comma, which closes the list for the insert
                ' below.
                cValue = cValue & "'" & EscapeSql(XtraTabControl1.TabPages(countTabs).Controls(5).Text) & "'"
                Description(countTabs) = XtraTabControl1.TabPages(countTabs).Controls(5).Text
            Catch ex As Exception
                MessageBox.Show("Error insert part 5:" & ex.Message)
            End Try
            Try
                insertSql = "INSERT INTO " & cTable & " (" & cField & ") VALUES (" & cValue & ")"
                Console.Write(vbCrLf & "SQL Prod Details Lang: " & row1("f1") & " " & insertSql)

                MainForm.ShowMessages(0, insertSql, "insert", 0)

            Catch ex As Exception
                MessageBox.Show("Error insert part Language Details:" & ex.Message)
            End Try
            countTabs = countTabs + 1
        Next row1
        Dim cnt As Integer = 0
        Try
            Dim prodTable As DataTable
            prodTable = MainForm.ds.Tables("Products")
            Dim row1 As DataRow
            ' This adds one in-memory Products row per language, all sharing the new product's id
            ' (MyLastInsertID) in f2. cnt follows the same row order as countTabs above.
            For Each row1 In MainForm.ds.Tables("Languages").Rows()

                cTable = "" & MainForm.TablePrefix & "products_description"
                categoryTable = ""

                cField = "products_id,language_id,products_name,products_url,products_description"

                Try
                    paramName = row1("f1")
                Catch ex As Exception
                    MessageBox.Show("Error insert part 2:" & ex.Message)
                    Console.Write(vbCrLf & "Language:" & row1("f1"))
                End Try

                Console.Write(vbCrLf & "Lang Tab Counter:" & countTabs & " Name: " & Names(cnt))

                ' Product-level values come from the Shared fields set earlier in this handler,
                ' and the name, URL, description and language come from the arrays at index cnt.
                Dim newrow As DataRow = prodTable.NewRow()

                newrow("f1") = category
                newrow("f2") = MyLastInsertID
                newrow("f3") = Names(cnt)
                newrow("f4") = Url(cnt)
                newrow("f5") = 0
                newrow("f6") = Price
                newrow("f7") = Model
                newrow("f8") = ""
                newrow("f9") = Quantity
                newrow("f10") = ""
                newrow("f11") = ""
                newrow("f12") = ""
                newrow("f13") = Weight
                newrow("f14") = Status
                newrow("f15") = TaxClass
                newrow("f16") = Manufacturer
                newrow("f17") = 0
                newrow("f18") = Description(cnt)
                newrow("f19") = Languages(cnt)
                newrow("f20") = ""
                newrow("f21") = ""
                newrow("f22") = ""
                newrow("f23") = ""
                prodTable.Rows.Add(newrow)
                cnt = cnt + 1
            Next
        Catch ex As Exception
            MessageBox.Show("Error looping Languages: " & ex.Message)
        End Try

    End Sub

    Private Sub CheckEdit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbStatus.CheckedChanged

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form without running any insert.
        Me.Close()
    End Sub
End Class
