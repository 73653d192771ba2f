' Supplies the text and visibility rules for a printed sales receipt. Each *_GetValue handler
' fills one text component, either with a fixed caption or with a field from the CashSales,
' CashSales4 or SysCompanyProfile data sources. Each *_Conditions handler decides, for each
' render, whether its component or band is shown. Most visibility hinges on three amounts,
' ItemDiscount, BillItemDiscount and BillDiscount: when one converts to zero, every component tied
' to it is disabled, so the captions, values and percent signs for that discount appear or vanish
' together. The two totals, Text21 and Text113, are filled in two steps: the GetValue handler
' leaves an empty placeholder kept for later, and the matching GetValue_End function formats the
' sum from Text21_Sum or Text113_Sum. Numeric fields pass through CheckExcelValue and then the
' component's own TextFormat, so display formats are changed on the component, not in these
' handlers.
Partial Public Class Report
        Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Hides the item-discount description when the row's BillItemDiscount converts to a Decimal
    ''' zero. ChangeType runs first, so a stored 0.00 also counts as zero. The test reads CashSales,
    ''' while the text it hides comes from CashSales4.
    ''' </summary>
    Private Sub Text28_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.BillItemDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            ' Enabled = false removes the component from the output. The red text, transparent
            ' fill and Arial 8 font set just above matter only if this line is dropped. Every
            ' text-box condition handler below follows the same pattern.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    ''' <summary>
    ''' The text comes from CashSales4, not CashSales. It is converted by the report's ToString
    ''' helper, with the sender passed along.
    ''' </summary>
    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.CashSales4.DiscountDescItem, true)
    End Sub

    ''' <summary>
    ''' An empty value with StoreToPrinted set acts as a placeholder. The component is kept so that
    ''' its final text can be written later by Text21_GetValue_End.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ""
        e.StoreToPrinted = true
    End Sub

    ''' <summary>
    ''' Reads the accumulated Text21_Sum and forces it to Decimal through ChangeType. It then passes
    ''' the value through CheckExcelValue and formats it with Text21's own TextFormat, so changing
    ''' the displayed format means editing the component, not this code.
    ''' </summary>
    Public Function Text21_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Me.Text21.TextFormat.Format(Me.CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Me.Text21_Sum.GetValue(), GetType(Decimal), true), Decimal)))
    End Function

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL :"
    End Sub

    ''' <summary>
    ''' Hides the whole footer band, not a single text box, when the card number's lower-cased text
    ''' matches the lower-cased result of ToString on the literal. Lower-casing both sides makes the
    ''' test case-insensitive. Only the fill and Enabled are set here, unlike the text-box handlers.
    ''' </summary>
    Private Sub Footer18_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (Me.CashSales.CardNo.ToString().ToLower() = ToString("").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    ''' <summary>
    ''' Wraps the staff name in parentheses; for example, a staff name of A prints as (A).
    ''' </summary>
    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("(" _
                    + (ToString(sender, Me.CashSales.StaffName, true) + ")"))
    End Sub

    ''' <summary>
    ''' Chr(13) &amp; Chr(10) is a carriage return plus a line feed, so the message prints on two
    ''' lines.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "****Thank You.****" & Chr(13) & Chr(10) & "Please Come Again."
    End Sub

    Public Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Another Concept by Harbor Lane"
    End Sub

    ''' <summary>
    ''' Reads from SysCompanyProfile, which in this class also feeds the company name, address
    ''' lines, telephone and fax. The sales rows are not involved.
    ''' </summary>
    Public Sub Text68__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.SysCompanyProfile.WebSite, true)
    End Sub

    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Visit us at :"
    End Sub

    ''' <summary>
    ''' Together, the two tests leave the page enabled only when Card is non-zero and at least one
    ''' of ItemDiscount or BillDiscount is non-zero. For example, Card 50, ItemDiscount 0,
    ''' BillDiscount 5 fails both tests and the page renders. Card 50 with both discounts at 0 meets
    ''' this first test and is disabled. Card 0 is disabled by the second test, whatever the
    ''' discounts are.
    ''' </summary>
    Private Sub Page2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.ItemDiscount, GetType(Decimal), true), Decimal) = 0 _
                    AndAlso (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.BillDiscount, GetType(Decimal), true), Decimal) = 0 _
                    AndAlso CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.Card, GetType(Decimal), true), Decimal) <> 0)) Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If

        ' This test runs independently of the first, so a zero Card disables the page even when a
        ' discount exists. Both branches make the same change, so meeting both has no extra
        ' effect.
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.Card, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    ''' <summary>
    ''' Shows the duplicate marker only from the second print onward. A PrintCount of 0 or 1
    ''' converts to a Decimal below 2 and hides it, while 2 or more leaves it enabled. Because the
    ''' comparison is on a Decimal, a fractional count such as 1.5 would also hide it.
    ''' </summary>
    Private Sub Text30_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.PrintCount, GetType(Decimal), true), Decimal) < 2) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "* DUPLICATED *"
    End Sub

    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.SysCompanyProfile.CompanyName, true)
    End Sub

    Private Sub Text73_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hides the first address line when its lower-cased text equals the lower-cased literal
        ' shown. The same test guards Address2, TelNo, Address3 and FaxNo below, each on its own
        ' component.
        If (Me.SysCompanyProfile.Address1.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' No formatting beyond the ToString helper is applied, so the profile text prints as
        ' stored.
        e.Value = ToString(sender, Me.SysCompanyProfile.Address1, true)
    End Sub

    Private Sub Text74_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same rule as the Address1 line, applied to Address2 on its own component.
        If (Me.SysCompanyProfile.Address2.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.SysCompanyProfile.Address2, true)
    End Sub

    Private Sub Text75_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same rule, applied to the telephone number. The "Tel:" caption in Text78 has no
        ' condition in this class, so nothing here hides it along with the number.
        If (Me.SysCompanyProfile.TelNo.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.SysCompanyProfile.TelNo, true)
    End Sub

    Private Sub Text76_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same rule, applied to Address3.
        If (Me.SysCompanyProfile.Address3.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text76__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.SysCompanyProfile.Address3, true)
    End Sub

    Private Sub Text77_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same rule, applied to the fax number. The "Fax:" caption in Text79 likewise has no
        ' condition here.
        If (Me.SysCompanyProfile.FaxNo.ToString().ToLower() = ToString("''").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text77__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.SysCompanyProfile.FaxNo, true)
    End Sub

    Public Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tel:"
    End Sub

    Public Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Fax:"
    End Sub

    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Check #"
    End Sub

    Public Sub Text81__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints DocumentNo as text. The same field is the grouping key returned for GroupHeader2.
        e.Value = ToString(sender, Me.CashSales.DocumentNo, true)
    End Sub

    Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Date"
    End Sub

    Public Sub Text84__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text85__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints DocumentTime through the ToString helper. This handler applies no TextFormat.
        e.Value = ToString(sender, Me.CashSales.DocumentTime, true)
    End Sub

    Public Sub Text86__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cashier"
    End Sub

    Public Sub Text87__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text88__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.CashSales.CashierName, true)
    End Sub

    Public Sub Text89__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.CashSales.TableNo, true)
    End Sub

    ''' <summary>
    ''' Text90 and Text94 both return the caption Table.
    ''' </summary>
    Public Sub Text90__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Table"
    End Sub

    Public Sub Text91__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.CashSales.Pax, true)
    End Sub

    Public Sub Text92__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pax(S)"
    End Sub

    Public Sub Text93__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text94__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Table"
    End Sub

    ''' <summary>
    ''' Supplies the group key: GroupHeader2 starts a new group whenever DocumentNo changes, so each
    ''' document's lines stay together. Unlike the text handlers, this one uses StiValueEventArgs
    ''' and passes the raw field, not a string.
    ''' </summary>
    Public Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = Me.CashSales.DocumentNo
    End Sub

    Public Sub Text95__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Description"
    End Sub

    Public Sub Text96__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Qty"
    End Sub

    Public Sub Text97__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Amount"
    End Sub

    Public Sub Text98__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Price"
    End Sub

    Public Sub Text99__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Qty goes straight to CheckExcelValue, without a ChangeType conversion, and Text99's
        ' TextFormat then formats it. The amount, line number and price use the same two-step
        ' path.
        e.Value = Me.Text99.TextFormat.Format(Me.CheckExcelValue(sender, Me.CashSales.Qty))
    End Sub

    Public Sub Text100__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text100.TextFormat.Format(Me.CheckExcelValue(sender, Me.CashSales.ItemAmountModifier))
    End Sub

    Private Sub Text101_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shows the print line number only when ToPrint is y in either case. Y or y keeps it
        ' enabled, while any other text, such as N, disables it.
        If (Me.CashSales.ToPrint.ToString().ToLower() <> ToString("y").ToLower()) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text101__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text101.TextFormat.Format(Me.CheckExcelValue(sender, Me.CashSales.PrintLineNo))
    End Sub

    Public Sub Text102__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text102.TextFormat.Format(Me.CheckExcelValue(sender, Me.CashSales.PriceModifier))
    End Sub

    ''' <summary>
    ''' Text103, Text108, Text110 and Text111 all hide on this same test, ItemDiscount converted to
    ''' zero. The discount caption, amount, percentage and percent sign therefore appear or
    ''' disappear together, and changing the rule means changing all four.
    ''' </summary>
    Private Sub Text103_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.ItemDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text103__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Discount :"
    End Sub

    Private Sub Text108_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.ItemDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text108__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Negates ItemDiscount before formatting so the discount prints as a deduction. For
        ' example, an ItemDiscount of 2.50 is passed on as -2.50 and then formatted by Text108's
        ' TextFormat.
        e.Value = Me.Text108.TextFormat.Format(Me.CheckExcelValue(sender, -Me.CashSales.ItemDiscount))
    End Sub

    Public Sub Text109__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' No condition handler in this class disables the notes component.
        e.Value = ToString(sender, Me.CashSales.Notes, true)
    End Sub

    Private Sub Text110_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.ItemDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    ''' <summary>
    ''' Prints ItemDiscPercent, but visibility follows ItemDiscount, not the percentage. A non-zero
    ''' percentage with a zero discount amount stays hidden.
    ''' </summary>
    Public Sub Text110__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text110.TextFormat.Format(Me.CheckExcelValue(sender, Me.CashSales.ItemDiscPercent))
    End Sub

    Private Sub Text111_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.ItemDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text111__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "%"
    End Sub

    ''' <summary>
    ''' Text112, Text115 and Text28 share this BillItemDiscount test, so the caption, amount and
    ''' description of the bill-level item discount are shown or hidden as one group.
    ''' </summary>
    Private Sub Text112_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.BillItemDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text112__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Negated like the item discount; for example, a BillItemDiscount of 10 is formatted as
        ' -10.
        e.Value = Me.Text112.TextFormat.Format(Me.CheckExcelValue(sender, -Me.CashSales.BillItemDiscount))
    End Sub

    Public Sub Text113__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Second deferred total, using the same placeholder technique as Text21: empty text now,
        ' final text from Text113_GetValue_End.
        e.Value = ""
        e.StoreToPrinted = true
    End Sub

    Public Function Text113_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Converts the Text113_Sum aggregate to Decimal, passes it through CheckExcelValue and
        ' formats it with Text113's own TextFormat.
        Return Me.Text113.TextFormat.Format(Me.CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Me.Text113_Sum.GetValue(), GetType(Decimal), true), Decimal)))
    End Function

    Public Sub Text114__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Total uses the ToString helper, unlike the TextFormat path taken by the other amounts.
        e.Value = ToString(sender, Me.CashSales.Total, true)
    End Sub

    Private Sub Text115_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.BillItemDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text115__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total Item Discount:"
    End Sub

    Private Sub Footer8_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Disables the whole Footer8 band when BillDiscount converts to zero. Text116 and Text117
        ' repeat the same BillDiscount test for their own components.
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.BillDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Private Sub Text116_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.BillDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text116__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Negated like the other discounts; for example, a BillDiscount of 5 is passed on as -5
        ' and formatted by Text116's TextFormat.
        e.Value = Me.Text116.TextFormat.Format(Me.CheckExcelValue(sender, -Me.CashSales.BillDiscount))
    End Sub

    Private Sub Text117_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (CType(Stimulsoft.Report.StiReport.ChangeType(Me.CashSales.BillDiscount, GetType(Decimal), true), Decimal) = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub

    Public Sub Text117__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Bill Discount :"
    End Sub

End Class
