''' <summary>
''' Edits one product's description for one language. On load, a view of the shared Products table
''' is filtered by MainForm.ProductNbr and a language, which is LangDetails.LanguageDetailsID when
''' positive and otherwise MainForm.Language. The first matching row's column 17 then fills the text
''' box. Saving builds an UPDATE statement for products_description and passes it to
''' MainForm.ShowMessages. It then copies the text back into the matching rows, resets
''' LangDetails.LanguageDetailsID to 0 and closes.
''' </summary>
Public Class DescriptionTextEditor

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
		Dim dvProducts As New DataView(MainForm.ds.Tables("Products"))

		' Same filter as the load handler, so the rows written back are the ones that were shown.
		If LangDetails.LanguageDetailsID > 0 Then
			dvProducts.RowFilter = "[f2] = '" & MainForm.ProductNbr & "' and [f19]='" & LangDetails.LanguageDetailsID & "'"
		Else
			dvProducts.RowFilter = "[f2] = '" & MainForm.ProductNbr & "' and [f19]='" & MainForm.Language & "'"
		End If
		Dim outputString As String
		Dim delim As String = "'"
		Dim whereString As String
		If LangDetails.LanguageDetailsID > 0 Then
			whereString = " and language_id=" & LangDetails.LanguageDetailsID
		Else
			whereString = " and language_id=" & MainForm.Language
		End If
		' Backslashes are doubled first, then single quotes, so a'b\c becomes a''b\\c inside the
		' quoted literal.
		Dim escapedText As String = Replace(Replace(TextBox1.Text, "\", "\\"), "'", "''")
		outputString = "Update " & MainForm.TablePrefix & "products_description SET products_description = " & delim & escapedText & delim & " where products_id = " & MainForm.ProductNbr & whereString
		Console.Write("SQL: " & outputString & vbNewLine)
		' we should be showing the sql statement
		MainForm.ShowMessages(0, outputString, "Update", 0)

		Try
			dvProducts.Item(0).Item("f18") = TextBox1.Text
		Catch SystemException As System.Exception
			MessageBox.Show("Error getting Values for HTML Editor: " & SystemException.Message)
		End Try

		For Each rowView As DataRowView In dvProducts : rowView.Item(17) = TextBox1.Text : Next
		' Clearing the override makes a later open use MainForm.Language unless it is set again.
		LangDetails.LanguageDetailsID = 0
		Me.Close()
	End Sub

	Private Sub DescriptionTextEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Create a view from a table
		Dim dvProducts As New DataView(MainForm.ds.Tables("Products"))

		If LangDetails.LanguageDetailsID > 0 Then
			dvProducts.RowFilter = "[f2] = '" & MainForm.ProductNbr & "' and [f19]='" & LangDetails.LanguageDetailsID & "'"
		Else
			dvProducts.RowFilter = "[f2] = '" & MainForm.ProductNbr & "' and [f19]='" & MainForm.Language & "'"
		End If

		' Throws if no row matches the filter.
		TextBox1.Text = dvProducts.Item(0).Item(17)
	End Sub


	Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
		Me.Close()
	End Sub
End Class
