' Checks the cash receipt report against a sample XML data set. Pages loads the sample, lets each
' test change its CashSales table, prints it and splits the printed lines into pages at blank
' lines. The tests compare whole pages, or check which pages and lines appear when the card,
' discount, print count and card number values change.
Imports Xunit

Public Class CashReceiptTests

    ''' <summary>The pages the example's receipt prints on its data, as changed: three items, one discounted, a card payment, a bill discount.</summary>
    Private Shared Function Pages(ByVal change As Action(Of DataTable)) As List(Of String())
        Dim data As DataSet = Sample("cash-receipt.xml")
        change(data.Tables("CashSales"))
        Dim lines As String() = Print(New Report(), data)
        Dim result As New List(Of String())
        Dim first As Integer = 1
        For i As Integer = 1 To lines.Length - 1
            If lines(i) = "" AndAlso i > first Then
                result.Add(lines.Skip(first).Take(i - first).ToArray())
                first = i + 1
            End If
        Next
        Return result
    End Function

    <Fact>
    Public Sub PrintsTwoCopiesThenTheCardDiscountPage()
        Dim printed As List(Of String()) = Pages(Sub(sales)
                                                 End Sub)

        Assert.Equal(3, printed.Count)
        ' The first two pages are identical copies; the third is the card page checked last.
        Assert.Equal(printed(0), printed(1))
        Dim header As String() = {"* DUPLICATED *", "Kedai Makan Sedap", "12, Jalan Bunga Raya", "Taman Melati", "53100 Kuala Lumpur", "Tel: 03-4108 2211", "Fax: 03-4108 2212", "Table T12"}
        ' The "@" entry marks where each page puts its own discount line under the discounted
        ' item; the Select calls below substitute it.
        Dim items As String() = {"Description Qty Price Amount", "1 Fried Rice 2 12.00 24.00", "@", "2 Iced Tea 1 4.50 4.50", "3 Chicken Satay 10 1.20 12.00", "Sub Total : 38.10"}
        Assert.Equal(header.Concat({"Check # : C000457 Pax(S) : 3", "Date : 15/12/2026", "Cashier : Aminah"}).Concat(items.Select(Function(line) If(line = "@", "Member 10% (2.40)", line))).Concat(
                     {"Member 10% (2.40)", "TOTAL : 38.10", "(Lee)", "****Thank You.****", "Please Come Again.", "Another Concept by Harbor Lane", "Visit us at : www.kedaimakansedap.my"}), printed(0))
        ' The card page traces as 38.10 − 3.00 + 2.32 + 3.51 + 0.84 − 0.02 = 41.75, change as
        ' 10.00 + 20.00 + 20.00 − 41.75 = 8.25, and savings as 2.40 + 3.00 = 5.40. Its date is
        ' compared with Date.ToString() in the current culture, while the copies' date is the
        ' literal 15/12/2026.
        Assert.Equal(header.Concat({"Check # : C000457 Pax(S) : 3", "Date : " & New Date(2026, 12, 15, 19, 42, 10).ToString(), "Cashier : Aminah"}).Concat(items.Select(Function(line) If(line = "@", "Discount : 10.00 % (2.40)", line))).Concat(
                     {"Total Item Discount: (2.40)", "Bill Discount : (3.00)", "Govt Tax : 2.32", "Service Charge 10% : 3.51", "BankCharges : 0.84", "Rounding Adj : -0.02",
                      "TOTAL : 41.75", "Amount To Be Paid : 41.75", "Deposit : 10.00", "VISA 20.00", "4111********1111 A12345", "CASH 20.00", "Change : 8.25",
                      "Points Collected : 41.00", "Last Available Points : 250.00", "Total Savings : 5.40", "(Guest Signature)",
                      "****Thank You.****", "Please Come Again.", "Another Concept by Sample Lounge Group", "Visit us at : www.kedaimakansedap.my"}), printed(2))
    End Sub

    <Fact>
    Public Sub SecondPageOnlyForACardPaymentWithADiscount()
        ' With Card at 0, or with both discounts at 0, the card page is missing; the bill discount
        ' alone is enough to keep it.
        Assert.Equal(2, Pages(Sub(sales) SetAll(sales, "Card", "0")).Count)
        Assert.Equal(2, Pages(Sub(sales)
                                  SetAll(sales, "ItemDiscount", "0")
                                  SetAll(sales, "BillDiscount", "0")
                              End Sub).Count)
        Assert.Equal(3, Pages(Sub(sales) SetAll(sales, "ItemDiscount", "0")).Count)
    End Sub

    <Fact>
    Public Sub StampOnlyOnAReprint_SignatureOnlyWithACardNumber()
        Dim printed As List(Of String()) = Pages(Sub(sales)
                                                     SetAll(sales, "PrintCount", "1")
                                                     SetAll(sales, "CardNo", "")
                                                 End Sub)

        ' With a print count of 1 and no card number, no page has the duplicate stamp or either
        ' signature line, yet the header still prints.
        Assert.DoesNotContain(printed, Function(page) page.Contains("* DUPLICATED *") OrElse page.Contains("(Lee)") OrElse page.Contains("(Guest Signature)"))
        Assert.Contains("Kedai Makan Sedap", printed(0))
    End Sub

End Class
