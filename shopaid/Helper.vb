Namespace Fennoren.Shopaid.Data4Sql
    ''' <summary>
    ''' Reaches the database named by the host program's .config: its connectionStrings entry
    ''' "Shopaid" gives the connection string and the providerName of a registered DbProviderFactory.
    ''' </summary>
    Public Class Helper
        Private Const ConnectionName As String = "Shopaid"
        Private Shared ReadOnly Units() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        ' Indian grouping: crore, lakh, thousand, hundred.
        Private Shared ReadOnly Scales() As Long = {10000000, 100000, 1000, 100}
        Private Shared ReadOnly ScaleNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

        Private Shared Function Setting() As ConnectionStringSettings
            Return ConfigurationManager.ConnectionStrings(ConnectionName)
        End Function

        Private Shared Function Provider() As DbProviderFactory
            Return DbProviderFactories.GetFactory(Setting.ProviderName)
        End Function

        ''' <summary>A new, closed connection to the configured database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Dim Con As DbConnection = Provider.CreateConnection
            Con.ConnectionString = Setting.ConnectionString
            Return Con
        End Function

        Public Shared Function GetCommand() As DbCommand
            Return Provider.CreateCommand
        End Function

        Public Shared Function GetDataAdapter() As DbDataAdapter
            Return Provider.CreateDataAdapter
        End Function

        ''' <summary>The store's value for an option key, or Nothing when the store has not set it.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal ParamKey As String, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Trans As DbTransaction) As String
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.Transaction = Trans
            Cmd.CommandText = "SELECT OptionValue FROM StoreOption WHERE StoreCode = @StoreCode AND ParamKey = @ParamKey"
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "StoreCode", StoreCode))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "ParamKey", ParamKey))
            Dim Value As Object = Cmd.ExecuteScalar
            If Value Is Nothing OrElse IsDBNull(Value) Then Return Nothing
            Return Value.ToString
        End Function

        ''' <summary>
        ''' The amount in English words, in rupees and paise: "1234.50" gives
        ''' "Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal Amount As String) As String
            Dim Value As Decimal = Math.Round(CDec(Val(Amount)), 2)
            Dim Rupees As Long = Decimal.Truncate(Value)
            Dim Paise As Long = (Value - Rupees) * 100
            Dim Words As String = "Rupees " & NumberInWords(Rupees)
            If Paise > 0 Then Words &= " and " & NumberInWords(Paise) & " Paise"
            Return Words & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal Number As Long) As String
            For i As Integer = 0 To Scales.Length - 1
                If Number >= Scales(i) Then
                    Dim Rest As Long = Number Mod Scales(i)
                    Return NumberInWords(Number \ Scales(i)) & " " & ScaleNames(i) & If(Rest > 0, " " & NumberInWords(Rest), "")
                End If
            Next
            If Number < 20 Then Return Units(Number)
            Return Tens(Number \ 10) & If(Number Mod 10 > 0, " " & Units(Number Mod 10), "")
        End Function
    End Class
End Namespace
