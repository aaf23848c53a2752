Imports System.Text

''' <summary>
''' Reads a CSV file into CSVDataSet, one table of text columns. Fields are split at Separator. A
''' field that begins with TextQualifier runs to the next single qualifier and may hold separators,
''' line breaks and doubled qualifiers, which stand for one. With hasHeader the first record names
''' the columns; other columns are named Column1, Column2 and so on.
''' </summary>
Public Class CSVData
    Public Separator As String = ","
    Public TextQualifier As String = """"
    Public CSVDataSet As DataSet

    Public Sub LoadCSV(ByVal file As String, ByVal hasHeader As Boolean)
        Dim text As String = IO.File.ReadAllText(file, Encoding.Default)
        Dim records As New ArrayList
        Dim fields As New ArrayList
        Dim field As New StringBuilder
        Dim quoted As Boolean = False
        Dim i As Integer = 0
        Do While i < text.Length
            If quoted Then
                If StartsAt(text, i, TextQualifier) And StartsAt(text, i + TextQualifier.Length, TextQualifier) Then
                    field.Append(TextQualifier)
                    i += 2 * TextQualifier.Length
                ElseIf StartsAt(text, i, TextQualifier) Then
                    quoted = False
                    i += TextQualifier.Length
                Else
                    field.Append(text.Chars(i))
                    i += 1
                End If
            ElseIf field.Length = 0 And StartsAt(text, i, TextQualifier) Then
                quoted = True
                i += TextQualifier.Length
            ElseIf StartsAt(text, i, Separator) Then
                fields.Add(field.ToString)
                field.Length = 0
                i += Separator.Length
            ElseIf text.Chars(i) = vbCr Or text.Chars(i) = vbLf Then
                If text.Chars(i) = vbCr And i + 1 < text.Length AndAlso text.Chars(i + 1) = vbLf Then i += 1
                ' A blank line ends no record.
                If fields.Count > 0 Or field.Length > 0 Then
                    fields.Add(field.ToString)
                    records.Add(fields.ToArray(GetType(String)))
                End If
                fields = New ArrayList
                field.Length = 0
                i += 1
            Else
                field.Append(text.Chars(i))
                i += 1
            End If
        Loop
        If fields.Count > 0 Or field.Length > 0 Then
            fields.Add(field.ToString)
            records.Add(fields.ToArray(GetType(String)))
        End If

        Dim table As New DataTable("CSV")
        Dim header As String() = New String() {}
        Dim record As String()
        Dim c As Integer
        If hasHeader And records.Count > 0 Then header = records(0)
        For Each record In records
            For c = table.Columns.Count To record.Length - 1
                If c < header.Length AndAlso header(c) <> "" AndAlso Not table.Columns.Contains(header(c)) Then
                    table.Columns.Add(header(c))
                Else
                    table.Columns.Add()
                End If
            Next
        Next
        For c = IIf(hasHeader, 1, 0) To records.Count - 1
            table.Rows.Add(CType(records(c), Object()))
        Next
        CSVDataSet = New DataSet
        CSVDataSet.Tables.Add(table)
    End Sub

    Private Shared Function StartsAt(ByVal text As String, ByVal index As Integer, ByVal part As String) As Boolean
        Return part <> "" AndAlso index + part.Length <= text.Length AndAlso String.CompareOrdinal(text, index, part, 0, part.Length) = 0
    End Function
End Class
