''' <summary>
''' Kitchen slip for held orders. InitializeComponent builds the whole layout and data dictionary
''' and wires every handler below with AddHandler. Renaming a handler means renaming its AddressOf
''' reference too. The handlers run during rendering and read the current row of their data source.
''' </summary>
Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Page1 is 7.2 cm wide with zero margins, and every band is also 7.2 cm wide. Anything moved
    ''' past x 7.2 falls off the narrow paper. The 327.6 cm height lets a long order run down the
    ''' roll as one page instead of breaking into several.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    ''' <summary>
    ''' Prints once at the top of the slip. Rows: Bill No at y 0, Date at y 0.6, Order By at y 1.4,
    ''' Table No at y 2.0, in centimetres. Kitchen values read here come from whichever row Kitchen
    ''' is on when the title renders, not from each item row.
    ''' </summary>
    Public ReportTitle2 As Stimulsoft.Report.Components.StiReportTitleBand
    ''' <summary>
    ''' Header rows are built from label, colon and value cells. Text1, Text2 and Text3 form the
    ''' bill-number row; Text5, Text6 and Text7 form the date row. Text8 with Text9, and Text12 with
    ''' Text10, are label and value pairs with no colon cell.
    ''' </summary>
    Public Text1 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Colon cell of the bill-number row. It is 0.4 cm wide, from x 1.8 to 2.2, in bold 9pt Tahoma,
    ''' so it sits exactly between Text1, which ends at 1.8, and Text3, which starts at 2.2.
    ''' </summary>
    Public Text2 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Bill-number value cell from x 2.2 to 5.6. It is 0.6 cm tall in 12pt Tahoma, while its label
    ''' and colon are 0.4 cm tall in 9pt. The date row starts at y 0.6, so making this cell taller
    ''' would run it into that row.
    ''' </summary>
    Public Text3 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' "Date" label cell at y 0.6. It takes Text1's x 0.4 and width 1.4, one row further down.
    ''' </summary>
    Public Text5 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Colon of the date row. It uses the same x 1.8, width 0.4 and bold font as Text2 on the row
    ''' above.
    ''' </summary>
    Public Text6 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Order By and Table No labels and values each have their own BeforePrint condition, so each
    ''' cell's visibility is decided separately.
    ''' </summary>
    Public Text8 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Order By value cell from x 2.8 to 6.2 at y 1.4, leaving a 0.2 cm gap after Text8, which ends
    ''' at 2.6. Its text comes from HoldKitchen, but its visibility test reads Kitchen, so two
    ''' different sources decide this one cell.
    ''' </summary>
    Public Text9 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Table No label at y 2.0, with the same x and width as Text8 one row up. It is 0.6 cm tall,
    ''' so it ends at y 2.6, inside the 3.0 cm title band.
    ''' </summary>
    Public Text12 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Table-number value cell from x 2.8 to 6.2 at y 2.0. It mirrors Text9 one row lower.
    ''' </summary>
    Public Text10 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Date-and-time value cell from x 2.2 to 6.2. At 4.0 cm it is the widest header cell.
    ''' Text7__GetValue returns text that is already formatted, so what prints here depends on the
    ''' pattern in that handler.
    ''' </summary>
    Public Text7 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Outer grouping on PositionNo. SortDirection is None, so groups follow the order rows arrive
    ''' in. Rows sharing a PositionNo must be adjacent in Kitchen, or the same position starts a
    ''' second group further down. Both group headers have zero height and hold no components, so
    ''' they only split the rows and print nothing themselves.
    ''' </summary>
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    ''' <summary>
    ''' Inner grouping on ItemNo. It nests inside GroupHeader2 because it comes after it, and before
    ''' Data2, in Page1's component list. Reordering that list changes which key is outer.
    ''' </summary>
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    ''' <summary>
    ''' Repeats once per Kitchen row. DataSourceName "Kitchen" must match the alias passed in
    ''' KitchenDataSource's constructor. Cells run left to right: Text15 bracket at x 0.4, Text13
    ''' notes at 1.2, Text4 quantity at 4.8, Text14 dine type at 5.6. They sit edge to edge, so
    ''' widening one means shifting the cells to its right.
    ''' </summary>
    Public Data2 As Stimulsoft.Report.Components.StiDataBand
    ''' <summary>
    ''' Quantity cell. Its number format has 0 decimal digits and groups thousands with "," every 3
    ''' digits, so 1234 prints as "1,234". HideZeros leaves a zero quantity blank rather than
    ''' printing "0".
    ''' </summary>
    Public Text4 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Notes cell. It has CanGrow, CanShrink, word wrap and ShrinkFontToFit set, so long notes wrap
    ''' onto more lines and the data band grows with them. An empty note lets the cell shrink.
    ''' </summary>
    Public Text13 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Dine-type cell from x 5.6 to 6.8, the rightmost item cell, leaving 0.4 cm before the 7.2 cm
    ''' page edge. Text14_Conditions decides whether it prints by reading Type, not the DineType
    ''' value the cell shows.
    ''' </summary>
    Public Text14 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Bracket cell from x 0.4 to 1.2, where Text13 begins. Its border colour is grey, but its
    ''' border sides are None, so no border line is drawn.
    ''' </summary>
    Public Text15 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Zero-height footer that prints nothing and only closes the groups opened above Data2.
    ''' </summary>
    Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand
    ''' <summary>
    ''' Second data band on the "Kitchen" alias, last in Page1's component list after GroupFooter2.
    ''' It has zero height and no components are assigned to it, so it adds nothing visible to the
    ''' slip.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    ''' <summary>
    ''' Watermark attached to Page1. It uses 100pt Arial and a black text brush with alpha 50 out of
    ''' 255, so any watermark text would print faint. No image is set.
    ''' </summary>
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    ''' <summary>
    ''' Direct printing goes to the printer named "bar", which must exist under that name on the
    ''' machine that prints.
    ''' </summary>
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Main data source. It feeds both the header fields (bill number, time, table) and every item
    ''' row in Data2.
    ''' </summary>
    Public Kitchen As Report.KitchenDataSource
    ''' <summary>
    ''' Added to DataSources next to Kitchen and HoldKitchen under the alias "SysCompanyProfile". No
    ''' handler in Report reads any of its properties.
    ''' </summary>
    Public SysCompanyProfile As Report.SysCompanyProfileDataSource
    ''' <summary>
    ''' Registered data source whose only field read by this report is CreateByName, for the Order
    ''' By value.
    ''' </summary>
    Public HoldKitchen As Report.HoldKitchenDataSource

    ''' <summary>
    ''' All component and data-source fields are Nothing until InitializeComponent runs here.
    ''' </summary>
    Public Sub New()

        ' Must run before any rendering. Every GetValue and BeforePrint handler dereferences
        ' fields such as Kitchen, HoldKitchen and Text4, and those are assigned only inside
        ' InitializeComponent.
        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' Header labels are fixed strings returned from code, so changing a caption means editing
    ''' these handlers.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The literal is the cell's whole output and no data source is read, so this caption
        ' prints the same on every slip.
        e.Value = "Bill No"
    End Sub

    ''' <summary>
    ''' Supplies the colon for the bill-number row. Text6__GetValue returns the same character for
    ''' the date row, so changing the separator means editing both handlers.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Bill number from the DocumentNo of Kitchen's current row.
        e.Value = Me.ToString(sender, Kitchen.DocumentNo, True)
    End Sub

    ''' <summary>
    ''' Caption for the date row. The value beside it comes from Text7 and carries the time as well
    ''' as the date.
    ''' </summary>
    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Date"
    End Sub

    ''' <summary>
    ''' Second colon handler, feeding Text6. It mirrors what Text2__GetValue returns for the row
    ''' above.
    ''' </summary>
    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ":"
    End Sub

    ''' <summary>
    ''' BeforePrint of the "Order By" label. Hides it when TableNo matches the empty literal,
    ''' compared case-insensitively. Once Enabled is False the component is not rendered, so the red
    ''' text brush and 8pt Arial set before it never show. Only the Enabled line decides what
    ''' prints.
    ''' </summary>
    Private Sub Text8_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Both sides are lowercased, so case does not matter, but nothing is trimmed. A TableNo of
        ' a single space does not match, and the label stays visible. A TableNo of "T5" becomes
        ' "t5", does not match, and the label prints.
        If Me.Kitchen.TableNo.ToString().ToLower = Me.ToString("").ToLower Then

            ' sender is Text8 itself, attached through AddHandler BeforePrint. StiText implements
            ' IStiTextBrush, IStiBrush and IStiFont and derives from StiComponent, so each CType
            ' in this block succeeds.
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Caption of the label that Text8_Conditions may disable before it renders. Editing this
    ''' string changes the label only, not when it is hidden.
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Order By"
    End Sub

    ''' <summary>
    ''' Hides the Order By value on the same TableNo test that hides its label. As long as the two
    ''' tests stay identical, the name never prints without its caption. Even a non-empty
    ''' HoldKitchen.CreateByName is hidden when Kitchen's TableNo matches.
    ''' </summary>
    Private Sub Text9_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' HoldKitchen has its own TableNo column, but this test ignores it. Only Kitchen's current
        ' row decides whether the Order By name prints.
        If Me.Kitchen.TableNo.ToString().ToLower = Me.ToString("").ToLower Then

            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            ' Disabling affects only the sender, here Text9. That is why each of the four header
            ' cells needs its own copy of the test before it can hide.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False

        End If

    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Order By reads HoldKitchen, not Kitchen. HoldKitchen is not bound to any data band here,
        ' so the value comes from that source's current row when the title renders.
        e.Value = Me.ToString(sender, HoldKitchen.CreateByName, True)
    End Sub

    ''' <summary>
    ''' Same test as Text8_Conditions, applied to the "Table No" label. Keep the two in step so both
    ''' header labels hide together when there is no table number.
    ''' </summary>
    Private Sub Text12_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same comparison as in Text8_Conditions. With TableNo "A1", the lowercased "a1" does not
        ' equal the compared text, so the Table No label prints.
        If Me.Kitchen.TableNo.ToString().ToLower = Me.ToString("").ToLower Then

            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            ' Only Text12 is disabled here. Its value cell Text10 is switched off separately by
            ' Text10_Conditions.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Caption for the Table No label, the only cell in that row with fixed text.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Table No"
    End Sub

    ''' <summary>
    ''' Hides the table-number value on the same test as its label. When the test passes, the value
    ''' this cell would print is the very TableNo that matched, so the whole Table No row disappears
    ''' together.
    ''' </summary>
    Private Sub Text10_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Fourth copy of the TableNo test. If the rule changes, Text8_Conditions,
        ' Text9_Conditions, Text12_Conditions and this handler all need the same edit, or one cell
        ' of a label and value pair will print alone.
        If Me.Kitchen.TableNo.ToString().ToLower = Me.ToString("").ToLower Then

            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            ' Disables Text10 only. The Table No label is turned off by its own handler,
            ' Text12_Conditions.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False

        End If

    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Table number from Kitchen's current row. The same field drives the visibility tests on
        ' the label handlers.
        e.Value = Me.ToString(sender, Kitchen.TableNo, True)
    End Sub

    ''' <summary>
    ''' The entire date-and-time layout lives in this format string: day before month, a two-digit
    ''' year, then a 12-hour time. Changing how the header date looks means editing this line.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' In a .NET custom format, "/" and ":" are replaced by the current culture's date and time
        ' separators, so the printed separators follow the machine's culture. "hh" is the 12-hour
        ' clock and the pattern has no AM/PM designator, so 14:30:05 prints as 02:30:05.
        e.Value = String.Format("{0:dd/MM/yy hh:mm:ss}", Kitchen.DocumentTime)
    End Sub

    Public Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' Group key. A new group starts each time this value differs from the previous row's
        ' value.
        e.Value = Kitchen.PositionNo
    End Sub

    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' Group key for the inner grouping. ItemNo is an Integer, so keys compare as numbers.
        e.Value = Kitchen.ItemNo
    End Sub

    ''' <summary>
    ''' Hides the quantity cell whenever ModifierGroup is not empty, so only rows without a modifier
    ''' group print a quantity. The test is the inverse (&lt;&gt;) of the table checks above.
    ''' Flipping it would hide quantities on plain item rows instead.
    ''' </summary>
    Private Sub Text4_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The inverse test: the quantity cell prints only when ModifierGroup, lowercased, equals
        ' the compared text. A ModifierGroup of "Sauce" becomes "sauce", does not match, and the
        ' quantity is hidden. A single space also fails to match, because nothing is trimmed, so
        ' it hides the quantity too.
        If Kitchen.ModifierGroup.ToString().ToLower <> Me.ToString("").ToLower Then

            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            ' Disables only Text4. The bracket, notes and dine-type cells in the same Data2 row
            ' still print.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False

        End If

    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The format is applied here in code through Text4.TextFormat, so changing that format
        ' object in InitializeComponent changes what this returns.
        e.Value = Me.Text4.TextFormat.Format(Me.CheckExcelValue(sender, Kitchen.Qty))
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Free-text notes for the item row.
        e.Value = Me.ToString(sender, Kitchen.Notes, True)
    End Sub

    ''' <summary>
    ''' Hides the dine-type cell when Type equals "dine in", compared case-insensitively, so the
    ''' cell only prints for rows of other types. The test reads Type, but the cell shows DineType.
    ''' A row whose DineType reads "dine in" while its Type differs still prints its dine type.
    ''' </summary>
    Private Sub Text14_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Both sides are lowercased, so "Dine In" and "DINE IN" both match and hide the cell.
        ' "dine-in", or "dine in " with a trailing space, does not match, so the dine type prints.
        ' The literal on the right goes through the report's ToString, as in the other visibility
        ' tests.
        If Me.Kitchen.Type.ToString().ToLower = Me.ToString("dine in").ToLower Then

            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiFont).Font = New System.Drawing.Font("Arial", 8.0!)
            ' Only Text14 is disabled. The bracket, notes and quantity cells of the row are
            ' decided separately.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False

        End If

    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows DineType, while visibility is decided from Type in Text14_Conditions.
        e.Value = Me.ToString(sender, Kitchen.DineType, True)
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Bracket text printed at the left edge of each item row.
        e.Value = Me.ToString(sender, Kitchen.BracketType, True)
    End Sub

    Private Sub InitializeComponent()
        Me.HoldKitchen = New Report.HoldKitchenDataSource()
        Me.SysCompanyProfile = New Report.SysCompanyProfileDataSource()
        Me.Kitchen = New Report.KitchenDataSource()
        Me.NeedsCompiling = False
        Me.CacheAllData = True
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Report"
        Me.ReportChanged = New Date(2011, 5, 25, 12, 59, 30, 0)
        Me.ReportCreated = New Date(2008, 2, 14, 11, 44, 59, 0)
        Me.ReportGuid = "da50a4c8c2774063abfe1cec7be21927"
        Me.ReportName = "Report"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Centimeters
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        '
        'Page1
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "b8bfe2b3634546729ee8ce5be486fe15"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 327.6
        Me.Page1.PageWidth = 7.2
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'ReportTitle2
        Me.ReportTitle2 = New Stimulsoft.Report.Components.StiReportTitleBand()
        Me.ReportTitle2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.4, 7.2, 3.0)
        Me.ReportTitle2.MaxHeight = 0.0
        Me.ReportTitle2.MinHeight = 0.0
        Me.ReportTitle2.Name = "ReportTitle2"
        Me.ReportTitle2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text1
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.0, 1.4, 0.4)
        Me.Text1.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text1.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text1.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text1.Guid = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text2
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8, 0.0, 0.4, 0.4)
        Me.Text2.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text2.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text2.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text2.Guid = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text3
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.2, 0.0, 3.4, 0.6)
        Me.Text3.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text3.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text3.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Text3.Guid = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text5
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.6, 1.4, 0.4)
        Me.Text5.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text5.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text5.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text5.Guid = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text6
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8, 0.6, 0.4, 0.4)
        Me.Text6.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text6.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text6.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text6.Guid = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.4, 2.2, 0.6)
        AddHandler Me.Text8.BeforePrint, New System.EventHandler(AddressOf Me.Text8_Conditions)
        Me.Text8.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text8.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text8.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Text8.Guid = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.8, 1.4, 3.4, 0.6)
        AddHandler Me.Text9.BeforePrint, New System.EventHandler(AddressOf Me.Text9_Conditions)
        Me.Text9.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text9.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text9.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Text9.Guid = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 2.0, 2.2, 0.6)
        AddHandler Me.Text12.BeforePrint, New System.EventHandler(AddressOf Me.Text12_Conditions)
        Me.Text12.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text12.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text12.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Text12.Guid = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text10
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.8, 2.0, 3.4, 0.6)
        AddHandler Me.Text10.BeforePrint, New System.EventHandler(AddressOf Me.Text10_Conditions)
        Me.Text10.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text10.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text10.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Text10.Guid = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text7
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.2, 0.6, 4.0, 0.4)
        Me.Text7.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text7.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text7.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Text7.Guid = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiCustomFormatService()
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle2.Guid = Nothing
        '
        'GroupHeader2
        Me.GroupHeader2 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 4.2, 7.2, 0.0)
        AddHandler Me.GroupHeader2.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader2__GetValue)
        Me.GroupHeader2.MaxHeight = 0.0
        Me.GroupHeader2.MinHeight = 0.0
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.PrintOnAllPages = True
        Me.GroupHeader2.SortDirection = Stimulsoft.Report.Components.StiGroupSortDirection.None
        Me.GroupHeader2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeader2.Guid = Nothing
        '
        'GroupHeader1
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 5.0, 7.2, 0.0)
        AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
        Me.GroupHeader1.MaxHeight = 0.0
        Me.GroupHeader1.MinHeight = 0.0
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PrintOnAllPages = True
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeader1.Guid = Nothing
        '
        'Data2
        Me.Data2 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 5.8, 7.2, 0.4)
        Me.Data2.DataRelationName = ""
        Me.Data2.DataSourceName = "Kitchen"
        Me.Data2.MaxHeight = 0.0
        Me.Data2.MinHeight = 0.0
        Me.Data2.Name = "Data2"
        Me.Data2.Sort = New String(-1) {}
        Me.Data2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text4
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8, -0.02, 0.6, 0.4)
        AddHandler Me.Text4.BeforePrint, New System.EventHandler(AddressOf Me.Text4_Conditions)
        Me.Text4.HideZeros = True
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text4.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text4.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text4.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text4.Guid = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.CanGrow = True
        Me.Text13.CanShrink = True
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0.01, 3.4, 0.4)
        Me.Text13.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text13.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text13.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text13.Name = "Text13"
        Me.Text13.ShrinkFontToFit = True
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Typographic
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text13.Guid = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 0.0, 1.2, 0.4)
        AddHandler Me.Text14.BeforePrint, New System.EventHandler(AddressOf Me.Text14_Conditions)
        Me.Text14.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text14.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text14.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text14.Guid = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        Me.Text15 = New Stimulsoft.Report.Components.StiText()
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.0, 0.8, 0.4)
        Me.Text15.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text15.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text15.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer)), 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text15.Guid = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data2.Guid = Nothing
        Me.Data2.MasterComponent = Nothing
        '
        'GroupFooter2
        Me.GroupFooter2 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 7.0, 7.2, 0.0)
        Me.GroupFooter2.MaxHeight = 0.0
        Me.GroupFooter2.MinHeight = 0.0
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupFooter2.Guid = Nothing
        '
        'Data1
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 7.8, 7.2, 0.0)
        Me.Data1.DataRelationName = ""
        Me.Data1.DataSourceName = "Kitchen"
        Me.Data1.MaxHeight = 0.0
        Me.Data1.MinHeight = 0.0
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String(-1) {}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.Guid = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'Page1_Watermark
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.Report_PrinterSettings.PrinterName = "bar"
        Me.PrinterSettings = Me.Report_PrinterSettings
        Me.Page1.Page = Me.Page1
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle2.Page = Me.Page1
        Me.ReportTitle2.Parent = Me.Page1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.ReportTitle2
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle2
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportTitle2
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportTitle2
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.ReportTitle2
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.ReportTitle2
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.ReportTitle2
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.ReportTitle2
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.ReportTitle2
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle2
        Me.GroupHeader2.Page = Me.Page1
        Me.GroupHeader2.Parent = Me.Page1
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        Me.Data2.Page = Me.Page1
        Me.Data2.Parent = Me.Page1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.Data2
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data2
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data2
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data2
        Me.GroupFooter2.Page = Me.Page1
        Me.GroupFooter2.Parent = Me.Page1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.ReportTitle2.Components.Clear()
        Me.ReportTitle2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text2, Me.Text3, Me.Text5, Me.Text6, Me.Text8, Me.Text9, Me.Text12, Me.Text10, Me.Text7})
        Me.Data2.Components.Clear()
        Me.Data2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text13, Me.Text14, Me.Text15})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle2, Me.GroupHeader2, Me.GroupHeader1, Me.Data2, Me.GroupFooter2, Me.Data1})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.Kitchen.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("AddOrder", "AddOrder", "AddOrder", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Amount", "Amount", "Amount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ApprovalCode", "ApprovalCode", "ApprovalCode", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BankCharges", "BankCharges", "BankCharges", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Barcode", "Barcode", "Barcode", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BillDiscount", "BillDiscount", "BillDiscount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BracketType", "BracketType", "BracketType", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Card", "Card", "Card", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CardID", "CardID", "CardID", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CardNo", "CardNo", "CardNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CardRec", "CardRec", "CardRec", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CardType", "CardType", "CardType", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Cash", "Cash", "Cash", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CashChange", "CashChange", "CashChange", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Cashier", "Cashier", "Cashier", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CashierName", "CashierName", "CashierName", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CashRec", "CashRec", "CashRec", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Change", "Change", "Change", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Change1", "Change1", "Change1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ComboDescription", "ComboDescription", "ComboDescription", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CreateBy", "CreateBy", "CreateBy", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CreateDate", "CreateDate", "CreateDate", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("CustomerName", "CustomerName", "CustomerName", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DineType", "DineType", "DineType", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentDate", "DocumentDate", "DocumentDate", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentNo", "DocumentNo", "DocumentNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentTime", "DocumentTime", "DocumentTime", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("FOC", "FOC", "FOC", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ISBN", "ISBN", "ISBN", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IsFreeOne", "IsFreeOne", "IsFreeOne", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IsPwp", "IsPwp", "IsPwp", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemAmount", "ItemAmount", "ItemAmount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscount", "ItemDiscount", "ItemDiscount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscount1", "ItemDiscount1", "ItemDiscount1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscPercent", "ItemDiscPercent", "ItemDiscPercent", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemNo", "ItemNo", "ItemNo", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemTotal", "ItemTotal", "ItemTotal", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("KitchenItemPrintCount", "KitchenItemPrintCount", "KitchenItemPrintCount", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("MixID", "MixID", "MixID", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ModifierGroup", "ModifierGroup", "ModifierGroup", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NetAmount", "NetAmount", "NetAmount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Notes", "Notes", "Notes", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("OrderSeq", "OrderSeq", "OrderSeq", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("Other", "Other", "Other", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("OtherRec", "OtherRec", "OtherRec", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Pax", "Pax", "Pax", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("Point1", "Point1", "Point1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Point2", "Point2", "Point2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Point3", "Point3", "Point3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Point4", "Point4", "Point4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointAmount", "PointAmount", "PointAmount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointBal1", "PointBal1", "PointBal1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointBal2", "PointBal2", "PointBal2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointCollect", "PointCollect", "PointCollect", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Points", "Points", "Points", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointsCollected", "PointsCollected", "PointsCollected", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PositionNo", "PositionNo", "PositionNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Price", "Price", "Price", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Printer", "Printer", "Printer", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PromoPrice", "PromoPrice", "PromoPrice", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Qty", "Qty", "Qty", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("RecNo", "RecNo", "RecNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Remark", "Remark", "Remark", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SalesPerson", "SalesPerson", "SalesPerson", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SalesPersonName", "SalesPersonName", "SalesPersonName", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Status", "Status", "Status", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkDesp", "StkDesp", "StkDesp", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkDesp1", "StkDesp1", "StkDesp1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint1", "StkPoint1", "StkPoint1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint2", "StkPoint2", "StkPoint2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint3", "StkPoint3", "StkPoint3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint4", "StkPoint4", "StkPoint4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPointAmt", "StkPointAmt", "StkPointAmt", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StockID", "StockID", "StockID", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("StockNotes", "StockNotes", "StockNotes", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TableNo", "TableNo", "TableNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Tax", "Tax", "Tax", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Tax1", "Tax1", "Tax1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TempQTY", "TempQTY", "TempQTY", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("Terminal", "Terminal", "Terminal", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Total", "Total", "Total", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TotalPoint", "TotalPoint", "TotalPoint", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TotalQty", "TotalQty", "TotalQty", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Type", "Type", "Type", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Uom", "Uom", "Uom", GetType(String))})
        Me.DataSources.Add(Me.Kitchen)
        Me.SysCompanyProfile.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CompanyID", "CompanyID", "CompanyID", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CompanyName", "CompanyName", "CompanyName", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ROCNo", "ROCNo", "ROCNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Address1", "Address1", "Address1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Address2", "Address2", "Address2", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Address3", "Address3", "Address3", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Address4", "Address4", "Address4", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TelNo", "TelNo", "TelNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("FaxNo", "FaxNo", "FaxNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EmailAddress", "EmailAddress", "EmailAddress", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("WebSite", "WebSite", "WebSite", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CreatedBy", "CreatedBy", "CreatedBy", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CreatedDate", "CreatedDate", "CreatedDate", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("EditedBy", "EditedBy", "EditedBy", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EditDate", "EditDate", "EditDate", GetType(Date))})
        Me.DataSources.Add(Me.SysCompanyProfile)
        Me.HoldKitchen.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentNo", "DocumentNo", "DocumentNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CardID", "CardID", "CardID", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentDate", "DocumentDate", "DocumentDate", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("SalesPerson", "SalesPerson", "SalesPerson", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Amount", "Amount", "Amount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BillDiscount", "BillDiscount", "BillDiscount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Tax", "Tax", "Tax", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Remark", "Remark", "Remark", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Terminal", "Terminal", "Terminal", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Cash", "Cash", "Cash", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Cashier", "Cashier", "Cashier", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TotalQty", "TotalQty", "TotalQty", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Change", "Change", "Change", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentTime", "DocumentTime", "DocumentTime", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("Card", "Card", "Card", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Other", "Other", "Other", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CardNo", "CardNo", "CardNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BankCharges", "BankCharges", "BankCharges", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ApprovalCode", "ApprovalCode", "ApprovalCode", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CardType", "CardType", "CardType", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TableNo", "TableNo", "TableNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Tax1", "Tax1", "Tax1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Point1", "Point1", "Point1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Point2", "Point2", "Point2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Point3", "Point3", "Point3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Points", "Points", "Points", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointAmount", "PointAmount", "PointAmount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Point4", "Point4", "Point4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscount", "ItemDiscount", "ItemDiscount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NetAmount", "NetAmount", "NetAmount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointCollect", "PointCollect", "PointCollect", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Status", "Status", "Status", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Pax", "Pax", "Pax", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("OrderSeq", "OrderSeq", "OrderSeq", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemNo", "ItemNo", "ItemNo", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("StockID", "StockID", "StockID", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CreateBy", "CreateBy", "CreateBy", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CreateByName", "CreateByName", "CreateByName", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CreateDate", "CreateDate", "CreateDate", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("Price", "Price", "Price", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscount1", "ItemDiscount1", "ItemDiscount1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Type", "Type", "Type", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DineType", "DineType", "DineType", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BracketType", "BracketType", "BracketType", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Notes", "Notes", "Notes", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Barcode", "Barcode", "Barcode", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Uom", "Uom", "Uom", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Qty", "Qty", "Qty", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint1", "StkPoint1", "StkPoint1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint2", "StkPoint2", "StkPoint2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint3", "StkPoint3", "StkPoint3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IsPwp", "IsPwp", "IsPwp", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("MixID", "MixID", "MixID", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IsFreeOne", "IsFreeOne", "IsFreeOne", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("FOC", "FOC", "FOC", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemAmount", "ItemAmount", "ItemAmount", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemTotal", "ItemTotal", "ItemTotal", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscPercent", "ItemDiscPercent", "ItemDiscPercent", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint4", "StkPoint4", "StkPoint4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkPointAmt", "StkPointAmt", "StkPointAmt", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PromoPrice", "PromoPrice", "PromoPrice", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PositionNo", "PositionNo", "PositionNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("RecNo", "RecNo", "RecNo", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ModifierGroup", "ModifierGroup", "ModifierGroup", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ComboDescription", "ComboDescription", "ComboDescription", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Printer", "Printer", "Printer", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("KitchenItemPrintCount", "KitchenItemPrintCount", "KitchenItemPrintCount", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CustomerName", "CustomerName", "CustomerName", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointBal1", "PointBal1", "PointBal1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointBal2", "PointBal2", "PointBal2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SalesPersonName", "SalesPersonName", "SalesPersonName", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ISBN", "ISBN", "ISBN", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkDesp", "StkDesp", "StkDesp", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("StkDesp1", "StkDesp1", "StkDesp1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PointsCollected", "PointsCollected", "PointsCollected", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TotalPoint", "TotalPoint", "TotalPoint", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Total", "Total", "Total", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CashRec", "CashRec", "CashRec", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CardRec", "CardRec", "CardRec", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("OtherRec", "OtherRec", "OtherRec", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Change1", "Change1", "Change1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TempQTY", "TempQTY", "TempQTY", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("StockNotes", "StockNotes", "StockNotes", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Category", "Category", "Category", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Name", "Name", "Name", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CashierName", "CashierName", "CashierName", GetType(String))})
        Me.DataSources.Add(Me.HoldKitchen)

    End Sub
#Region " ReportDataSourrce "


    ''' <summary>
    ''' Typed wrapper over the table registered as "Kitchen". Each property converts the current
    ''' row's column with ChangeType and never writes. The string keys must match the column names
    ''' in the Columns list built in InitializeComponent and in the supplied table.
    ''' </summary>
    Public Class KitchenDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' "NewDataSet.Kitchen" names the table in the supplied data. "Kitchen" is the alias
            ' that Data2 and the handlers refer to.
            MyBase.New("NewDataSet.Kitchen", "Kitchen")
        End Sub

        ''' <summary>
        ''' Looks up "AddOrder" by name in the current row and converts it to String. The key must
        ''' stay spelled as in Kitchen's Columns list. Kitchen has this column, but HoldKitchen's
        ''' list does not.
        ''' </summary>
        Public Overridable ReadOnly Property AddOrder() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("AddOrder"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Declared Decimal both here and in the Columns list in InitializeComponent. If one of the
        ''' two types changes, change the other to match. No handler in Report reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Amount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Amount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Text column converted to String. It is read by no handler here, so renaming the column
        ''' affects only this key and the Columns entry.
        ''' </summary>
        Public Overridable ReadOnly Property ApprovalCode() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ApprovalCode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads. HoldKitchenDataSource has a property of the
        ''' same name reading its own table.
        ''' </summary>
        Public Overridable ReadOnly Property BankCharges() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the Barcode text of the current row. It is not printed on this slip.
        ''' </summary>
        Public Overridable ReadOnly Property Barcode() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Barcode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column converted with ChangeType. This report prints no totals or discounts, so
        ''' nothing here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property BillDiscount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BillDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Read by Text15__GetValue and printed at the left of every Data2 row. No BeforePrint test
        ''' guards it, so whatever text the row holds is shown in the 0.8 cm bracket cell.
        ''' </summary>
        Public Overridable ReadOnly Property BracketType() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BracketType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. HoldKitchen.Card has the same name, but the two wrappers read separate
        ''' tables, so their values are independent.
        ''' </summary>
        Public Overridable ReadOnly Property Card() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Card"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column looked up by the key "CardID". No handler in Report reads it.
        ''' </summary>
        Public Overridable ReadOnly Property CardID() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CardID"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column for the current row. It does not appear on the slip.
        ''' </summary>
        Public Overridable ReadOnly Property CardNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CardNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Declared String, while Card is Decimal. The "Rec" columns CashRec, CardRec and OtherRec
        ''' are all text in both the Columns list and this wrapper.
        ''' </summary>
        Public Overridable ReadOnly Property CardRec() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CardRec"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler in Report reads.
        ''' </summary>
        Public Overridable ReadOnly Property CardType() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CardType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. Its name is also used by HoldKitchen, which reads its own table.
        ''' </summary>
        Public Overridable ReadOnly Property Cash() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Cash"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Declared String, unlike Change, which is Decimal. Kitchen defines this column, but
        ''' HoldKitchen's Columns list does not.
        ''' </summary>
        Public Overridable ReadOnly Property CashChange() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CashChange"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column. Kitchen also has CashierName, which is a separate column.
        ''' </summary>
        Public Overridable ReadOnly Property Cashier() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Cashier"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Declared last in HoldKitchen's list but in alphabetical place here. The order of
        ''' properties does not matter, because each one looks up its column by name.
        ''' </summary>
        Public Overridable ReadOnly Property CashierName() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CashierName"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CashRec() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CashRec"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The brackets only escape the identifier in Visual Basic. The key passed to the row
        ''' lookup is plain "Change", and the value is Decimal.
        ''' </summary>
        Public Overridable ReadOnly Property [Change]() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Change"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column, distinct from the Decimal Change column above. No handler reads either
        ''' one.
        ''' </summary>
        Public Overridable ReadOnly Property Change1() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Change1"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column for combo text. It is not printed by this report.
        ''' </summary>
        Public Overridable ReadOnly Property ComboDescription() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ComboDescription"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Kitchen's columns include CreateBy but not CreateByName, so in this report the Order By
        ''' name can come only from HoldKitchen.
        ''' </summary>
        Public Overridable ReadOnly Property CreateBy() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CreateBy"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Date column converted to Date. The header prints DocumentTime, not this value.
        ''' </summary>
        Public Overridable ReadOnly Property CreateDate() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CreateDate"), GetType(Date), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CustomerName() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CustomerName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Printed by Text14__GetValue. Whether it shows is decided from Type, so a row whose
        ''' DineType differs from its Type can still print.
        ''' </summary>
        Public Overridable ReadOnly Property DineType() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DineType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Date column. The header's date and time come from DocumentTime, so this value does not
        ''' reach the slip.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentDate() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DocumentDate"), GetType(Date), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' Read by Text3__GetValue as the bill number. The title band renders once, so a single
        ''' row's DocumentNo is printed for the whole slip.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DocumentNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Formatted by Text7__GetValue with the pattern "dd/MM/yy hh:mm:ss". Both its date part
        ''' and its time part therefore print in the header.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentTime() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DocumentTime"), GetType(Date), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' String column looked up by "FOC". It is read by no handler in Report.
        ''' </summary>
        Public Overridable ReadOnly Property FOC() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FOC"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ISBN() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ISBN"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Declared String rather than Boolean in both the Columns list and this wrapper.
        ''' </summary>
        Public Overridable ReadOnly Property IsFreeOne() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IsFreeOne"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Declared String, like IsFreeOne. No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property IsPwp() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IsPwp"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. This slip prints quantities, not amounts.
        ''' </summary>
        Public Overridable ReadOnly Property ItemAmount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. ItemDiscount1 below is a separate column with its own key.
        ''' </summary>
        Public Overridable ReadOnly Property ItemDiscount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Separate Decimal column keyed "ItemDiscount1". It is not printed here.
        ''' </summary>
        Public Overridable ReadOnly Property ItemDiscount1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemDiscount1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler reads.
        ''' </summary>
        Public Overridable ReadOnly Property ItemDiscPercent() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemDiscPercent"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Integer key for the inner grouping.
        ''' </summary>
        Public Overridable ReadOnly Property ItemNo() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemNo"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. This report shows no line totals.
        ''' </summary>
        Public Overridable ReadOnly Property ItemTotal() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemTotal"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Integer column converted with ChangeType. No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property KitchenItemPrintCount() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("KitchenItemPrintCount"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property MixID() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("MixID"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' An empty value is what lets the quantity cell print.
        ''' </summary>
        Public Overridable ReadOnly Property ModifierGroup() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ModifierGroup"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column, read by nothing on this slip.
        ''' </summary>
        Public Overridable ReadOnly Property NetAmount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NetAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Read by Text13__GetValue into the notes cell, which wraps and grows. A long note makes
        ''' its Data2 row taller.
        ''' </summary>
        Public Overridable ReadOnly Property Notes() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Notes"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property OrderSeq() As Integer
            Get
                ' Integer column, not used for ordering. Data2.Sort is an empty array and
                ' GroupHeader2 has SortDirection None, so rows print in the order the table
                ' supplies them whatever OrderSeq holds.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("OrderSeq"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property Other() As Decimal
            Get
                ' Decimal column that no handler here reads.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Other"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column, like CashRec and CardRec.
        ''' </summary>
        Public Overridable ReadOnly Property OtherRec() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("OtherRec"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Integer column. The slip does not print a guest count.
        ''' </summary>
        Public Overridable ReadOnly Property Pax() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Pax"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column, one of the four numbered Point columns. None of them is printed.
        ''' </summary>
        Public Overridable ReadOnly Property Point1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Point1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "Point2". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Point2() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Point2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "Point3". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Point3() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Point3"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "Point4". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Point4() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Point4"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property PointAmount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. Both PointBal columns are present in Kitchen and HoldKitchen.
        ''' </summary>
        Public Overridable ReadOnly Property PointBal1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointBal1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "PointBal2". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property PointBal2() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointBal2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. PointsCollected further down is a separate String column.
        ''' </summary>
        Public Overridable ReadOnly Property PointCollect() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointCollect"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Points() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Points"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Declared String, even though Points and PointCollect are Decimal.
        ''' </summary>
        Public Overridable ReadOnly Property PointsCollected() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointsCollected"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Stored as String, so grouping on it compares text. "9" and "09" are different keys.
        ''' </summary>
        Public Overridable ReadOnly Property PositionNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PositionNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. Prices are not printed on this slip.
        ''' </summary>
        Public Overridable ReadOnly Property Price() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Price"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Printer() As String
            Get
                ' String column. Direct printing uses the fixed printer name in
                ' Report_PrinterSettings, not this value.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Printer"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property PromoPrice() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PromoPrice"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal value passed through Text4's number format. Zero prints blank because of
        ''' HideZeros.
        ''' </summary>
        Public Overridable ReadOnly Property Qty() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Qty"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column looked up by "RecNo". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property RecNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("RecNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column. HoldKitchen has its own Remark, and neither one is printed.
        ''' </summary>
        Public Overridable ReadOnly Property Remark() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Remark"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property SalesPerson() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("SalesPerson"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property SalesPersonName() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("SalesPersonName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column. It plays no part in any visibility test here.
        ''' </summary>
        Public Overridable ReadOnly Property Status() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Status"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column. The notes cell prints Notes, not this value.
        ''' </summary>
        Public Overridable ReadOnly Property StkDesp() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkDesp"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Separate String column keyed "StkDesp1". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property StkDesp1() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkDesp1"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column, one of the numbered StkPoint columns. None of them is printed.
        ''' </summary>
        Public Overridable ReadOnly Property StkPoint1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPoint1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "StkPoint2". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property StkPoint2() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPoint2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "StkPoint3". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property StkPoint3() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPoint3"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "StkPoint4". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property StkPoint4() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPoint4"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property StkPointAmt() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPointAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property StockID() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StockID"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column, separate from Notes, which is the one printed in Text13.
        ''' </summary>
        Public Overridable ReadOnly Property StockNotes() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StockNotes"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Read by the BeforePrint tests that hide the Order By and Table No labels, and shown as
        ''' the table number.
        ''' </summary>
        Public Overridable ReadOnly Property TableNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TableNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. Tax1 below is a second, separate column.
        ''' </summary>
        Public Overridable ReadOnly Property Tax() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Tax"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "Tax1". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Tax1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Tax1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Integer column, separate from the Decimal Qty that Text4 prints.
        ''' </summary>
        Public Overridable ReadOnly Property TempQTY() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TempQTY"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Terminal() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Terminal"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Declared String, so it holds text, not a number. Summing or comparing it numerically
        ''' would first need a conversion.
        ''' </summary>
        Public Overridable ReadOnly Property Total() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Total"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Declared String, like Total. No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property TotalPoint() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TotalPoint"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. The quantity cell prints the per-row Qty, not this value.
        ''' </summary>
        Public Overridable ReadOnly Property TotalQty() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TotalQty"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Read by Text14_Conditions. The row is treated as dine-in when this equals "dine in",
        ''' ignoring case.
        ''' </summary>
        Public Overridable ReadOnly Property Type() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Type"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Uom() As String
            Get
                ' String column. The unit is not printed next to the quantity on this slip.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Uom"), GetType(String), True), String)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Typed wrapper over the table registered as "SysCompanyProfile". Each property converts the
    ''' current row's column with ChangeType.
    ''' </summary>
    Public Class SysCompanyProfileDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' "NewDataSet.SysCompanyProfile" must match the table name in the supplied data.
            MyBase.New("NewDataSet.SysCompanyProfile", "SysCompanyProfile")
        End Sub

        ''' <summary>
        ''' Integer column, declared GetType(Integer) in the Columns list as well. No handler reads
        ''' it.
        ''' </summary>
        Public Overridable ReadOnly Property CompanyID() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CompanyID"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CompanyName() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CompanyName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column looked up by "ROCNo". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property ROCNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ROCNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' First of four address lines, each its own String column. None of them is printed.
        ''' </summary>
        Public Overridable ReadOnly Property Address1() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Address1"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column keyed "Address2". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Address2() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Address2"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column keyed "Address3". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Address3() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Address3"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column keyed "Address4". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Address4() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Address4"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property TelNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TelNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property FaxNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FaxNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property EmailAddress() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("EmailAddress"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property WebSite() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("WebSite"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column. Its name differs from Kitchen's CreateBy, so the two are not
        ''' interchangeable keys.
        ''' </summary>
        Public Overridable ReadOnly Property CreatedBy() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CreatedBy"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Date column converted with ChangeType. No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property CreatedDate() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CreatedDate"), GetType(Date), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property EditedBy() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("EditedBy"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Date column, keyed "EditDate" rather than "EditedDate".
        ''' </summary>
        Public Overridable ReadOnly Property EditDate() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("EditDate"), GetType(Date), True), Date)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Typed wrapper over the table registered as "HoldKitchen". It shares most column names with
    ''' Kitchen, but this report reads only CreateByName from it.
    ''' </summary>
    Public Class HoldKitchenDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' "NewDataSet.HoldKitchen" must match the table name in the supplied data.
            ' "HoldKitchen" is the alias used in code.
            MyBase.New("NewDataSet.HoldKitchen", "HoldKitchen")
        End Sub

        ''' <summary>
        ''' HoldKitchen has its own DocumentNo, but the printed bill number comes from
        ''' Kitchen.DocumentNo. Nothing here ties the HoldKitchen row read for Order By to the same
        ''' document.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DocumentNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CardID() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CardID"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Date column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentDate() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DocumentDate"), GetType(Date), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' String column. SalesPersonName further down is a separate column.
        ''' </summary>
        Public Overridable ReadOnly Property SalesPerson() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("SalesPerson"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. It matches the name in Kitchen but reads this table.
        ''' </summary>
        Public Overridable ReadOnly Property Amount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Amount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property BillDiscount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BillDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Tax() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Tax"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Remark() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Remark"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Terminal() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Terminal"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Cash() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Cash"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Cashier() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Cashier"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property TotalQty() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TotalQty"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Bracketed identifier. The lookup key is "Change", and the value is Decimal as in
        ''' Kitchen.
        ''' </summary>
        Public Overridable ReadOnly Property [Change]() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Change"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Date column. The header time is taken from Kitchen.DocumentTime, not from this property.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentTime() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DocumentTime"), GetType(Date), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Card() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Card"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Other() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Other"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CardNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CardNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property BankCharges() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ApprovalCode() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ApprovalCode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CardType() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CardType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Not used by the visibility tests. They read Kitchen.TableNo, so this column has no
        ''' effect on which header cells print.
        ''' </summary>
        Public Overridable ReadOnly Property TableNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TableNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Tax1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Tax1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column, one of the Point columns shared by name with Kitchen.
        ''' </summary>
        Public Overridable ReadOnly Property Point1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Point1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "Point2". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Point2() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Point2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "Point3". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property Point3() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Point3"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Points() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Points"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property PointAmount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Declared after PointAmount in this table's Columns list. The order does not matter,
        ''' because lookup is by name.
        ''' </summary>
        Public Overridable ReadOnly Property Point4() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Point4"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ItemDiscount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property NetAmount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NetAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property PointCollect() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointCollect"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Status() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Status"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Integer column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Pax() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Pax"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Integer column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property OrderSeq() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("OrderSeq"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Integer column. The inner grouping reads Kitchen.ItemNo, not this one.
        ''' </summary>
        Public Overridable ReadOnly Property ItemNo() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemNo"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property StockID() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StockID"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column. The printed name comes from CreateByName below.
        ''' </summary>
        Public Overridable ReadOnly Property CreateBy() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CreateBy"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Supplies the Order By value printed in the title band.
        ''' </summary>
        Public Overridable ReadOnly Property CreateByName() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CreateByName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Date column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CreateDate() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CreateDate"), GetType(Date), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Price() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Price"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ItemDiscount1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemDiscount1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Not consulted by Text14_Conditions, which reads Kitchen.Type instead.
        ''' </summary>
        Public Overridable ReadOnly Property Type() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Type"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The dine-type cell prints Kitchen.DineType, so this value is not shown.
        ''' </summary>
        Public Overridable ReadOnly Property DineType() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DineType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The bracket cell reads Kitchen.BracketType, so this value is not shown.
        ''' </summary>
        Public Overridable ReadOnly Property BracketType() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BracketType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The notes cell reads Kitchen.Notes, so this value is not shown.
        ''' </summary>
        Public Overridable ReadOnly Property Notes() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Notes"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Barcode() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Barcode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Uom() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Uom"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column. The quantity cell formats Kitchen.Qty, not this one.
        ''' </summary>
        Public Overridable ReadOnly Property Qty() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Qty"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "StkPoint1". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property StkPoint1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPoint1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "StkPoint2". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property StkPoint2() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPoint2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column keyed "StkPoint3". No handler here reads it.
        ''' </summary>
        Public Overridable ReadOnly Property StkPoint3() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPoint3"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property IsPwp() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IsPwp"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property MixID() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("MixID"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property IsFreeOne() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IsFreeOne"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property FOC() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FOC"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ItemAmount() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ItemTotal() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemTotal"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ItemDiscPercent() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ItemDiscPercent"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property StkPoint4() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPoint4"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property StkPointAmt() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkPointAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property PromoPrice() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PromoPrice"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column. Grouping uses Kitchen.PositionNo, so this value has no effect on group
        ''' breaks.
        ''' </summary>
        Public Overridable ReadOnly Property PositionNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PositionNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property RecNo() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("RecNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Not consulted by Text4_Conditions, which tests Kitchen.ModifierGroup.
        ''' </summary>
        Public Overridable ReadOnly Property ModifierGroup() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ModifierGroup"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ComboDescription() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ComboDescription"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column. The printer used is fixed in Report_PrinterSettings.
        ''' </summary>
        Public Overridable ReadOnly Property Printer() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Printer"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Integer column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property KitchenItemPrintCount() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("KitchenItemPrintCount"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CustomerName() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CustomerName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property PointBal1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointBal1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property PointBal2() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointBal2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property SalesPersonName() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("SalesPersonName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property ISBN() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ISBN"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property StkDesp() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkDesp"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property StkDesp1() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StkDesp1"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property PointsCollected() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PointsCollected"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property TotalPoint() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TotalPoint"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Declared String here as in Kitchen, so it holds text.
        ''' </summary>
        Public Overridable ReadOnly Property Total() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Total"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CashRec() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CashRec"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property CardRec() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CardRec"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property OtherRec() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("OtherRec"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property Change1() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Change1"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Integer column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property TempQTY() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TempQTY"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' String column that no handler here reads.
        ''' </summary>
        Public Overridable ReadOnly Property StockNotes() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("StockNotes"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' HoldKitchen has this column, but Kitchen's Columns list does not, so Kitchen cannot
        ''' supply it.
        ''' </summary>
        Public Overridable ReadOnly Property Category() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Category"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Reads the column "Name" of the current row. Kitchen has no column by that name.
        ''' </summary>
        Public Overridable ReadOnly Property Name() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("Name"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' String column. Kitchen declares a CashierName column too, and no handler reads either
        ''' one.
        ''' </summary>
        Public Overridable ReadOnly Property CashierName() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CashierName"), GetType(String), True), String)
            End Get
        End Property

    End Class


#End Region 'ReportDataSourrce

End Class
