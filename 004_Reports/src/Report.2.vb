' Fills the text of a sales report's totals area, deposit lines and GST summary from the HoldSales
' and HoldSales5 sources. Caption handlers return fixed labels, while value handlers format source
' fields through ToString or a component's TextFormat with CheckExcelValue. Running totals follow
' a fixed order: BeginRender resets each Sum and blanks its text, Rendering feeds one row into it,
' and EndRender hands the component a GetValue_End function that reads the finished total. The
' Conditions handlers disable the deposit components when Deposit is zero, and disable Footer8
' when IsDepositRefund reads as "n".
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Service Charge:"
    End Sub

    Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows HoldSales.Tax1 directly, with no running total.
        e.Value = ToString(sender, HoldSales.Tax1, True)
    End Sub

    Sub Text39__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Builds the caption around the rate, so a FGSTRate of 6 reads "Total GST @6:".
        e.Value = "Total GST @" & ToString(sender, HoldSales.FGSTRate, True) & ":"
    End Sub

    Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The placeholder is stored as printed so that Data2__EndRender can later swap in the text
        ' from Text43_GetValue_End.
        e.Value = ""
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Adds the per-item GST summed over Data2 to HoldSales.Tax1fGstAmt: item GST of 6.00 plus 0.60
    ''' prints 6.60.
    ''' </summary>
    Function Text43_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return ToString(sender, CDec(ChangeType(Text43_Sum.GetValue(), GetType(Decimal), True)) + HoldSales.Tax1fGstAmt, True)
    End Function

    Sub Text60__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total Sales Inclusive GST:"
    End Sub

    Sub Text61__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.NetAmount, True)
    End Sub

    Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Round Amt:"
    End Sub

    Sub Text62__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text62.TextFormat.Format(CheckExcelValue(sender, HoldSales.CentBalance))
    End Sub

    Sub Text63__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text63.TextFormat.Format(CheckExcelValue(sender, "SR"))
    End Sub

    ''' <summary>
    ''' When Deposit is zero, sets red text, a transparent fill and Arial 8, then disables the
    ''' component; Text33, Text56 and Text18 use the same check so the whole deposit row changes
    ''' together.
    ''' </summary>
    Private Sub Text4_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If HoldSales.Deposit = 0 Then
            DirectCast(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            DirectCast(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8)
            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, HoldSales.DepositRec, True)
    End Sub

    Private Sub Text33_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If HoldSales.Deposit = 0 Then
            DirectCast(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            DirectCast(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8)
            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Negates the deposit so it reads as a deduction: a deposit of 50 gives -50.
        e.Value = Text33.TextFormat.Format(CheckExcelValue(sender, HoldSales.Deposit * -1D))
    End Sub

    Private Sub Text56_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If HoldSales.Deposit = 0 Then
            DirectCast(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            DirectCast(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8)
            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Sub Text56__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Deposit Balance :"
    End Sub

    Private Sub Text18_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If HoldSales.Deposit = 0 Then
            DirectCast(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            DirectCast(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8)
            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Balance after the deposit, for example 106.00 - 50.00 = 56.00; it is formatted by
        ' Text18's own TextFormat rather than ToString.
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, HoldSales.NetAmount - HoldSales.Deposit))
    End Sub

    Sub Text64__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL:"
    End Sub

    Sub Text65__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Final total adds the cent balance after the deposit is taken off: 106.00 - 50.00 + 0.05
        ' = 56.05.
        e.Value = ToString(sender, HoldSales.NetAmount - HoldSales.Deposit + HoldSales.CentBalance, True)
    End Sub

    Private Sub Footer8_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Both sides are lowercased, so "N" and "n" both disable the refund footer; any other
        ' value leaves it shown.
        If HoldSales.IsDepositRefund.ToString.ToLower = ToString(CObj("n")).ToLower Then
            DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Sub Text54__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Refund Deposit :"
    End Sub

    Sub Text55__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text55.TextFormat.Format(CheckExcelValue(sender, HoldSales.Deposit))
    End Sub

    Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GST Summary"
    End Sub

    Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Amount(RM)"
    End Sub

    Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tax(RM)"
    End Sub

    ''' <summary>
    ''' Groups the GST summary rows by tax code, so each code gets its own Text66 and Text67 totals.
    ''' </summary>
    Sub GroupHeader1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = HoldSales5.AcGstTaxCode
    End Sub

    Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Joins code and rate before formatting, giving for example "SR=6%", then appends a
        ' trailing space.
        e.Value = ToString(sender, HoldSales5.AcGstTaxCode & "=" & HoldSales5.fGSTRate & "%", True) & " "
    End Sub

    ''' <summary>
    ''' Text66 and Text67 use the same delayed pattern as Text43; GroupHeader1__EndRender supplies
    ''' their final text.
    ''' </summary>
    Sub Text66__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ""
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Sum values are converted to Decimal before formatting, so the printed value follows Decimal
    ''' formatting whatever type the Sum returns.
    ''' </summary>
    Function Text66_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return ToString(sender, CDec(ChangeType(Text66_Sum.GetValue(), GetType(Decimal), True)), True)
    End Function

    Sub Text67__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ""
        e.StoreToPrinted = True
    End Sub

    Function Text67_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return ToString(sender, CDec(ChangeType(Text67_Sum.GetValue(), GetType(Decimal), True)), True)
    End Function


    ''' <summary>
    ''' Must run before the first Data2 row renders; without the Init calls, totals would carry over
    ''' from an earlier render.
    ''' </summary>
    Sub Data2__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text21_Sum.Init()
        Text21.TextValue = ""
        Text43_Sum.Init()
        Text43.TextValue = ""
    End Sub

    ''' <summary>
    ''' Runs after all Data2 rows, so each GetValue_End function reads the completed sum rather than
    ''' a partial one.
    ''' </summary>
    Sub Data2__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text21.SetText(AddressOf Text21_GetValue_End)
        Text43.SetText(AddressOf Text43_GetValue_End)
    End Sub

    ''' <summary>
    ''' Resets the GST summary totals at each group start, so each tax code's totals begin from
    ''' zero.
    ''' </summary>
    Sub GroupHeader1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text66_Sum.Init()
        Text66.TextValue = ""
        Text67_Sum.Init()
        Text67.TextValue = ""
    End Sub

    ''' <summary>
    ''' Binds the group totals once the group's rows are done; the functions then read that group's
    ''' Text66_Sum and Text67_Sum.
    ''' </summary>
    Sub GroupHeader1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text66.SetText(AddressOf Text66_GetValue_End)
        Text67.SetText(AddressOf Text67_GetValue_End)
    End Sub

    ''' <summary>
    ''' Adds each Data2 row's item total and item GST; Text43_GetValue_End later adds Tax1fGstAmt to
    ''' the GST sum.
    ''' </summary>
    Sub Data2__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text21_Sum.CalcItem(HoldSales.ItemTotal)
        Text43_Sum.CalcItem(HoldSales.ItemGSTAmt)
    End Sub

    ''' <summary>
    ''' Feeds each GST summary row into the current group's sums: the displayed GST amount goes into
    ''' Text66 and the taxable amount into Text67.
    ''' </summary>
    Sub Data1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text66_Sum.CalcItem(HoldSales5.fGSTAmtDisplay)
        Text67_Sum.CalcItem(HoldSales5.TaxableAmount)
    End Sub

End Class
