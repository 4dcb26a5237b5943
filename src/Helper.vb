Imports System.Configuration
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports System.Net
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>How FormatErrorMessage writes an error.</summary>
    Public Enum ErrorMsgFormat
        ''' <summary>HTML-encoded, with its line breaks as &lt;br /&gt;.</summary>
        Html
    End Enum

    Public Class Helper

        ' Indian grouping: crore (1,00,00,000), lakh (1,00,000), thousand and hundred.
        Private Shared ReadOnly Groups As (Value As Long, Name As String)() =
            {(10000000, "Crore"), (100000, "Lakh"), (1000, "Thousand"), (100, "Hundred")}
        Private Shared ReadOnly Ones As String() = {"", "One", "Two", "Three", "Four", "Five", "Six",
            "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen",
            "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens As String() = {"", "", "Twenty", "Thirty", "Forty", "Fifty",
            "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>
        ''' A new connection to PostgreSQL, from the connection string "InternalSales" of the config
        ''' file. The caller opens and closes it.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("InternalSales").ConnectionString)
        End Function

        ''' <summary>
        ''' The amount in English words, rupees then paise: 125000 gives "One Lakh Twenty Five
        ''' Thousand", 10.5 "Ten and Fifty Paise"; Nothing or 0 gives "Zero".
        ''' </summary>
        Public Shared Function AmountInWords(amount As Object) As String
            Dim value As Decimal = If(amount Is Nothing, 0D, CDec(amount))
            Dim rupees As Long = CLng(Decimal.Truncate(value))
            Dim paise As Long = CLng((value - rupees) * 100)
            Dim words As String = If(rupees = 0, "Zero", NumberInWords(rupees))
            If paise > 0 Then words &= " and " & NumberInWords(paise) & " Paise"
            Return words
        End Function

        Private Shared Function NumberInWords(number As Long) As String
            For Each group In Groups
                If number >= group.Value Then
                    Return Trim(NumberInWords(number \ group.Value) & " " & group.Name & " " & NumberInWords(number Mod group.Value))
                End If
            Next
            If number < 20 Then Return Ones(number)
            Return Trim(Tens(number \ 10) & " " & Ones(number Mod 10))
        End Function

        ''' <summary>The exception's message, HTML-encoded, with its line breaks as &lt;br /&gt;.</summary>
        Public Shared Function FormatErrorMessage(ex As Exception, format As ErrorMsgFormat) As String
            Return Regex.Replace(WebUtility.HtmlEncode(ex.Message), "\r?\n", "<br />")
        End Function

    End Class

End Namespace
