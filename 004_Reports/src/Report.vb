' Lays out a printed sales bill on a Stimulsoft report: company profile lines, document header
' fields, line items grouped by document number, and a sales total, all read from the HoldSales
' and SysCompanyProfile data sources through per-component event handlers. The engine calls each
' _GetValue handler to get a component's text, and each _Conditions handler decides whether that
' band or text is printed by setting Enabled to False when its test matches. Most of the hide
' rules lowercase both a field's ToString and a literal before comparing, so "Y" and "y" behave
' alike. The total uses two steps: one handler prints an empty placeholder marked StoreToPrinted,
' and a matching _GetValue_End function later fills in the formatted result of a sum service.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Page1 As Stimulsoft.Report.Components.StiPage
    ''' <summary>
    ''' Title band that ReportTitle1_Conditions disables when the current HoldSales row has
    ''' IsDepositVoid equal to y, ignoring case.
    ''' </summary>
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text17 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Title band that ReportTitle6_Conditions disables when IsDepositVoid is n, the reverse of
    ''' ReportTitle1's test.
    ''' </summary>
    Public ReportTitle6 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public ReportTitle5 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public ReportTitle4 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Title band that ReportTitle3_Conditions disables when CollectionDate converts to a DateTime
    ''' earlier than the fixed cutoff in that handler.
    ''' </summary>
    Public ReportTitle3 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Group header whose grouping key comes from GroupHeader2__GetValue, which returns the row's
    ''' DocumentNo.
    ''' </summary>
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Data2 As Stimulsoft.Report.Components.StiDataBand
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Footer1 As Stimulsoft.Report.Components.StiFooterBand
    Public Text21 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Decimal sum service that Text21_GetValue_End reads through GetValue to build the finished
    ''' text of Text21.
    ''' </summary>
    Public Text21_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Decimal sum service of the same type as Text21_Sum; its value reaches the page only through
    ''' a handler that reads GetValue, as Text21_GetValue_End does for Text21.
    ''' </summary>
    Public Text43_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public Footer6 As Stimulsoft.Report.Components.StiFooterBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Footer7 As Stimulsoft.Report.Components.StiFooterBand
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Footer2 As Stimulsoft.Report.Components.StiFooterBand
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Footer8 As Stimulsoft.Report.Components.StiFooterBand
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Header1 As Stimulsoft.Report.Components.StiHeaderBand
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text66_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public Text67_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Sales data source that every header, condition and line-item handler here reads, so each
    ''' handler sees whatever row the engine is on when it runs the handler.
    ''' </summary>
    Public HoldSales As HoldSalesDataSource
    Public HoldSales1 As HoldSales1DataSource
    ''' <summary>
    ''' Company details source that supplies the name, address, phone, fax, email, GST and ROC lines
    ''' at the top of the bill.
    ''' </summary>
    Public SysCompanyProfile As SysCompanyProfileDataSource
    Public HoldSales2 As HoldSales2DataSource
    Public HoldSales3 As HoldSales3DataSource
    Public HoldSales4 As HoldSales4DataSource
    Public HoldSales5 As HoldSales5DataSource

    ''' <summary>
    ''' InitializeComponent must run first, because the handlers below read fields such as Text10,
    ''' Text21_Sum and HoldSales, which are Nothing until they are assigned.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Both sides are lowercased before the equality test, so IsDepositVoid values "Y" and "y" both
    ''' match; the band's background is set to transparent and it is then disabled, which leaves
    ''' ReportTitle6 as the banner that can still print for that row.
    ''' </summary>
    Private Sub ReportTitle1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If HoldSales.IsDepositVoid.ToString().ToLower() = ToString("y").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Constant text; whether it reaches the page depends on the enabled state of the component,
    ''' not on this handler.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "** THIS IS NOT A RECEIPT **"
    End Sub

    ''' <summary>
    ''' Mirror of ReportTitle1_Conditions keyed on "n": a value of "N" disables this band, while any
    ''' value other than y or n, an empty one included, matches neither test and leaves both title
    ''' bands enabled.
    ''' </summary>
    Private Sub ReportTitle6_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If HoldSales.IsDepositVoid.ToString().ToLower() = ToString("n").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "***VOIDED BILL***"
    End Sub

    ''' <summary>
    ''' The report's ToString helper gets the sender as the component context along with the company
    ''' name; there is no label and no condition, so this line always prints.
    ''' </summary>
    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.CompanyName, True)
    End Sub

    ''' <summary>
    ''' Hides the first address line when Address1, lowercased, equals the lowercased literal from
    ''' ToString("''"); only an exact match hides it, so a value with extra spaces still prints. The
    ''' red text, transparent background and Arial 8 font are set first, and Enabled = False is what
    ''' keeps the line off the page.
    ''' </summary>
    Private Sub Text47_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.Address1.ToString().ToLower() = ToString("''").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Text comes from Address1 whether or not the condition above has disabled the component; the
    ''' two handlers do not share state.
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address1, True)
    End Sub

    ''' <summary>
    ''' Same hide-and-restyle pattern as Text47_Conditions, applied to Address2.
    ''' </summary>
    Private Sub Text49_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.Address2.ToString().ToLower() = ToString("''").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address2, True)
    End Sub

    ''' <summary>
    ''' Same pattern again, keyed on Address3.
    ''' </summary>
    Private Sub Text2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.Address3.ToString().ToLower() = ToString("''").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.Address3, True)
    End Sub

    ''' <summary>
    ''' The test reads TelNo while Text50__GetValue prints the email address, so whether this line
    ''' shows depends on the telephone field, not on EmailAddress.
    ''' </summary>
    Private Sub Text50_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.TelNo.ToString().ToLower() = ToString("''").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The "Email: " prefix is joined to the converted address, so the label still prints when the
    ''' address converts to nothing.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Email: " & ToString(sender, SysCompanyProfile.EmailAddress, True)
    End Sub

    ''' <summary>
    ''' No condition is attached here; the "Tel:" label has no trailing space before the number.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tel:" & ToString(sender, SysCompanyProfile.TelNo, True)
    End Sub

    ''' <summary>
    ''' Uses the same TelNo test as Text50_Conditions, so the GST line shows or hides together with
    ''' the phone-keyed email line.
    ''' </summary>
    Private Sub Text52_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.TelNo.ToString().ToLower() = ToString("''").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GST ID No: " & ToString(sender, SysCompanyProfile.GSTCode, True)
    End Sub

    ''' <summary>
    ''' Hides the fax line when FaxNo matches the literal, using the same restyle-then-disable steps
    ''' as the address conditions.
    ''' </summary>
    Private Sub Text53_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If SysCompanyProfile.FaxNo.ToString().ToLower() = ToString("''").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Prints the fax number on its own, with no label added in this handler.
    ''' </summary>
    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, SysCompanyProfile.FaxNo, True)
    End Sub

    ''' <summary>
    ''' The label "ROC NO: " is joined to the converted ROCNo; this component has no condition in
    ''' this file.
    ''' </summary>
    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ROC NO: " & ToString(sender, SysCompanyProfile.ROCNo, True)
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Check#:"
    End Sub

    ''' <summary>
    ''' Document number shown beside the "Check#:" label from Text3.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.DocumentNo, True)
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Date"
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' DocumentTime is converted by the report's ToString helper, so any date or time format comes
    ''' from that conversion and the component, not from a format string here.
    ''' </summary>
    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.DocumentTime, True)
    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cashier"
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.CashierName, True)
    End Sub

    ''' <summary>
    ''' Table number paired with the "Table:" label from Text40.
    ''' </summary>
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.TableNo, True)
    End Sub

    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Table:"
    End Sub

    ''' <summary>
    ''' Guest count printed beside the "Pax(S)" label and its colon.
    ''' </summary>
    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.Pax, True)
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pax(S)"
    End Sub

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Server"
    End Sub

    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' CreateByName fills the value next to the "Server" label, while Text37 prints CashierName
    ''' next to "Cashier".
    ''' </summary>
    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.CreateByName, True)
    End Sub

    ''' <summary>
    ''' ChangeType converts CollectionDate to DateTime and CDate unboxes it; a result earlier than
    ''' the cutoff, DateTime.MinValue for example, gives the band a transparent background and
    ''' disables it, so the collection block is left out.
    ''' </summary>
    Private Sub ReportTitle3_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDate(Stimulsoft.Report.StiReport.ChangeType(HoldSales.CollectionDate, GetType(System.DateTime), True)) < New System.DateTime(1999, 1, 1, 0, 0, 0, 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Repeats the band's date test on the label itself, so the label is disabled by the same rule
    ''' even apart from the band.
    ''' </summary>
    Private Sub Text46_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDate(Stimulsoft.Report.StiReport.ChangeType(HoldSales.CollectionDate, GetType(System.DateTime), True)) < New System.DateTime(1999, 1, 1, 0, 0, 0, 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fixed label text; visibility is decided only by Text46_Conditions and its band.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CollectionDate"
    End Sub

    ''' <summary>
    ''' Same date test for the colon, keeping it in step with the label and the value.
    ''' </summary>
    Private Sub Text48_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDate(Stimulsoft.Report.StiReport.ChangeType(HoldSales.CollectionDate, GetType(System.DateTime), True)) < New System.DateTime(1999, 1, 1, 0, 0, 0, 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' Same date test for the value field, so all three pieces of the collection line follow one
    ''' rule.
    ''' </summary>
    Private Sub Text44_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDate(Stimulsoft.Report.StiReport.ChangeType(HoldSales.CollectionDate, GetType(System.DateTime), True)) < New System.DateTime(1999, 1, 1, 0, 0, 0, 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Converts CollectionDate through the report's ToString helper with no explicit format.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.CollectionDate, True)
    End Sub

    ''' <summary>
    ''' Supplies the group condition, not displayed text (note StiValueEventArgs): consecutive rows
    ''' that share a DocumentNo fall under one header, and a new group starts when the value
    ''' changes.
    ''' </summary>
    Public Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = HoldSales.DocumentNo
    End Sub

    ''' <summary>
    ''' Fixed column heading; Text6, Text7 and Text8 supply the "Qty", "Amount" and "Price" headings
    ''' the same way.
    ''' </summary>
    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Description"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Qty"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Amount"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Price"
    End Sub

    ''' <summary>
    ''' Qty passes through CheckExcelValue and is then formatted with Text10's own TextFormat, so
    ''' the number style is set on the component rather than in this handler.
    ''' </summary>
    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text10.TextFormat.Format(CheckExcelValue(sender, HoldSales.Qty))
    End Sub

    ''' <summary>
    ''' ItemTotal follows the same CheckExcelValue-then-TextFormat path, using Text11's format.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text11.TextFormat.Format(CheckExcelValue(sender, HoldSales.ItemTotal))
    End Sub

    ''' <summary>
    ''' Uses &lt;&gt; rather than =, so every ToPrint value other than y or Y hides the record
    ''' number, an empty value included.
    ''' </summary>
    Private Sub Text9_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If HoldSales.ToPrint.ToString().ToLower() <> ToString("y").ToLower() Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' RecNo is formatted with Text9's TextFormat; it prints only while Text9_Conditions leaves the
    ''' component enabled.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text9.TextFormat.Format(CheckExcelValue(sender, HoldSales.RecNo))
    End Sub

    ''' <summary>
    ''' Unit price formatted with Text13's TextFormat after CheckExcelValue.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, HoldSales.Price))
    End Sub

    ''' <summary>
    ''' ItemDiscount is converted to Decimal before comparing with 0D, so a stored 0.00 also counts
    ''' as zero and hides the discount amount; any non-zero value, negative ones included, leaves it
    ''' shown.
    ''' </summary>
    Private Sub Text14_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(Stimulsoft.Report.StiReport.ChangeType(HoldSales.ItemDiscount, GetType(Decimal), True)) = 0D Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The discount is negated before formatting: a stored discount of 5 is passed on as -5, and a
    ''' negative stored discount prints as a positive number.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text14.TextFormat.Format(CheckExcelValue(sender, -HoldSales.ItemDiscount))
    End Sub

    ''' <summary>
    ''' Line-item notes, converted by the report's ToString helper with no condition attached.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.Notes, True)
    End Sub

    ''' <summary>
    ''' Same zero-discount test as Text14_Conditions, so the discount description hides in the same
    ''' rows as the discount amount.
    ''' </summary>
    Private Sub Text15_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDec(Stimulsoft.Report.StiReport.ChangeType(HoldSales.ItemDiscount, GetType(Decimal), True)) = 0D Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0F)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' "Discount:" is joined to ItemDiscDesc before CheckExcelValue and Text15's format are
    ''' applied; no space is inserted, so a description of "Staff" yields "Discount:Staff".
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text15.TextFormat.Format(CheckExcelValue(sender, "Discount:" & HoldSales.ItemDiscDesc))
    End Sub

    ''' <summary>
    ''' GST tax code of the line item, formatted with Text16's TextFormat.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, HoldSales.ItemGSTTaxCode))
    End Sub

    ''' <summary>
    ''' Returns an empty placeholder during layout; StoreToPrinted = True keeps the printed
    ''' component so its text can be replaced by Text21_GetValue_End once the sum is known.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ""
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Reads the finished total from Text21_Sum, converts it to Decimal with ChangeType, passes it
    ''' through CheckExcelValue and formats it with Text21's TextFormat; for a sum of 12.5 with a
    ''' two-decimal number format, the text becomes "12.50".
    ''' </summary>
    Public Function Text21_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text21.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text21_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Fixed caption for the sales total; the amount itself comes from whichever component sits
    ''' beside it, such as Text21, not from this handler.
    ''' </summary>
    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total Sales Exclude GST:"
    End Sub
End Class
