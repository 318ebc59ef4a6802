Namespace Fennoren.Shopaid.Data4Sql
    Public Class Factory
        ''' <summary>A parameter of the connection's own provider.</summary>
        Public Shared Function CreateParameter(ByVal Con As DbConnection, ByVal Name As String, ByVal Value As Object) As DbParameter
            Dim Param As DbParameter = Con.CreateCommand.CreateParameter
            Param.ParameterName = Name
            Param.Value = Value
            Return Param
        End Function
    End Class
End Namespace
