''' <summary>
''' The three slips and the rules they rest on, printed through the example host on its sample data
''' (examples/PrintSlip/sample.sql).
''' </summary>
Public Class SlipTests

    Private Shared ReadOnly Site As String =
        Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "examples", "PrintSlip", "site"))

    ''' <summary>The lines that the example prints for the slip.</summary>
    Private Shared Function PrintSlip(ParamArray args() As String) As String()
        Return Lines(SlipHost.Create(Site).Print(args))
    End Function

    Private Shared Function Lines(ByVal printed As String) As String()
        Return printed.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub GrnSlip()
        Dim slip As String() = PrintSlip("1", "1", "2026-11-02", "GRN", "101", "Goods Receipt")
        Assert.Contains("XrTableCell6: GRN No./Dt.", slip)
        Assert.Contains("XrTableCell17: GRN Amt  ", slip)
        Assert.Contains("cellHeading: GOODS RECEIPT NOTE", slip)
        Assert.Contains("lblSupplierName: Coastal Breweries Ltd", slip)
        Assert.Contains("lblSupplierAddress: 7 Harbour Rd,\nEnnore,chennai - 600057\nPhone : 044-2575 0000, TIN No : 33098765432", slip)
        Assert.Contains("lblStoreAddress: Riverside Wines\n12 Main St,Block B,\nNear Park,chennai - 600040\nPhone : 044-2626 1234,TIN No : 33012345678", slip)
        Assert.Contains("lblBrandName: RIVERSIDE", slip)
        Assert.Contains("cellGRNDt: GRN101/02/11/2026", slip)
        Assert.Contains("cellInvDt: INV-5531/30/10/2026", slip)
        Assert.Contains("cellPODt: PO45/25/10/2026", slip)
        Assert.Contains("cellInvAmt: 1120.00", slip)
        Assert.Contains("cellGRNAmt: 1142.28", slip)
        Assert.Contains("cellDiff: 27.28", slip)
        Assert.Contains("cellPOTime: 10:30", slip)
        Assert.Contains("cellRqNo: ", slip)
        Assert.Contains("XrlblRemarks: Remarks :   Two cases short-dated", slip)
        Assert.Contains(slip, Function(line) line.Contains("store terms of Riverside Wines"))
        Assert.Contains("1 | Premium Lager | 650ml | 24.000 | 2.000 | 120.00 | 100.00 | 20.00 | 2.80 | 480.00 | 67.20 | 547.20", slip)
        Assert.Contains(slip, Function(line) line.StartsWith("3 | Dry Cider | 500ml | 12.000 | 1.000 |"))
        Assert.Equal(25, slip.Length - Array.IndexOf(slip, "[Products]") - 2)
        Assert.Contains("cellTItems: 3", slip)
        Assert.Contains("cellTotalQty: 84.00", slip)
        Assert.Contains("cellTotalQTY4Case: 5.00", slip)
        Assert.Contains("cellTAmt: 1002.00", slip)
        Assert.Contains("cellNetTAmt: 1142.28", slip)

        ' A site whose culture writes decimal commas reads the amounts as the database gives them.
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(Site, "bin", "PrintSlip.exe") & """ 1 1 2026-11-02 GRN 101 Receipt")
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        start.EnvironmentVariables("LC_ALL") = "de_DE.UTF-8"
        Using decimalComma As Diagnostics.Process = Diagnostics.Process.Start(start)
            Dim printed As String() = Lines(decimalComma.StandardOutput.ReadToEnd())
            Assert.Contains("cellGRNAmt: 1142,28", printed)
            Assert.Contains("cellTotalQty: 84,00", printed)
        End Using
    End Sub

    <Fact>
    Public Sub TemporaryGrnSlip()
        Dim slip As String() = PrintSlip("1", "1", "2026-11-07", "GRN", "102", "Goods Receipt", "True")
        Assert.Contains("cellHeading: TEMP. GOODS RECEIPT NOTE", slip)
        Assert.Contains("cellGRNDt: GRN102/07/11/2026", slip)
        Assert.Contains("cellDiff: 29.60", slip)
        Assert.Contains("XrlblRemarks: Remarks :   Awaiting count", slip)
        Assert.Contains("2 | Classic Stout | 330ml | 90.00 | 75.00 | 8.00 | 1.12 | 160.00 | 22.40 | 182.40", slip)
        Assert.Contains("cellTAmt: 640.00", slip)
    End Sub

    <Fact>
    Public Sub PurchaseReturnSlip()
        Dim slip As String() = PrintSlip("1", "1", "2026-11-05", "PR", "7", "Purchase Return")
        Assert.Contains("XrTableCell6: Ret No./Dt. ", slip)
        Assert.Contains("XrTableCell17: Ret Amt ", slip)
        Assert.Contains("cellHeading: PURCHASE RETURN NOTE", slip)
        Assert.Contains("cellRqNo: Request No", slip)
        Assert.Contains("cellReqNo: PR7", slip)
        Assert.Contains("cellReqDate: 04/11/2026", slip)
        Assert.Contains("cellPlanName: Damaged stock", slip)
        Assert.Contains("cellGRNAmt: 352.26", slip)
        Assert.Contains(slip, Function(line) line.StartsWith("1 | Premium Lager | 650ml | -1.000 | -12.000 |"))
        Assert.Contains("cellTotalQty: 1.00", slip)
        Assert.Contains("cellTotalQTY4Case: 18.00", slip)
        Assert.Contains("cellTAmt: 309.00", slip)
    End Sub

    ''' <summary>Store 2 has no headings, brand, city, request or terms file of its own.</summary>
    <Fact>
    Public Sub StoreWithoutSettingsFallsBack()
        Dim slip As String() = PrintSlip("2", "1", "2026-11-06", "GRN", "201", "Goods Receipt")
        Assert.Contains("cellHeading: Goods Receipt", slip)
        Assert.Contains("lblStoreAddress: Lake Road Depot\n4 Lake Rd,\n", slip)
        Assert.Contains("cellPODt: ", slip)
        Assert.Contains(slip, Function(line) line.Contains("our standard terms"))
        Assert.Contains("cellTotalQty: 38", slip)
        Assert.Contains("cellTAmt: 300", slip)

        Dim purchaseReturn As String() = PrintSlip("2", "1", "2026-11-08", "PR", "9", "Purchase Return")
        Assert.Contains("cellHeading: Purchase Return", purchaseReturn)
        For Each caption As String In {"cellRqNo", "XrTableCell43", "XrTableCell45", "XrTableCell46", "XrTableCell48", "XrTableCell49"}
            Assert.Contains(caption & ": ", purchaseReturn)
        Next
        Assert.Contains("cellTotalQTY4Case: 3", purchaseReturn)
    End Sub

    <Fact>
    Public Sub FailureEndsWithTheStep()
        Dim noTransaction = Assert.Throws(Of ApplicationException)(Sub() PrintSlip("1", "1", "2026-11-02", "GRN", "999", "Goods Receipt"))
        Assert.Equal("GRN999 of store 1 has no InvoiceCopy row4", noTransaction.Message)
        Dim noStore = Assert.Throws(Of ApplicationException)(Sub() PrintSlip("3", "1", "2026-11-02", "GRN", "101", "Goods Receipt"))
        Assert.StartsWith("No row where StoreCode=3 in Stores", noStore.Message)
        Assert.EndsWith("2", noStore.Message)
    End Sub

    <Fact>
    Public Sub SecondSlipOnOnePrintCountsOnlyItsOwnLines()
        Dim host As SlipHost = SlipHost.Create(Site)
        host.Print({"1", "1", "2026-11-02", "GRN", "101", "Goods Receipt"})
        Dim second As String() = Lines(host.Print({"1", "1", "2026-11-02", "GRN", "101", "Goods Receipt"}))
        Assert.Contains("cellTotalQty: 84.00", second)
        Assert.Contains("cellTotalQTY4Case: 5.00", second)
    End Sub

End Class
