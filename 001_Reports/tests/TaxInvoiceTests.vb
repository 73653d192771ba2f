' Checks the tax invoice that Report prints from a sample data set. Each test loads the same
' sample, lets a lambda edit its tables, prints the report and makes assertions on the text lines
' it returns. The first test fixes the whole receipt in order. The others change one group of
' fields and check that the matching lines appear or disappear while the rest still print.
Imports Xunit

Public Class TaxInvoiceTests

    ''' <summary>
    ''' Formatted with the default Date.ToString, so the expected date lines follow the culture the
    ''' tests run under, not a fixed pattern.
    ''' </summary>
    Private Shared ReadOnly Time As String = New Date(2026, 8, 1, 13, 45, 20).ToString()

    ''' <summary>The example's invoice: four items, one discounted; cash, a zero voucher and a card; two tax codes; a member card.</summary>
    Private Shared Function Invoice(ByVal change As Action(Of DataSet)) As String()
        Dim data As DataSet = Sample("cash-invoice.xml")
        ' The edit runs before printing, so every field it sets is what Report sees; an empty
        ' lambda prints the sample unchanged.
        change(data)
        Return Print(New Report(), data)
    End Function

    <Fact>
    Public Sub PrintsTheTaxInvoice()
        Dim lines As String() = Invoice(Sub(data)
                                        End Sub)

        ' The expected figures add up. The items give 25.00 + 8.10 + 10.00 + 2.86 = 45.96. Adding
        ' 4.60 service charge and 2.87 tax gives 53.43, which rounds by 0.02 to 53.45. Cash of
        ' 50.00 plus 23.45 on the card makes 73.45, leaving 20.00 change. Teh Tarik is 3 x 3.00 =
        ' 9.00 less the 0.90 discount. Points are 120 + 53 - 100 = 73. Only the first 56 lines are
        ' compared.
        Assert.Equal({"Printer: (default printer)", "*** COPY ***", "KEDAI MAKAN SELERA SDN BHD", "ROC NO: 123456-A", "Fax: 03-4123 4568", "12, Jalan Bunga Raya", "Taman Melati",
                      "53100 Kuala Lumpur", "Tel:03-4123 4567", "Email: info@selera.com.my", "GST ID No: 001234567890",
                      "TAX INVOICE", "Table: T12 Invoice No: CS0001234", "Pax(S) : 4 Server : AMIN", "Date : " & Time, "Cashier : SITI",
                      "Description Qty Price Amount",
                      "1 Nasi Lemak Special 2 12.50 25.00 SR",
                      "2 Teh Tarik 3 3.00 8.10 SR",
                      "Discount:10% OFF (0.90)",
                      "3 Mee Goreng Mamak 1 10.00 10.00 SR",
                      "4 Gula Pasir 1kg 1 2.86 2.86 ZRL",
                      "Total Sales Exclude GST: 45.96",
                      "Service Charge: 4.60 SR",
                      "Total GST @6%: 2.87",
                      "Total Sales Inclusive GST: 53.43",
                      "Round Amt: 0.02",
                      "TOTAL: 53.45",
                      "CASH 50.00",
                      "VISA 23.45",
                      "XXXXXXXXXXXX1111 AP7731",
                      "TAN AH KOW",
                      "CHANGE 20.00",
                      "GST Summary Amount(RM) Tax(RM)",
                      "SR=6% 47.70 2.87",
                      "ZRL=0% 2.86 0.00",
                      "INCard No: xxxxxx5678901234", "Name LIM MEI LING", "Receipt Status : Online - Uploaded to Server",
                      "Point Opening: 120", "Point Collected: 53", "Point Redeem: 100", "Point Balance: 73",
                      "INCard Renewal Year: 2 Year", "INCard New Expiry Date: 31/07/2028",
                      "****Thank You.****", "Please Come Again.",
                      "[ InCard Redemption]", "Merchant Copy", "Date: " & Time, "Receipt No: CS0001234", "INCard No: xxxxxx5678901234", "Name: LIM MEI LING",
                      "Redeem Amount: 10.00", "Approval Code: R55012", "(Member Signature)"}, lines.Take(56))
    End Sub

    <Fact>
    Public Sub CopyDiscountCardAndChangeLinesFollowTheirValues()
        Dim lines As String() = Invoice(Sub(data)
                                            ' Per the assertions below, PrintCount 1 removes the
                                            ' COPY banner and Change 0 removes the CHANGE line.
                                            SetAll(data.Tables("CashSales"), "PrintCount", "1")
                                            SetAll(data.Tables("CashSales"), "BillDiscount", "2.00")
                                            SetAll(data.Tables("CashSales"), "BillDiscDesc", "Member Disc RM2")
                                            SetAll(data.Tables("CashSales"), "Change", "0")
                                            ' Blanking mCardNo removes the masked card and
                                            ' approval line, while the VISA amount line still
                                            ' prints.
                                            SetAll(data.Tables("CashSales3"), "mCardNo", "")
                                        End Sub)

        Assert.DoesNotContain("*** COPY ***", lines)
        Assert.Contains("Member Disc RM2 (2.00)", lines)
        Assert.DoesNotContain(lines, Function(line) line.StartsWith("CHANGE") OrElse line.StartsWith("VOUCHER") OrElse line.Contains("AP7731"))
        Assert.Contains("VISA 23.45", lines)
    End Sub

    <Fact>
    Public Sub MemberSectionsPrintOnlyWithTheirNumbers()
        Dim withoutApprovals As String() = Invoice(Sub(data)
                                                       ' An eight-digit number prints as xxxxxx78, with the
                                                       ' first six characters masked, the same way the
                                                       ' sample's longer number is shown.
                                                       SetAll(data.Tables("CashSales"), "InCardNo", "60123478")
                                                       ' With all three approval numbers empty, the status
                                                       ' reads offline and the point, renewal and
                                                       ' redemption sections are left out, but the closing
                                                       ' thanks still prints.
                                                       SetAll(data.Tables("CashSales"), "InCardSaleApprovalNo", "")
                                                       SetAll(data.Tables("CashSales"), "InCardRenewalApprovalNo", "")
                                                       SetAll(data.Tables("CashSales"), "InCardRedeemApprovalNo", "")
                                                   End Sub)
        Assert.Contains("INCard No: xxxxxx78", withoutApprovals)
        Assert.Contains("Receipt Status : Offline - Pending Upload to Server", withoutApprovals)
        Assert.DoesNotContain(withoutApprovals, Function(line) line.StartsWith("Point") OrElse line.StartsWith("INCard Renewal") OrElse line.Contains("Redemption"))
        Assert.Contains("****Thank You.****", withoutApprovals)

        ' Clearing only the card number hides the member name, points and status, yet the renewal
        ' line still prints, so that section does not depend on the card number.
        Dim withoutCard As String() = Invoice(Sub(data) SetAll(data.Tables("CashSales"), "InCardNo", ""))
        Assert.DoesNotContain(withoutCard, Function(line) line = "Name LIM MEI LING" OrElse line.StartsWith("Point") OrElse line.StartsWith("Receipt Status"))
        Assert.Contains("INCard Renewal Year: 2 Year", withoutCard)
    End Sub

End Class
