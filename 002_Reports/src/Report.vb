' Builds a receipt-style cash sales report on the Stimulsoft report engine: a company header,
' check number, date, cashier, table and pax, item lines, discounts and totals. The partial class
' holds public fields for every page, band, text box, line and aggregator, plus the data sources
' they read. During rendering the engine calls the *__GetValue handlers to fill each text box,
' either from the current row of CashSales, CashSales4 or SysCompanyProfile or with a fixed
' caption. It calls the *_Conditions handlers to restyle and disable a component when its data
' makes it pointless, such as a zero discount or a placeholder address line. Rows are grouped by
' document number. The Text22 total prints as an empty placeholder at first and is filled in from
' its sum aggregator once the sum is complete.
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " Fields"
    ''' <summary>
    ''' The handlers in this class reach these component fields by name, for example
    ''' Text10.TextFormat or Text22.TextFormat, so renaming a field means updating every handler
    ''' that uses it.
    ''' </summary>
    Public Page1 As StiPage
    Public ReportTitle3 As StiReportTitleBand
    Public Text63 As StiText
    Public ReportTitle1 As StiReportTitleBand
    Public Text1 As StiText
    Public Text2 As StiText
    Public Text3 As StiText
    Public Text49 As StiText
    Public Text25 As StiText
    Public Text26 As StiText
    Public Text47 As StiText
    Public Text62 As StiText
    Public ReportTitle2 As StiReportTitleBand
    Public Text6 As StiText
    Public Text43 As StiText
    Public Text50 As StiText
    Public Text4 As StiText
    Public Text5 As StiText
    Public Text10 As StiText
    Public Text45 As StiText
    Public Text46 As StiText
    Public Text51 As StiText
    Public Text33 As StiText
    Public Text34 As StiText
    Public Text61 As StiText
    Public Text64 As StiText
    Public Text65 As StiText
    Public Text35 As StiText
    Public GroupHeader1 As StiGroupHeaderBand
    Public Text42 As StiText
    Public Text23 As StiText
    Public Text44 As StiText
    Public Text106 As StiText
    Public Data1 As StiDataBand
    Public Text8 As StiText
    Public Text9 As StiText
    Public Text41 As StiText
    Public Text105 As StiText
    Public Text11 As StiText
    Public Text12 As StiText
    Public Text40 As StiText
    Public GroupFooter1 As StiGroupFooterBand
    Public HorizontalLine2 As StiHorizontalLinePrimitive
    Public Footer1 As StiFooterBand
    Public Text29 As StiText
    Public Text22 As StiText
    ''' <summary>
    ''' Decimal sum aggregator behind the Text22 total; Text22_GetValue_End reads its GetValue after
    ''' the rows have been accumulated and converts the result to Decimal before formatting it.
    ''' </summary>
    Public Text22_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text31 As StiText
    Public Text28 As StiText
    Public Footer16 As StiFooterBand
    Public Text21 As StiText
    Public Text21_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text20 As StiText
    Public HorizontalLine1 As StiHorizontalLinePrimitive
    Public Footer18 As StiFooterBand
    Public Text70 As StiText
    Public HorizontalLine6 As StiHorizontalLinePrimitive
    Public Footer17 As StiFooterBand
    Public Text24 As StiText
    Public Footer14 As StiFooterBand
    Public Text67 As StiText
    Public Text68 As StiText
    Public Text69 As StiText
    Public HorizontalLine3 As StiHorizontalLinePrimitive
    Public HorizontalLine4 As StiHorizontalLinePrimitive
    Public HorizontalLine5 As StiHorizontalLinePrimitive
    Public Footer15 As StiFooterBand
    Public Page1_Watermark As StiWatermark
    Public Page2 As StiPage
    Public ReportTitle4 As StiReportTitleBand
    Public Text30 As StiText
    Public ReportTitle5 As StiReportTitleBand
    Public Text72 As StiText
    Public Text73 As StiText
    Public Text74 As StiText
    Public Text75 As StiText
    Public Text76 As StiText
    Public Text77 As StiText
    Public Text78 As StiText
    Public Text79 As StiText
    Public ReportTitle6 As StiReportTitleBand
    Public Text80 As StiText
    Public Text81 As StiText
    Public Text82 As StiText
    Public Text83 As StiText
    Public Text84 As StiText
    Public Text85 As StiText
    Public Text86 As StiText
    Public Text87 As StiText
    Public Text88 As StiText
    Public Text89 As StiText
    Public Text90 As StiText
    Public Text91 As StiText
    Public Text92 As StiText
    Public Text93 As StiText
    Public Text94 As StiText
    Public GroupHeader2 As StiGroupHeaderBand
    Public Text95 As StiText
    Public Text96 As StiText
    Public Text97 As StiText
    Public Text98 As StiText
    Public Data3 As StiDataBand
    Public Text99 As StiText
    Public Text100 As StiText
    Public Text101 As StiText
    Public Text102 As StiText
    Public Text103 As StiText
    Public Text108 As StiText
    Public Text109 As StiText
    Public Text110 As StiText
    Public Text111 As StiText
    Public GroupFooter2 As StiGroupFooterBand
    Public HorizontalLine7 As StiHorizontalLinePrimitive
    Public Footer7 As StiFooterBand
    Public Text112 As StiText
    Public Text113 As StiText
    Public Text113_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text114 As StiText
    Public Text115 As StiText
    Public Footer8 As StiFooterBand
    Public Text116 As StiText
    Public Text117 As StiText
    Public Footer12 As StiFooterBand
    Public Text118 As StiText
    Public Text119 As StiText
    Public Footer20 As StiFooterBand
    Public Text120 As StiText
    Public Text121 As StiText
    Public Footer21 As StiFooterBand
    Public Text122 As StiText
    Public Text123 As StiText
    Public Footer22 As StiFooterBand
    Public Text124 As StiText
    Public Text125 As StiText
    Public Footer23 As StiFooterBand
    Public Text126 As StiText
    Public Text127 As StiText
    Public HorizontalLine8 As StiHorizontalLinePrimitive
    Public Footer24 As StiFooterBand
    Public Text128 As StiText
    Public Text129 As StiText
    Public Footer25 As StiFooterBand
    Public Text130 As StiText
    Public Text131 As StiText
    Public Data4 As StiDataBand
    Public Text132 As StiText
    Public Text133 As StiText
    Public Text134 As StiText
    Public Text135 As StiText
    Public Footer26 As StiFooterBand
    Public Text136 As StiText
    Public Text137 As StiText
    Public Footer27 As StiFooterBand
    Public Text138 As StiText
    Public Text139 As StiText
    Public Text140 As StiText
    Public Text141 As StiText
    Public Footer28 As StiFooterBand
    Public Text142 As StiText
    Public Text143 As StiText
    Public Footer29 As StiFooterBand
    Public Text144 As StiText
    Public HorizontalLine9 As StiHorizontalLinePrimitive
    Public Footer30 As StiFooterBand
    Public Text145 As StiText
    Public Footer31 As StiFooterBand
    Public Text146 As StiText
    Public Text147 As StiText
    Public Text148 As StiText
    Public HorizontalLine10 As StiHorizontalLinePrimitive
    Public HorizontalLine11 As StiHorizontalLinePrimitive
    Public HorizontalLine12 As StiHorizontalLinePrimitive
    Public Footer32 As StiFooterBand
    Public Page2_Watermark As StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

#End Region

#Region " DataSources"
    ''' <summary>
    ''' Each handler reads fields from whichever row its data source is positioned on when the
    ''' engine calls it. CashSales supplies the header and line values, SysCompanyProfile the
    ''' company header, and CashSales4 only the item discount description.
    ''' </summary>
    Public CashSales As CashSalesDataSource
    Public CashSales1 As CashSales1DataSource
    Public CashSales2 As CashSales2DataSource
    Public CashSales3 As CashSales3DataSource
    Public SysCompanyProfile As SysCompanyProfileDataSource
    Public CashSales4 As CashSales4DataSource
#End Region

    ''' <summary>
    ''' The constructor does nothing but call InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Methods"
    ''' <summary>
    ''' Hides the duplicate banner on a first print. PrintCount is converted to Decimal, and when it
    ''' is below 2 the component is restyled and its Enabled is set to False, which keeps it out of
    ''' the output. A PrintCount of 1 hides the banner, while 2 or more lets it print.
    ''' </summary>
    Private Sub Text63_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CType(Report.ChangeType(CashSales.PrintCount, GetType(Decimal), True), Decimal) < 2 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fixed banner text; whether it appears is decided only by Text63_Conditions.
    ''' </summary>
    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "* DUPLICATED *"
    End Sub

    ''' <summary>
    ''' Company name from the profile, converted to text through the report's ToString helper with
    ''' the sender component.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.CompanyName, True)
    End Sub

    ''' <summary>
    ''' Hides the first address line when its lower-cased text equals the two-apostrophe string
    ''' "''". Text3, Text49, Text25 and Text26 repeat this test for Address2, TelNo, Address3 and
    ''' FaxNo. Each hidden component is restyled and disabled in the same way.
    ''' </summary>
    Private Sub Text2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.Address1.ToString.ToLower = ToString("''").ToLower Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address1, True)
    End Sub

    ''' <summary>
    ''' Same test as Text2_Conditions, applied to the second address line.
    ''' </summary>
    Private Sub Text3_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.Address2.ToString.ToLower = ToString("''").ToLower Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address2, True)
    End Sub

    ''' <summary>
    ''' Hides the telephone number on the same "''" test. The "Tel:" caption in Text47 has no
    ''' condition, so it still prints when the number is hidden.
    ''' </summary>
    Private Sub Text49_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.TelNo.ToString.ToLower = ToString("''").ToLower Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.TelNo, True)
    End Sub

    ''' <summary>
    ''' Same "''" test, applied to the third address line.
    ''' </summary>
    Private Sub Text25_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.Address3.ToString.ToLower = ToString("''").ToLower Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address3, True)
    End Sub

    ''' <summary>
    ''' Hides the fax number on the same test. The "Fax:" caption in Text62 stays visible
    ''' regardless.
    ''' </summary>
    Private Sub Text26_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.FaxNo.ToString.ToLower = ToString("''").ToLower Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.FaxNo, True)
    End Sub

    ''' <summary>
    ''' Static captions like this one and those that follow return fixed strings and read no data.
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tel:"
    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Fax:"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Check #"
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' Document number shown beside the "Check #" caption; the same field drives the grouping in
    ''' GroupHeader1__GetValue.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.DocumentNo, True)
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Date"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' The document date goes through CheckExcelValue and is then formatted with Text10's own
    ''' TextFormat, so the date's appearance is set on the component, not here.
    ''' </summary>
    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text10.TextFormat.Format(CheckExcelValue(sender, CashSales.DocumentDate))
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cashier"
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' Cashier name from the current CashSales row.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.CashierName, True)
    End Sub

    ''' <summary>
    ''' Table number as text; Text34 and Text35 both supply the "Table" caption.
    ''' </summary>
    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.TableNo, True)
    End Sub

    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Table"
    End Sub

    ''' <summary>
    ''' Pax value as text, printed next to the "Pax(S)" caption.
    ''' </summary>
    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.Pax, True)
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pax(S)"
    End Sub

    Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Table"
    End Sub

    ''' <summary>
    ''' Group condition for GroupHeader1. A new group starts whenever CashSales.DocumentNo changes
    ''' from one row to the next, so rows need to arrive ordered by document number, or one document
    ''' splits into several groups.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = CashSales.DocumentNo
    End Sub

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Description"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Qty"
    End Sub

    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Amount"
    End Sub

    Public Sub Text106__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Price"
    End Sub

    ''' <summary>
    ''' Quantity, passed through CheckExcelValue and then Text8's TextFormat.
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text8.TextFormat.Format(CheckExcelValue(sender, CashSales.Qty))
    End Sub

    ''' <summary>
    ''' The line amount comes from ItemAmountModifier, not from a plain amount field, and is
    ''' formatted by Text9's TextFormat.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text9.TextFormat.Format(CheckExcelValue(sender, CashSales.ItemAmountModifier))
    End Sub

    ''' <summary>
    ''' Keeps the print line number only when ToPrint equals "y", ignoring case, so "Y" and "y" both
    ''' show it. Any other value restyles the component and disables it.
    ''' </summary>
    Private Sub Text41_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CashSales.ToPrint.ToString.ToLower <> ToString("y").ToLower Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text41.TextFormat.Format(CheckExcelValue(sender, CashSales.PrintLineNo))
    End Sub

    ''' <summary>
    ''' The unit price comes from PriceModifier and is formatted like the other amounts.
    ''' </summary>
    Public Sub Text105__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text105.TextFormat.Format(CheckExcelValue(sender, CashSales.PriceModifier))
    End Sub

    ''' <summary>
    ''' Hides the discount description when this row's ItemDiscount converts to 0. The test reads
    ''' CashSales, while the text comes from CashSales4.DiscountDescItem.
    ''' </summary>
    Private Sub Text11_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CType(Report.ChangeType(CashSales.ItemDiscount, GetType(Decimal), True), Decimal) = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales4.DiscountDescItem, True)
    End Sub

    ''' <summary>
    ''' Same zero test as Text11_Conditions, so the discount description and the discount amount
    ''' appear or vanish together.
    ''' </summary>
    Private Sub Text12_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CType(Report.ChangeType(CashSales.ItemDiscount, GetType(Decimal), True), Decimal) = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Negates the discount before formatting so it reads as a deduction. An ItemDiscount of 5.00
    ''' is passed on as -5.00.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text12.TextFormat.Format(CheckExcelValue(sender, -CashSales.ItemDiscount))
    End Sub

    ''' <summary>
    ''' Free-text notes for the line, converted with the report's ToString helper.
    ''' </summary>
    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.Notes, True)
    End Sub

    ''' <summary>
    ''' Hides the bill-level discount line when BillItemDiscount converts to 0.
    ''' </summary>
    Private Sub Text29_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CType(Report.ChangeType(CashSales.BillItemDiscount, GetType(Decimal), True), Decimal) = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiFont).Font = New Font("Arial", 8)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Negated like the item discount, so a BillItemDiscount of 12.50 prints as -12.50 after
    ''' formatting.
    ''' </summary>
    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text29.TextFormat.Format(CheckExcelValue(sender, -CashSales.BillItemDiscount))
    End Sub

    'SUM Function
    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints an empty placeholder for now. StoreToPrinted = True makes the engine keep this
        ' printed text, so the final total from Text22_GetValue_End can be written into it once
        ' the sum covers every row in its range.
        e.Value = ""
        e.StoreToPrinted = True

    End Sub

    'SUM Function End
    Public Function Text22_GetValue_End(ByVal sender As StiComponent) As String
        ' Produces the finished total. It reads Text22_Sum, converts it to Decimal with
        ' ChangeType, passes it through CheckExcelValue and formats it with Text22's TextFormat.
        ' Line amounts of 10.00 and 4.50 yield 14.50, shown in that component's number format.
        Text22_GetValue_End = Text22.TextFormat.Format(CheckExcelValue(sender, CType(Report.ChangeType(Text22_Sum.GetValue, GetType(Decimal), True), Decimal)))

    End Function

    ''' <summary>
    ''' The total is converted with the ToString helper; unlike the other amounts, it does not go
    ''' through a TextFormat.Format call.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.Total, True)
    End Sub

#End Region

End Class
