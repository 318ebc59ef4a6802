''' <summary>
''' Does the host program's part: prints one bill through Quaratia and writes the returned report
''' out as plain text, band by band in the order a printed page shows them.
''' Arguments: store code, bill date (yyyy-MM-dd), series, number.
''' </summary>
Module Program
    Private ReadOnly PageOrder() As Type = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand),
        GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 4 Then
            Console.Error.WriteLine("usage: PrintBill.exe STORECODE yyyy-MM-dd SERIES NUMBER")
            Return 2
        End If
        Dim Plugin As IISPrint = New Quaratia
        Plugin.StoreCode = CInt(args(0))
        Plugin.TransactionDate = Date.ParseExact(args(1), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        Plugin.TransactionSeries = args(2)
        Plugin.TransactionNumber = CInt(args(3))
        Dim Report As XtraReport = CType(Plugin.CreatePrint, XtraReport)

        Dim Lines As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)
        For Each BandType As Type In PageOrder
            For Each Band As Band In Report.Bands.Where(Function(b) b.GetType Is BandType)
                Console.WriteLine("--- " & Band.Name)
                If TypeOf Band Is DetailBand Then
                    For Each Line As DataRow In Lines.Rows
                        WriteControl(Band, Line)
                    Next
                Else
                    WriteControl(Band, Nothing)
                End If
            Next
        Next
        Return 0
    End Function

    ' Writes each table row as one line of its cells' texts, then the tables nested in its cells.
    Private Sub WriteControl(ByVal Control As XRControl, ByVal Line As DataRow)
        If TypeOf Control Is XRTable Then
            For Each Row As XRTableRow In CType(Control, XRTable).Rows
                Console.WriteLine(String.Join(" | ", Row.Cells.Select(Function(c) CellText(c, Line))))
                For Each Cell As XRTableCell In Row.Cells
                    WriteControl(Cell, Line)
                Next
            Next
        End If
        For Each Child As XRControl In Control.Controls
            WriteControl(Child, Line)
        Next
    End Sub

    ' A cell bound to "Table.Column" shows that column of the detail line; the others their text.
    Private Function CellText(ByVal Cell As XRTableCell, ByVal Line As DataRow) As String
        Dim Binding As XRBinding = Cell.DataBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
        If Binding Is Nothing OrElse Line Is Nothing Then Return Cell.Text
        Return Line(Binding.DataMember.Split("."c)(1)).ToString
    End Function
End Module
