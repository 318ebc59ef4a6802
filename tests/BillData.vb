''' <summary>
''' Puts a test store's bills into the local database and prints them through Quaratia the way
''' the host program does.
''' </summary>
Public Module BillData
    Public Const StoreCode As Integer = 9001
    Public Const CustomerCode As Integer = 9002
    Public Const Series As String = "T"
    Public ReadOnly BillDate As New Date(2026, 12, 16)

    Public Sub Exec(ByVal Sql As String, ByVal ParamArray Values As Object())
        Using Con As DbConnection = Helper.GetConnection
            Con.Open()
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandText = Sql
            For i As Integer = 0 To Values.Length - 1
                Cmd.Parameters.Add(Factory.CreateParameter(Con, "p" & i, Values(i)))
            Next
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The store and the customer store as new, with no bills and no options.</summary>
    Public Sub ResetStores()
        Exec("DELETE FROM SaleInfo WHERE BillSeries = @p0", Series)
        Exec("DELETE FROM StoreOption WHERE StoreCode = @p0", StoreCode)
        Exec("DELETE FROM Store WHERE StoreCode IN (@p0, @p1)", StoreCode, CustomerCode)
        Exec("INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, CityName, Pincode, TINNumber) " &
             "VALUES (@p0, 'Main Store', 'Brand Mart', 'Main Road', 'Kochi', '682001', 'TIN-1')", StoreCode)
        Exec("INSERT INTO Store (StoreCode, StoreName, Address1, Address2, CityName, Pincode, DLNumber, TINNumber) " &
             "VALUES (@p0, 'Branch Store', '12 Hill St, ', 'Ward 4', 'Thrissur', '680001', 'DL-2', 'TIN-2')", CustomerCode)
    End Sub

    ''' <summary>
    ''' A bill whose lines have the given VAT rates and amounts; the header's BillAmount is
    ''' GrossAmount less ROD.
    ''' </summary>
    Public Sub AddBill(ByVal Number As Integer, ByVal TransID As Integer, ByVal Customer As String, ByVal GrossAmount As Decimal, ByVal ROD As Decimal,
                       ByVal ParamArray Lines As (Tax As Decimal, Amount As Decimal)())
        Exec("INSERT INTO SaleInfo (StoreCode, BillDate, BillSeries, BillNumber, TransID, CustomerCode, GrossAmount, TotalVAT, ROD, BillAmount, AdditionalInformation) " &
             "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 0, @p7, @p8, 'Deliver by noon')",
             StoreCode, BillDate, Series, Number, TransID, Customer, GrossAmount, ROD, GrossAmount - ROD)
        For i As Integer = 0 To Lines.Length - 1
            Exec("INSERT INTO SaleDetail (StoreCode, BillDate, BillSeries, BillNumber, SNo, ProductName, Quantity, Price, Tax, TaxAmount, BillAmount) " &
                 "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 2, @p6, @p7, 0, @p8)",
                 StoreCode, BillDate, Series, Number, i + 1, "Item " & (i + 1), Lines(i).Amount / 2 + 0.0012D, Lines(i).Tax, Lines(i).Amount)
        Next
    End Sub

    Public Function Print(ByVal Number As Integer, Optional ByVal Store As Integer = StoreCode) As RWBill4Quaratia
        Dim Plugin As IISPrint = New Quaratia
        Plugin.StoreCode = Store
        Plugin.TransactionDate = BillDate
        Plugin.TransactionSeries = Series
        Plugin.TransactionNumber = Number
        Return CType(Plugin.CreatePrint, RWBill4Quaratia)
    End Function

    ''' <summary>The product lines that the report's DataSource holds.</summary>
    Public Function Lines(ByVal Report As RWBill4Quaratia) As DataTable
        Return CType(Report.DataSource, DataSet).Tables("Product")
    End Function
End Module
