Imports System.Drawing

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        AddHandler Text70.GetValue, AddressOf Text70__GetValue
        Text70.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text70.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text70.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 1.8, 6, 0.0254)
        Me.HorizontalLine6.Color = System.Drawing.Color.Black
        Me.HorizontalLine6.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.HorizontalLine6.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.HorizontalLine6.Name = "HorizontalLine6"
        Me.HorizontalLine6.Style = CType(1, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.HorizontalLine6.Guid = Nothing
        '
        'Footer17
        '
        Me.Footer17 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Footer17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 18.6, 6.35, 1)
        Me.Footer17.MaxHeight = 0R
        Me.Footer17.MinHeight = 0R
        Me.Footer17.Name = "Footer17"
        Me.Footer17.PrintIfEmpty = True
        Me.Footer17.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 0.4, 6.4, 0.6)
        Me.Text24.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text24.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text24.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text24.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text24.Name = "Text24"
        AddHandler Text24.GetValue, AddressOf Text24__GetValue
        Me.Text24.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text24.Guid = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        Me.Footer17.Guid = Nothing
        '
        'Footer14
        '
        Me.Footer14 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Footer14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 20.4, 6.35, 1.4)
        Me.Footer14.MaxHeight = 0R
        Me.Footer14.MinHeight = 0R
        Me.Footer14.Name = "Footer14"
        Me.Footer14.PrintIfEmpty = True
        Me.Footer14.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text67
        '
        Me.Text67 = New Stimulsoft.Report.Components.StiText
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 0.2, 6.4, 1)
        Me.Text67.Guid = "37d324e2fc8c4ad7b2887e59e754a585"
        Me.Text67.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text67.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text67.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text67.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text67.Name = "Text67"
        AddHandler Text67.GetValue, AddressOf Text67__GetValue
        Me.Text67.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(1, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text68
        '
        Me.Text68 = New Stimulsoft.Report.Components.StiText
        Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6, 0.8, 3.6, 0.4)
        Me.Text68.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text68.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text68.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text68.Name = "Text68"
        AddHandler Text68.GetValue, AddressOf Text68__GetValue
        Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(1, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text68.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text68.Guid = Nothing
        Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text68.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text69
        '
        Me.Text69 = New Stimulsoft.Report.Components.StiText
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0.8, 1.4, 0.4)
        Me.Text69.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text69.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text69.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text69.Name = "Text69"
        AddHandler Text69.GetValue, AddressOf Text69__GetValue
        Me.Text69.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(1, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text69.Guid = Nothing
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 0.2, 5, 0.0254)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.HorizontalLine3.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.Style = CType(1, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.HorizontalLine3.Guid = Nothing
        '
        'HorizontalLine4
        '
        Me.HorizontalLine4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 1.2, 5, 0.0254)
        Me.HorizontalLine4.Color = System.Drawing.Color.Black
        Me.HorizontalLine4.Guid = "8215b6e269834a2b86997d9756cc1d4d"
        Me.HorizontalLine4.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.HorizontalLine4.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.HorizontalLine4.Name = "HorizontalLine4"
        Me.HorizontalLine4.Style = CType(1, Stimulsoft.Base.Drawing.StiPenStyle)
        '
        'HorizontalLine5
        '
        Me.HorizontalLine5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 1.4, 5, 0.0254)
        Me.HorizontalLine5.Color = System.Drawing.Color.Black
        Me.HorizontalLine5.Guid = "ac7eb5f7b304486aa50cbaa3525be5b5"
        Me.HorizontalLine5.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.HorizontalLine5.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.HorizontalLine5.Name = "HorizontalLine5"
        Me.HorizontalLine5.Style = CType(1, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Footer14.Guid = Nothing
        '
        'Footer15
        '
        Me.Footer15 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Footer15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 22.6, 6.35, 0.8)
        Me.Footer15.MaxHeight = 0R
        Me.Footer15.MinHeight = 0R
        Me.Footer15.Name = "Footer15"
        Me.Footer15.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Footer15.Guid = Nothing
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Page2
        '
        Me.Page2 = New Stimulsoft.Report.Components.StiPage
        AddHandler Page2.BeforePrint, AddressOf Page2_Conditions
        Me.Page2.Guid = "d96d6c43cf57457e8263c8458e141955"
        Me.Page2.Name = "Page2"
        Me.Page2.PageHeight = 327.6
        Me.Page2.PageWidth = 6.35
        Me.Page2.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 2, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'ReportTitle4
        '
        Me.ReportTitle4 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.4, 6.35, 0.6)
        Me.ReportTitle4.Guid = "085d2b4b089942e4ad0693778d327ef6"
        Me.ReportTitle4.MaxHeight = 0R
        Me.ReportTitle4.MinHeight = 0R
        Me.ReportTitle4.Name = "ReportTitle4"
        Me.ReportTitle4.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text30
        '
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0.0!, 4, 0.6)
        Me.Text30.Guid = "35420f96cd6f49318372348b4e0c7b6a"
        AddHandler Text30.BeforePrint, AddressOf Text30_Conditions
        Me.Text30.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text30.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text30.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text30.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text30.Name = "Text30"
        AddHandler Text30.GetValue, AddressOf Text30__GetValue
        Me.Text30.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'ReportTitle5
        '
        Me.ReportTitle5 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.8, 6.35, 2.4)
        Me.ReportTitle5.Guid = "1f7f197e8c1c4ea68111ccf55e11d396"
        Me.ReportTitle5.MaxHeight = 0R
        Me.ReportTitle5.MinHeight = 0R
        Me.ReportTitle5.Name = "ReportTitle5"
        Me.ReportTitle5.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.Bottom Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text72
        '
        Me.Text72 = New Stimulsoft.Report.Components.StiText
        Me.Text72.CanGrow = True
        Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.0!, 6, 0.4)
        Me.Text72.GrowToHeight = True
        Me.Text72.Guid = "8feee004122b4185b381ab071e1aae19"
        Me.Text72.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text72.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text72.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text72.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text72.Name = "Text72"
        AddHandler Text72.GetValue, AddressOf Text72__GetValue
        Me.Text72.TextQuality = CType(1, Stimulsoft.Report.Components.StiTextQuality)
        Me.Text72.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text72.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text72.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text73
        '
        Me.Text73 = New Stimulsoft.Report.Components.StiText
        Me.Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.4, 6, 0.4)
        Me.Text73.Guid = "2315938a34304883b45f79182195092f"
        AddHandler Text73.BeforePrint, AddressOf Text73_Conditions
        Me.Text73.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text73.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text73.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text73.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text73.Name = "Text73"
        AddHandler Text73.GetValue, AddressOf Text73__GetValue
        Me.Text73.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text73.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text73.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text74
        '
        Me.Text74 = New Stimulsoft.Report.Components.StiText
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.8, 6, 0.4)
        Me.Text74.Guid = "70d3b5b6f68347c9b109998b24f07c10"
        AddHandler Text74.BeforePrint, AddressOf Text74_Conditions
        Me.Text74.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text74.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text74.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text74.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text74.Name = "Text74"
        AddHandler Text74.GetValue, AddressOf Text74__GetValue
        Me.Text74.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text75
        '
        Me.Text75 = New Stimulsoft.Report.Components.StiText
        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 1.6, 2.2, 0.4)
        Me.Text75.Guid = "04a3d889270f4c8ca41005d5b63ec0ae"
        AddHandler Text75.BeforePrint, AddressOf Text75_Conditions
        Me.Text75.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text75.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text75.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text75.Name = "Text75"
        AddHandler Text75.GetValue, AddressOf Text75__GetValue
        Me.Text75.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text75.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text76
        '
        Me.Text76 = New Stimulsoft.Report.Components.StiText
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 1.2, 6, 0.4)
        Me.Text76.Guid = "c4fd984da40b4b43b72e27af3671bcb7"
        AddHandler Text76.BeforePrint, AddressOf Text76_Conditions
        Me.Text76.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text76.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text76.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text76.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text76.Name = "Text76"
        AddHandler Text76.GetValue, AddressOf Text76__GetValue
        Me.Text76.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text77
        '
        Me.Text77 = New Stimulsoft.Report.Components.StiText
        Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 2, 2.2, 0.4)
        Me.Text77.Guid = "3f7d7ad694474e429e57c8f3b8e958dc"
        AddHandler Text77.BeforePrint, AddressOf Text77_Conditions
        Me.Text77.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text77.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text77.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text77.Name = "Text77"
        AddHandler Text77.GetValue, AddressOf Text77__GetValue
        Me.Text77.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text77.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text77.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text78
        '
        Me.Text78 = New Stimulsoft.Report.Components.StiText
        Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 1.6, 0.8, 0.4)
        Me.Text78.Guid = "b0e880081446455ea2cb6f1a0f52ff12"
        Me.Text78.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text78.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text78.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text78.Name = "Text78"
        AddHandler Text78.GetValue, AddressOf Text78__GetValue
        Me.Text78.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text78.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text79
        '
        Me.Text79 = New Stimulsoft.Report.Components.StiText
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 2, 1, 0.4)
        Me.Text79.Guid = "75dd50f49bd74e50b427a5609d539768"
        Me.Text79.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text79.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text79.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text79.Name = "Text79"
        AddHandler Text79.GetValue, AddressOf Text79__GetValue
        Me.Text79.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'ReportTitle6
        '
        Me.ReportTitle6 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5, 6.35, 2.2)
        Me.ReportTitle6.Guid = "05b9d84b9a2a4b37acfd74b10ae1852a"
        Me.ReportTitle6.MaxHeight = 0R
        Me.ReportTitle6.MinHeight = 0R
        Me.ReportTitle6.Name = "ReportTitle6"
        Me.ReportTitle6.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(1, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text80
        '
        Me.Text80 = New Stimulsoft.Report.Components.StiText
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.99, 1.2, 0.4)
        Me.Text80.Guid = "129074d7b1d34a5eb71babd0f446e666"
        Me.Text80.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text80.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text80.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text80.Name = "Text80"
        AddHandler Text80.GetValue, AddressOf Text80__GetValue
        Me.Text80.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text81
        '
        Me.Text81 = New Stimulsoft.Report.Components.StiText
        Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 0.99, 0.4, 0.4)
        Me.Text81.Guid = "402630f1270449c4838d515f07254dcb"
        Me.Text81.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text81.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text81.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text81.Name = "Text81"
        AddHandler Text81.GetValue, AddressOf Text81__GetValue
        Me.Text81.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text81.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text81.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text82
        '
        Me.Text82 = New Stimulsoft.Report.Components.StiText
        Me.Text82.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8, 1, 1.8, 0.6)
        Me.Text82.Guid = "67743ff8f20744cbbf9dc3e7c5c552b6"
        Me.Text82.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text82.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text82.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text82.Name = "Text82"
        AddHandler Text82.GetValue, AddressOf Text82__GetValue
        Me.Text82.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text82.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text82.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text82.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text82.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text82.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text82.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text82.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text83
        '
        Me.Text83 = New Stimulsoft.Report.Components.StiText
        Me.Text83.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 1.4, 1.2, 0.4)
        Me.Text83.Guid = "5e1ba5ab9a0b433bb64321e0934f8636"
        Me.Text83.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text83.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text83.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text83.Name = "Text83"
        AddHandler Text83.GetValue, AddressOf Text83__GetValue
        Me.Text83.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text83.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text83.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text83.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text83.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text83.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text83.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text83.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text84
        '
        Me.Text84 = New Stimulsoft.Report.Components.StiText
        Me.Text84.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 1.4, 0.4, 0.4)
        Me.Text84.Guid = "73f7fe11bd2d4b7d804af59f7c19d889"
        Me.Text84.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text84.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text84.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text84.Name = "Text84"
        AddHandler Text84.GetValue, AddressOf Text84__GetValue
        Me.Text84.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text84.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text84.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text84.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text84.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text84.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text84.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text84.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text85
        '
        Me.Text85 = New Stimulsoft.Report.Components.StiText
        Me.Text85.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8, 1.4, 3.4, 0.4)
        Me.Text85.Guid = "66bbc5e0dfee46a6affbe2bd68abb1ee"
        Me.Text85.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text85.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text85.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text85.Name = "Text85"
        AddHandler Text85.GetValue, AddressOf Text85__GetValue
        Me.Text85.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text85.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text85.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text85.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text85.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text85.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text85.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text85.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text86
        '
        Me.Text86 = New Stimulsoft.Report.Components.StiText
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 1.8, 1.2, 0.4)
        Me.Text86.Guid = "13af35b3222f4f5c8f4fbbaab1968d64"
        Me.Text86.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text86.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text86.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text86.Name = "Text86"
        AddHandler Text86.GetValue, AddressOf Text86__GetValue
        Me.Text86.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text87
        '
        Me.Text87 = New Stimulsoft.Report.Components.StiText
        Me.Text87.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 1.8, 0.4, 0.4)
        Me.Text87.Guid = "a0258e37c43f445491c0d101fce701c9"
        Me.Text87.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text87.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text87.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text87.Name = "Text87"
        AddHandler Text87.GetValue, AddressOf Text87__GetValue
        Me.Text87.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text87.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text87.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text87.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text87.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text87.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text87.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text87.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text88
        '
        Me.Text88 = New Stimulsoft.Report.Components.StiText
        Me.Text88.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8, 1.8, 3, 0.4)
        Me.Text88.Guid = "4a1965a0b811482895b1db452c701972"
        Me.Text88.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text88.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text88.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text88.Name = "Text88"
        AddHandler Text88.GetValue, AddressOf Text88__GetValue
        Me.Text88.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text88.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text88.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text88.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text88.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text88.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text88.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text88.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text89
        '
        Me.Text89 = New Stimulsoft.Report.Components.StiText
        Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 0.4, 1.6, 0.6)
        Me.Text89.Guid = "74826f35ee1b412db3382da152b7e857"
        Me.Text89.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text89.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text89.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text89.Name = "Text89"
        AddHandler Text89.GetValue, AddressOf Text89__GetValue
        Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text89.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text90
        '
        Me.Text90 = New Stimulsoft.Report.Components.StiText
        Me.Text90.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 0.4, 1.6, 0.6)
        Me.Text90.Guid = "441a1548b3db4620be71878ef4f5b145"
        Me.Text90.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text90.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text90.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text90.Name = "Text90"
        AddHandler Text90.GetValue, AddressOf Text90__GetValue
        Me.Text90.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text90.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text90.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text90.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text90.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text90.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text90.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text90.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text91
        '
        Me.Text91 = New Stimulsoft.Report.Components.StiText
        Me.Text91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8, 1, 1.2, 0.4)
        Me.Text91.Guid = "4a210aa96ca146c597d9c65d0cb6ea1a"
        Me.Text91.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text91.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text91.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text91.Name = "Text91"
        AddHandler Text91.GetValue, AddressOf Text91__GetValue
        Me.Text91.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text91.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text91.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text91.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text91.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text91.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text92
        '
        Me.Text92 = New Stimulsoft.Report.Components.StiText
        Me.Text92.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.6, 1, 1, 0.4)
        Me.Text92.Guid = "e86ef87ff7c946b381321b4adbb284ff"
        Me.Text92.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text92.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text92.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text92.Name = "Text92"
        AddHandler Text92.GetValue, AddressOf Text92__GetValue
        Me.Text92.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text92.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text92.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text92.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text92.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text92.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text92.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text92.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text93
        '
        Me.Text93 = New Stimulsoft.Report.Components.StiText
        Me.Text93.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1, 0.2, 0.4)
        Me.Text93.Guid = "7844978ff9cb49cfab20a6c4ac60f651"
        Me.Text93.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text93.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text93.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text93.Name = "Text93"
        AddHandler Text93.GetValue, AddressOf Text93__GetValue
        Me.Text93.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text93.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text93.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text93.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text93.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text93.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text93.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text93.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text94
        '
        Me.Text94 = New Stimulsoft.Report.Components.StiText
        Me.Text94.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(18.0!, 3.4, 1.6, 0.4)
        Me.Text94.Guid = "413f1980386945b3a31e57cf9994e51a"
        Me.Text94.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text94.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text94.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text94.Name = "Text94"
        AddHandler Text94.GetValue, AddressOf Text94__GetValue
        Me.Text94.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text94.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text94.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text94.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Text94.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text94.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text94.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text94.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'GroupHeader2
        '
        Me.GroupHeader2 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeader2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 8, 6.35, 0.6)
        AddHandler GroupHeader2.GetValue, AddressOf GroupHeader2__GetValue
        Me.GroupHeader2.Guid = "d30189b0cb0947d5b4807d372ca3ba21"
        Me.GroupHeader2.MaxHeight = 0R
        Me.GroupHeader2.MinHeight = 0R
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StartNewPage = True
        Me.GroupHeader2.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.Bottom Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(1, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text95
        '
        Me.Text95 = New Stimulsoft.Report.Components.StiText
        Me.Text95.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.0!, 0.2, 1.6, 0.4)
        Me.Text95.Guid = "f951fc10386349b3801b869447ac4cb9"
        Me.Text95.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text95.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text95.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text95.Name = "Text95"
        AddHandler Text95.GetValue, AddressOf Text95__GetValue
        Me.Text95.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text95.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text95.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text95.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Text95.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text95.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text95.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text95.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text96
        '
        Me.Text96 = New Stimulsoft.Report.Components.StiText
        Me.Text96.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.2, 0.6, 0.4)
        Me.Text96.Guid = "732c8afab9734bdaaf7474e05cfe3aee"
        Me.Text96.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text96.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text96.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text96.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text96.Name = "Text96"
        AddHandler Text96.GetValue, AddressOf Text96__GetValue
        Me.Text96.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text96.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text96.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text96.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Text96.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text96.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text96.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text96.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text97
        '
        Me.Text97 = New Stimulsoft.Report.Components.StiText
        Me.Text97.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 0.2, 1.2, 0.4)
        Me.Text97.Guid = "5ff721d67a01464f9315f1cdbd327344"
        Me.Text97.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text97.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text97.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text97.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text97.Name = "Text97"
        AddHandler Text97.GetValue, AddressOf Text97__GetValue
        Me.Text97.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text97.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text97.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text97.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Text97.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text97.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text97.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text97.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text98
        '
        Me.Text98 = New Stimulsoft.Report.Components.StiText
        Me.Text98.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0!, 0.2, 0.8, 0.4)
        Me.Text98.Guid = "622e7a26c74846d18d83ee704ec58916"
        Me.Text98.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text98.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text98.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text98.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text98.Name = "Text98"
        AddHandler Text98.GetValue, AddressOf Text98__GetValue
        Me.Text98.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text98.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text98.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text98.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Text98.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text98.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text98.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text98.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Data3
        '
        Me.Data3 = New Stimulsoft.Report.Components.StiDataBand
        Me.Data3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 9.4, 6.35, 0.4)
        Me.Data3.DataRelationName = ""
        Me.Data3.DataSourceName = "CashSales"
        Me.Data3.FilterOn = False
        Me.Data3.Guid = "a59ae3e161b9455089a4c2f283438f8d"
        Me.Data3.MaxHeight = 0R
        Me.Data3.MinHeight = 0R
        Me.Data3.Name = "Data3"
        Me.Data3.Sort = New String() {"ASC", "PositionNo", "ASC", "ItemNo"}
        Me.Data3.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(0, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text99
        '
        Me.Text99 = New Stimulsoft.Report.Components.StiText
        Me.Text99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.0!, 0.6, 0.4)
        Me.Text99.Guid = "ce85b918a646451b8a1524503879d1a2"
        Me.Text99.HideZeros = True
        Me.Text99.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text99.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text99.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text99.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text99.Name = "Text99"
        AddHandler Text99.GetValue, AddressOf Text99__GetValue
        Me.Text99.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text99.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text99.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text99.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text99.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text99.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text99.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text99.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text100
        '
        Me.Text100 = New Stimulsoft.Report.Components.StiText
        Me.Text100.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 0.0!, 1.2, 0.4)
        Me.Text100.Guid = "d3d6ac5a5dda4f32b0e23a74c45ef7b3"
        Me.Text100.HideZeros = True
        Me.Text100.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text100.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text100.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text100.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text100.Name = "Text100"
        AddHandler Text100.GetValue, AddressOf Text100__GetValue
        Me.Text100.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text100.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text100.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text100.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text100.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text100.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text100.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, True, " ")
        Me.Text100.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text101
        '
        Me.Text101 = New Stimulsoft.Report.Components.StiText
        Me.Text101.CanGrow = True
        Me.Text101.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.0!, 0.6, 0.4)
        Me.Text101.Guid = "d2168eb887404801b92779f0c90233f9"
        AddHandler Text101.BeforePrint, AddressOf Text101_Conditions
        Me.Text101.HideZeros = True
        Me.Text101.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text101.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text101.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text101.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text101.Name = "Text101"
        Me.Text101.ProcessingDuplicates = CType(2, Stimulsoft.Report.Components.StiProcessingDuplicatesType)
        AddHandler Text101.GetValue, AddressOf Text101__GetValue
        Me.Text101.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text101.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text101.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text101.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text101.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text101.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text101.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text101.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text102
        '
        Me.Text102 = New Stimulsoft.Report.Components.StiText
        Me.Text102.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.0!, 1, 0.4)
        Me.Text102.Guid = "67b4985fdca54903a6075f7d94a73a5c"
        Me.Text102.HideZeros = True
        Me.Text102.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text102.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text102.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text102.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text102.Name = "Text102"
        AddHandler Text102.GetValue, AddressOf Text102__GetValue
        Me.Text102.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text102.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text102.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text102.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text102.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text102.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text102.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text102.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text103
        '
        Me.Text103 = New Stimulsoft.Report.Components.StiText
        Me.Text103.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8, 0.4, 1.4, 0.4)
        Me.Text103.Guid = "d53dd1f96b9f4335abdb5954be9e2edf"
        AddHandler Text103.BeforePrint, AddressOf Text103_Conditions
        Me.Text103.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text103.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text103.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text103.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text103.Name = "Text103"
        AddHandler Text103.GetValue, AddressOf Text103__GetValue
        Me.Text103.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text103.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text103.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text103.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text103.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text103.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text103.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text103.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text108
        '
        Me.Text108 = New Stimulsoft.Report.Components.StiText
        Me.Text108.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 0.4, 1.2, 0.4)
        Me.Text108.Guid = "28e2a17191664c349730d05740c61afd"
        AddHandler Text108.BeforePrint, AddressOf Text108_Conditions
        Me.Text108.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text108.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text108.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text108.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text108.Name = "Text108"
        AddHandler Text108.GetValue, AddressOf Text108__GetValue
        Me.Text108.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text108.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text108.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text108.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text108.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text108.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text108.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text108.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text109
        '
        Me.Text109 = New Stimulsoft.Report.Components.StiText
        Me.Text109.CanGrow = True
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.0!, 0.0!, 2.2, 0.4)
        Me.Text109.Guid = "5370e6c392dc4b46ba432570a6212c20"
        Me.Text109.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text109.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text109.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text109.Name = "Text109"
        AddHandler Text109.GetValue, AddressOf Text109__GetValue
        Me.Text109.TextQuality = CType(1, Stimulsoft.Report.Components.StiTextQuality)
        Me.Text109.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text110
        '
        Me.Text110 = New Stimulsoft.Report.Components.StiText
        Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.4, 1.0!, 0.4)
        Me.Text110.Guid = "d12f7042b64c4a799eafb2980e223ca5"
        AddHandler Text110.BeforePrint, AddressOf Text110_Conditions
        Me.Text110.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text110.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text110.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text110.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text110.Name = "Text110"
        AddHandler Text110.GetValue, AddressOf Text110__GetValue
        Me.Text110.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text110.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text110.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        '
        'Text111
        '
        Me.Text111 = New Stimulsoft.Report.Components.StiText
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2, 0.4, 0.4, 0.4)
        Me.Text111.Guid = "d8a6959bbaa44d8b8e3d4f1f9fd1da71"
        AddHandler Text111.BeforePrint, AddressOf Text111_Conditions
        Me.Text111.LinesOfUnderline = CType(6, Stimulsoft.Base.Drawing.StiPenStyle)
        Me.Text111.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text111.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0!, 0.0!)
        Me.Text111.Name = "Text111"
        AddHandler Text111.GetValue, AddressOf Text111__GetValue
        Me.Text111.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(5, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, StringTrimming.None)
        Me.Data3.MasterComponent = Nothing
        '
        'GroupFooter2
        '
        Me.GroupFooter2 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooter2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.6, 6.35, 0.6)
        Me.GroupFooter2.Guid = "f76b6b217a9c4155ad62a7f5a10983b5"
        Me.GroupFooter2.MaxHeight = 0R
        Me.GroupFooter2.MinHeight = 0R
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.Bottom Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None Or Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1, CType(6, Stimulsoft.Base.Drawing.StiPenStyle), False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'HorizontalLine7
        '
        Me.HorizontalLine7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 0.4, 6.4, 0.0254)
        Me.HorizontalLine7.Color = System.Drawing.Color.Black
        Me.HorizontalLine7.Guid = "2017b233374f4a0fbe8ab1281ae60aec"
        InitializeComponent3()
    End Sub

End Class
