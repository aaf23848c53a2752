' Turns a date string into a year-month-day text for MySQL, parsing it with .NET and joining the
' date parts with hyphens.
Imports DevExpress.XtraEditors
Imports System.Resources

Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm


    Private Function ConvertDateToMySQL(ByVal DatumNETString As String)
        'Change this to make the function return in the format you wish

        Dim DatumNET As DateTime

        ' Parsing uses the current culture, so an unparseable string throws a FormatException.
        DatumNET = Convert.ToDateTime(DatumNETString)

        ' Parts are not zero-padded, so month 3 and day 5 give "-3-5", not "-03-05".
        Dim result As String = DatePart(DateInterval.Year, _
                                        DatumNET).ToString & "-" & _
                               DatePart(DateInterval.Month, _
                                        DatumNET).ToString & "-" & _
                               DatePart(DateInterval.Day, _
                                        DatumNET).ToString

        Return result

    End Function


End Class
