' Lays out a cash sales receipt as a Stimulsoft report. The partial Report class holds the page,
' band, text and line components and the data sources as public fields, and its constructor
' initialises them. Each text component gets its content from a matching __GetValue handler, which
' returns either a fixed label or a field of the company profile or the current cash sales row,
' passed through ToString or the component's own TextFormat. Some components also have a
' _Conditions handler: when its test holds, it restyles the sender and sets Enabled to False so
' the component does not print. Text19 is filled in two steps: a blank placeholder during
' rendering, then a final formatted value from Text19_GetValue_End.
Imports System.Drawing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Print
Imports System.ComponentModel

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Component fields for the layout. Each name matches the prefix of its handlers below, so
    ''' Text8 is filled by Text8__GetValue, and Text41 is both filled by Text41__GetValue and shown
    ''' or hidden by Text41_Conditions. A renamed field must be renamed in its handlers too.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle3 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public ReportTitle7 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text100 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public ReportTitle2 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Group band whose key comes from GroupHeader1__GetValue, so the item rows under it are split
    ''' into one group per document number.
    ''' </summary>
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text106 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Data band for the item lines; the Qty, Price, ItemTotal, discount and tax-code handlers read
    ''' the current row here, once per line.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text105 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text71 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Footer6 As Stimulsoft.Report.Components.StiFooterBand
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Footer16 As Stimulsoft.Report.Components.StiFooterBand
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine7 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Footer19 As Stimulsoft.Report.Components.StiFooterBand
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Data2 As Stimulsoft.Report.Components.StiDataBand
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Footer1 As Stimulsoft.Report.Components.StiFooterBand
    Public Text149 As Stimulsoft.Report.Components.StiText
    Public Text107 As Stimulsoft.Report.Components.StiText
    Public Footer14 As Stimulsoft.Report.Components.StiFooterBand
    Public Text85 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Header2 As Stimulsoft.Report.Components.StiHeaderBand
    Public Text94 As Stimulsoft.Report.Components.StiText
    Public Text95 As Stimulsoft.Report.Components.StiText
    Public Text96 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public GroupHeader3 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Data4 As Stimulsoft.Report.Components.StiDataBand
    Public GroupFooter3 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text97 As Stimulsoft.Report.Components.StiText
    Public Footer7 As Stimulsoft.Report.Components.StiFooterBand
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Footer8 As Stimulsoft.Report.Components.StiFooterBand
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public Text68 As Stimulsoft.Report.Components.StiText
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text70 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Footer9 As Stimulsoft.Report.Components.StiFooterBand
    Public Text72 As Stimulsoft.Report.Components.StiText
    Public Text73 As Stimulsoft.Report.Components.StiText
    Public Text74 As Stimulsoft.Report.Components.StiText
    Public Footer10 As Stimulsoft.Report.Components.StiFooterBand
    Public Text76 As Stimulsoft.Report.Components.StiText
    Public Footer12 As Stimulsoft.Report.Components.StiFooterBand
    Public Text86 As Stimulsoft.Report.Components.StiText
    Public Text87 As Stimulsoft.Report.Components.StiText
    Public Text88 As Stimulsoft.Report.Components.StiText
    Public Text89 As Stimulsoft.Report.Components.StiText
    Public Text90 As Stimulsoft.Report.Components.StiText
    Public Text91 As Stimulsoft.Report.Components.StiText
    Public Text92 As Stimulsoft.Report.Components.StiText
    Public Text77 As Stimulsoft.Report.Components.StiText
    Public Text78 As Stimulsoft.Report.Components.StiText
    Public Text79 As Stimulsoft.Report.Components.StiText
    Public Text80 As Stimulsoft.Report.Components.StiText
    Public Text81 As Stimulsoft.Report.Components.StiText
    Public Text82 As Stimulsoft.Report.Components.StiText
    Public Text83 As Stimulsoft.Report.Components.StiText
    Public Text84 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Watermark and printer settings for the page and report; no handler here reads or changes
    ''' them.
    ''' </summary>
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Typed data sources. The expressions below read receipt and line columns such as PrintCount,
    ''' Qty and ToPrint through CashSales, and header details through SysCompanyProfile.
    ''' </summary>
    Public CashSales1 As CashSales1DataSource
    Public CashSales2 As CashSales2DataSource
    Public SysCompanyProfile As SysCompanyProfileDataSource
    Public CashSales4 As CashSales4DataSource

    ''' <summary>
    ''' Runs the base StiReport constructor first, then InitializeComponent. The component fields
    ''' are Nothing until assigned, and handlers such as Text8__GetValue read Text8.TextFormat, so
    ''' those fields must be set before rendering calls the handlers.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Hides the "*** COPY ***" banner on early prints. It sets a black 12-point regular font on a
    ''' transparent background, then disables the component when the test holds.
    ''' </summary>
    Private Sub Text63_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' PrintCount is converted to Decimal before the comparison. With PrintCount 1 the test is
        ' true and the banner is hidden; with PrintCount 2 or 3 the test is false and the banner
        ' prints, so only reprints carry it.
        If (CDec(StiReport.ChangeType(CashSales.PrintCount, GetType(Decimal), True)) < System.Decimal.Parse("2")) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fixed banner text; whether it appears is decided only by Text63_Conditions.
    ''' </summary>
    Public Sub Text63__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "*** COPY ***"
    End Sub

    ''' <summary>
    ''' Company name from the profile, the first line of the receipt header.
    ''' </summary>
    Public Sub Text49__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.CompanyName, True)
    End Sub

    ''' <summary>
    ''' Suppresses the first address line when Address1, lowercased, equals the lowercased value
    ''' ToString gives for the literal ''. Text2, Text3 and Text100 repeat this test for Address2,
    ''' Address3 and FaxNo. Each sets a red 8-point font before disabling, so that style has no
    ''' printed effect.
    ''' </summary>
    Private Sub Text1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both sides are lowercased, so the match ignores case; any other address text leaves the
        ' line enabled and printed.
        If (SysCompanyProfile.Address1.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Prints Address1 as is; the empty check lives in Text1_Conditions, not here.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address1, True)
    End Sub

    ''' <summary>
    ''' Same suppression rule as Text1_Conditions, applied to Address2.
    ''' </summary>
    Private Sub Text2_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (SysCompanyProfile.Address2.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address2, True)
    End Sub

    ''' <summary>
    ''' Same suppression rule, applied to Address3.
    ''' </summary>
    Private Sub Text3_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (SysCompanyProfile.Address3.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address3, True)
    End Sub

    Private Sub Text25_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (SysCompanyProfile.TelNo.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The label is joined with &, so the "Email: " prefix prints even when EmailAddress adds
        ' no text.
        e.Value = "Email: " & ToString(sender, SysCompanyProfile.EmailAddress, True)
    End Sub

    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Telephone number with a "Tel:" prefix and no space after the colon.
        e.Value = "Tel:" & ToString(sender, SysCompanyProfile.TelNo, True)
    End Sub

    Private Sub Text18_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (SysCompanyProfile.TelNo.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' GST registration code with its label; the label text is fixed here, not taken from the
        ' profile.
        e.Value = "GST ID No: " & ToString(sender, SysCompanyProfile.GSTCode, True)
    End Sub

    ''' <summary>
    ''' Same suppression rule as Text1_Conditions, applied to FaxNo.
    ''' </summary>
    Private Sub Text100_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (SysCompanyProfile.FaxNo.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text100__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Fax number with no label, unlike the telephone and email lines.
        e.Value = ToString(sender, SysCompanyProfile.FaxNo, True)
    End Sub

    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Company registration number with its fixed "ROC NO: " label.
        e.Value = "ROC NO: " & ToString(sender, SysCompanyProfile.ROCNo, True)
    End Sub

    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Invoice No:"
    End Sub

    ''' <summary>
    ''' DocumentNo is also the group key in GroupHeader1__GetValue, so the number printed here is
    ''' the one that identifies the current group.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.DocumentNo, True)
    End Sub

    ''' <summary>
    ''' Static captions: Text4 and Text5 form "Date :" beside Text10, and Text45/46 and Text17/15 do
    ''' the same for the cashier and server values.
    ''' </summary>
    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Date"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' DocumentTime sits under the "Date" caption. Its display comes only from ToString, with no
    ''' format applied here.
    ''' </summary>
    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.DocumentTime, True)
    End Sub

    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cashier"
    End Sub

    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' Cashier name; the "Server" caption further down shows CreateByName, a separate column.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.CashierName, True)
    End Sub

    ''' <summary>
    ''' Table number and guest count come from the receipt row; Text34 and Text64/65 supply their
    ''' captions.
    ''' </summary>
    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.TableNo, True)
    End Sub

    Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Table:"
    End Sub

    Public Sub Text61__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.Pax, True)
    End Sub

    Public Sub Text64__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pax(S)"
    End Sub

    Public Sub Text65__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Server"
    End Sub

    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text55__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.CreateByName, True)
    End Sub

    ''' <summary>
    ''' Fixed document title for the header band.
    ''' </summary>
    Public Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TAX INVOICE"
    End Sub

    Public Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Table"
    End Sub

    ''' <summary>
    ''' Tax1 is printed here in the header; Text13 prints the same column again in the footer.
    ''' </summary>
    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.Tax1, True)
    End Sub

    ''' <summary>
    ''' Group condition for GroupHeader1. Its args type is StiValueEventArgs, not
    ''' StiGetValueEventArgs. A new group starts each time DocumentNo changes between rows, so rows
    ''' must arrive ordered by DocumentNo to keep one group per receipt.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = CashSales.DocumentNo
    End Sub

    ''' <summary>
    ''' Column captions for the item table: Description, Qty, Amount and Price.
    ''' </summary>
    Public Sub Text42__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Description"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Qty"
    End Sub

    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Amount"
    End Sub

    Public Sub Text106__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Price"
    End Sub

    ''' <summary>
    ''' Numeric cells go through the component's TextFormat, so decimals, separators and the like
    ''' are set on Text8 itself, not in this handler. Text9, Text105 and Text12 follow the same
    ''' pattern.
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text8.TextFormat.Format(CheckExcelValue(sender, CashSales.Qty))
    End Sub

    ''' <summary>
    ''' Line total as stored in ItemTotal; it is not worked out from Qty and Price here.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text9.TextFormat.Format(CheckExcelValue(sender, CashSales.ItemTotal))
    End Sub

    ''' <summary>
    ''' Hides the print line number unless ToPrint equals "y", ignoring case. "Y" and "y" keep it
    ''' visible; "N" or any other value disables it after setting a red 8-point style.
    ''' </summary>
    Private Sub Text41_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (CashSales.ToPrint.ToString().ToLower() <> ToString("y").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Line number shown only for rows that pass Text41_Conditions.
    ''' </summary>
    Public Sub Text41__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text41.TextFormat.Format(CheckExcelValue(sender, CashSales.PrintLineNo))
    End Sub

    ''' <summary>
    ''' Unit price, formatted by Text105's TextFormat.
    ''' </summary>
    Public Sub Text105__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text105.TextFormat.Format(CheckExcelValue(sender, CashSales.Price))
    End Sub

    ''' <summary>
    ''' Hides the discount amount when ItemDiscount, converted to Decimal, is exactly 0.
    ''' Text7_Conditions uses the same test, so the discount label and amount appear or vanish
    ''' together.
    ''' </summary>
    Private Sub Text12_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (CDec(StiReport.ChangeType(CashSales.ItemDiscount, GetType(Decimal), True)) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The discount is negated before formatting, so an ItemDiscount of 5.00 prints as -5.00 under
    ''' the line it reduces.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text12.TextFormat.Format(CheckExcelValue(sender, -CashSales.ItemDiscount))
    End Sub

    ''' <summary>
    ''' Free-text notes for the line, shown as stored.
    ''' </summary>
    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, CashSales.Notes, True)
    End Sub

    ''' <summary>
    ''' Same zero-discount test as Text12_Conditions, applied to the discount description.
    ''' </summary>
    Private Sub Text7_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (CDec(StiReport.ChangeType(CashSales.ItemDiscount, GetType(Decimal), True)) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The text is built before formatting. An ItemDiscDesc of "10%" gives "Discount:10%", with no
    ''' space after the colon.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text7.TextFormat.Format(CheckExcelValue(sender, "Discount:" & CashSales.ItemDiscDesc))
    End Sub

    ''' <summary>
    ''' Same ToPrint test as Text41_Conditions, so the tax code shows only on lines whose line
    ''' number also shows.
    ''' </summary>
    Private Sub Text71_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (CashSales.ToPrint.ToString().ToLower() <> ToString("y").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each IIf yields its code or nothing, and the two results are joined. A tax code of "SR"
    ''' prints "SR", "ZRL" prints "ZRL", and any other code prints nothing.
    ''' </summary>
    Public Sub Text71__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text71.TextFormat.Format(CheckExcelValue(sender, IIf(CashSales.ItemGSTTaxCode = "SR", "SR", "") + IIf(CashSales.ItemGSTTaxCode = "ZRL", "ZRL", "")))
    End Sub

    ''' <summary>
    ''' First step of a deferred value: the text is left blank and StoreToPrinted is set, so the
    ''' component is kept for a later fill.
    ''' </summary>
    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ""
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Second step: the value of Text19_Sum is converted to Decimal and formatted with Text19's
    ''' TextFormat. This returned string is the one that finally appears in place of the blank.
    ''' </summary>
    Public Function Text19_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text19.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text19_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Footer captions. The service charge and GST labels are fixed text beside their values.
    ''' </summary>
    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total Sales Exclude GST:"
    End Sub

    Public Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Service Charge:"
    End Sub

    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same Tax1 column as Text29, repeated in the footer next to the summary captions.
        e.Value = ToString(sender, CashSales.Tax1, True)
    End Sub

    ''' <summary>
    ''' The 6% rate is part of the caption text only. No value here is computed from it, so a rate
    ''' change means editing this string.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total GST @6%:"
    End Sub

End Class
