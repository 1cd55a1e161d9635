Imports Xunit

Public Class AffinityTests
    Implements IClassFixture(Of PrintedBills)

    Private ReadOnly Bills As PrintedBills

    Public Sub New(ByVal Bills As PrintedBills)
        Me.Bills = Bills
    End Sub

    <Fact>
    Public Sub SaleBillPrintsAsTaxInvoice()
        Dim Text As String = Bills.Print("1 TS 1")
        Assert.StartsWith("TAX INVOICE" & vbLf, Text)
        Assert.Contains("Fennoren Home" & vbLf & "12 Second Avenue, Anna Nagar" & vbLf & "Near Tower Park, Chennai - 600040" & vbLf, Text)
        Assert.Contains("TIN Number: 33001234567" & vbLf & "CST Number: CST-884512" & vbLf & "PAN Number: " & vbLf, Text)
        Assert.Contains("Buyer" & vbLf & "Test Buyer" & vbLf & "Madurai" & vbLf, Text)
        Assert.Contains("Invoice No | Date" & vbLf & "TS1 | 16/12/2026" & vbLf, Text)
        Assert.Contains(vbLf & "1 | A1 | Alpha Kettle |  | 1.00 | 0.00 | 100.00 | 0.00 | 0.00 | 5.00 | 5.00 | 105.00" & vbLf, Text)
        Assert.Contains(vbLf & "Total |  | 5 |  |  |  | 0.00 |  | 22.50 | 322.50" & vbLf, Text)
        Assert.Contains("TAX DESCRITION" & vbLf & "VAT @ 5.00% | 10.00" & vbLf & "VAT @ 12.50% | 12.50" & vbLf & "Total Amount Without Tax | 300.00" & vbLf, Text)
        Assert.Contains("Total Bill Amount Rs. | 322.50" & vbLf & "Amount(In Words) | Rupees Three Hundred Twenty Two and Paise Fifty Only" & vbLf, Text)
    End Sub

    <Fact>
    Public Sub SalesReturnPrintsAsReturnInvoice()
        Dim Text As String = Bills.Print("1 TR 2")
        Assert.StartsWith("RETURN INVOICE" & vbLf, Text)
        Assert.Contains("Sales Return No | Sales Return Date" & vbLf & "TR2 | 16/12/2026" & vbLf, Text)
    End Sub

    <Fact>
    Public Sub LinesNotBilledAreNumberedUnderTheirBilledLine()
        Assert.Matches("\n3 \| C3 \|.*\n3\.1 \| C3J \|.*\n3\.2 \| C3B \|", Bills.Print("1 TS 1"))
    End Sub

    <Fact>
    Public Sub MoreThanTwoTaxTypesAppendRowsToTheTaxTable()
        Assert.Contains("TAX DESCRITION" & vbLf & "VAT @ 5.00% | 5.00" & vbLf & "VAT @ 12.50% | 12.50" & vbLf & "VAT @ 18.50% | 18.50" & vbLf & "Total Amount Without Tax", Bills.Print("2 TS 3"))
    End Sub

    <Fact>
    Public Sub BillWithoutCustomerPrintsNoBuyerBlock()
        Dim Text As String = Bills.Print("2 TS 3")
        Assert.Contains("PAN Number: " & vbLf & "Invoice No | Date" & vbLf, Text)
        Assert.DoesNotContain("Buyer" & vbLf, Text)
    End Sub

    <Fact>
    Public Sub StoreWithoutBrandNameShowsItsStoreName()
        Dim Text As String = Bills.Print("2 TS 3")
        Assert.Contains("cellStoreDetails" & vbLf & "Corner Shop" & vbLf & "1 Main Road, Salem" & vbLf, Text)
        Assert.Contains(vbLf & " | Corner Shop" & vbLf & "Declaration", Text)
    End Sub

    <Fact>
    Public Sub StoreFooterTermsAreLoadedWhenTheStoreHasAFile()
        Assert.Contains(vbLf & "{\rtf1\ansi\deff0{\fonttbl{\f0 Tahoma;}}\f0\fs18 Terms: Goods once sold will not be taken back.", Bills.Print("1 TS 1"))
        Assert.Contains(vbLf & "{\rtf1\ansi\deff0{\fonttbl{\f0 Tahoma;}}\f0\fs18\par}" & vbLf, Bills.Print("2 TS 3"))
    End Sub

    <Fact>
    Public Sub DespatchDocumentNumberIsTheSecondPartOfTheOrderReference()
        Assert.Contains("Despatch Document No. And Date" & vbLf & "ST34" & vbLf, Bills.Print("1 TS 1"))
        Assert.Contains("Despatch Document No. And Date" & vbLf & "DespatchThrough | Destination" & vbLf, Bills.Print("2 TS 3"))
    End Sub

    <Fact>
    Public Sub DespatchThroughAndDestinationShowTheirNames()
        Assert.Contains("DespatchThrough | Destination" & vbLf & "Kumar Transport | Madurai" & vbLf, Bills.Print("1 TS 1"))
        Assert.Contains("DespatchThrough | Destination" & vbLf & " | " & vbLf, Bills.Print("2 TS 3"))
    End Sub

    <Fact>
    Public Sub BillThatCannotBePrintedFailsWithTheStepAndTheProcedure()
        Assert.Equal((1, "Error At : 5     Error :  - ssp_BillCopyHeader4Print" & vbLf), Bills.Run("1 TS 99"))
        Assert.Equal((1, "Error At : 11     Error :  - ssp_GetCustomerDetails4PrintOut" & vbLf), Bills.Run("1 TS 4"))
    End Sub
End Class
