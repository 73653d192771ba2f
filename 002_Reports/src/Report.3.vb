' Supplies the event handlers for the lower part of a Stimulsoft cash-sales receipt. Value
' handlers give each text component its string, and condition handlers hide a footer band or text
' when the field it reports is zero or blank. Most amounts come from the CashSales source, payment
' rows from CashSales3, and the website line from SysCompanyProfile. Several texts repeat a footer
' band's condition on the same field, so both are hidden in the same case. The Data1 and Data3
' render handlers keep running sums: reset at begin, add ItemAmount for each row, then attach
' end-of-render delegates so the totals are read only after every row is counted.
Option Strict Off
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Events

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Hides the tax footer when Tax is numerically zero. It sets a transparent fill and Enabled =
    ''' False, and the other footer conditions below repeat this two-step pattern for their own
    ''' fields.
    ''' </summary>
    Private Sub Footer12_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ChangeType converts Tax to Decimal before the comparison, so a Tax of 0.00 becomes 0D
        ' and hides the band, while 0.01 keeps it.
        If CDec(StiReport.ChangeType(CashSales.Tax, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Private Sub Text118_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This test compares text, not numbers: Tax's string form is lowercased and compared with
        ' the report's ToString("0"). Text119 tests the same field numerically through ChangeType.
        If CashSales.Tax.ToString().ToLower() = ToString("0").ToLower() Then
            ' Red text, transparent fill and 8pt Arial are set together with Enabled = False. The
            ' later condition handlers repeat this same block of four assignments.
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The Tax amount passes through CheckExcelValue with the sender, and the component's own
    ''' TextFormat then formats it. The handlers for Tax1, CentBalance, Deposit, Change and the
    ''' point fields follow this same path.
    ''' </summary>
    Public Sub Text118__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text118.TextFormat.Format(CheckExcelValue(sender, CashSales.Tax))
    End Sub

    ''' <summary>
    ''' Keeps the "Govt Tax :" label in step with Footer12, because both disable themselves on the
    ''' same numeric test of Tax.
    ''' </summary>
    Private Sub Text119_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.Tax, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text119__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Govt Tax :"
    End Sub

    ''' <summary>
    ''' The Tax1 footer works like the Tax footer, and Text120 repeats its condition so the amount
    ''' text is hidden in the same case.
    ''' </summary>
    Private Sub Footer20_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.Tax1, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Private Sub Text120_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.Tax1, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text120__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text120.TextFormat.Format(CheckExcelValue(sender, CashSales.Tax1))
    End Sub

    ''' <summary>
    ''' Service charge goes through the report's ToString helper with the sender, not through
    ''' TextFormat.Format. There is no condition handler for it here.
    ''' </summary>
    Public Sub Text121__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.SvcChg, True)
    End Sub

    ''' <summary>
    ''' Hides the bank-charges footer when BankCharges converts to 0D. Text122 and Text123 have no
    ''' condition of their own here.
    ''' </summary>
    Private Sub Footer21_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.BankCharges, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text122__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.BankCharges, True)
    End Sub

    Public Sub Text123__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "BankCharges :"
    End Sub

    Public Sub Text124__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.RndSenAdj, True)
    End Sub

    Public Sub Text125__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text125.TextFormat.Format(CheckExcelValue(sender, CashSales.CentBalance))
    End Sub

    ''' <summary>
    ''' TOTAL adds CentBalance to NetAmountWithBankCharges. For example, 50.02 plus -0.02 gives
    ''' 50.00 before formatting. Text129 computes the same sum.
    ''' </summary>
    Public Sub Text126__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text126.TextFormat.Format(CheckExcelValue(sender, CashSales.NetAmountWithBankCharges + CashSales.CentBalance))
    End Sub

    Public Sub Text127__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "TOTAL :"
    End Sub

    ''' <summary>
    ''' The "Amount To Be Paid" footer shows only when CentBalance is non-zero, so the rounded
    ''' amount appears only when a cent adjustment was applied.
    ''' </summary>
    Private Sub Footer24_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.CentBalance, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text128__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Amount To Be Paid :"
    End Sub

    Private Sub Text129_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' CentBalance is compared as lowercased text with ToString("0"), while Footer24 tests the
        ' same field numerically.
        If CashSales.CentBalance.ToString().ToLower() = ToString("0").ToLower() Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text129__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        ' This line uses NetAmountWithBankCharges, matching TOTAL. NetAmountWithBankCharges 100.03
        ' with CentBalance -0.03 prints 100.00.
        e.Value = Text129.TextFormat.Format(CheckExcelValue(sender, CashSales.NetAmountWithBankCharges + CashSales.CentBalance))
    End Sub

    ''' <summary>
    ''' The deposit footer is keyed on Deposit. Text130 and Text131 repeat the test, numerically and
    ''' as text respectively.
    ''' </summary>
    Private Sub Footer25_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.Deposit, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Visibility follows Deposit, but the value this component prints is DepositRec, shown in
    ''' Text130__GetValue.
    ''' </summary>
    Private Sub Text130_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.Deposit, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text130__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.DepositRec, True)
    End Sub

    ''' <summary>
    ''' This is the textual counterpart of the Deposit test: the lowercased string of Deposit is
    ''' compared with ToString("0").
    ''' </summary>
    Private Sub Text131_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CashSales.Deposit.ToString().ToLower() = ToString("0").ToLower() Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text131__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text131.TextFormat.Format(CheckExcelValue(sender, CashSales.Deposit))
    End Sub

    ''' <summary>
    ''' Data4 is a data band over CashSales3, so this condition runs for each payment row. Any row
    ''' whose mAmount converts to 0D is hidden.
    ''' </summary>
    Private Sub Data4_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales3.mAmount, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The payment rows (amount, description, card number, approval code) all go through the
    ''' report's ToString helper with the sender.
    ''' </summary>
    Public Sub Text132__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales3.mAmount, True)
    End Sub

    Public Sub Text133__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales3.mPaymentDesc, True)
    End Sub

    Public Sub Text134__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales3.mCardNo, True)
    End Sub

    ''' <summary>
    ''' Compares the row's mCardNo text with ToString(""). When they match, the approval-code text
    ''' for that row is disabled.
    ''' </summary>
    Private Sub Text135_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CashSales3.mCardNo.ToString().ToLower() = ToString("").ToLower() Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text135__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales3.mApprovalCode, True)
    End Sub

    ''' <summary>
    ''' The change footer and both of its texts (Text136, Text137) are keyed on the numeric value of
    ''' Change.
    ''' </summary>
    Private Sub Footer26_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.Change, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Private Sub Text136_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.Change, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Prints CashChange while its visibility is decided by Change in Text136_Conditions.
    ''' </summary>
    Public Sub Text136__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.CashChange, True)
    End Sub

    Private Sub Text137_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.Change, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text137__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text137.TextFormat.Format(CheckExcelValue(sender, CashSales.Change))
    End Sub

    ''' <summary>
    ''' The points footer and its label and value (Text138, Text139) all hide when PointCollect
    ''' converts to 0D.
    ''' </summary>
    Private Sub Footer27_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.PointCollect, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Private Sub Text138_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.PointCollect, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text138__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Points Collected :"
    End Sub

    Private Sub Text139_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.PointCollect, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text139__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text139.TextFormat.Format(CheckExcelValue(sender, CashSales.PointCollect))
    End Sub

    ''' <summary>
    ''' The point balance and its label (Text140, Text141) depend only on MemberPointBal, not on the
    ''' PointCollect footer. A member with 120 points and 0 collected still sees the balance if it
    ''' sits outside Footer27.
    ''' </summary>
    Private Sub Text140_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.MemberPointBal, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text140__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text140.TextFormat.Format(CheckExcelValue(sender, CashSales.MemberPointBal))
    End Sub

    Private Sub Text141_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.MemberPointBal, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text141__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Last Available Points :"
    End Sub

    ''' <summary>
    ''' AndAlso means the savings footer hides only when both discounts are zero. BillDiscount 5
    ''' with BillItemDiscount 0 keeps it visible.
    ''' </summary>
    Private Sub Footer28_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(StiReport.ChangeType(CashSales.BillItemDiscount, GetType(Decimal), True)) = 0D AndAlso CDec(StiReport.ChangeType(CashSales.BillDiscount, GetType(Decimal), True)) = 0D Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text142__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Total Savings :"
    End Sub

    ''' <summary>
    ''' Total savings is BillDiscount plus BillItemDiscount. For example, 5 plus 2.50 prints 7.50
    ''' after formatting.
    ''' </summary>
    Public Sub Text143__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text143.TextFormat.Format(CheckExcelValue(sender, CashSales.BillDiscount + CashSales.BillItemDiscount))
    End Sub

    ''' <summary>
    ''' The signature footer is hidden when the bill's CardNo text matches ToString(""), compared
    ''' after lowercasing.
    ''' </summary>
    Private Sub Footer29_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CashSales.CardNo.ToString().ToLower() = ToString("").ToLower() Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text144__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "(Guest Signature)"
    End Sub

    Public Sub Text145__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "****Thank You.****" & vbCrLf & "Please Come Again."
    End Sub

    Public Sub Text146__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Another Concept by Sample Lounge Group"
    End Sub

    ''' <summary>
    ''' The website is read from SysCompanyProfile and not from the sales data, so it is the same on
    ''' every receipt.
    ''' </summary>
    Public Sub Text147__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.WebSite, True)
    End Sub

    Public Sub Text148__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Visit us at :"
    End Sub

    ''' <summary>
    ''' Runs before Data1 renders any row. Init resets both aggregates and the texts are blanked, so
    ''' totals from a previous pass do not carry over.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text22_Sum.Init()
        Text22.TextValue = ""
        Text21_Sum.Init()
        Text21.TextValue = ""
    End Sub

    ''' <summary>
    ''' Runs after the last Data1 row. Binding the GetValue_End delegates here defers each text
    ''' until its sum holds every row, because setting it earlier would print a partial total.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text22.SetText(New StiGetValue(AddressOf Text22_GetValue_End))
        Text21.SetText(New StiGetValue(AddressOf Text21_GetValue_End))
    End Sub

    ''' <summary>
    ''' This is the same begin-render reset as for Data1, applied to the single Text113 aggregate of
    ''' Data3.
    ''' </summary>
    Public Sub Data3__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text113_Sum.Init()
        Text113.TextValue = ""
    End Sub

    ''' <summary>
    ''' Defers Text113's value until Data3 finishes, the same way Data1 defers its totals.
    ''' </summary>
    Public Sub Data3__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text113.SetText(New StiGetValue(AddressOf Text113_GetValue_End))
    End Sub

    ''' <summary>
    ''' Called for each Data1 row, between BeginRender's Init and EndRender's SetText. Both
    ''' aggregates receive the same ItemAmount, so rows of 10 and 15.50 leave each holding 25.50.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text22_Sum.CalcItem(CashSales.ItemAmount)
        Text21_Sum.CalcItem(CashSales.ItemAmount)
    End Sub

    ''' <summary>
    ''' Adds the current ItemAmount from CashSales for each Data3 row. The running sum is reset in
    ''' Data3__BeginRender and read through Text113_GetValue_End.
    ''' </summary>
    Public Sub Data3__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text113_Sum.CalcItem(CashSales.ItemAmount)
    End Sub
End Class
