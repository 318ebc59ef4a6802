Public Class QuaratiaTests
    Public Sub New()
        ResetStores()
    End Sub

    <Fact>
    Public Sub PrintsTheBillOfTheTransaction()
        AddBill(1, 1, CStr(CustomerCode), 1234.8D, 0.3D, (5D, 1000.5D), (12.5D, 234.3D))

        Dim Report As RWBill4Quaratia = Print(1)

        Assert.StartsWith("Brand Mart" & vbCrLf & "Main Road" & vbCrLf & "Kochi - 682001" & vbCrLf, Report.CellHeader.Text)
        Assert.Equal("Branch Store", Report.cellCus1.Text)
        Assert.Equal("T1", Report.cellInvoiceno.Text)
        Assert.Equal("16/12/26", Report.cellDate.Text)
        Assert.Equal("Item 1", Lines(Report).Rows(0)("ProductName"))
        Assert.Equal("1000.50", Lines(Report).Rows(0)("BillAmount"))
        Assert.Equal("VAT 12.50%", Report.tblTaxBreakup.Rows(2).Cells(0).Text)
        Assert.Equal("1234.50", Report.cellTotAmount.Text)
        Assert.Equal("1234.50", Report.CellNetAmt.Text)
        Assert.Equal("Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only", Report.cellAmtinWords.Text)
        Assert.Equal("Remarks: Deliver by noon", Report.cellRemarks.Text)
    End Sub

    ' Lines 100.10 and 200.20, header GrossAmount 310.30 and ROD -0.70: a sale takes the header,
    ' a return adds the negative ROD to the lines, any other kind subtracts it.
    <Theory>
    <InlineData(1, "311.00")>
    <InlineData(2, "299.60")>
    <InlineData(3, "301.00")>
    Public Sub TotalFollowsTheTransactionKind(ByVal TransID As Integer, ByVal Total As String)
        AddBill(2, TransID, "", 310.3D, -0.7D, (5D, 100.1D), (5D, 200.2D))

        Assert.Equal(Total, Print(2).cellTotAmount.Text)
    End Sub

    ' The return's ROD is read with the bill date in the database's form, whatever the culture.
    <Fact>
    Public Sub ReturnTotalDoesNotDependOnTheCulture()
        AddBill(3, 2, "", 310.3D, -0.7D, (5D, 100.1D), (5D, 200.2D))
        Dim Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Assert.Equal("299.60", Print(3).cellTotAmount.Text)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

    <Fact>
    Public Sub DetailBindingsNameTheLinesTable()
        AddBill(10, 1, "", 10D, 0D, (5D, 10D))

        Dim Report As RWBill4Quaratia = Print(10)
        Dim Table As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)

        Assert.Same(Lines(Report), Table)
        For Each Cell As XRTableCell In Report.XrTableRow9.Cells
            Dim Member() As String = Cell.DataBindings(0).DataMember.Split("."c)
            Assert.Equal(Report.DataMember, Member(0))
            Assert.True(Table.Columns.Contains(Member(1)), Member(1))
        Next
    End Sub

    <Fact>
    Public Sub ReturnNoteLabelsTheInvoiceNumber()
        AddBill(11, 2, "", 10D, 0D, (5D, 10D))

        Dim Report As RWBill4Quaratia = Print(11)

        Assert.Equal("SR Note No.", Report.cellInvoiceNoCaption.Text)
        Assert.Equal("TIN NO     :", Report.cellTinNoCaption.Text)
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("0")>
    Public Sub NoCustomerLeavesTheCustomerBlockAsDesigned(ByVal Customer As String)
        AddBill(3, 1, Customer, 100D, 0D, (5D, 100D))

        Dim Report As RWBill4Quaratia = Print(3)

        Assert.Null(Report.cellCus1.Text)
        Assert.Null(Report.cellCus2.Text)
        Assert.Null(Report.cellTinNo.Text)
    End Sub

    <Fact>
    Public Sub CustomerStoreFillsTheCustomerBlock()
        AddBill(4, 1, CStr(CustomerCode), 100D, 0D, (5D, 100D))

        Dim Report As RWBill4Quaratia = Print(4)

        Assert.Equal("Branch Store", Report.cellCus1.Text)
        Assert.Equal("12 Hill St, Ward 4", Report.cellCus2.Text)
        Assert.Equal("Thrissur-680001", Report.cellCus3.Text)
        Assert.Equal("DL-2", Report.cellDlNo.Text)
        Assert.Equal("TIN-2", Report.cellTinNo.Text)
    End Sub

    <Fact>
    Public Sub EachTaxRateHasItsRowInTheBreakup()
        AddBill(5, 1, "", 60D, 0D, (14.5D, 30D), (5D, 10D), (12.5D, 20D))

        Dim Rows = Print(5).tblTaxBreakup.Rows

        Assert.Equal(4, Rows.Count)
        Assert.Equal({"VAT 5.00%", "10.00", "0.00", "0.00", "10.00"}, Rows(1).Cells.Select(Function(c) c.Text))
        Assert.Equal({"VAT 12.50%", "20.00", "0.00", "0.00", "20.00"}, Rows(2).Cells.Select(Function(c) c.Text))
        Assert.Equal("VAT 14.50%", Rows(3).Cells(0).Text)
        Assert.Equal(Rows(1).Width, Rows(3).Width)
    End Sub

    <Theory>
    <InlineData(2, 17)>
    <InlineData(18, 18)>
    Public Sub LinesArePaddedToSeventeen(ByVal Count As Integer, ByVal Printed As Integer)
        AddBill(6, 1, "", 10D * Count, 0D, Enumerable.Repeat((5D, 10D), Count).ToArray)

        Dim Table As DataTable = Lines(Print(6))

        Assert.Equal(Printed, Table.Rows.Count)
        Assert.Equal(Count.ToString, Table.Rows(Count - 1)("SNo"))
        If Count < Printed Then Assert.True(IsDBNull(Table.Rows(Count)("SNo")))
    End Sub

    <Fact>
    Public Sub PriceAndQuantityFollowTheStorePrecision()
        AddBill(7, 1, "", 25D, 0D, (5D, 25D))

        Dim Line As DataRow = Lines(Print(7)).Rows(0)
        Assert.Equal("12.50", Line("Price"))
        Assert.Equal("2.00", Line("Quantity"))

        Exec("INSERT INTO StoreOption VALUES (@p0, 'Precision', '3'), (@p0, 'Precision4Quantity', '1')", StoreCode)
        Line = Lines(Print(7)).Rows(0)
        Assert.Equal("12.501", Line("Price"))
        Assert.Equal("2.0", Line("Quantity"))
    End Sub

    <Fact>
    Public Sub UnknownStoreRaisesTheReplyText()
        Const Unknown As Integer = 9003
        Exec("INSERT INTO SaleInfo (StoreCode, BillDate, BillSeries, BillNumber, TransID) VALUES (@p0, @p1, @p2, 8, 1)", Unknown, BillDate, Series)
        Exec("INSERT INTO SaleDetail (StoreCode, BillDate, BillSeries, BillNumber, SNo, ProductName, Quantity, Price, BillAmount) VALUES (@p0, @p1, @p2, 8, 1, 'Item', 1, 1, 1)", Unknown, BillDate, Series)

        Dim ex = Assert.Throws(Of ApplicationException)(Sub() Print(8, Unknown))

        Assert.Contains("Store 9003 not found", ex.Message)
        Assert.EndsWith(" - ssp_GetStoreDetails4PrintOut", ex.Message)
    End Sub

    <Fact>
    Public Sub UnknownCustomerRaisesTheReplyText()
        AddBill(12, 1, "9003", 10D, 0D, (5D, 10D))

        Dim ex = Assert.Throws(Of ApplicationException)(Sub() Print(12))

        Assert.Contains("Store 9003 not found", ex.Message)
    End Sub
End Class
