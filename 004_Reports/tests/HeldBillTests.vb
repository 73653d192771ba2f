' Checks the held-bill report. Bill builds one HoldSales row per item with the bill's header
' values repeated on each, one HoldSales5 row per taxed line, and a company profile, then prints
' it. The tests pin the full layout, which banner each IsDepositVoid value gives, and when the
' collection date, deposit and refund lines appear. They also check that totals restart when one
' report is rendered twice.
Imports Xunit

Public Class HeldBillTests

    Private Shared ReadOnly ItemColumns As String() = {"DocumentNo", "DocumentTime", "TableNo", "Pax", "CreateByName", "CashierName", "IsDepositVoid", "IsDepositRefund", "CollectionDate",
                                                       "Tax1", "Tax1fGstAmt", "FGSTRate", "NetAmount", "CentBalance", "Deposit", "DepositRec",
                                                       "PositionNo", "ItemNo", "Notes", "Qty", "Price", "ItemDiscount", "ItemDiscDesc", "ItemTotal", "ItemGSTAmt", "ItemGSTTaxCode"}
    Private Shared ReadOnly Time As New Date(2026, 12, 15, 19, 5, 0)

    ''' <summary>A bill of three items, the second with a discount, and two tax codes.</summary>
    Private Shared Function Bill(ByVal isDepositVoid As String, ByVal isDepositRefund As String, ByVal collectionDate As Object, ByVal deposit As Decimal) As String()
        Dim data As New DataSet("NewDataSet")
        ' These sixteen values fill the first sixteen ItemColumns, so each item array supplies the
        ' remaining ten, from PositionNo to ItemGSTTaxCode.
        Dim header As Object() = {"H000456", Time, "T7", 3, "Aminah", "Ravi", isDepositVoid, isDepositRefund, collectionDate, 1.90D, 0.11D, 6D, 33.33D, 0.02D, deposit, "Deposit Paid :"}
        ' The rows are added out of position order; the expected output lists them by PositionNo
        ' 1, 2, 3.
        AddTable(data, "HoldSales", ItemColumns,
                 header.Concat({3, 3, "Mineral Water", 2D, 2.5D, 0D, "", 5D, 0D, "ZR"}).ToArray(),
                 header.Concat({1, 1, "Nasi Lemak", 2D, 8.5D, 0D, "", 17D, 1.02D, "SR"}).ToArray(),
                 header.Concat({2, 2, "Teh Tarik", 3D, 3D, 1.5D, "Member", 7.5D, 0.45D, "SR"}).ToArray())
        AddTable(data, "HoldSales5", {"AcGstTaxCode", "fGSTRate", "TaxableAmount", "fGSTAmtDisplay"},
                 {"SR", 6D, 17.00D, 1.02D}, {"SR", 6D, 7.50D, 0.45D}, {"ZR", 0D, 5.00D, 0.00D})
        AddTable(data, "SysCompanyProfile", {"CompanyName", "ROCNo", "Address1", "Address2", "Address3", "TelNo", "FaxNo", "EmailAddress", "GSTCode"},
                 {"Kedai", "123-A", "12 Jalan Bunga", "Taman Indah", "50000 KL", "03-1234", "Fax: 03-9999", "hi@example.com", "000123"})
        Return Print(New Report(), data)
    End Function

    <Fact>
    Public Sub PrintsTheHeldBill()
        Dim lines As String() = Bill("N", "N", New Date(2026, 12, 20), 10D)

        ' Exclude-GST is 17.00 + 7.50 + 5.00 = 29.50, and GST is 1.02 + 0.45 + 0.11 = 1.58 at
        ' FGSTRate 6. The inclusive line is NetAmount 33.33, the balance is 33.33 − 10.00 = 23.33,
        ' and TOTAL is 23.33 + 0.02 = 23.35. The two SR rows sum to 24.50 and 1.47.
        Assert.Equal({"** THIS IS NOT A RECEIPT **", "Kedai", "ROC NO: 123-A", "Fax: 03-9999", "12 Jalan Bunga", "Taman Indah", "50000 KL", "Tel:03-1234", "Email: hi@example.com", "GST ID No: 000123",
                      "Table: T7 Check#: H000456", "Pax(S) : 3 Server : Aminah", "Date : " & Time.ToString(), "Cashier : Ravi", "CollectionDate : " & New Date(2026, 12, 20).ToString(),
                      "Description Qty Price Amount",
                      "Nasi Lemak 2 8.50 17.00 SR",
                      "Teh Tarik 3 3.00 7.50 SR",
                      "Discount:Member (1.50)",
                      "Mineral Water 2 2.50 5.00 ZR",
                      "Total Sales Exclude GST: 29.50",
                      "Service Charge: 1.90 SR",
                      "Total GST @6: 1.58",
                      "Total Sales Inclusive GST: 33.33",
                      "Round Amt: 0.02",
                      "Deposit Paid : (10.00)",
                      "Deposit Balance : 23.33",
                      "TOTAL: 23.35",
                      "GST Summary Amount(RM) Tax(RM)",
                      "SR=6% 24.50 1.47",
                      "ZR=0% 5.00 0.00"}, lines.Skip(1).Take(31))
    End Sub

    <Fact>
    Public Sub BannerFollowsIsDepositVoid()
        ' Lower-case "y" still gives the voided banner and "n" does not, "Y" drops the
        ' not-a-receipt banner, and an empty value prints both banners.
        Assert.Contains("***VOIDED BILL***", Bill("y", "N", Nothing, 0D))
        Assert.DoesNotContain("** THIS IS NOT A RECEIPT **", Bill("Y", "N", Nothing, 0D))
        Assert.DoesNotContain("***VOIDED BILL***", Bill("n", "N", Nothing, 0D))
        Dim neither As String() = Bill("", "N", Nothing, 0D)
        Assert.Contains("***VOIDED BILL***", neither)
        Assert.Contains("** THIS IS NOT A RECEIPT **", neither)
    End Sub

    <Fact>
    Public Sub CollectionDateAndDepositLinesPrintOnlyWhenSet_RefundUnlessN()
        ' A 1998 collection date counts as unset, a zero deposit hides the deposit lines, and
        ' lower-case "n" hides the refund line, so TOTAL is 33.33 + 0.02 = 33.35.
        Dim lines As String() = Bill("N", "n", New Date(1998, 12, 31), 0D)
        Assert.DoesNotContain(lines, Function(line) line.StartsWith("CollectionDate") OrElse line.StartsWith("Deposit") OrElse line.StartsWith("Refund"))
        Assert.Contains("TOTAL: 33.35", lines)

        lines = Bill("N", "Y", Nothing, 5D)
        Assert.DoesNotContain(lines, Function(line) line.StartsWith("CollectionDate"))
        Assert.Contains("Deposit Paid : (5.00)", lines)
        Assert.Contains("Refund Deposit : 5.00", lines)
    End Sub

    <Fact>
    Public Sub TotalsStartAgainOnEachRender()
        Dim report As New Report()
        Dim data As New DataSet("NewDataSet")
        ' With no rate columns the rate prints as 0. A second render of the same report must again
        ' give 4 + 6 = 10.00 and 0.24 + 0.36 = 0.60, not the 20.00 and 1.20 that sums carried over
        ' from the first render would give.
        AddTable(data, "HoldSales", {"ItemTotal", "ItemGSTAmt", "Tax1fGstAmt"}, {4D, 0.24D, 0D}, {6D, 0.36D, 0D})
        AddTable(data, "HoldSales5", {"AcGstTaxCode", "TaxableAmount", "fGSTAmtDisplay"}, {"SR", 10.00D, 0.60D})
        Print(report, data)

        Dim lines As String() = Print(report, data)

        Assert.Contains("Total Sales Exclude GST: 10.00", lines)
        Assert.Contains("Total GST @0: 0.60", lines)
        Assert.Contains("SR=0% 10.00 0.60", lines)
    End Sub

End Class
