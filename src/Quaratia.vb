' Builds a printable bill report for one sale, named by the store code, date, series and number
' that callers set through the interface properties before calling CreatePrint. CreatePrint opens
' the shared connection and fetches header and item XML through ISBillHelper, store and customer
' details from a stored procedure, and a tax breakup table. It then fills fixed report cells,
' binds the item columns to a DataSet padded with empty rows to at least 17, and works out the
' printed total from the sale's TransID. GetRow shapes extra tax breakup rows from the report's
' sample row, so it needs RptBill to be set already.
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4ISPrint
Imports System.Text
Imports System.Xml
Imports System.Data.SqlClient
Imports System.Xml.Xsl
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports Fennoren.Shopaid.Interfaces
Imports System.Data.Common
Public Class Quaratia
    Implements IISPrint

    ''' <summary>
    ''' The four values below (store code, date, number, series) make up the bill key that every
    ''' query in CreatePrint uses.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private PrintResult As String = "1"
    Private Print_ImagePath As String
    ''' <summary>
    ''' Set and closed within CreatePrint. It is a field, so each call replaces the connection
    ''' reference held from the last call.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand
    ''' <summary>
    ''' Kept at class level because GetRow reads rowSample from it. GetRow only works after
    ''' CreatePrint has assigned this field.
    ''' </summary>
    Private RptBill As RWBill4Quaratia
    Private ParentFolderName As String
    Private ParamTable As Hashtable

    ''' <summary>
    ''' Each call builds a new RWBill4Quaratia and returns it. It opens the shared connection and
    ''' the Finally block closes it again, on success and on error.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IISPrint.CreatePrint
        Dim DocBillInfo As New XmlDocument
        Dim Count As Integer = 0
        Dim TotAmount As Decimal = 0
        Try
            RptBill = New RWBill4Quaratia
            Dim strbilladdress As New StringBuilder
            Dim row As XRTableRow

            ' Every later query in this method runs on this one connection, including the SaleInfo
            ' lookups that use it as a parameter.
            Con = Helper.GetConnection
            If Con.State <> ConnectionState.Open Then Con.Open()
            Dim PPrintParam As New Hashtable
            PPrintParam.Add("BDate", Print_TransactionDate)
            PPrintParam.Add("BSeries", Print_TransactionSeries)
            PPrintParam.Add("BNumber", Print_TransactionNumber)
            PPrintParam.Add("SCode", Print_StoreCode)
            ' The series and number are joined with no separator, so series "A" with number 42
            ' prints as "A42".
            Dim BillNo = Print_TransactionSeries & Print_TransactionNumber
            Dim b4printdoc As String = ISBillHelper.GetBillCopyHeader4Print(Con, PPrintParam)
            Dim BillDate As Date = Print_TransactionDate

            'Making Param for Details print now
            PPrintParam = New Hashtable
            PPrintParam.Add("BDate", Print_TransactionDate)
            PPrintParam.Add("BSeries", Print_TransactionSeries)
            PPrintParam.Add("BNumber", Print_TransactionNumber)
            PPrintParam.Add("SCode", Print_StoreCode)
            Dim Scale2Print_Qty, Scale2Print_Price As String
            ' The option values are passed on as strings. When a store has no option set, the call
            ' returns Nothing, and two decimal places are used instead.
            Scale2Print_Qty = Helper.GetOptionValue4ParamKey("Precision4Quantity", Print_StoreCode, Con, Nothing)
            If Scale2Print_Qty Is Nothing Then Scale2Print_Qty = "2"
            Scale2Print_Price = Helper.GetOptionValue4ParamKey("Precision", Print_StoreCode, Con, Nothing)
            If Scale2Print_Price Is Nothing Then Scale2Print_Price = "2"
            Dim detailprintdoc As String = ISBillHelper.GetBillCopyDetail4Print(Con, PPrintParam, Scale2Print_Price, Scale2Print_Qty)
            Dim DocBillItems As New XmlDocument
            DocBillInfo.LoadXml(b4printdoc)
            ' Holds the bill-level values (CustomerCode, GrossAmount, ROD, BillAmount, TotalVAT
            ' and others). Each of these is read later through Attributes(...).Value, so each must
            ' be present.
            Dim HeaderNode As XmlNode = DocBillInfo.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            DocBillItems.LoadXml(detailprintdoc)
            ' The same detail XML is also read into a DataSet, so the item rows can be bound to
            ' report cells by table and column name.
            Dim Xreader As New IO.StringReader(detailprintdoc)
            Dim objDS As New DataSet("Products")
            objDS.ReadXml(Xreader)
            ''getting header details of store 
            Dim XStoreDetails As String = ISBillHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            Dim DocStoreDetails As XmlDocument
            ' A reply without a StoreDetails element is taken as an error. Its text is put into
            ' the exception message together with the procedure name.
            If XStoreDetails.Contains("<StoreDetails>") Then
                DocStoreDetails = New XmlDocument
                DocStoreDetails.LoadXml(XStoreDetails)
            Else
                Throw New ApplicationException(XStoreDetails + " - " + "ssp_GetStoreDetails4PrintOut")
            End If
            Dim StoreInfoNode As XmlNode
            ' Every attribute read from this node when the address is built is read through .Value
            ' with no check, so the Store element must carry all of them.
            StoreInfoNode = DocStoreDetails.SelectSingleNode("//StoreDetails/Store")
            ' Tax Break Up Report
            PPrintParam = New Hashtable
            PPrintParam.Add("BDate", Print_TransactionDate)
            PPrintParam.Add("BSeries", Print_TransactionSeries)
            PPrintParam.Add("BNumber", Print_TransactionNumber)
            PPrintParam.Add("SCode", Print_StoreCode)
            Dim TaxBreakUpTable As New DataTable("TaxTable")
            Dim DACommand As DbDataAdapter = Helper.GetDataAdapter
            Dim selectcommand As DbCommand = Helper.GetCommand
            selectcommand.Connection = Con
            selectcommand.CommandType = CommandType.StoredProcedure
            ' The tax breakup comes from a stored procedure filled through a data adapter, not
            ' through ISBillHelper like the other queries.
            selectcommand.CommandText = "ssp_GetTaxBreakup4WSBillPrint"
            DACommand.SelectCommand = selectcommand
            Dim Key As String
            ' Each Hashtable key becomes a parameter name. Hashtable enumeration order is
            ' unspecified, so the parameters are added in no set order.
            For Each Key In PPrintParam.Keys
                selectcommand.Parameters.Add(Factory.CreateParameter(Con, Key, PPrintParam(Key)))
            Next
            DACommand.Fill(TaxBreakUpTable)


            Count = 0

            ' Both branches fill the template's row 1 from the first result row, so at least one
            ' tax row is expected. Only the Else branch adds more rows through GetRow, one for
            ' each result row after the first. For example, 3 result rows fill row 1 and add 2 new
            ' rows.
            If TaxBreakUpTable.Rows.Count < 2 Then
                RptBill.tblTaxBreakup.Rows(1).Cells(0).Text = TaxBreakUpTable.Rows(Count).Item("Description").ToString
                RptBill.tblTaxBreakup.Rows(1).Cells(1).Text = TaxBreakUpTable.Rows(Count).Item("GrossAmount").ToString
                RptBill.tblTaxBreakup.Rows(1).Cells(2).Text = TaxBreakUpTable.Rows(Count).Item("DiscountAmount").ToString
                RptBill.tblTaxBreakup.Rows(1).Cells(3).Text = TaxBreakUpTable.Rows(Count).Item("TaxAmount").ToString
                RptBill.tblTaxBreakup.Rows(1).Cells(4).Text = TaxBreakUpTable.Rows(Count).Item("NetAmount").ToString
            Else
                RptBill.tblTaxBreakup.Rows(1).Cells(0).Text = TaxBreakUpTable.Rows(Count).Item("Description").ToString
                RptBill.tblTaxBreakup.Rows(1).Cells(1).Text = TaxBreakUpTable.Rows(Count).Item("GrossAmount").ToString
                RptBill.tblTaxBreakup.Rows(1).Cells(2).Text = TaxBreakUpTable.Rows(Count).Item("DiscountAmount").ToString
                RptBill.tblTaxBreakup.Rows(1).Cells(3).Text = TaxBreakUpTable.Rows(Count).Item("TaxAmount").ToString
                RptBill.tblTaxBreakup.Rows(1).Cells(4).Text = TaxBreakUpTable.Rows(Count).Item("NetAmount").ToString

                ' Count is reused as the row index. It starts at 1 because result row 0 has
                ' already gone into the template row.
                For Count = 1 To TaxBreakUpTable.Rows.Count - 1
                    row = GetRow()
                    ' Cells 0 to 4 follow the column order of the template row: Description,
                    ' GrossAmount, DiscountAmount, TaxAmount, NetAmount.
                    row.Cells(0).Text = TaxBreakUpTable.Rows(Count).Item("Description").ToString
                    row.Cells(1).Text = TaxBreakUpTable.Rows(Count).Item("GrossAmount").ToString
                    row.Cells(2).Text = TaxBreakUpTable.Rows(Count).Item("DiscountAmount").ToString
                    row.Cells(3).Text = TaxBreakUpTable.Rows(Count).Item("TaxAmount").ToString
                    row.Cells(4).Text = TaxBreakUpTable.Rows(Count).Item("NetAmount").ToString
                    RptBill.tblTaxBreakup.Rows.Add(row)
                Next
            End If

            ' Counted before any padding is added. This is the number of real item rows used later
            ' to work out how many blank rows are needed.
            Dim RowCnt As Integer = objDS.Tables(0).Rows.Count

            Dim ProductNodes As XmlNodeList = DocBillItems.DocumentElement.SelectNodes("//BillInfo/Product")

            'filling the company name with address..
            If StoreInfoNode.Attributes("StoreBrandName").Value <> "" Then strbilladdress.Append(StoreInfoNode.Attributes("StoreBrandName").Value + vbCrLf) Else strbilladdress.Append(StoreInfoNode.Attributes("StoreName").Value + vbCrLf)
            If StoreInfoNode.Attributes("Address1").Value <> "" Then strbilladdress.Append(StoreInfoNode.Attributes("Address1").Value)
            If StoreInfoNode.Attributes("Address2").Value <> "" Then strbilladdress.Append(StoreInfoNode.Attributes("Address2").Value)
            If StoreInfoNode.Attributes("Address3").Value <> "" Then strbilladdress.Append(StoreInfoNode.Attributes("Address3").Value)
            strbilladdress.Append(vbCrLf)
            If StoreInfoNode.Attributes("CityName").Value <> "" Then strbilladdress.Append(StoreInfoNode.Attributes("CityName").Value)
            ' The " - " separator and the line break after it are written only when both city and
            ' pincode are present. City "Town" with pincode "123" gives "Town - 123" followed by a
            ' new line.
            If (StoreInfoNode.Attributes("CityName").Value <> "") And (StoreInfoNode.Attributes("Pincode").Value <> "") Then strbilladdress.Append(" - ")
            If StoreInfoNode.Attributes("Pincode").Value <> "" Then strbilladdress.Append(StoreInfoNode.Attributes("Pincode").Value)
            If (StoreInfoNode.Attributes("CityName").Value <> "") And (StoreInfoNode.Attributes("Pincode").Value <> "") Then strbilladdress.Append(vbCrLf)
            If StoreInfoNode.Attributes("LandLine").Value <> "" Then strbilladdress.Append("Phone : " + StoreInfoNode.Attributes("LandLine").Value)
            ' The phone and fax numbers follow the same pattern: ". " between them and a new line
            ' after them only when both are present.
            If (StoreInfoNode.Attributes("LandLine").Value <> "") And (StoreInfoNode.Attributes("Fax").Value <> "") Then strbilladdress.Append(". ")
            If StoreInfoNode.Attributes("Fax").Value <> "" Then strbilladdress.Append(StoreInfoNode.Attributes("Fax").Value)
            If (StoreInfoNode.Attributes("LandLine").Value <> "") And (StoreInfoNode.Attributes("Fax").Value <> "") Then strbilladdress.Append(vbCrLf)
            If StoreInfoNode.Attributes("DLNumber").Value <> "" Then strbilladdress.Append("Dl No : " + StoreInfoNode.Attributes("DLNumber").Value) : strbilladdress.Append(vbCrLf)
            If StoreInfoNode.Attributes("TINNumber").Value <> "" Then strbilladdress.Append("TIN No : " + StoreInfoNode.Attributes("TINNumber").Value) : strbilladdress.Append(vbCrLf)
            If StoreInfoNode.Attributes("CSTNumber").Value <> "" Then strbilladdress.Append("CST No : " + StoreInfoNode.Attributes("CSTNumber").Value) : strbilladdress.Append(vbCrLf)
            RptBill.CellHeader.Text = strbilladdress.ToString
            ' Clears the builder so it can be reused for the customer address lines below.
            strbilladdress.Remove(0, strbilladdress.Length)

            ''getting customers details.. 
            Dim XCustDetails As String
            Dim DocCustDetails As XmlDocument
            Dim custcode As String = HeaderNode.Attributes("CustomerCode").Value
            ' An empty code or "0" means there is no customer block, and the customer cells keep
            ' their template text. A customer is looked up with the same store-details procedure,
            ' keyed by the customer code.
            If custcode <> "" And custcode <> "0" And custcode IsNot Nothing Then
                XCustDetails = ISBillHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", custcode)

                If XCustDetails.Contains("<StoreDetails>") Then
                    DocCustDetails = New XmlDocument
                    DocCustDetails.LoadXml(XCustDetails)
                Else
                    Throw New ApplicationException(XCustDetails + " - " + "ssp_GetStoreDetails4PrintOut")
                End If

                Dim CustDetails As XmlNode
                CustDetails = DocCustDetails.DocumentElement.SelectSingleNode("//StoreDetails/Store")

                If CustDetails.Attributes("DLNumber").Value <> "" Then RptBill.cellDlNo.Text = CustDetails.Attributes("DLNumber").Value
                If CustDetails.Attributes("TINNumber").Value <> "" Then RptBill.cellTinNo.Text = CustDetails.Attributes("TINNumber").Value
                If CustDetails.Attributes("CSTNumber").Value <> "" Then RptBill.cellCstNo.Text = CustDetails.Attributes("CSTNumber").Value
                If CustDetails.Attributes("StoreName").Value <> "" Then RptBill.cellCus1.Text = CustDetails.Attributes("StoreName").Value
                ' The three address parts are joined with no separator, and the result goes into
                ' cellCus2 before the builder is cleared again for the city line.
                If CustDetails.Attributes("Address1").Value <> "" Then strbilladdress.Append(CustDetails.Attributes("Address1").Value)
                If CustDetails.Attributes("Address2").Value <> "" Then strbilladdress.Append(CustDetails.Attributes("Address2").Value)
                If CustDetails.Attributes("Address3").Value <> "" Then strbilladdress.Append(CustDetails.Attributes("Address3").Value)
                RptBill.cellCus2.Text = strbilladdress.ToString
                strbilladdress.Remove(0, strbilladdress.Length)

                If CustDetails.Attributes("CityName").Value <> "" Then strbilladdress.Append(CustDetails.Attributes("CityName").Value)
                ' Here the separator is "-" with no spaces, unlike the store header. City "Town"
                ' with pincode "123" gives "Town-123".
                If CustDetails.Attributes("CityName").Value <> "" And CustDetails.Attributes("Pincode").Value <> "" Then strbilladdress.Append("-")
                If CustDetails.Attributes("Pincode").Value <> "" Then strbilladdress.Append(CustDetails.Attributes("Pincode").Value)
                RptBill.cellCus3.Text = strbilladdress.ToString
            End If

            RptBill.cellInvoiceno.Text = BillNo
            ' Printed as a two-digit day, month and year, separated by slashes.
            RptBill.cellDate.Text = BillDate.ToString("dd/MM/yy")
            ' Binds the report's detail band to the "Product" table, so each product row prints as
            ' one line.
            RptBill.DataSource = objDS
            RptBill.DataMember = "Product"
            ' The total is summed before the blank padding rows are added, so they do not count.
            ' Each BillAmount is formatted to two decimals and converted back. For example, 10.5,
            ' 20.25 and 5 add up to 35.75.
            For Each Objrow As DataRow In objDS.Tables("Product").Rows
                TotAmount = TotAmount + Format(CDbl(Objrow("BillAmount")), "FIXED")
            Next

            ' Adds empty rows until the first table has at least 17. For example, 5 items get 12
            ' blank rows, and 20 items get none.
            If RowCnt < 17 Then
                For Blank As Integer = 1 To 17 - RowCnt
                    Dim RowBlank As DataRow
                    RowBlank = objDS.Tables(0).NewRow
                    objDS.Tables(0).Rows.Add(RowBlank)
                Next
            End If
            ' Each binding path is written as "Product.<column>", so these column names must exist
            ' in the detail XML's Product elements.
            RptBill.cellNo.DataBindings.Add("Text", objDS, "Product.SNo")
            RptBill.cellProducts.DataBindings.Add("Text", objDS, "Product.ProductName")
            RptBill.cellUnit.DataBindings.Add("Text", objDS, "Product.SaleUnit")
            RptBill.cellBatchNo.DataBindings.Add("Text", objDS, "Product.BatchDescription")
            RptBill.cellExp.DataBindings.Add("Text", objDS, "Product.ExpDate1")
            RptBill.cellQty.DataBindings.Add("Text", objDS, "Product.Quantity")
            RptBill.cellFree.DataBindings.Add("Text", objDS, "Product.FreeQty")
            RptBill.cellVat.DataBindings.Add("Text", objDS, "Product.Tax")
            RptBill.cellMrp.DataBindings.Add("Text", objDS, "Product.MRP")
            RptBill.cellRate.DataBindings.Add("Text", objDS, "Product.Price")
            RptBill.cellAmount.DataBindings.Add("Text", objDS, "Product.BillAmount")

            ' The printed total depends on TransID. For TransID 1, it is the header GrossAmount
            ' minus ROD, so "100.30" and "0.30" print as "100.00". For TransID 2, it is the summed
            ' item amounts adjusted by the sale's ROD. Otherwise, it is the summed item amounts
            ' minus the header ROD, so 35.75 with ROD 0.25 prints "35.50". Quotes in the series
            ' are doubled inside the filter text.
            If New SaleInfo("BillDate='" + Format(Print_TransactionDate, "yyyy-MM-dd") + "' AND BillSeries = '" + Replace(Print_TransactionSeries, "'", "''") & "' AND BillNumber=" & Print_TransactionNumber & " AND StoreCode=" & Print_StoreCode, Con).TransID = 1 Then
                RptBill.cellTotAmount.Text = Format(Val(HeaderNode.Attributes("GrossAmount").Value) - Val(HeaderNode.Attributes("ROD").Value), "FIXED")
            ElseIf New SaleInfo("BillDate='" + Format(Print_TransactionDate, "yyyy-MM-dd") + "' AND BillSeries = '" + Replace(Print_TransactionSeries, "'", "''") & "' AND BillNumber=" & Print_TransactionNumber & " AND StoreCode=" & Print_StoreCode, Con).TransID = 2 Then
                Dim Robj As New SaleInfo("StoreCode=" & Print_StoreCode & " AND BillDate='" & Format(Print_TransactionDate, "yyyy-MM-dd") & "' AND BillSeries='" & Replace(Print_TransactionSeries, "'", "''") & "' AND BillNumber=" & Print_TransactionNumber, Con)
                ' The sign test uses the header's ROD, but the amount added or subtracted comes
                ' from Robj.ROD. Val gives 0 when either value is not numeric.
                If Val(HeaderNode.Attributes("ROD").Value) < 0 Then RptBill.cellTotAmount.Text = Format(TotAmount + Val(Robj.ROD), "FIXED") _
                    Else RptBill.cellTotAmount.Text = Format(TotAmount - Val(Robj.ROD), "FIXED")
                ' For TransID 2 only, the invoice caption is replaced with "SR Note No."
                RptBill.cellInvoiceNoCaption.Text = "SR Note No."
            Else
                RptBill.cellTotAmount.Text = Format(TotAmount - Val(HeaderNode.Attributes("ROD").Value), "FIXED")
            End If

            RptBill.cellTotVat.Text = HeaderNode.Attributes("TotalVAT").Value
            ' Val turns a missing-number text into 0, so an empty BillAmount prints as "0.00". The
            ' amount in words gets the raw attribute string, not the formatted value.
            RptBill.CellNetAmt.Text = Format(Val(HeaderNode.Attributes("BillAmount").Value), "FIXED")
            RptBill.cellROD.Text = Format(Val(HeaderNode.Attributes("ROD").Value), "FIXED")
            RptBill.cellAmtinWords.Text = Helper.AmountInWords(HeaderNode.Attributes("BillAmount").Value)
            RptBill.cellDiscountAmt.Text = Format(Val(HeaderNode.Attributes("DiscountAmount").Value), "FIXED")
            ' The "Remarks: " prefix is printed even when AdditionalInformation is empty.
            RptBill.cellRemarks.Text = "Remarks: " + HeaderNode.Attributes("AdditionalInformation").Value

            Return RptBill
        Catch ex As Exception
            Throw ex
        Finally
            If Con IsNot Nothing AndAlso Con.State <> ConnectionState.Closed Then Con.Close()
        End Try
    End Function

    ''' <summary>
    ''' Builds one five-cell row for the tax breakup table. Its height, width and cell widths are
    ''' copied from RptBill.rowSample, so the row lines up with the template's columns.
    ''' </summary>
    Public Function GetRow() As XRTableRow
        Dim row As New XRTableRow
        ' A single Tahoma 8 font object is shared by the row and all five cells.
        Dim font As New System.Drawing.Font("Tahoma", 8, System.Drawing.FontStyle.Regular)
        Try
            row.Font = font
            row.Height = RptBill.rowSample.Height
            row.Width = RptBill.rowSample.Width
            Dim CellD As New XRTableCell
            CellD.Width = RptBill.rowSample.Cells(0).Width
            ' Only the first cell (Description) is left-aligned, and it has left, right and bottom
            ' borders. The four amount cells after it are right-aligned with the same three
            ' borders.
            CellD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            CellD.Borders = DevExpress.XtraPrinting.BorderSide.Bottom + DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Left
            CellD.BorderColor = System.Drawing.SystemColors.AppWorkspace
            CellD.Font = font

            row.Cells.Add(CellD)
            CellD = New XRTableCell
            CellD.Width = RptBill.rowSample.Cells(1).Width
            CellD.Font = font
            CellD.BorderColor = System.Drawing.SystemColors.AppWorkspace
            CellD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            CellD.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom + DevExpress.XtraPrinting.BorderSide.Left
            row.Cells.Add(CellD)
            CellD = New XRTableCell
            CellD.Width = RptBill.rowSample.Cells(2).Width
            CellD.Font = font
            CellD.BorderColor = System.Drawing.SystemColors.AppWorkspace
            CellD.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom + DevExpress.XtraPrinting.BorderSide.Left
            CellD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            row.Cells.Add(CellD)
            CellD = New XRTableCell
            CellD.Width = RptBill.rowSample.Cells(3).Width
            CellD.Font = font
            CellD.BorderColor = System.Drawing.SystemColors.AppWorkspace
            CellD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            CellD.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom + DevExpress.XtraPrinting.BorderSide.Left
            row.Cells.Add(CellD)
            CellD = New XRTableCell
            CellD.Width = RptBill.rowSample.Cells(4).Width
            CellD.Font = font
            CellD.BorderColor = System.Drawing.SystemColors.AppWorkspace
            CellD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            CellD.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom + DevExpress.XtraPrinting.BorderSide.Left
            row.Cells.Add(CellD)
            Return row
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Property FilePath As String Implements IISPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property Mode As String Implements IISPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' Used as the SCode query parameter, as the key for the store-details lookup and for the
    ''' precision options, and in the SaleInfo filter.
    ''' </summary>
    Public Property StoreCode As Integer Implements IISPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber As Integer Implements IISPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Passed as BDate to the bill queries, and written as yyyy-MM-dd inside the SaleInfo filter
    ''' text.
    ''' </summary>
    Public Property TransactionDate As Date Implements IISPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Public Property TransactionNumber As Integer Implements IISPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Joined with TransactionNumber to form the printed invoice number. It also goes into the
    ''' SaleInfo filter with any single quotes doubled.
    ''' </summary>
    Public Property TransactionSeries As String Implements IISPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property Type As String Implements IISPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
End Class
