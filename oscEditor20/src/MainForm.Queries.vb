Imports System.IO
Imports System.Web

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Fills the shared connection from the settings, opens it, and runs SQL by binding it to the
    ''' shared mySQLDataTableB. The rows stay there for callers such as CreateCategoriesList to
    ''' read. The connection is closed at the end. View and FieldCnt are not read here, and a
    ''' connection error ends the method before any query runs.
    ''' </summary>
    Public Shared Sub ShowMySQLMessages(ByVal View As Byte, ByVal SQL As String, ByVal root As String, ByVal FieldCnt As Integer)
        Dim mySQLQuery As CoreLab.MySql.MySqlCommand
        Dim queryTable As CoreLab.MySql.MySqlDataTable

        Dim triesLeft As Integer = 3
        Console.Write(vbNewLine & "Show MySQL")

        Try

            ' Each setting is trimmed. An empty one only shows a message and leaves that
            ' connection property as it was, so the open below still runs with whatever value it
            ' held.
            If user.Trim = "" Then
                MessageBox.Show("Please enter a mySQL database user in program settings")
            Else
                mConnection.UserId = user.Trim
            End If
            If pass.Trim = "" Then
                MessageBox.Show("Please enter a mySQL password in program settings")
            Else
                mConnection.Password = pass.Trim
            End If
            If host.Trim = "" Then
                MessageBox.Show("Please enter a mySQL host in program settings")
            Else
                mConnection.Host = host.Trim
            End If
            ' A port of zero or less falls back to 3306, the standard MySQL port.
            If mySQLPort > 0 Then
                Console.Write(vbNewLine & "Prt; " & mySQLPort)
                mConnection.Port = mySQLPort
            Else
                mConnection.Port = 3306
            End If
            If db.Trim = "" Then
                MessageBox.Show("Please enter a mySQL database name in program settings")
            Else
                mConnection.Database = db.Trim
            End If

        Catch Ex As Exception
            Console.Write(vbNewLine & "Error assigning MySQL connection values: " & Ex.Message)
        End Try

        Try
            Console.Write(vbNewLine & "Try Open MySQL connection")
            mConnection.Open()
            Console.Write(vbNewLine & "Open MySQL connection")
        Catch mysqlerror As CoreLab.MySql.MySqlException
            Console.Write(vbNewLine & "Error MySQL connection")
            triesLeft = triesLeft - 1
            If triesLeft = 0 Then
            End If
            ' Error 1045 and errors 2003 or 2005 first get a specific hint. Every failure then
            ' shows the raw message and returns, so nothing below runs without an open connection.
            Select Case mysqlerror.Code
                Case 1045
                    MessageBox.Show(MLString.ml_string(766, "Check MySQL Password"))
                Case 2003, 2005
                    MessageBox.Show(MLString.ml_string(767, "Check MySQL Host"))
            End Select
            MessageBox.Show("MySQL Connection Error: " & mysqlerror.Message)
            Exit Sub
        End Try


        mySQLQuery = New CoreLab.MySql.MySqlCommand(SQL)
        queryTable = New CoreLab.MySql.MySqlDataTable(mySQLQuery, mConnection)

        queryTable.StartRecord = 0
        queryTable.MaxRecords = 200
        queryTable.TableName = "Test"
        mySQLDataTableB.Namespace = "test"
        mySQLDataTableB.Connection = mConnection
        mySQLDataTableB.SelectCommand = mySQLQuery
        ' Activating mySQLDataTableB executes the command on the open connection and loads its
        ' rows, which stay in the table until it is deactivated or cleared.
        Try
            mySQLDataTableB.Active = True


        Catch ex As Exception
            MessageBox.Show("active error : " & ex.Message)
        End Try
        ' Statements that change data deactivate the table right after running. IndexOf is
        ' case-sensitive, so only the spellings "Update", "INSERT" and "delete" match; "UPDATE
        ' products ..." leaves the table active.
        If (SQL.IndexOf("Update") >= 0) Or (SQL.IndexOf("INSERT") >= 0) Or (SQL.IndexOf("delete") >= 0) Then


            Try
                mySQLDataTableB.Active = False

            Catch ex As Exception
                MessageBox.Show("active false error : " & ex.Message)
            End Try
            Console.Write("active=false " & SQL.IndexOf("Update") & SQL.IndexOf("INSERT") & SQL.IndexOf("delete"))
        End If


        ' LastInsertID is taken from the command after execution, and only when the text contains
        ' upper-case "INSERT".
        If SQL.IndexOf("INSERT") >= 0 Then
            Console.Write(vbNewLine & "LastInsertQuery indexof " & SQL.IndexOf("INSERT"))
            LastInsertID = mySQLQuery.InsertId
        End If

        ' A "Customers2" query also deactivates the table once it has run.
        If root = "Customers2" Then
            Try
                mySQLDataTableB.Active = False

            Catch ex As Exception
                MessageBox.Show("active false error : " & ex.Message)
            End Try
        End If


        ' A failed close is only reported, and the method ends either way.
        Try
            mConnection.Close()
        Catch ex As Exception
            MessageBox.Show("cannot close connection " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Routes a query by ConnectionType. For "PHP" it posts the statement and the login settings to
    ''' url and keeps the reply in XMLRes. Otherwise it runs the statement directly through
    ''' ShowMySQLMessages, leaving the rows in mySQLDataTableB. SQLstring keeps the unencoded text.
    ''' </summary>
    Public Shared Sub ShowMessages(ByVal View As Byte, ByVal SQL As String, ByVal root As String, ByVal FieldCnt As Integer)
        SQLstring = SQL
        If ConnectionType = "PHP" Then
            If Not SQL.IndexOf("LIKE ") > 0 Then
                SQL = HttpUtility.UrlEncode(SQL)
            Else
                SQL = HttpUtility.UrlEncode(SQL)
                SQL = SQL.Replace("\'", "'")
            End If

            Dim Prg As New WebBridge


            With Prg
                .URL = url
                ' SQL was encoded above and user, pass, host and db are encoded here, but root and
                ' FieldCnt are appended as they are, so they must not contain "&" or "=".
                .PostData = "view=" & View & "&user=" & HttpUtility.UrlEncode(user) & "&pass=" & HttpUtility.UrlEncode(pass) & "&host=" & HttpUtility.UrlEncode(host) & "&db=" & HttpUtility.UrlEncode(db) & "&SQL=" & SQL & "&root=" & root & "&fieldcnt=" & FieldCnt

                Try

                    .Connect()

                    ' InStr returns a position, so any occurrence of "error:" or "warning:" in the
                    ' reply logs the whole reply. The reply is still stored in XMLRes below.
                    If InStr(.XMLResponse, "error:") Or InStr(.XMLResponse, "warning:") Then
                        Writer.WriteError("MySQL Connection error:" & vbNewLine & "Returned Data: " & .XMLResponse)
                    End If
                    If root = "update" Then
                    End If
                    If root = "Products" Then
                    End If
                    If root = "Categories" Then
                    End If
                    ' An insert reply is split on "!" and its second part becomes LastInsertID, so
                    ' "ok!42" gives 42. A reply without "!" throws here, lands in the catch and
                    ' leaves XMLRes unchanged.
                    If root = "insert" Then
                        Dim responseParts() As String = .XMLResponse.Split("!")
                        LastInsertID = responseParts(1)
                    End If
                    XMLRes = .XMLResponse
                Catch Ex As Exception
                    Writer.WriteError("XML Connection error: " & Ex.Message & vbNewLine & "Returned Data: " & XMLRes)
                    MessageBox.Show("XML Connection error: " & Ex.Message)
                End Try

            End With
        Else

            ShowMySQLMessages(0, SQL, root, FieldCnt)

        End If
    End Sub
    ''' <summary>
    ''' Builds the table named root with four columns f1 to f4. It fills the table from the PHP XML
    ''' reply or by copying rows out of mySQLDataTableB, then binds the "Categories" table to the
    ''' tree list on first load.
    ''' </summary>
    Public Shared Sub CreateCategoriesList(ByVal XMLString As String, ByVal root As String)

        Dim TempFilter As String
        ' With root "Categories", an existing table is dropped and added again, so each load
        ' starts with no rows.
        If (ds.Tables.Contains("Categories")) Then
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
        End With



        Dim dsSR As StringReader

        If ConnectionType = "PHP" Then
            dsSR = New StringReader(XMLString)
            Try
                ' IgnoreSchema skips any inline schema and reads the data into the DataSet tables
                ' whose names match the elements. A read failure only shows a message.
                ds.ReadXml(dsSR, XmlReadMode.IgnoreSchema)

            Catch Ex As Exception
                MessageBox.Show(MLString.ml_string(768, "READ XML error - check the error log in Settings-->Debug! (") & Ex.Message & ")")

            End Try
        Else
            Dim tempRow As DataRow
            Dim ds2 As DataRow
            Dim clmn As Integer

            ' Values are copied by position, so the query's first four columns map to f1 to f4,
            ' and the query must return at most four columns.
            For Each ds2 In mySQLDataTableB.Rows
                tempRow = ds.Tables(root).NewRow
                For clmn = 0 To mySQLDataTableB.Columns.Count - 1
                    tempRow(clmn) = ds2(clmn)
                Next
                ds.Tables(root).Rows.Add(tempRow)
            Next
            ' After copying, mySQLDataTableB is deactivated and emptied of rows, constraints and
            ' columns, so the next query binds to it from scratch.
            mySQLDataTableB.Active = False
            mySQLDataTableB.Active = False
            mySQLDataTableB.Clear()
            mySQLDataTableB.Constraints.Clear()
            mySQLDataTableB.Columns.Clear()
        End If

        Dim selFilter2 As String = root & ".f3"
        If Not TreelistLoaded Then

            frmProductsGrid.Name = "Test"

            ' Only categories whose f4 equals Language are shown; Language "1" gives the filter
            ' [f4] = '1'. f1 is the row key and f2 its parent, which builds the tree, and f4 is
            ' hidden.
            TempFilter = "[f4] = '" & Language & "'"
            frmProductsGrid.TreeList1.DataSource = CreateFilteredView(ds.Tables("Categories"), TempFilter)
            frmProductsGrid.TreeList1.KeyFieldName = "f1"
            frmProductsGrid.TreeList1.ParentFieldName = "f2"
            frmProductsGrid.TreeList1.PopulateColumns()
            frmProductsGrid.TreeList1.Columns("f3").Caption = "Category"
            frmProductsGrid.TreeList1.Columns("f4").VisibleIndex = -1
            TreelistLoaded = True

        Else
            ' Later calls keep the columns set up on first load and only ask the tree list to
            ' refresh.
            frmProductsGrid.TreeList1.RefreshDataSource()

        End If


    End Sub

    ''' <summary>
    ''' Copies the rows of sourceDataTable that match selectFilter, a DataTable.Select expression,
    ''' into ds.Tables(root) and returns that same table. The table root must already exist, and
    ''' rows already in it are kept, so repeated calls add to it.
    ''' </summary>
    Public Shared Function SelectIntoDataTable(ByVal selectFilter As String, ByVal sourceDataTable As DataTable, ByVal root As String) As DataTable
        Dim foundRows() As DataRow = sourceDataTable.Select(selectFilter)

        Dim rowcount As Integer
        For Each foundRow As DataRow In foundRows
            ' ImportRow copies each matching row's values and row state into the target table.
            ds.Tables(root).ImportRow(foundRow)
            rowcount += 1
        Next
        Return ds.Tables(root)
    End Function

End Class
