' Builds catalog lists in the shared DataSet ds, one table per list, named by the root argument
' and given generic columns f1, f2 and so on. Each Create method first replaces or adds its table
' and adds the columns. It then fills rows from one of two sources chosen by ConnectionType: for
' "PHP" it parses XMLString with ReadXml and schema inference, and otherwise it copies rows by
' position out of the shared mySQLDataTableB and then empties that table. Before a call, the
' caller must therefore supply the XML or have mySQLDataTableB loaded. CreateCustomersList also
' binds its finished table to the customers grid and sets the column captions.
Option Strict Off
Option Explicit On

Imports System
Imports System.IO
Imports System.Data
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports CoreLab.MySql
Imports Manco.Licensing

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm
    Implements Manco.Licensing.ILicenseKeyProvider

    ''' <summary>
    ''' Creates the two-column tax list under the name root and fills it from XMLString or from
    ''' mySQLDataTableB, depending on ConnectionType.
    ''' </summary>
    Public Shared Sub CreateTaxList(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains("Tax") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        ' Columns carry only positional names, so the XML must use element names f1 and f2 to land
        ' in them, and the MySQL branch fills them by ordinal.
        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
        End With

        Dim sXML As String

        ' Only the exact string "PHP" uses XMLString; any other value, including an empty one,
        ' ignores XMLString and reads mySQLDataTableB instead.
        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ' With InferSchema, ReadXml extends the schema already in ds. Elements whose names
                ' match an existing table and its columns fill those, while unknown elements add
                ' new tables or columns to ds rather than being dropped.
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                ' A parse failure only shows a message box. The table stays in ds with its
                ' columns, and the method returns normally, so the caller is not told the read
                ' failed.
                MessageBox.Show("READ XML error - check the error log in Settings-->Debug! (" & ex.Message & ")")
            End Try
        Else
            ' Rows are copied by ordinal, so the query behind mySQLDataTableB must return its
            ' fields in f1, f2 order. A source with more columns than the target, for example
            ' three copied into the two tax columns, makes dr(2) throw on the first row.
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            ' The shared source is deactivated and stripped of rows, constraints and columns, then
            ' reset. The next list built from it therefore starts with no leftover data or schema
            ' from this one.
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If

    End Sub

    ''' <summary>
    ''' Creates the three-column tax rate list under root; it is filled the same way as the tax
    ''' list, from XMLString or mySQLDataTableB.
    ''' </summary>
    Public Shared Sub CreateTaxRatesList(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains("TaxRates") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
        End With

        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If

    End Sub
    ''' <summary>
    ''' Any existing table named root is removed together with its rows and replaced by an empty
    ''' one, so repeated calls rebuild the list rather than appending to it.
    ''' </summary>
    Public Shared Sub CreateLanguagesList(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains(root) Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
        End With

        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If
    End Sub
    ''' <summary>
    ''' Creates the product attribute list with six fixed columns plus up to two optional ones, then
    ''' fills it from XMLString or mySQLDataTableB.
    ''' </summary>
    Public Shared Sub CreateProductsAttributesList(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains("ProductsAttributes") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
            .Add("f4")
            .Add("f5")
            .Add("f6")
            ' An optional column is added only when its flag is True and its name is non-empty.
            ' For example, if only the second field qualifies, the table gets f1 to f6 and f8,
            ' seven columns with f8 at ordinal 6.
            If ProductsAddAttrFieldActive(0) = True And ProductsAddAttrFieldName(0) <> "" Then
                .Add("f7")
            End If
            If ProductsAddAttrFieldActive(1) = True And ProductsAddAttrFieldName(1) <> "" Then
                .Add("f8")
            End If
        End With
        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            ' Copying is by ordinal, not by name. In the example where only f8 exists, the seventh
            ' source column lands in f8, and a source with eight columns would throw at index 7.
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If

    End Sub
    ''' <summary>
    ''' Creates the three-column product options list under root, filled from XMLString or
    ''' mySQLDataTableB.
    ''' </summary>
    Public Shared Sub CreateProductsOptionsList(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains("ProductsOptions") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
        End With

        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Creates the three-column list of product option values under root, filled the same way as
    ''' the options list.
    ''' </summary>
    Public Shared Sub CreateProductsOptionsValuesList(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains("ProductsOptionsValues") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
        End With

        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If
    End Sub


    ''' <summary>
    ''' Creates the eight-column specials list under root; in the MySQL branch the source query must
    ''' supply at most eight columns in f1 to f8 order.
    ''' </summary>
    Public Shared Sub CreateSpecialsList(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains("Specials") Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
            .Add("f4")
            .Add("f5")
            .Add("f6")
            .Add("f7")
            .Add("f8")
        End With

        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Creates the six-column product definitions table under root, replacing any table already
    ''' named root, and fills it from XMLString or mySQLDataTableB.
    ''' </summary>
    Public Shared Sub CreateProductsDefinitions(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains(root) Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
            .Add("f4")
            .Add("f5")
            .Add("f6")
        End With

        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Creates the six-column attribute definitions table under root; its table handling and data
    ''' path are the same as for the product definitions.
    ''' </summary>
    Public Shared Sub CreateAttributeDefinitions(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains(root) Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
            .Add("f4")
            .Add("f5")
            .Add("f6")
        End With

        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If

    End Sub

    ''' <summary>
    ''' Creates the six-column description definitions table under root, with the same replace,
    ''' column and fill steps as the other definition tables.
    ''' </summary>
    Public Shared Sub CreateDescriptionDefinitions(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains(root) Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        With ds.Tables(root).Columns
            .Add("f1")
            .Add("f2")
            .Add("f3")
            .Add("f4")
            .Add("f5")
            .Add("f6")
        End With

        Dim sXML As String

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)
            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the eleven-column customer table under root, fills it from XMLString or
    ''' mySQLDataTableB, binds it to the customers grid and then sets that grid's column captions.
    ''' </summary>
    Public Shared Sub CreateCustomersList(ByVal XMLString As String, ByVal root As String)
        If ds.Tables.Contains(root) Then
            ds.Tables.Remove(root)
            ds.Tables.Add(root)
        Else
            ds.Tables.Add(root)
        End If

        ' The table is reset and its columns cleared before the eleven columns are added. This
        ' makes f1 to f11 occupy ordinals 0 to 10, which the ColumnNameCustomers calls below
        ' address by index.
        ds.Tables(root).Reset()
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
        End With

        If ConnectionType = "PHP" Then
            Dim xmlFile As New IO.StringReader(XMLString)
            Try
                ds.ReadXml(xmlFile, XmlReadMode.InferSchema)

                ' Datasuccess is set only after a ReadXml that did not throw. A failed read and
                ' the MySQL branch both leave it at whatever value it had before.
                Datasuccess = True

            Catch ex As Exception
                MessageBox.Show(ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & ex.Message & ")")
            End Try
        Else
            For Each drOriginal As DataRow In mySQLDataTableB.Rows
                Dim dr As DataRow = ds.Tables(root).NewRow
                For i As Integer = 0 To mySQLDataTableB.Columns.Count - 1
                    dr(i) = drOriginal(i)
                Next
                ds.Tables(root).Rows.Add(dr)
            Next
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
            mySQLDataTableB.Reset()
        End If

        ' The grid is refreshed both before and after being bound. It is bound to the new
        ' DataTable object because the table it showed before was removed from ds above.
        frmCustomers.gcCustomers.RefreshDataSource()

        Try
            ' A failed bind only shows a message, and the code still goes on to refresh the grid
            ' and set the column captions.
            frmCustomers.gcCustomers.DataSource = ds.Tables(root)
        Catch ex As Exception
            MessageBox.Show("Datasource add error " & ex.Message)
        End Try

        frmCustomers.gcCustomers.RefreshDataSource()

        ' Each call addresses grid column 0 to 10, pairing with f1 to f11. It passes a caption
        ' built by ml_string from a number and English default text, plus three further arguments
        ' whose meaning lies in ColumnNameCustomers. The calls share one Try block, so a failure
        ' in any of them skips all later captions and only shows a message.
        Try

            ColumnNameCustomers(0, "#", -1, 40, True)
            ColumnNameCustomers(1, ml_string(619, "Gender"), -1, 40, True)
            ColumnNameCustomers(2, ml_string(773, "Firstname"), 2, 150, True)
            ColumnNameCustomers(3, ml_string(769, "Lastname"), 3, 150, True)
            ColumnNameCustomers(4, ml_string(770, "DOB"), 10, 50, True)
            ColumnNameCustomers(5, ml_string(771, "Email"), 4, 150, True)
            ColumnNameCustomers(6, ml_string(772, "Address"), -1, 20, False)
            ColumnNameCustomers(7, ml_string(615, "Phone"), 8, 100, True)
            ColumnNameCustomers(8, ml_string(614, "Fax"), 9, 100, True)
            ColumnNameCustomers(9, ml_string(609, "Password"), -1, 0, True)
            ColumnNameCustomers(10, ml_string(613, "Newsletter"), 50, 50, True)
        Catch ex As Exception
            MessageBox.Show("Column Names error " & ex.Message)
        End Try

    End Sub


End Class
