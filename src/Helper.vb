Imports System.Configuration
Imports System.Data.Common
Imports System.Globalization
Imports Npgsql
Imports NpgsqlTypes

Namespace Global.Fennoren.Web.Help
    ''' <summary>
    ''' The web application's shared helpers: the database connection, store options, number
    ''' formats, stored functions and amounts in words.
    ''' </summary>
    Public Class Helper

        Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        ' Indian grouping: a crore is a hundred lakh, a lakh a hundred thousand.
        Private Shared ReadOnly GroupValues() As Long = {10000000, 100000, 1000, 100}
        Private Shared ReadOnly GroupNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

        ''' <summary>
        ''' A new, closed connection to the shop's database. Its connection string is the one named
        ''' Shopaid in the host's configuration file.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>
        ''' The store's value of an option, or "" when the store has none.
        ''' </summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal OptionKey As String, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Trans As DbTransaction) As String
            Using Cmd As New NpgsqlCommand("SELECT option_value FROM store_options WHERE store_code = @StoreCode AND option_key = @OptionKey", Con, Trans)
                Cmd.Parameters.AddWithValue("StoreCode", StoreCode)
                Cmd.Parameters.AddWithValue("OptionKey", OptionKey)
                Dim Value As Object = Cmd.ExecuteScalar()
                If Value Is Nothing Then Return ""
                Return Value.ToString
            End Using
        End Function

        ''' <summary>
        ''' The format string that Format takes for that many decimals: "0" for 0, "0.00" for 2.
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Decimals As Integer) As String
            If Decimals = 0 Then Return "0"
            Return "0." & New String("0"c, Decimals)
        End Function

        ''' <summary>
        ''' Runs the named stored function with one value on a connection of its own and returns
        ''' its text.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
            Using Con As DbConnection = GetConnection()
                Con.Open()
                Return ExecuteFunction(Con, Nothing, ProcedureName, Value)
            End Using
        End Function

        ''' <summary>
        ''' Runs the named stored function with the values in order and returns its text. The
        ''' values go as untyped text, so the function's own parameter types read them, as the
        ''' database does for a procedure's parameters.
        ''' </summary>
        Friend Shared Function ExecuteFunction(ByVal Con As DbConnection, ByVal Trans As DbTransaction, ByVal FunctionName As String, ByVal ParamArray Values() As Object) As String
            Using Cmd As New NpgsqlCommand("", Con, Trans)
                Dim Names As New List(Of String)
                For i As Integer = 0 To Values.Length - 1
                    Dim Text As String
                    If TypeOf Values(i) Is Date Then
                        Text = CDate(Values(i)).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
                    Else
                        Text = Convert.ToString(Values(i), CultureInfo.InvariantCulture)
                    End If
                    Cmd.Parameters.Add(New NpgsqlParameter("p" & i, NpgsqlDbType.Unknown) With {.Value = Text})
                    Names.Add("@p" & i)
                Next
                Cmd.CommandText = "SELECT " & FunctionName & "(" & String.Join(", ", Names) & ")"
                Return Cmd.ExecuteScalar().ToString
            End Using
        End Function

        ''' <summary>
        ''' The amount in words as a tax invoice prints it, in rupees and paise with Indian
        ''' grouping: 150025.50 is "Rupees One Lakh Fifty Thousand Twenty Five and Fifty Paise Only".
        ''' The amount is the database's text, read with a decimal point whatever the culture.
        ''' </summary>
        Public Shared Function AmountInWords(ByVal AmountText As String) As String
            Dim Amount As Decimal = Decimal.Parse(AmountText, CultureInfo.InvariantCulture)
            Dim Rupees As Long = CLng(Decimal.Truncate(Amount))
            Dim Paise As Long = CLng(Decimal.Round((Amount - Rupees) * 100))
            Dim Words As String = "Rupees " & If(Rupees = 0, "Zero", NumberInWords(Rupees))
            If Paise <> 0 Then Words &= " and " & NumberInWords(Paise) & " Paise"
            Return Words & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal Number As Long) As String
            For i As Integer = 0 To GroupValues.Length - 1
                If Number >= GroupValues(i) Then
                    Return Trim(NumberInWords(Number \ GroupValues(i)) & " " & GroupNames(i) & " " & NumberInWords(Number Mod GroupValues(i)))
                End If
            Next
            If Number >= 20 Then Return Trim(Tens(Number \ 10) & " " & Ones(Number Mod 10))
            Return Ones(Number)
        End Function

    End Class
End Namespace
