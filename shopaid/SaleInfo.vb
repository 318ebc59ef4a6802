Namespace Fennoren.Shopaid.Data4Sql
    ''' <summary>
    ''' The SaleInfo record that a filter picks. The filter is the WHERE clause as the caller writes
    ''' it; when no record fits, TransID stays 0.
    ''' </summary>
    Public Class SaleInfo
        Public ReadOnly Property TransID As Integer
        Public ReadOnly Property ROD As Decimal

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandText = "SELECT TransID, ROD FROM SaleInfo WHERE " & Filter
            Using Reader As DbDataReader = Cmd.ExecuteReader
                If Reader.Read Then
                    TransID = CInt(Reader("TransID"))
                    ROD = CDec(Reader("ROD"))
                End If
            End Using
        End Sub
    End Class
End Namespace
