''' <summary>
''' Prints the sample bills of database/sample.sql through the example's host, inside the ASP.NET
''' application over example/site, and checks what the report holds.
''' </summary>
Public Class BillPrintTests
    Private Shared ReadOnly Site As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../example/site"))

    Private Shared Function Print(ByVal storeCode As Integer, ByVal number As Integer, Optional ByVal type As String = "") As String
        Return Host.Run(Site, {CStr(storeCode), "1", "2024-03-15", "A", CStr(number), type})
    End Function

    <Fact>
    Public Sub OriginalBillForRegisteredCustomer()
        Dim bill As String = Print(1, 1001)
        For Each line As String In {
            "cellStrBrName: Fennoren Health",
            "CellStoreBrand: A unit of Fennoren Retail",
            "lblBranch: Anna Nagar Pharmacy",
            "lblStoreAdd: 12, 2nd Avenue,Anna Nagar,Chennai - 600040. / Mobile : 9840012345 , Telephone No : 044-26201234 / Fax : 044-26205678 , Email : annanagar@fennoren.example",
            "lblDLNo: TN/CHN/20B/1234",
            "lblStoreGST: 33AABCF5678G1Z2",
            "lblPOS: Tamil Nadu & 33",
            "lblHeading: Retail Invoice",
            "lblCustomerName: Ravi Kumar",
            "lblAddress1: 45, Lake View Road",
            "lblCustomerAdd2: K K Nagar",
            "lblCusAdd3: Near Bus Depot",
            "lblCAddCitPin: Chennai - 600078",
            "lblMblNum: 044-24341234/9876543210",
            "cellDoctorName: Dr. Lakshmi Rao",
            "cellPatientName: Ravi Kumar",
            "cellCusGSTNumber: : 33AAACR1234F1Z5",
            "lblInvoiceNo: A1001",
            "lblDate: 15-03-24",
            "Product: SNo=1; ProductName=Paracetamol 500mg Tab; HSNCode=30049099; BatchDescription=PCM2401; ExpDate1=08/26; Quantity=10; MRP=2.50; MRPNew=25.00; TaxDescription=GST 12%; TaxAmount=2.68; PDiscountAmt=0.00; TransactionAmount=25.00",
            "cellTotalAmt: 1149.60",
            "cellTotal: 1150.00",
            "cellmrptotal: 1150.00",
            "cellROD: 0.40",
            "lblAmtInWords: Rupees One Thousand One Hundred Fifty Only",
            "celllblto: Tot Prod/Qty   :3/13",
            "cellTotalSavings: Total Discount :5.00",
            "lblforStore: For Fennoren Health",
            "cellBillCopy: ORIGINAL",
            "lblTerms: {\rtf1\ansi\deff0{\fonttbl{\f0 Tahoma;}}\f0\fs16 Terms: Goods once sold will not be taken back."}
            Assert.Contains(line, bill)
        Next
        Assert.DoesNotContain("Watermark:", bill)
    End Sub

    <Fact>
    Public Sub BillCopyIsMarkedDuplicate()
        Assert.Contains("cellBillCopy: DUPLICATE", Print(1, 1001, "BillCopy"))
    End Sub

    <Fact>
    Public Sub TestPrintShowsTheNamedStoreAndItsTerms()
        Dim bill As String = Print(1, 1004, "TestPrint|2")
        Assert.Contains("lblHeading: Test Print", bill)
        Assert.Contains("lblBranch: Karol Bagh Medicals", bill)
        Assert.Contains("lblStoreAdd: 7, Ajmal Khan Road,New Delhi. / Mobile : 9810054321  / Email :  karolbagh@fennoren.example", bill)
        Assert.Contains("lblforStore: For Karol Bagh Medicals", bill)
        Assert.Contains("Terms: Subject to Delhi jurisdiction.", bill)
        Assert.Contains("cellBillCopy: ORIGINAL", bill)
    End Sub

    <Fact>
    Public Sub HeadingOfOtherTransactionsIsTheStoresOption()
        Assert.Contains("lblHeading: Tax Invoice", Print(1, 1004))
        ' Store 2 has no BillHeaderMessage1.
        Assert.DoesNotContain("lblHeading:", Print(2, 1003))
    End Sub

    <Fact>
    Public Sub WalkInSaleTakesTheCustomerFromTheHeader()
        Dim bill As String = Print(1, 1002)
        Assert.Contains("lblCustomerName: Suresh Babu", bill)
        Assert.Contains("lblAddress1: 9, Temple Street", bill)
        Assert.Contains("lblCustomerAdd2: Mylapore", bill)
        Assert.Contains("lblMblNum: 9445566778", bill)
    End Sub

    <Fact>
    Public Sub CancelledSalesReturnHasWatermarkAndHeading()
        Dim bill As String = Print(1, 1002)
        Assert.Contains("Watermark: CANCELLED", bill)
        Assert.Contains("lblHeading: Sales Return CANCELLED", bill)
    End Sub

    <Theory>
    <InlineData(1004, 1, "TAX BREAKUP : NO TAX")>
    <InlineData(1001, 1, "TAX BREAKUP : SGST = 61.59, CGST = 61.59")>
    <InlineData(1002, 1, "TAX BREAKUP : IGST = 25.71")>
    <InlineData(1003, 2, "TAX BREAKUP : CGST = 6.43, UTGST = 6.43")>
    Public Sub TaxBreakupFollowsTheTaxType(ByVal number As Integer, ByVal storeCode As Integer, ByVal breakup As String)
        Assert.Contains("lblBreakUp: " & breakup & Environment.NewLine, Print(storeCode, number))
    End Sub

    <Fact>
    Public Sub PaymentDetailsListCreditFirstAndEachModeOnce()
        Assert.Contains("lblPDetails: Payment Details    :Credit = 200.00 - Ravi Kumar( Pay by month end )   , Cash = 500.00 ,  CreditCard(Visa)=300.00 , Coupon=(CPN77,coupon type=FestiveAmount=50.00) , GV=(GV1001,Amount=100.00)" & Environment.NewLine, Print(1, 1001))
    End Sub

    <Fact>
    Public Sub EncryptedMobilePrintsDecrypted()
        Assert.Contains("lblMblNum: 9811122233", Print(2, 1003))
        Assert.Contains("lblMblNum: 011-25761234/9899001122", Print(2, 1005))
    End Sub

    <Fact>
    Public Sub StoreWithoutBrandPrintsItsNameAndFiveItemRows()
        Dim bill As String = Print(2, 1003)
        Assert.Contains("cellStrBrName: Karol Bagh Medicals", bill)
        Dim rows() As String = bill.Split({Environment.NewLine}, StringSplitOptions.None).Where(Function(l) l.StartsWith("Product: ")).ToArray()
        Assert.Equal(5, rows.Length)
        Assert.Contains("ProductName=Hand Sanitizer 200ml", rows(0))
        Assert.StartsWith("Product: SNo=; ProductName=;", rows(4))
    End Sub

    <Fact>
    Public Sub MissingBillOrStoreFailsWithTheStepReached()
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Print(1, 999))
        Assert.EndsWith("ssp_BillCopyHeader4Print   2", ex.Message)
        ex = Assert.Throws(Of ApplicationException)(Function() Print(1, 1001, "TestPrint|9"))
        Assert.Equal(" - ssp_GetStoreDetails4PrintOut   3", ex.Message)
        Using example As Process = Process.Start(New ProcessStartInfo("mono", Path.Combine(Site, "bin", "Example.exe") & " 1 1 2024-03-15 A 999") With {.UseShellExecute = False, .RedirectStandardError = True})
            Assert.Contains("ssp_BillCopyHeader4Print", example.StandardError.ReadToEnd())
            example.WaitForExit()
            Assert.NotEqual(0, example.ExitCode)
        End Using
    End Sub
End Class
