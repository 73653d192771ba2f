' Renders the values and visibility rules for a point-of-sale receipt: item totals, rounding, bill
' discount, payment lines, change, a GST summary grouped by tax code, and loyalty card (INCard)
' points, renewal and redemption sections. Values come from three data sources: CashSales feeds
' the sale-level fields and item rows, CashSales3 the payment lines, and CashSales5 the GST
' summary rows. The *_Conditions handlers hide optional bands and texts by disabling them when the
' value they depend on is zero or empty. Running totals follow a fixed cycle per band. BeginRender
' resets each sum, Rendering adds the current row, and EndRender rebinds the text to a
' *_GetValue_End function that formats the finished sum. Until then, the initial *__GetValue
' returns an empty placeholder.
Imports System
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Class Report
    Inherits Stimulsoft.Report.StiReport
    
    ''' <summary>
    ''' Text19 and Text101 are totals of the item band Data1. Their sums are reset in
    ''' Data1__BeginRender and fed in Data1__Rendering.
    ''' </summary>
    Public Text19 As Stimulsoft.Report.Components.StiText
    
    ''' <summary>
    ''' Accumulates CashSales.ItemTotal once per Data1 row. Init clears it at the start of each
    ''' Data1 render, so a new pass starts from zero.
    ''' </summary>
    Public Text19_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    
    Public Text101 As Stimulsoft.Report.Components.StiText
    
    ''' <summary>
    ''' Accumulates CashSales.ItemGSTAmt once per Data1 row. Its result is read in
    ''' Text101_GetValue_End.
    ''' </summary>
    Public Text101_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    
    ''' <summary>
    ''' Text37, Text38, Text104, Text93 and Text75 are held as fields because their value handlers
    ''' call the component's own TextFormat.Format on the checked value.
    ''' </summary>
    Public Text37 As Stimulsoft.Report.Components.StiText
    
    Public Text38 As Stimulsoft.Report.Components.StiText
    
    Public Text104 As Stimulsoft.Report.Components.StiText
    
    Public Text93 As Stimulsoft.Report.Components.StiText
    
    ''' <summary>
    ''' Text98 and Text99 are per-tax-code totals in the GST summary. Their sums restart at every
    ''' GroupHeader3 group.
    ''' </summary>
    Public Text98 As Stimulsoft.Report.Components.StiText
    
    ''' <summary>
    ''' Adds CashSales5.fGSTAmtDisplay for each Data4 row of the current tax code group.
    ''' </summary>
    Public Text98_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    
    Public Text99 As Stimulsoft.Report.Components.StiText
    
    ''' <summary>
    ''' Adds CashSales5.TaxableAmount for each Data4 row of the current tax code group.
    ''' </summary>
    Public Text99_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    
    Public Text75 As Stimulsoft.Report.Components.StiText
    
    ''' <summary>
    ''' Sale-level row. Totals, rounding, discount, change and all INCard fields are read from here.
    ''' </summary>
    Public CashSales As CashSalesDataSource
    
    ''' <summary>
    ''' Payment lines: amount, payment type, card number, approval code and card name.
    ''' </summary>
    Public CashSales3 As CashSales3DataSource
    
    ''' <summary>
    ''' GST summary rows, grouped by AcGstTaxCode in GroupHeader3.
    ''' </summary>
    Public CashSales5 As CashSales5DataSource
    
    ''' <summary>
    ''' Placeholder for the GST total. The text stays empty while Data1 is still rendering.
    ''' StoreToPrinted keeps the printed component so the real total can be written once
    ''' Data1__EndRender has switched the text to Text101_GetValue_End.
    ''' </summary>
    Public Sub Text101__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ""
        e.StoreToPrinted = true
    End Sub
    
    ''' <summary>
    ''' Adds the summed item GST to CashSales.Tax1fGstAmt of the current row. For example, item GST
    ''' of 0.60 and 0.30 sums to 0.90, and a Tax1fGstAmt of 0.12 then gives 1.02. ChangeType turns
    ''' the sum result into Decimal before Decimal.Add.
    ''' </summary>
    Public Function Text101_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return ToString(sender, Decimal.Add(CDec(ChangeType(Text101_Sum.GetValue, GetType(Decimal), true)), CashSales.Tax1fGstAmt), true)
    End Function
    
    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total Sales Inclusive GST:"
    End Sub
    
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.NetAmount, true)
    End Sub
    
    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Round Amt:"
    End Sub
    
    ''' <summary>
    ''' Formats CentBalance through Text37's own TextFormat, so the number style comes from the
    ''' component settings rather than from ToString.
    ''' </summary>
    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text37.TextFormat.Format(CheckExcelValue(sender, CashSales.CentBalance))
    End Sub
    
    ''' <summary>
    ''' Text38 is kept only when ToPrint is "y" in any letter case. For any other value, including
    ''' empty, Enabled = False removes the text from the output, alongside the red, transparent and
    ''' font settings.
    ''' </summary>
    Private Sub Text38_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CashSales.ToPrint.ToString.ToLower() <> ToString("y").ToLower()) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.IStiFont).Font = new Font("Arial", 8f)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The value is the fixed literal "SR" passed through CheckExcelValue and Text38's format.
    ''' Whether it appears is decided only by Text38_Conditions.
    ''' </summary>
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text38.TextFormat.Format(CheckExcelValue(sender, "SR"))
    End Sub
    
    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL:"
    End Sub
    
    ''' <summary>
    ''' The grand total is the net amount with bank charges plus the rounding balance shown by
    ''' Text37. For example, 10.48 plus a CentBalance of 0.02 prints 10.50, and a balance of -0.03
    ''' would give 10.45.
    ''' </summary>
    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Decimal.Add(CashSales.NetAmountWithBankCharges, CashSales.CentBalance), true)
    End Sub
    
    ''' <summary>
    ''' Footer19, Text104 and Text11 share the same test, so the whole discount line disappears
    ''' together when BillDiscount converts to 0. Any non-zero value, positive or negative, keeps
    ''' all three.
    ''' </summary>
    Private Sub Footer19_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CDec(ChangeType(CashSales.BillDiscount, GetType(Decimal), true)) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Private Sub Text104_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CDec(ChangeType(CashSales.BillDiscount, GetType(Decimal), true)) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.IStiFont).Font = new Font("Arial", 8f)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The discount is negated for display, so a BillDiscount of 5.00 is printed as -5.00 after
    ''' Text104's format is applied.
    ''' </summary>
    Public Sub Text104__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text104.TextFormat.Format(CheckExcelValue(sender, -CashSales.BillDiscount))
    End Sub

    Private Sub Text11_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CDec(ChangeType(CashSales.BillDiscount, GetType(Decimal), true)) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.IStiFont).Font = new Font("Arial", 8f)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.BillDiscDesc, true)
    End Sub
    
    ''' <summary>
    ''' Drops a payment row whose mAmount converts to 0, so zero-value tenders are not listed.
    ''' </summary>
    Private Sub Data2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CDec(ChangeType(CashSales3.mAmount, GetType(Decimal), true)) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales3.mAmount, true)
    End Sub
    
    ''' <summary>
    ''' Shows the word CASH when PaymentType equals "CASH". Every other payment type shows its
    ''' mPaymentDesc instead.
    ''' </summary>
    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(CashSales3.PaymentType = "CASH", "CASH", CashSales3.mPaymentDesc), true)
    End Sub
    
    ''' <summary>
    ''' The card detail footer is dropped when mCardNo is empty. Both sides are lowercased, so only
    ''' an empty value matches.
    ''' </summary>
    Private Sub Footer1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CashSales3.mCardNo.ToString.ToLower() = ToString("").ToLower()) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    ''' <summary>
    ''' Joins the card number and the approval code with one space. An empty approval code therefore
    ''' still leaves a trailing space after the card number.
    ''' </summary>
    Public Sub Text149__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, (CashSales3.cardno & (" " & CashSales3.mApprovalCode)), true)
    End Sub
    
    ''' <summary>
    ''' Same hiding rule as the other text conditions, keyed on an empty CardName.
    ''' </summary>
    Private Sub Text107_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CashSales3.CardName.ToString.ToLower() = ToString("").ToLower()) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.IStiFont).Font = new Font("Arial", 8f)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    Public Sub Text107__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales3.CardName, true)
    End Sub
    
    ''' <summary>
    ''' Footer14, Text85 and Text93 all test CashSales.Change, so the change section is dropped as a
    ''' unit when Change converts to 0.
    ''' </summary>
    Private Sub Footer14_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CDec(ChangeType(CashSales.Change, GetType(Decimal), true)) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    Private Sub Text85_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CDec(ChangeType(CashSales.Change, GetType(Decimal), true)) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.IStiFont).Font = new Font("Arial", 8f)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    ''' <summary>
    ''' Text85 prints CashChange, while its visibility is decided by Change in Text85_Conditions.
    ''' </summary>
    Public Sub Text85__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.CashChange, true)
    End Sub
    
    Private Sub Text93_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CDec(ChangeType(CashSales.Change, GetType(Decimal), true)) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.IStiFont).Font = new Font("Arial", 8f)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    Public Sub Text93__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text93.TextFormat.Format(CheckExcelValue(sender, CashSales.Change))
    End Sub
    
    Public Sub Text94__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GST Summary"
    End Sub
    
    Public Sub Text95__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Amount(RM)"
    End Sub
    
    Public Sub Text96__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tax(RM)"
    End Sub
    
    ''' <summary>
    ''' Group condition for the GST summary. Each new AcGstTaxCode value starts a group, which runs
    ''' GroupHeader3__BeginRender and resets Text98_Sum and Text99_Sum.
    ''' </summary>
    Public Sub GroupHeader3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = CashSales5.AcGstTaxCode
    End Sub
    
    ''' <summary>
    ''' Builds the group label from code and rate. For example, code SR with rate 5 gives "SR=5%",
    ''' plus one space appended after ToString.
    ''' </summary>
    Public Sub Text97__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales5.AcGstTaxCode & ("=" & CashSales5.fGSTRate & "%"), true) & " "
    End Sub
    
    ''' <summary>
    ''' Same placeholder pattern as Text101__GetValue. The final value comes from
    ''' Text98_GetValue_End after GroupHeader3__EndRender.
    ''' </summary>
    Public Sub Text98__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ""
        e.StoreToPrinted = true
    End Sub
    
    ''' <summary>
    ''' Returns only the current group's sum of fGSTAmtDisplay, converted to Decimal. For rows of
    ''' 3.00 and 1.50 under one tax code it prints 4.50.
    ''' </summary>
    Public Function Text98_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return ToString(sender, CDec(ChangeType(Text98_Sum.GetValue, GetType(Decimal), true)), true)
    End Function
    
    Public Sub Text99__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ""
        e.StoreToPrinted = true
    End Sub
    
    ''' <summary>
    ''' Returns the current group's sum of TaxableAmount. Two rows of 100.00 and 50.00 under one
    ''' code give 150.00, and the next code starts again from zero.
    ''' </summary>
    Public Function Text99_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return ToString(sender, CDec(ChangeType(Text99_Sum.GetValue, GetType(Decimal), true)), true)
    End Function
    
    ''' <summary>
    ''' The INCard member footer shows only when InCardNo is non-empty.
    ''' </summary>
    Private Sub Footer7_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CashSales.InCardNo.ToString.ToLower() = ToString("").ToLower()) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INCard No:"
    End Sub
    
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Name"
    End Sub
    
    ''' <summary>
    ''' Masks the card number by printing six x characters followed by whatever
    ''' StiFunctionsStrings.Substring returns from InCardNo for start 6 and length 10.
    ''' </summary>
    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = string.Format("{0:(###) ### - ####}", ("xxxxxx" & StiFunctionsStrings.Substring(CashSales.InCardNo, 6, 10)))
    End Sub
    
    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.IncardName, true)
    End Sub
    
    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Receipt Status :"
    End Sub
    
    ''' <summary>
    ''' The upload status depends only on InCardSaleApprovalNo. An empty value gives the offline
    ''' text, and any other value gives the online text.
    ''' </summary>
    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(CashSales.InCardSaleApprovalNo = "", "Offline - Pending Upload to Server", "Online - Uploaded to Server"), true)
    End Sub
    
    ''' <summary>
    ''' Two separate tests with the same effect, so the footer is hidden if either
    ''' InCardSaleApprovalNo or InCardNo is empty. It is shown only when both have a value.
    ''' </summary>
    Private Sub Footer8_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CashSales.InCardSaleApprovalNo.ToString.ToLower() = ToString("").ToLower()) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
        If (CashSales.InCardNo.ToString.ToLower() = ToString("").ToLower()) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Point Opening:"
    End Sub
    
    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Point Collected:"
    End Sub
    
    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Point Balance:"
    End Sub
    
    ''' <summary>
    ''' The four point values are printed as stored. The receipt does not compute the balance from
    ''' the opening, collected and redeemed points.
    ''' </summary>
    Public Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.InCardOpenPointBalance, true)
    End Sub
    
    Public Sub Text68__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.InCardPointCollect, true)
    End Sub
    
    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.InCardPointBalance, true)
    End Sub
    
    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Point Redeem:"
    End Sub
    
    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.InCardPointRedeem, true)
    End Sub
    
    ''' <summary>
    ''' The renewal section shows only when InCardRenewalApprovalNo has a value.
    ''' </summary>
    Private Sub Footer9_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CashSales.InCardRenewalApprovalNo.ToString.ToLower() = ToString("").ToLower()) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INCard Renewal Year:"
    End Sub
    
    Public Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INCard New Expiry Date:"
    End Sub
    
    ''' <summary>
    ''' Appends " Year" to the renewal count, so 2 is printed as "2 Year".
    ''' </summary>
    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, (CashSales.InCardRenewalYear & " Year"), true)
    End Sub
    
    ''' <summary>
    ''' The expiry goes through CheckExcelValue and Text75's format, so its date style is set on the
    ''' component.
    ''' </summary>
    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text75.TextFormat.Format(CheckExcelValue(sender, CashSales.InCardRenewalExpiry))
    End Sub
    
    Public Sub Text76__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ChrW(10) is a line feed, which splits the closing message over two lines.
        e.Value = "****Thank You.****" & ChrW(10) & "Please Come Again."
    End Sub
    
    ''' <summary>
    ''' The redemption slip, with texts Text86 to Text84, shows only when InCardRedeemApprovalNo is
    ''' non-empty.
    ''' </summary>
    Private Sub Footer12_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CashSales.InCardRedeemApprovalNo.ToString.ToLower() = ToString("").ToLower()) Then
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    
    Public Sub Text86__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INCard No:"
    End Sub
    
    Public Sub Text87__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Name:"
    End Sub
    
    ''' <summary>
    ''' Same masking as Text30__GetValue, used on the redemption slip.
    ''' </summary>
    Public Sub Text88__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = string.Format("{0:(###) ### - ####}", ("xxxxxx" & StiFunctionsStrings.Substring(CashSales.InCardNo, 6, 10)))
    End Sub
    
    Public Sub Text89__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.IncardName, true)
    End Sub
    
    Public Sub Text90__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "[ InCard Redemption]"
    End Sub
    
    Public Sub Text91__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Merchant Copy"
    End Sub
    
    Public Sub Text92__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Date:"
    End Sub
    
    Public Sub Text77__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.DocumentTime, true)
    End Sub
    
    Public Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Receipt No:"
    End Sub
    
    Public Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.DocumentNo, true)
    End Sub
    
    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Redeem Amount:"
    End Sub
    
    Public Sub Text81__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.InCardRedeemAmount, true)
    End Sub
    
    Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(Member Signature)"
    End Sub
    
    Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Approval Code:"
    End Sub
    
    Public Sub Text84__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.InCardRedeemApprovalNo, true)
    End Sub
    
    ''' <summary>
    ''' Must run before the first Data1 row. Init clears the accumulators, and the empty TextValue
    ''' stops a total from an earlier render from being shown.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text19_Sum.Init
        Text19.TextValue = ""
        Text101_Sum.Init
        Text101.TextValue = ""
    End Sub
    
    ''' <summary>
    ''' After the last row, the texts are rebound to the *_GetValue_End functions, which read the
    ''' completed sums. Rebinding any earlier would show partial totals.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text19.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text19_GetValue_End))
        Text101.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text101_GetValue_End))
    End Sub
    
    ''' <summary>
    ''' Same reset as Data1__BeginRender, but per tax-code group, so each GST summary line totals
    ''' only its own rows.
    ''' </summary>
    Public Sub GroupHeader3__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text98_Sum.Init
        Text98.TextValue = ""
        Text99_Sum.Init
        Text99.TextValue = ""
    End Sub
    
    ''' <summary>
    ''' Rebinds the two group totals once the group's rows are done, so each line shows its own
    ''' finished sums.
    ''' </summary>
    Public Sub GroupHeader3__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text98.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text98_GetValue_End))
        Text99.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text99_GetValue_End))
    End Sub
    
    ''' <summary>
    ''' Called once per item row. Adds ItemTotal to Text19_Sum and ItemGSTAmt to Text101_Sum, which
    ''' are read only after Data1__EndRender.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text19_Sum.CalcItem(CashSales.ItemTotal)
        Text101_Sum.CalcItem(CashSales.ItemGSTAmt)
    End Sub
    
    ''' <summary>
    ''' Called once per GST summary row, adding to the sums of the group currently open in
    ''' GroupHeader3.
    ''' </summary>
    Public Sub Data4__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text98_Sum.CalcItem(CashSales5.fGSTAmtDisplay)
        Text99_Sum.CalcItem(CashSales5.TaxableAmount)
    End Sub
End Class
