Namespace Fennoren.Shopaid.Interfaces
    ''' <summary>
    ''' A print plug-in as the host program sees it: the host sets the transaction's keys and calls
    ''' CreatePrint, which returns the filled report.
    ''' </summary>
    Public Interface IISPrint
        Function CreatePrint() As Object
        Property FilePath As String
        Property Mode As String
        Property StoreCode As Integer
        Property TerminalNumber As Integer
        Property TransactionDate As Date
        Property TransactionNumber As Integer
        Property TransactionSeries As String
        Property Type As String
    End Interface
End Namespace
