' Builds the shared DataSet tables for products, main product data, product details and
' manufacturers, and binds the product table to the product list grid and detail view. Each
' builder drops and re-creates its table, declares positional columns named f1, f2, … and fills it
' from an XML string or, for products and manufacturers when ConnectionType is not "PHP", by
' copying rows from the shared mySQLDataTableB, which it then resets. Products get 23 fixed
' columns plus one extra column per active, named additional field, and the same counting is
' repeated to give those columns grid captions. The tax helpers look up a rate in the TaxRates
' table by id and convert prices with it, rounding to four decimals.
Imports System.IO
Imports System.Web
Imports System.Xml
Imports System.Data.OleDb
Imports landeDex

Imports CoreLab.MySql


Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm
    Implements Manco.Licensing.ILicenseKeyProvider

#Region "CreateLists"


    'create DataSet table for products
    '

    Public Shared Sub CreateProductList(ByVal XMLString As String, ByVal root As String)




        ' Dropping and re-adding the table discards the rows and columns of an earlier load, so a
        ' reload starts from an empty table instead of appending to old data.
        If ds.Tables.Contains("Products") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If
        ds.Tables(root).Columns.Clear()

        ' The 23 fixed columns are positional: later code uses f1 as the category filter, f6 as
        ' the price and f15 as the tax id, and ColumnName captions them by index 0–22 in this same
        ' order.
        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
            .Add("f4")
            .Add("f5")
            .Add("f6")
            .Add("f7")
            .Add("f8")
            .Add("f9")
            .Add("f10")
            .Add("f11")
            .Add("f12")
            .Add("f13")
            .Add("f14")
            .Add("f15")
            .Add("f16")
            .Add("f17")
            .Add("f18")
            .Add("f19")
            .Add("f20")
            .Add("f21")
            .Add("f22")
            .Add("f23")
        End With

        ' Extra columns continue the numbering after f23; since & binds looser than +, the name is
        ' "f" & (23 + count), so the first active field becomes f24. A slot counts only when its
        ' Active flag is True and its Name is non-empty, and skipped slots leave no gap in the
        ' numbering.
        AddFieldsRefCountTotal = 0
        If MainForm.ProductsAddFieldActive(0) = True And MainForm.ProductsAddFieldName(0) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(1) = True And MainForm.ProductsAddFieldName(1) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(2) = True And MainForm.ProductsAddFieldName(2) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(3) = True And MainForm.ProductsAddFieldName(3) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(4) = True And MainForm.ProductsAddFieldName(4) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(5) = True And MainForm.ProductsAddFieldName(5) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(6) = True And MainForm.ProductsAddFieldName(6) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(7) = True And MainForm.ProductsAddFieldName(7) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(8) = True And MainForm.ProductsAddFieldName(8) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddFieldActive(9) = True And MainForm.ProductsAddFieldName(9) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If

        ' Description extra fields carry on from the same counter, so with two active product
        ' fields and one active description field the new columns are f24, f25 and f26.
        If MainForm.ProductsAddDescrFieldActive(0) = True And MainForm.ProductsAddDescrFieldName(0) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(1) = True And MainForm.ProductsAddDescrFieldName(1) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(2) = True And MainForm.ProductsAddDescrFieldName(2) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(3) = True And MainForm.ProductsAddDescrFieldName(3) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(4) = True And MainForm.ProductsAddDescrFieldName(4) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(5) = True And MainForm.ProductsAddDescrFieldName(5) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(6) = True And MainForm.ProductsAddDescrFieldName(6) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(7) = True And MainForm.ProductsAddDescrFieldName(7) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(8) = True And MainForm.ProductsAddDescrFieldName(8) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If
        If MainForm.ProductsAddDescrFieldActive(9) = True And MainForm.ProductsAddDescrFieldName(9) <> "" Then
            AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            ds.Tables(root).Columns.Add("f" & (24 - 1) + AddFieldsRefCountTotal)
        End If


        ' ReadXml with IgnoreSchema loads data only into tables and columns that already exist in
        ' ds and discards the rest, which is why every column has to be declared before this read.
        If ConnectionType = "PHP" Then

            Dim reader As StringReader = New StringReader(XMLString)
            Try
                ds.ReadXml(reader, XmlReadMode.IgnoreSchema)
                Datasuccess = True

            Catch ex As Exception
                ' On a read error a message is shown and Datasuccess is not set by this branch.
                MessageBox.Show(MLString.ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message + ")")
            End Try

        Else


                ' XMLString is not used on this path; mySQLDataTableB must already hold the rows
                ' when the method is called. Values are copied by position, so source column 0
                ' goes to f1, column 5 to f6 and so on, and the target table needs at least as
                ' many columns as the source.
                Dim newRow As DataRow
                Dim myRow As DataRow
                Dim x As Integer


                For Each myRow In mySQLDataTableB.Rows
                    newRow = ds.Tables(root).NewRow()
                    For x = 0 To mySQLDataTableB.Columns.Count - 1

                        newRow(x) = myRow.Item(x)

                    Next
                    ds.Tables(root).Rows.Add(newRow)

                Next
            ' mySQLDataTableB is deactivated and stripped of rows, constraints and columns so that
            ' its next fill starts with a fresh schema.
            Datasuccess = True
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()

        End If
        Try
            ' The list grid shows only rows whose f1 (the category column) is "0", while the
            ' detail view built next takes the rows with an empty f1; both views are made over the
            ' "Products" table.
            frmProductsGrid.gcProductList.DataSource = CreateFilteredView(ds.Tables("Products"), "[f1] = '0'")
        Catch ex As Exception
            MessageBox.Show("Datasource add error " & ex.Message)
        End Try

        frmProductsGrid.vgProductDetails.DataSource = CreateFilteredView(ds.Tables("Products"), "[f1] = ''")

        Try

        Catch ex As Exception

        End Try
        Try
            ' The first argument matches the f-column order (0 = f1, 22 = f23). Six columns get a
            ' third argument of 1–6 and a non-zero width; all the others get -1 and width 0.
            ColumnName(0, "Category", -1, 40)
            ColumnName(1, "#", 1, 40)
            ColumnName(2, "Name", 2, 250)
            ColumnName(3, "URL", -1, 0)
            ColumnName(4, "Viewed", -1, 0)
            ColumnName(5, "Price", 4, 100)
            ColumnName(6, "Model", 3, 100)
            ColumnName(7, "Image", -1, 0)
            ColumnName(8, "Quantity", 5, 70)
            ColumnName(9, "Date Added", -1, 0)
            ColumnName(10, "Date Modified", -1, 0)
            ColumnName(11, "Date Available", -1, 0)
            ColumnName(12, "Weight", -1, 0)
            ColumnName(13, "Status", -1, 0)
            ColumnName(14, "Tax", -1, 0)
            ColumnName(15, "Manufacturer", -1, 0)
            ColumnName(16, "Ordered", 6, 70)
            ColumnName(17, "Description", -1, 0)
            ColumnName(18, "Language", -1, 0)
            ColumnName(19, "SpecialPrice", -1, 0)
            ColumnName(20, "SpecialExpires", -1, 0)
            ColumnName(21, "SpecialStatus", -1, 0)
            ColumnName(22, "SpecialID", -1, 0)
        Catch ex As Exception
            MessageBox.Show("Column Names error " & ex.Message)
        End Try


        ' The counter is reset and rebuilt in the same order as the columns were added, so each
        ' caption lands on the column created for that field; product fields pass 7–16 as the
        ' third argument.
        AddFieldsRefCountTotal = 0
        Try
            If MainForm.ProductsAddFieldActive(0) = True And MainForm.ProductsAddFieldName(0) <> "" Then
                ' Product extra fields get grid index 23 plus the count of active fields before
                ' them, as the data columns above are numbered.
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(0), 7, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(1) = True And MainForm.ProductsAddFieldName(1) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(1), 8, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(2) = True And MainForm.ProductsAddFieldName(2) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(2), 9, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(3) = True And MainForm.ProductsAddFieldName(3) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(3), 10, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(4) = True And MainForm.ProductsAddFieldName(4) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(4), 11, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(5) = True And MainForm.ProductsAddFieldName(5) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(5), 12, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(6) = True And MainForm.ProductsAddFieldName(6) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(6), 13, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(7) = True And MainForm.ProductsAddFieldName(7) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(7), 14, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(8) = True And MainForm.ProductsAddFieldName(8) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(8), 15, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If
            If MainForm.ProductsAddFieldActive(9) = True And MainForm.ProductsAddFieldName(9) <> "" Then
                ColumnName(23 + AddFieldsRefCountTotal, ProductsAddFieldCaption(9), 16, 0)
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
            End If

        Catch ex As Exception
            MessageBox.Show("Please restart oscEditor before adding new additional database fields (2). The following error occurred: " & ex.Message)
        End Try

        ' Here the counter is incremented before use, so 22 + count gives the same index as 23
        ' plus the number of fields before it. With two product fields at indices 23 and 24, the
        ' first description field gets 22 + 3 = 25, which is column f26; description fields pass
        ' 30–39.
        Try
            If MainForm.ProductsAddDescrFieldActive(0) = True And MainForm.ProductsAddDescrFieldName(0) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(0), 30, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(1) = True And MainForm.ProductsAddDescrFieldName(1) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(1), 31, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(2) = True And MainForm.ProductsAddDescrFieldName(2) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(2), 32, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(3) = True And MainForm.ProductsAddDescrFieldName(3) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(3), 33, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(4) = True And MainForm.ProductsAddDescrFieldName(4) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(4), 34, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(5) = True And MainForm.ProductsAddDescrFieldName(5) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(5), 35, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(6) = True And MainForm.ProductsAddDescrFieldName(6) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(6), 36, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(7) = True And MainForm.ProductsAddDescrFieldName(7) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(7), 37, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(8) = True And MainForm.ProductsAddDescrFieldName(8) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(8), 38, 0)
            End If
            If MainForm.ProductsAddDescrFieldActive(9) = True And MainForm.ProductsAddDescrFieldName(9) <> "" Then
                AddFieldsRefCountTotal = AddFieldsRefCountTotal + 1
                ColumnName((22) + AddFieldsRefCountTotal, ProductsAddDescrFieldCaption(9), 39, 0)
            End If
        Catch ex As Exception
            MessageBox.Show("Please restart oscEditor before adding new additional database fields (3). The following error occurred: " & ex.Message)
        End Try



    End Sub

    ''' <summary>
    ''' Divides by (1 + rate/100), so the input is treated as a tax-inclusive price: 119 at rate 19
    ''' gives 119 / 1.19 = 100.0000. The rate comes from the TaxRates row whose f2 equals TaxID,
    ''' read from f3; with no match the rate is 0 and the price comes back only rounded. Without an
    ''' As clause the function returns Object holding a Decimal.
    ''' </summary>
    Public Shared Function CalculateGrossPrice(ByVal NetPrice As Decimal, ByVal TaxID As Integer)
        Dim TaxRate As Decimal
        Dim TaxRate2 As Decimal
        Dim Result As Decimal
        For Each checktaxrow As DataRow In MainForm.ds.Tables("TaxRates").Rows

            If TaxID = checktaxrow("f2") Then
                TaxRate = checktaxrow("f3")
                Exit For
            Else
                TaxRate = 0
            End If

        Next

        ' Rates above 1000 are scaled down by 10000, and the price is scaled up by 10000 before
        ' the division.
        If TaxRate > 1000 Then
            TaxRate = TaxRate / 10000
            NetPrice = NetPrice * 10000
        End If

        Result = NetPrice / (TaxRate / 100 + 1)
        TaxRate2 = Result
        ' Math.Round on a Decimal without a mode rounds midpoints to even, so 1.23445 becomes
        ' 1.2344.
        Result = System.Math.Round(Result, 4)

        Return Result
    End Function
    ''' <summary>
    ''' Adds tax in place to every product row: f6 becomes f6 × (1 + rate/100), with the rate taken
    ''' from the TaxRates row whose f2 matches the row's f15 (the column captioned Tax). For f6 =
    ''' 100 and rate 19 the row ends with 119.0000. Because the result overwrites f6, calling this
    ''' again applies the tax again. Nothing is returned.
    ''' </summary>
    Public Shared Function CalculateNetPrice()
        Dim TaxRate As Decimal
        Dim NetPrice As Decimal
        Dim ProductsTax As Decimal
        For Each Productsrow As DataRow In ds.Tables("Products").Rows 'f6 = preis
            For Each checktaxrow As DataRow In MainForm.ds.Tables("TaxRates").Rows
                Try


                    If Productsrow("f15") = checktaxrow("f2") Then
                        TaxRate = checktaxrow("f3")
                        Exit For
                    Else
                        TaxRate = 0
                    End If
                Catch ex As Exception
                    ' A comparison that throws shows a message for that tax row and the loop moves
                    ' on to the next tax row.
                    MessageBox.Show("Error calculating price/tax: " & ex.Message)
                End Try
            Next
            NetPrice = Productsrow("f6")
            ' Here a scaled rate divides the price by 10000, the opposite direction from
            ' CalculateGrossPrice.
            If TaxRate > 1000 Then
                TaxRate = TaxRate / 10000
                NetPrice = NetPrice / 10000
            End If

            ProductsTax = NetPrice * (TaxRate / 100 + 1)
            Productsrow("f6") = System.Math.Round(ProductsTax, 4)
        Next


    End Function
    ''' <summary>
    ''' Turns commas into dots and removes apostrophes, so "1'234,50" becomes "1234.50", giving a
    ''' string with a dot as the decimal mark. Returns Object.
    ''' </summary>
    Public Shared Function FixNumber(ByVal TheirNumber As String)
        Dim ResultNumber As String
        'replace , with . 
        ResultNumber = Replace(TheirNumber, ",", ".")
        ResultNumber = Replace(ResultNumber, "'", "")

        Return ResultNumber
    End Function


    ''' <summary>
    ''' Only shows a fixed message box when called.
    ''' </summary>
    Public Sub EventHandler()
        MsgBox("EventHandler caught event.")
    End Sub

#Region "MainList"


    ''' <summary>
    ''' Rebuilds the main product table with the 14 columns f1–f14 and fills it from XMLString.
    ''' There is no database branch and no error handling, so malformed XML throws to the caller.
    ''' </summary>
    Public Shared Sub CreateProductsMainList(ByVal XMLString As String, ByVal root As String)

        Dim reader As StringReader = New StringReader(XMLString)
        Dim speedImage As System.Drawing.Image


        ' Image.FromFile throws FileNotFoundException when this file is absent, which ends the
        ' method before the table is rebuilt.
        speedImage = System.Drawing.Image.FromFile("C:\Dokumente und Einstellungen\Admin\Eigene Dateien\Visual Studio Projects\xmlreader\bin\dvd\speed.gif")

        If ds.Tables.Contains("ProductsMain") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If
        ds.Tables(root).Columns.Clear()

        With ds.Tables(root).Columns

            .Add("f1")
            .Add("f2")
            .Add("f3")

            .Add("f4")
            .Add("f5")
            .Add("f6")
            .Add("f7")
            .Add("f8")
            .Add("f9")
            .Add("f10")
            .Add("f11")
            .Add("f12")
            .Add("f13")
            .Add("f14")

        End With

        ' Elements beyond the declared f1–f14 columns are discarded under IgnoreSchema.
        ds.ReadXml(reader, XmlReadMode.IgnoreSchema)

    End Sub
#End Region

#Region "DetailsList"


    ''' <summary>
    ''' Same drop, re-create and read pattern with six columns f1–f6, checked against
    ''' "ProductsDetails"; read errors propagate to the caller.
    ''' </summary>
    Public Shared Sub CreateProductsDetailsList(ByVal XMLString As String, ByVal root As String)

        Dim reader As StringReader = New StringReader(XMLString)


        If ds.Tables.Contains("ProductsDetails") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If
        ds.Tables(root).Columns.Clear()

        With ds.Tables(root).Columns

            .Add("f1")
            .Add("f2")
            .Add("f3")

            .Add("f4")
            .Add("f5")
            .Add("f6")

        End With


        ds.ReadXml(reader, XmlReadMode.IgnoreSchema)



    End Sub
#End Region

    ''' <summary>
    ''' Two-column manufacturer table, filled from XML when ConnectionType is "PHP" and otherwise
    ''' copied by position from mySQLDataTableB, which is reset afterwards. Unlike
    ''' CreateProductList, this method sets no Datasuccess flag and binds no grid.
    ''' </summary>
    Public Shared Sub CreateManufacturersList(ByVal XMLString As String, ByVal root As String)

        Dim newRow As DataRow
        Dim myRow As DataRow
        Dim x As Integer


        If ds.Tables.Contains("Manufacturers") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If


        With ds.Tables(root).Columns

            .Add("f1")
            .Add("f2")

        End With

        If ConnectionType = "PHP" Then

            Dim reader As StringReader = New StringReader(XMLString)
            Try
                ds.ReadXml(reader, XmlReadMode.IgnoreSchema)

            Catch ex As Exception
                MessageBox.Show(MLString.ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message + ")")
            End Try

        Else


            ' Each source row is copied column by column into f1 and f2, so the source needs no
            ' more than two columns.
            For Each myRow In mySQLDataTableB.Rows
                newRow = ds.Tables(root).NewRow()
                For x = 0 To mySQLDataTableB.Columns.Count - 1

                    newRow(x) = myRow.Item(x)

                Next
                ds.Tables(root).Rows.Add(newRow)

            Next

            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()

        End If

    End Sub


#End Region

End Class
