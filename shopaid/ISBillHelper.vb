Namespace Fennoren.Web.Util4ISPrint
    ''' <summary>Reads the parts of a bill copy as XML from the database's procedures.</summary>
    Public Class ISBillHelper
        ''' <summary>&lt;BillInfo&gt;&lt;BillHeader .../&gt;&lt;/BillInfo&gt; for the bill that the parameters pick.</summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal Params As Hashtable) As String
            Return Result4Procedure(Con, "ssp_GetBillCopyHeader4Print", Params)
        End Function

        ''' <summary>&lt;BillInfo&gt;&lt;Product .../&gt;...&lt;/BillInfo&gt;, prices and quantities with the given decimals.</summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal PricePrecision As String, ByVal QtyPrecision As String) As String
            Dim DetailParams As Hashtable = Params.Clone
            DetailParams.Add("PricePrecision", CInt(PricePrecision))
            DetailParams.Add("QtyPrecision", CInt(QtyPrecision))
            Return Result4Procedure(Con, "ssp_GetBillCopyDetail4Print", DetailParams)
        End Function

        ''' <summary>
        ''' Runs the procedure with one value on a connection of its own and returns the XML text it
        ''' gives, or the error's message when the call fails.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
            Try
                Using Con As DbConnection = Helper.GetConnection
                    Con.Open()
                    ' An unnamed parameter is passed by position.
                    Return Result4Procedure(Con, ProcedureName, New Hashtable From {{"", CStr(Value)}})
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ' Each hashtable key becomes a procedure parameter with the same name.
        Private Shared Function Result4Procedure(ByVal Con As DbConnection, ByVal ProcedureName As String, ByVal Params As Hashtable) As String
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = ProcedureName
            For Each Key As String In Params.Keys
                Cmd.Parameters.Add(Factory.CreateParameter(Con, Key, Params(Key)))
            Next
            Return Cmd.ExecuteScalar.ToString
        End Function
    End Class
End Namespace
