Imports oscEditor20.DataHash

Partial Public Class CustomerDetailsForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Closes the form without inserting anything; field contents are not kept.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Doubles each backslash and each single quote so the value can sit inside a quoted SQL string
    ''' literal, for example O'Brien becomes O''Brien and a\b becomes a\\b; Nothing gives an empty
    ''' string.
    ''' </summary>
    Private Function EscapeSql(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("\", "\\").Replace("'", "''")
    End Function

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtAddCustomer.Click
        Dim sql_columns As String
        Dim sql_table As String

        Dim gender As String
        Dim entry_gender As String


        ' When neither radio button is checked the customer gender falls back to "m".
        If rbMale.Checked = True Then : gender = "m" : ElseIf rbFemale.Checked = True Then : gender = "f" : Else : gender = "m" : End If

        Dim dummy As String

        sql_table = "" & MainForm.TablePrefix & "customers "
        sql_columns = ""

        Dim custid As Integer
        Dim adrid As Integer

        Dim custgender As String = gender
        Dim custfirstname As String = EscapeSql(tbFirstname.Text)
        Dim custlastname As String = EscapeSql(tbLastName.Text)
        ' An empty date picker yields an empty string in the quoted date value; otherwise the date
        ' is written as four-digit year, month and day joined by dashes.
        Dim custbirth As String = If(pdBirth.Text = "", "", Format(pdBirth.DateTime, "yyyy-MM-dd"))
        Dim custemail As String = EscapeSql(tbEmail.Text)
        Dim custadrid As String = 0
        ' adrid =0   then when order is done , the adr has two functions:
        '           a) shipping
        '           b) billing
        Dim custphone As String = EscapeSql(tbPhone.Text)
        Dim custfax As String = EscapeSql(tbFax.Text)
        Dim custpass As String = tbPassword.Text
        Dim md5pass As New MD5()
        ' The stored value is a lower-case hex MD5 of salt plus password, a colon and the salt, so
        ' it needs no escaping even though the raw password was not passed through EscapeSql.
        custpass = md5pass.Encrypt(custpass)
        Dim custnewsl As String = If(cbNewsletter.Checked, "1", "0")

        sql_columns = "customers_gender,customers_firstname,customers_lastname,customers_dob,customers_email_address,customers_default_address_id,customers_telephone,customers_fax,customers_password,customers_newsletter "
        sql_table = MainForm.TablePrefix & "customers"
        Try
            Dim sqlstring As String = "INSERT INTO " & sql_table & " (" & sql_columns & ") VALUES ('" & custgender & "','" & custfirstname & "','" & custlastname & "','" & custbirth & "','" & custemail & "'," & custadrid & ",'" & custphone & "','" & custfax & "','" & custpass & "','" & custnewsl & "')"
            System.Windows.Forms.MessageBox.Show(sqlstring)
            ' Clearing the id first lets the check below tell whether this insert produced a new
            ' id, rather than picking up one left from an earlier insert.
            MainForm.LastInsertID = ""
            MainForm.ShowMessages(0, sqlstring, "insert", 0)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Error insert part 1:" & ex.Message)
        End Try
        If MainForm.LastInsertID = "" Then ' no customer id, so no address may be attached to another customer
            System.Windows.Forms.MessageBox.Show("Error insert part 1: no customer id")
            Exit Sub
        End If
        ' LastInsertID is converted implicitly to Integer here, which throws if it does not hold a
        ' number.
        custid = MainForm.LastInsertID
        Console.Write(vbCrLf & " Custid " & custid)

        ' now insert the address data

        sql_columns = "customers_id,entry_gender,entry_company,entry_firstname,entry_lastname,entry_street_address,entry_suburb,entry_postcode,entry_city,entry_state,entry_country_id,entry_zone_id"
        sql_table = MainForm.TablePrefix & "address_book"

        ' Unlike the customer gender, anything other than a checked male button gives "f" for the
        ' address.
        If rbAdrMale.Checked = True Then : entry_gender = "m" : Else : entry_gender = "f" : End If

        Try
            ' The customer id is written as a quoted value; the country and zone are taken from
            ' their text boxes as typed.
            Dim sqlstring As String = "INSERT INTO " & sql_table & " (" & sql_columns & ") VALUES ('" & custid & "','" & entry_gender & "','" & EscapeSql(adrCompany.Text) & "','" & EscapeSql(adrFirstName.Text) & "','" & EscapeSql(adrLastName.Text) & "','" & EscapeSql(adrStreet.Text) & "','" & EscapeSql(adrSuburb.Text) & "','" & EscapeSql(adrZip.Text) & "','" & EscapeSql(adrCity.Text) & "','" & EscapeSql(adrState.Text) & "','" & EscapeSql(adrCountry.Text) & "','" & EscapeSql(adrZone.Text) & "')"
            System.Windows.Forms.MessageBox.Show(sqlstring)
            MainForm.ShowMessages(0, sqlstring, "insert", 0)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Error insert part 2:" & ex.Message)
        End Try
        adrid = MainForm.LastInsertID
        Console.Write(vbCrLf & " Adrid " & adrid)


        ' The form closes even when the address insert failed and was reported above.
        Close()
    End Sub

    Private Sub CustomerDetailsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In the beta build without debug mode the add button is disabled, but the form still
        ' opens.
        If MainForm.Beta = True And MainForm.DebugModus = False Then
            System.Windows.Forms.MessageBox.Show("This Function does not yet work in Beta Version")
            BtAddCustomer.Enabled = False
        End If
    End Sub
End Class
