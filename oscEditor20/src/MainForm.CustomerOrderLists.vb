' Builds in-memory lists in the shared DataSet ds for addresses, countries, zones, customer info,
' orders, ordered products, ordered attributes and order summaries. Each method drops and
' recreates a table named by root and gives it a fixed number of string columns, f1 to fN. It then
' fills the table either by parsing XMLString when ConnectionType is "PHP", or by copying the rows
' already loaded into mySQLDataTableB. The MySQL path relies on the caller filling mySQLDataTableB
' before the call, and each method empties that table afterward so the next list starts from
' nothing. Only the orders method also binds its table to the orders grid and sets column
' captions.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraBars
Imports CoreLab.MySql
Imports System.IO

Partial Public Class MainForm
	Inherits DevExpress.XtraEditors.XtraForm

	''' <summary>
	''' Address list with 13 columns. root is the table name and, on the PHP path, the element name
	''' that ReadXml must find for rows to land here. XMLString is not read on the MySQL path.
	''' </summary>
	Public Shared Sub CreateAddressList(ByVal XMLString As String, ByVal root As String)
		' Removing the table before adding it avoids the duplicate-name exception from
		' DataTableCollection.Add. Any rows from an earlier load are discarded along with the old
		' table.
		If ds.Tables.Contains(root) Then
			ds.Tables.Remove(root) : ds.Tables.Add(root)
		Else
			ds.Tables.Add(root)
		End If
		' Reset and Columns.Clear leave the table with no rows and no schema, so the column set is
		' exactly the one added below.
		ds.Tables(root).Reset()
		ds.Tables(root).Columns.Clear()
		Dim columns As DataColumnCollection
		columns = ds.Tables(root).Columns
		' The generic names matter on both paths. ReadXml matches child elements to these names,
		' and the MySQL copy fills them by position, so f1 takes the first source column, f2 the
		' second, and so on.
		columns.Add("f1")
		columns.Add("f2")
		columns.Add("f3")
		columns.Add("f4")
		columns.Add("f5")
		columns.Add("f6")
		columns.Add("f7")
		columns.Add("f8")
		columns.Add("f9")
		columns.Add("f10")
		columns.Add("f11")
		columns.Add("f12")
		columns.Add("f13")
		' ConnectionType is compared exactly, so any value other than "PHP", including another
		' letter case, takes the MySQL branch.
		If ConnectionType = "PHP" Then
			Dim strmXml As New StringReader(XMLString)
			Try
				' With IgnoreSchema, any inline schema is skipped and only elements matching
				' existing tables and columns are kept; elements that match nothing are dropped
				' without error. Datasuccess is set only when the whole read completes.
				ds.ReadXml(strmXml, XmlReadMode.IgnoreSchema) : Datasuccess = True
			Catch e As Exception
				' The exception is shown and swallowed. The caller continues with whatever rows
				' were read before the failure, and Datasuccess keeps its previous value.
				MessageBox.Show("READ XML error - check the error log in Settings-->Debug! (" & e.Message & ")")
			End Try
		Else
			Dim newRow As DataRow
			' Rows are copied by ordinal, so the query feeding mySQLDataTableB must return columns
			' in the same order as f1 to f13 and no more than 13 of them. For example, a 14-column
			' result fails at newRow(13) with an index error, while fewer columns leave the
			' trailing f columns null.
			For Each row As DataRow In mySQLDataTableB.Rows
				newRow = ds.Tables(root).NewRow()
				For ColumnCount As Integer = 0 To mySQLDataTableB.Columns.Count - 1
					newRow(ColumnCount) = row(ColumnCount)
				Next
				ds.Tables(root).Rows.Add(newRow)
			Next
			' Deactivating mySQLDataTableB and clearing its rows, constraints and columns leaves
			' it empty with no schema. The next list built from it therefore does not inherit this
			' query's columns.
			mySQLDataTableB.Active = False : mySQLDataTableB.Clear() : mySQLDataTableB.Constraints.Clear() : mySQLDataTableB.Columns.Clear() : mySQLDataTableB.Reset()
		End If
	End Sub

	''' <summary>
	''' Country list: same flow as the address list, with five columns, f1 to f5.
	''' </summary>
	Public Shared Sub CreateCountriesList(ByVal XMLString As String, ByVal root As String)
		If ds.Tables.Contains(root) Then
			ds.Tables.Remove(root) : ds.Tables.Add(root)
		Else
			ds.Tables.Add(root)
		End If
		ds.Tables(root).Reset()
		ds.Tables(root).Columns.Clear()
		Dim columns As DataColumnCollection
		columns = ds.Tables(root).Columns
		columns.Add("f1")
		columns.Add("f2")
		columns.Add("f3")
		columns.Add("f4")
		columns.Add("f5")
		If ConnectionType = "PHP" Then
			Dim strmXml As New StringReader(XMLString)
			Try
				ds.ReadXml(strmXml, XmlReadMode.IgnoreSchema) : Datasuccess = True
			Catch e As Exception
				MessageBox.Show("READ XML error - check the error log in Settings-->Debug! (" & e.Message & ")")
			End Try
		Else
			Dim newRow As DataRow
			For Each row As DataRow In mySQLDataTableB.Rows
				newRow = ds.Tables(root).NewRow()
				For ColumnCount As Integer = 0 To mySQLDataTableB.Columns.Count - 1
					newRow(ColumnCount) = row(ColumnCount)
				Next
				ds.Tables(root).Rows.Add(newRow)
			Next
			mySQLDataTableB.Active = False : mySQLDataTableB.Clear() : mySQLDataTableB.Constraints.Clear() : mySQLDataTableB.Columns.Clear() : mySQLDataTableB.Reset()
		End If
	End Sub

	''' <summary>
	''' Zone list with four columns. Example: a four-column source row copies into f1 to f4, while a
	''' fifth source column would raise an index error at newRow(4).
	''' </summary>
	Public Shared Sub CreateZonesList(ByVal XMLString As String, ByVal root As String)
		If ds.Tables.Contains(root) Then
			ds.Tables.Remove(root)
			ds.Tables.Add(root)
		Else
			ds.Tables.Add(root)
		End If
		ds.Tables(root).Reset()
		ds.Tables(root).Columns.Clear()
		Dim columns As DataColumnCollection
		columns = ds.Tables(root).Columns
		columns.Add("f1")
		columns.Add("f2")
		columns.Add("f3")
		columns.Add("f4")
		If ConnectionType = "PHP" Then
			Dim strmXml As New StringReader(XMLString)
			Try
				ds.ReadXml(strmXml, XmlReadMode.IgnoreSchema) : Datasuccess = True
			Catch e As Exception
				MessageBox.Show("READ XML error - check the error log in Settings-->Debug! (" & e.Message & ")")
			End Try
		Else
			Dim newRow As DataRow
			For Each row As DataRow In mySQLDataTableB.Rows
				newRow = ds.Tables(root).NewRow()
				For ColumnCount As Integer = 0 To mySQLDataTableB.Columns.Count - 1
					newRow(ColumnCount) = row(ColumnCount)
				Next
				ds.Tables(root).Rows.Add(newRow)
			Next
			mySQLDataTableB.Active = False : mySQLDataTableB.Clear() : mySQLDataTableB.Constraints.Clear() : mySQLDataTableB.Columns.Clear() : mySQLDataTableB.Reset()
		End If
	End Sub

	''' <summary>
	''' Customer info list with six columns; otherwise it follows the address list step for step.
	''' </summary>
	Public Shared Sub CreateCustomersInfoList(ByVal XMLString As String, ByVal root As String)
		If ds.Tables.Contains(root) Then
			ds.Tables.Remove(root)
			ds.Tables.Add(root)
		Else
			ds.Tables.Add(root)
		End If
		ds.Tables(root).Reset()
		ds.Tables(root).Columns.Clear()
		Dim columns As DataColumnCollection
		columns = ds.Tables(root).Columns
		columns.Add("f1")
		columns.Add("f2")
		columns.Add("f3")
		columns.Add("f4")
		columns.Add("f5")
		columns.Add("f6")
		If ConnectionType = "PHP" Then
			Dim strmXml As New StringReader(XMLString)
			Try
				ds.ReadXml(strmXml, XmlReadMode.IgnoreSchema) : Datasuccess = True
			Catch e As Exception
				MessageBox.Show("READ XML error - check the error log in Settings-->Debug! (" & e.Message & ")")
			End Try
		Else
			Dim newRow As DataRow
			For Each row As DataRow In mySQLDataTableB.Rows
				newRow = ds.Tables(root).NewRow()
				For ColumnCount As Integer = 0 To mySQLDataTableB.Columns.Count - 1
					newRow(ColumnCount) = row(ColumnCount)
				Next
				ds.Tables(root).Rows.Add(newRow)
			Next
			mySQLDataTableB.Active = False : mySQLDataTableB.Clear() : mySQLDataTableB.Constraints.Clear() : mySQLDataTableB.Columns.Clear() : mySQLDataTableB.Reset()
		End If
	End Sub

	''' <summary>
	''' Orders list with 42 columns. After filling the table, it binds the table to
	''' frmOrders.gcOrders and sets a caption for every column.
	''' </summary>
	Public Shared Sub CreateOrdersList(ByVal XMLString As String, ByVal root As String)
		If ds.Tables.Contains(root) Then
			' Relations must be cleared first because a table that takes part in a DataRelation
			' cannot be removed from its DataSet. This clears every relation in ds, not only those
			' touching the orders table.
			ds.Relations.Clear()
			ds.Tables.Remove(root)
			ds.Tables.Add(root)
		Else
			ds.Tables.Add(root)
		End If
		ds.Tables(root).Reset()
		ds.Tables(root).Columns.Clear()
		Dim columns As DataColumnCollection
		columns = ds.Tables(root).Columns
		' The forty-two columns, f1 to f42, sit at positions 0 to 41, which are the indexes passed
		' to ColumnNameOrders below.
		columns.Add("f1")
		columns.Add("f2")
		columns.Add("f3")
		columns.Add("f4")
		columns.Add("f5")
		columns.Add("f6")
		columns.Add("f7")
		columns.Add("f8")
		columns.Add("f9")
		columns.Add("f10")
		columns.Add("f11")
		columns.Add("f12")
		columns.Add("f13")
		columns.Add("f14")
		columns.Add("f15")
		columns.Add("f16")
		columns.Add("f17")
		columns.Add("f18")
		columns.Add("f19")
		columns.Add("f20")
		columns.Add("f21")
		columns.Add("f22")
		columns.Add("f23")
		columns.Add("f24")
		columns.Add("f25")
		columns.Add("f26")
		columns.Add("f27")
		columns.Add("f28")
		columns.Add("f29")
		columns.Add("f30")
		columns.Add("f31")
		columns.Add("f32")
		columns.Add("f33")
		columns.Add("f34")
		columns.Add("f35")
		columns.Add("f36")
		columns.Add("f37")
		columns.Add("f38")
		columns.Add("f39")
		columns.Add("f40")
		columns.Add("f41")
		columns.Add("f42")
		If ConnectionType = "PHP" Then
			Dim strmXml As New StringReader(XMLString)
			Try
				ds.ReadXml(strmXml, XmlReadMode.IgnoreSchema) : Datasuccess = True
			Catch e As Exception
				MessageBox.Show(MLString.ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & e.Message & ")")
			End Try
		Else
			Dim newRow As DataRow
			For Each row As DataRow In mySQLDataTableB.Rows
				newRow = ds.Tables(root).NewRow()
				For ColumnCount As Integer = 0 To mySQLDataTableB.Columns.Count - 1
					newRow(ColumnCount) = row(ColumnCount)
				Next
				ds.Tables(root).Rows.Add(newRow)
			Next
			mySQLDataTableB.Active = False : mySQLDataTableB.Clear() : mySQLDataTableB.Constraints.Clear() : mySQLDataTableB.Columns.Clear() : mySQLDataTableB.Reset()

		End If
		' The previous orders table object was removed from ds and replaced, so the grid must be
		' pointed at the new one. Without the reassignment, it would keep showing the removed
		' table.
		frmOrders.gcOrders.RefreshDataSource()
		Try
			frmOrders.gcOrders.DataSource = ds.Tables(root)
		Catch e As Exception
			' A binding failure is only reported, and the caption block below still runs against
			' whatever the grid holds.
			MessageBox.Show("Datasource add error " & e.Message)
		End Try
		frmOrders.gcOrders.RefreshDataSource()

		Try
			' Each call's first argument is the zero-based column position in the bound table,
			' paired with the caption shown for it. For example, position 0 labels f1 and position
			' 41 labels f42.
			MainForm.ColumnNameOrders(0, MLString.ml_string(851, "Order #"), 1, 20, True)
			MainForm.ColumnNameOrders(1, MLString.ml_string(852, "Customer #"), -1, 40, True)
			MainForm.ColumnNameOrders(2, MLString.ml_string(663, "Name"), 2, 100, True)
			MainForm.ColumnNameOrders(3, MLString.ml_string(628, "Company"), 3, 80, True)
			MainForm.ColumnNameOrders(4, MLString.ml_string(632, "Street"), 10, 100, True)
			MainForm.ColumnNameOrders(5, MLString.ml_string(631, "Suburb"), 4, 100, True)
			MainForm.ColumnNameOrders(6, MLString.ml_string(629, "City"), 5, 100, True)
			MainForm.ColumnNameOrders(7, MLString.ml_string(745, "Postcode"), 8, 50, True)
			MainForm.ColumnNameOrders(8, MLString.ml_string(627, "State"), 9, 50, True)
			MainForm.ColumnNameOrders(9, MLString.ml_string(626, "Country"), 10, 50, True)
			MainForm.ColumnNameOrders(10, MLString.ml_string(615, "Phone"), 11, 50, True)
			MainForm.ColumnNameOrders(11, MLString.ml_string(616, "E-Mail"), 12, 50, True)
			' Position 12 is the only column here passed False as the last argument.
			MainForm.ColumnNameOrders(12, MLString.ml_string(853, "Address Format"), -1, 10, False)
			MainForm.ColumnNameOrders(13, MLString.ml_string(854, "Delivery Name"), -1, 150, True)
			MainForm.ColumnNameOrders(14, MLString.ml_string(855, "Delivery Company"), -1, 150, True)
			MainForm.ColumnNameOrders(15, MLString.ml_string(856, "Delivery Street"), -1, 150, True)
			MainForm.ColumnNameOrders(16, MLString.ml_string(857, "Delivery Suburb"), -1, 150, True)
			MainForm.ColumnNameOrders(17, MLString.ml_string(858, "Delivery City"), -1, 150, True)
			MainForm.ColumnNameOrders(18, MLString.ml_string(859, "Delivery Postcode"), -1, 150, True)
			MainForm.ColumnNameOrders(19, MLString.ml_string(860, "Delivery State"), -1, 150, True)
			MainForm.ColumnNameOrders(20, MLString.ml_string(861, "Delivery Country"), -1, 150, True)
			MainForm.ColumnNameOrders(21, MLString.ml_string(862, "Delivery Address Format"), -1, 150, True)
			' Positions 22 to 36 use fixed English captions rather than MLString lookups.
			MainForm.ColumnNameOrders(22, "Billing Name", -1, 150, True)
			MainForm.ColumnNameOrders(23, "Billing Company", -1, 150, True)
			MainForm.ColumnNameOrders(24, "Billing Street", -1, 150, True)
			MainForm.ColumnNameOrders(25, "Billing Suburb", -1, 150, True)
			MainForm.ColumnNameOrders(26, "Billing City", -1, 150, True)
			MainForm.ColumnNameOrders(27, "Billing Postcode", -1, 150, True)
			MainForm.ColumnNameOrders(28, "Billing State", -1, 150, True)
			MainForm.ColumnNameOrders(29, "Billing Country", -1, 150, True)
			MainForm.ColumnNameOrders(30, "Billing Address Format", -1, 150, True)
			MainForm.ColumnNameOrders(31, "Payment", -1, 150, True)
			MainForm.ColumnNameOrders(32, "CC Type", -1, 150, True)
			MainForm.ColumnNameOrders(33, "CC Owner", -1, 150, True)
			MainForm.ColumnNameOrders(34, "CC Number", -1, 150, True)
			MainForm.ColumnNameOrders(35, "CC Expiry", -1, 150, True)
			MainForm.ColumnNameOrders(36, "Modified", -1, 150, True)

			MainForm.ColumnNameOrders(37, MLString.ml_string(863, "Purchased"), 20, 50, True)
			MainForm.ColumnNameOrders(38, MLString.ml_string(864, "Order Status"), -1, 150, True)
			MainForm.ColumnNameOrders(39, MLString.ml_string(865, "Order Finished"), -1, 150, True)
			MainForm.ColumnNameOrders(40, MLString.ml_string(588, "Currency"), -1, 150, True)
			MainForm.ColumnNameOrders(41, MLString.ml_string(866, "Currency Value"), -1, 150, True)
		Catch e As Exception

			' If any caption call throws, the calls after it in this block are not applied.
			MessageBox.Show("Column Names error " & e.Message)
		End Try
	End Sub

	''' <summary>
	''' Ordered products list with ten columns. Unlike the lists above, it neither resets the new
	''' table nor sets Datasuccess, so a caller that checks Datasuccess sees the value left by an
	''' earlier list.
	''' </summary>
	Public Shared Sub CreateOrderedProductsList(ByVal XMLString As String, ByVal root As String)
		If ds.Tables.Contains(root) Then
			ds.Tables.Remove(root)
			ds.Tables.Add(root)
		Else
			ds.Tables.Add(root)
		End If
		' The table was just added under root and starts with no columns, so the ten f columns are
		' its whole schema.
		Dim columns As DataColumnCollection
		columns = ds.Tables(root).Columns
		columns.Add("f1")
		columns.Add("f2")
		columns.Add("f3")
		columns.Add("f4")
		columns.Add("f5")
		columns.Add("f6")
		columns.Add("f7")
		columns.Add("f8")
		columns.Add("f9")
		columns.Add("f10")
		If ConnectionType = "PHP" Then
			Dim strmXml As New StringReader(XMLString)
			Try
				' A parse failure here still leaves the table in ds, holding any rows read before
				' the error.
				ds.ReadXml(strmXml, XmlReadMode.IgnoreSchema)
			Catch e As Exception
				MessageBox.Show(MLString.ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & e.Message & ")")
			End Try
		Else
			Dim newRow As DataRow
			For Each row As DataRow In mySQLDataTableB.Rows
				newRow = ds.Tables(root).NewRow()
				For ColumnCount As Integer = 0 To mySQLDataTableB.Columns.Count - 1
					newRow(ColumnCount) = row(ColumnCount)
				Next
				ds.Tables(root).Rows.Add(newRow)
			Next
			mySQLDataTableB.Active = False : mySQLDataTableB.Clear() : mySQLDataTableB.Constraints.Clear() : mySQLDataTableB.Columns.Clear() : mySQLDataTableB.Reset()
		End If
	End Sub

	''' <summary>
	''' Ordered attributes list with eight columns. It is built the same way as the products list
	''' and also leaves Datasuccess untouched.
	''' </summary>
	Public Shared Sub CreateOrderedAttributesList(ByVal XMLString As String, ByVal root As String)
		If ds.Tables.Contains(root) Then
			ds.Tables.Remove(root)
			ds.Tables.Add(root)
		Else
			ds.Tables.Add(root)
		End If
		Dim columns As DataColumnCollection
		columns = ds.Tables(root).Columns
		columns.Add("f1")
		columns.Add("f2")
		columns.Add("f3")
		columns.Add("f4")
		columns.Add("f5")
		columns.Add("f6")
		columns.Add("f7")
		columns.Add("f8")
		' As elsewhere, the XML must name its row elements after root and its fields f1 to f8 for
		' values to be kept.
		If ConnectionType = "PHP" Then
			Dim strmXml As New StringReader(XMLString)
			Try
				ds.ReadXml(strmXml, XmlReadMode.IgnoreSchema)
			Catch e As Exception
				MessageBox.Show(MLString.ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & e.Message & ")")
			End Try
		Else
			Dim newRow As DataRow
			For Each row As DataRow In mySQLDataTableB.Rows
				newRow = ds.Tables(root).NewRow()
				For ColumnCount As Integer = 0 To mySQLDataTableB.Columns.Count - 1
					newRow(ColumnCount) = row(ColumnCount)
				Next
				ds.Tables(root).Rows.Add(newRow)
			Next
			mySQLDataTableB.Active = False : mySQLDataTableB.Clear() : mySQLDataTableB.Constraints.Clear() : mySQLDataTableB.Columns.Clear() : mySQLDataTableB.Reset()
		End If
	End Sub

	''' <summary>
	''' Ordered summary list with seven columns; same steps as the attributes list.
	''' </summary>
	Public Shared Sub CreateOrderedSummaryList(ByVal XMLString As String, ByVal root As String)
		If ds.Tables.Contains(root) Then
			ds.Tables.Remove(root)
			ds.Tables.Add(root)
		Else
			ds.Tables.Add(root)
		End If
		Dim columns As DataColumnCollection
		columns = ds.Tables(root).Columns
		columns.Add("f1")
		columns.Add("f2")
		columns.Add("f3")
		columns.Add("f4")
		columns.Add("f5")
		columns.Add("f6")
		columns.Add("f7")

		If ConnectionType = "PHP" Then
			Dim strmXml As New StringReader(XMLString)
			Try
				ds.ReadXml(strmXml, XmlReadMode.IgnoreSchema)
			Catch e As Exception
				MessageBox.Show(MLString.ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & e.Message & ")")
			End Try
		Else
			' As in the other lists, a result with more than seven columns fails at newRow(7),
			' while fewer leave the later f columns null.
			Dim newRow As DataRow
			For Each row As DataRow In mySQLDataTableB.Rows
				newRow = ds.Tables(root).NewRow()
				For ColumnCount As Integer = 0 To mySQLDataTableB.Columns.Count - 1
					newRow(ColumnCount) = row(ColumnCount)
				Next
				ds.Tables(root).Rows.Add(newRow)
			Next
			' Leaves mySQLDataTableB empty for whichever list is loaded next.
			mySQLDataTableB.Active = False : mySQLDataTableB.Clear() : mySQLDataTableB.Constraints.Clear() : mySQLDataTableB.Columns.Clear() : mySQLDataTableB.Reset()
		End If
	End Sub
End Class
