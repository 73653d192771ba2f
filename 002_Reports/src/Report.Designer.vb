Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        '
        'HorizontalLine7
        '
        Me.HorizontalLine7.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine7.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine7.Name = "HorizontalLine7"
        Me.HorizontalLine7.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'Footer7
        '
        Me.Footer7 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 12.0R, 6.35R, 0.8R)
        Me.Footer7.Guid = "6f08dffb5d824794889c15ee342de966"
        Me.Footer7.MaxHeight = 0.0R
        Me.Footer7.MinHeight = 0.0R
        Me.Footer7.Name = "Footer7"
        Me.Footer7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text112
        '
        Me.Text112 = New Stimulsoft.Report.Components.StiText()
        Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.4R, 2.2R, 0.4R)
        AddHandler Me.Text112.BeforePrint, AddressOf Me.Text112_Conditions
        Me.Text112.Guid = "6c8b67212155407fb391ffb190a960ff"
        Me.Text112.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text112.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text112.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text112.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text112.Name = "Text112"
        AddHandler Me.Text112.GetValue, AddressOf Me.Text112__GetValue
        Me.Text112.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text112.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text112.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text113
        '
        Me.Text113 = New Stimulsoft.Report.Components.StiText()
        Me.Text113.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6R, 0.0R, 1.6R, 0.4R)
        Me.Text113.Guid = "26b6fe65c9004086b75f97bc15db7e1c"
        Me.Text113.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text113.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text113.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text113.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text113.Name = "Text113"
        AddHandler Me.Text113.GetValue, AddressOf Me.Text113__GetValue
        Me.Text113.Type = Stimulsoft.Report.Components.StiSystemTextType.None
        Me.Text113.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text113.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text113.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text113.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text113.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text113.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text113.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text114
        '
        Me.Text114 = New Stimulsoft.Report.Components.StiText()
        Me.Text114.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 2.2R, 0.4R)
        Me.Text114.Guid = "d0be3a36b5dc4ecca41c0103ff355d7a"
        Me.Text114.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text114.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text114.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text114.Name = "Text114"
        AddHandler Me.Text114.GetValue, AddressOf Me.Text114__GetValue
        Me.Text114.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text114.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text114.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text114.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text114.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text114.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text114.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text115
        '
        Me.Text115 = New Stimulsoft.Report.Components.StiText()
        Me.Text115.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.4R, 3.2R, 0.4R)
        AddHandler Me.Text115.BeforePrint, AddressOf Me.Text115_Conditions
        Me.Text115.Guid = "731261ce127b4a15b20ff1ba77d802bb"
        Me.Text115.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text115.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text115.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text115.Name = "Text115"
        AddHandler Me.Text115.GetValue, AddressOf Me.Text115__GetValue
        Me.Text115.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text115.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text115.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text115.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text115.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text115.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text115.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text115.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer8
        '
        Me.Footer8 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 13.6R, 6.35R, 0.0R)
        AddHandler Me.Footer8.BeforePrint, AddressOf Me.Footer8_Conditions
        Me.Footer8.Guid = "861d5cbfb3294b02bdb656cd9b760e1e"
        Me.Footer8.MaxHeight = 0.0R
        Me.Footer8.MinHeight = 0.0R
        Me.Footer8.Name = "Footer8"
        Me.Footer8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text116
        '
        Me.Text116 = New Stimulsoft.Report.Components.StiText()
        Me.Text116.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2R, 0.0R, 2.0R, 0.4R)
        AddHandler Me.Text116.BeforePrint, AddressOf Me.Text116_Conditions
        Me.Text116.Guid = "63c1e7a64b71446aa2c2844a6edac8e6"
        Me.Text116.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text116.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text116.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text116.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text116.Name = "Text116"
        AddHandler Me.Text116.GetValue, AddressOf Me.Text116__GetValue
        Me.Text116.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text116.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text116.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text116.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text116.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text116.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text116.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text116.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text117
        '
        Me.Text117 = New Stimulsoft.Report.Components.StiText()
        Me.Text117.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 2.0R, 0.4R)
        AddHandler Me.Text117.BeforePrint, AddressOf Me.Text117_Conditions
        Me.Text117.Guid = "ad463ea7017b4683907c51576c1e08e7"
        Me.Text117.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text117.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text117.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text117.Name = "Text117"
        AddHandler Me.Text117.GetValue, AddressOf Me.Text117__GetValue
        Me.Text117.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text117.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text117.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text117.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text117.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text117.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text117.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text117.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer12
        '
        Me.Footer12 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 14.4R, 6.35R, 0.0R)
        AddHandler Me.Footer12.BeforePrint, AddressOf Me.Footer12_Conditions
        Me.Footer12.Guid = "1f5bd0b9cc714c2bbb0cb219e69e0a82"
        Me.Footer12.MaxHeight = 0.0R
        Me.Footer12.MinHeight = 0.0R
        Me.Footer12.Name = "Footer12"
        Me.Footer12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text118
        '
        Me.Text118 = New Stimulsoft.Report.Components.StiText()
        Me.Text118.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        AddHandler Me.Text118.BeforePrint, AddressOf Me.Text118_Conditions
        Me.Text118.Guid = "37369d1178644d4b82b802c704f49d1f"
        Me.Text118.HideZeros = True
        Me.Text118.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text118.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text118.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text118.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text118.Name = "Text118"
        AddHandler Me.Text118.GetValue, AddressOf Me.Text118__GetValue
        Me.Text118.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text118.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text118.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text118.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text118.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text118.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text118.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text119
        '
        Me.Text119 = New Stimulsoft.Report.Components.StiText()
        Me.Text119.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.0R, 0.4R)
        AddHandler Me.Text119.BeforePrint, AddressOf Me.Text119_Conditions
        Me.Text119.Guid = "d895076ececb4231bfa91b85d6a39c68"
        Me.Text119.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text119.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text119.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text119.Name = "Text119"
        AddHandler Me.Text119.GetValue, AddressOf Me.Text119__GetValue
        Me.Text119.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text119.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text119.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text119.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text119.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text119.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text119.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text119.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer20
        '
        Me.Footer20 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 15.2R, 6.35R, 0.2R)
        AddHandler Me.Footer20.BeforePrint, AddressOf Me.Footer20_Conditions
        Me.Footer20.Guid = "28dc0297a1d94f12bc977c20f7f9bdfb"
        Me.Footer20.MaxHeight = 0.0R
        Me.Footer20.MinHeight = 0.0R
        Me.Footer20.Name = "Footer20"
        Me.Footer20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text120
        '
        Me.Text120 = New Stimulsoft.Report.Components.StiText()
        Me.Text120.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        AddHandler Me.Text120.BeforePrint, AddressOf Me.Text120_Conditions
        Me.Text120.Guid = "80091cca40f84fb092e15afbc345810c"
        Me.Text120.HideZeros = True
        Me.Text120.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text120.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text120.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text120.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text120.Name = "Text120"
        AddHandler Me.Text120.GetValue, AddressOf Me.Text120__GetValue
        Me.Text120.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text120.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text120.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text120.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text120.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text120.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text120.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text121
        '
        Me.Text121 = New Stimulsoft.Report.Components.StiText()
        Me.Text121.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.2R, 0.4R)
        Me.Text121.Guid = "856f0a26b685440cad160e58dd91afc3"
        Me.Text121.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text121.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text121.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text121.Name = "Text121"
        AddHandler Me.Text121.GetValue, AddressOf Me.Text121__GetValue
        Me.Text121.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text121.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Text121.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text121.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text121.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text121.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer21
        '
        Me.Footer21 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 16.2R, 6.35R, 0.0R)
        AddHandler Me.Footer21.BeforePrint, AddressOf Me.Footer21_Conditions
        Me.Footer21.Guid = "6fa52464088142ffaf11e8ad4ad35caf"
        Me.Footer21.MaxHeight = 0.0R
        Me.Footer21.MinHeight = 0.0R
        Me.Footer21.Name = "Footer21"
        Me.Footer21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text122
        '
        Me.Text122 = New Stimulsoft.Report.Components.StiText()
        Me.Text122.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        Me.Text122.Guid = "59959deab2d94e6d834762f4ca1b61f0"
        Me.Text122.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text122.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text122.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text122.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text122.Name = "Text122"
        AddHandler Me.Text122.GetValue, AddressOf Me.Text122__GetValue
        Me.Text122.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text122.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text122.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text122.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text122.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text122.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text122.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text123
        '
        Me.Text123 = New Stimulsoft.Report.Components.StiText()
        Me.Text123.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.0R, 0.4R)
        Me.Text123.Guid = "c7ad8b05da0e4ec5af6d93754c9cdf92"
        Me.Text123.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text123.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text123.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text123.Name = "Text123"
        AddHandler Me.Text123.GetValue, AddressOf Me.Text123__GetValue
        Me.Text123.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text123.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text123.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text123.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text123.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text123.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text123.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text123.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer22
        '
        Me.Footer22 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 17.0R, 6.35R, 1.0R)
        Me.Footer22.Guid = "4b78cdfbb6d040ee87baf8a134d140d1"
        Me.Footer22.MaxHeight = 0.0R
        Me.Footer22.MinHeight = 0.0R
        Me.Footer22.Name = "Footer22"
        Me.Footer22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text124
        '
        Me.Text124 = New Stimulsoft.Report.Components.StiText()
        Me.Text124.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.2R, 0.4R)
        Me.Text124.Guid = "898d0e0092b34ce0a9f6d6f9020dba55"
        Me.Text124.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text124.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text124.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text124.Name = "Text124"
        AddHandler Me.Text124.GetValue, AddressOf Me.Text124__GetValue
        Me.Text124.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text124.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text124.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text124.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text124.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text124.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text124.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text124.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text125
        '
        Me.Text125 = New Stimulsoft.Report.Components.StiText()
        Me.Text125.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        Me.Text125.Guid = "bdea61fe8517441d9530906802a9c9bd"
        Me.Text125.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text125.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text125.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text125.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text125.Name = "Text125"
        AddHandler Me.Text125.GetValue, AddressOf Me.Text125__GetValue
        Me.Text125.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text125.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text125.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text125.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text125.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text125.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text125.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer23
        '
        Me.Footer23 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 18.8R, 6.35R, 0.8R)
        Me.Footer23.Guid = "e83f1ba76b1844829d84830b39f0d0b6"
        Me.Footer23.MaxHeight = 0.0R
        Me.Footer23.MinHeight = 0.0R
        Me.Footer23.Name = "Footer23"
        Me.Footer23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text126
        '
        Me.Text126 = New Stimulsoft.Report.Components.StiText()
        Me.Text126.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.6R)
        Me.Text126.Guid = "768ffebd22e74f4296073660b7f01f0b"
        Me.Text126.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text126.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.Text126.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text126.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text126.Name = "Text126"
        AddHandler Me.Text126.GetValue, AddressOf Me.Text126__GetValue
        Me.Text126.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text126.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text126.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text126.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text126.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text126.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text126.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text126.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text126.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text127
        '
        Me.Text127 = New Stimulsoft.Report.Components.StiText()
        Me.Text127.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.0R, 0.6R)
        Me.Text127.Guid = "eecce147419f4cd095efef318e7952c8"
        Me.Text127.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text127.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text127.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text127.Name = "Text127"
        AddHandler Me.Text127.GetValue, AddressOf Me.Text127__GetValue
        Me.Text127.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text127.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text127.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text127.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text127.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text127.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text127.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text127.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text127.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.6R, 6.2R, 0.0254R)
        Me.HorizontalLine8.Color = System.Drawing.Color.Black
        Me.HorizontalLine8.Guid = "4a8b7279e8764b8f99da339a672eb986"
        Me.HorizontalLine8.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine8.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine8.Name = "HorizontalLine8"
        Me.HorizontalLine8.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'Footer24
        '
        Me.Footer24 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 20.4R, 6.35R, 0.4R)
        AddHandler Me.Footer24.BeforePrint, AddressOf Me.Footer24_Conditions
        Me.Footer24.Guid = "099ba82f901443779afadd8ad5fb68f7"
        Me.Footer24.MaxHeight = 0.0R
        Me.Footer24.MinHeight = 0.0R
        Me.Footer24.Name = "Footer24"
        Me.Footer24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text128
        '
        Me.Text128 = New Stimulsoft.Report.Components.StiText()
        Me.Text128.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.2R, 0.4R)
        Me.Text128.Guid = "b87f94506d1e46b0a789831779ab0321"
        Me.Text128.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text128.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text128.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text128.Name = "Text128"
        AddHandler Me.Text128.GetValue, AddressOf Me.Text128__GetValue
        Me.Text128.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text128.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text128.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text128.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text128.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text128.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text128.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text128.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text128.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text129
        '
        Me.Text129 = New Stimulsoft.Report.Components.StiText()
        Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        AddHandler Me.Text129.BeforePrint, AddressOf Me.Text129_Conditions
        Me.Text129.Guid = "1a9f6a88d9aa453193537fe2146a7e4f"
        Me.Text129.HideZeros = True
        Me.Text129.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text129.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text129.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text129.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text129.Name = "Text129"
        AddHandler Me.Text129.GetValue, AddressOf Me.Text129__GetValue
        Me.Text129.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text129.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text129.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text129.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer25
        '
        Me.Footer25 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 21.6R, 6.35R, 0.0R)
        AddHandler Me.Footer25.BeforePrint, AddressOf Me.Footer25_Conditions
        Me.Footer25.Guid = "5af9c59599fb408db47a9b026d3d23da"
        Me.Footer25.MaxHeight = 0.0R
        Me.Footer25.MinHeight = 0.0R
        Me.Footer25.Name = "Footer25"
        Me.Footer25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text130
        '
        Me.Text130 = New Stimulsoft.Report.Components.StiText()
        Me.Text130.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.0R, 0.4R)
        AddHandler Me.Text130.BeforePrint, AddressOf Me.Text130_Conditions
        Me.Text130.Guid = "9135d41d4d2049df90623d61a03cdd2a"
        Me.Text130.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text130.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text130.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text130.Name = "Text130"
        AddHandler Me.Text130.GetValue, AddressOf Me.Text130__GetValue
        Me.Text130.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text130.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text130.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text130.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text130.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text130.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text130.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text130.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text131
        '
        Me.Text131 = New Stimulsoft.Report.Components.StiText()
        Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        AddHandler Me.Text131.BeforePrint, AddressOf Me.Text131_Conditions
        Me.Text131.Guid = "afc1ccba1daf4123bc606058272e97c6"
        Me.Text131.HideZeros = True
        Me.Text131.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text131.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text131.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text131.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text131.Name = "Text131"
        AddHandler Me.Text131.GetValue, AddressOf Me.Text131__GetValue
        Me.Text131.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text131.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text131.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Data4
        '
        Me.Data4 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 22.4R, 6.35R, 0.8R)
        AddHandler Me.Data4.BeforePrint, AddressOf Me.Data4_Conditions
        Me.Data4.DataRelationName = ""
        Me.Data4.DataSourceName = "CashSales3"
        Me.Data4.Guid = "890025af91a7405f9dd3d14147c9d0cc"
        Me.Data4.MaxHeight = 0.0R
        Me.Data4.MinHeight = 0.0R
        Me.Data4.Name = "Data4"
        Me.Data4.Sort = New String(-1) {}
        Me.Data4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text132
        '
        Me.Text132 = New Stimulsoft.Report.Components.StiText()
        Me.Text132.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        Me.Text132.Guid = "ba00770ffe9f44f381efb49043252e48"
        Me.Text132.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text132.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text132.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text132.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text132.Name = "Text132"
        AddHandler Me.Text132.GetValue, AddressOf Me.Text132__GetValue
        Me.Text132.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text132.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text132.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text132.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text132.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text132.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text132.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text133
        '
        Me.Text133 = New Stimulsoft.Report.Components.StiText()
        Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.0R, 0.4R)
        Me.Text133.Guid = "a3f488bed5a84cdca2e87d44ce2d0620"
        Me.Text133.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text133.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text133.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text133.Name = "Text133"
        AddHandler Me.Text133.GetValue, AddressOf Me.Text133__GetValue
        Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text133.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text133.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text134
        '
        Me.Text134 = New Stimulsoft.Report.Components.StiText()
        Me.Text134.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.4R, 2.6R, 0.4R)
        Me.Text134.Guid = "d9554364dd9e4bc693c2f7128f1b8cb0"
        Me.Text134.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text134.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text134.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text134.Name = "Text134"
        AddHandler Me.Text134.GetValue, AddressOf Me.Text134__GetValue
        Me.Text134.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text134.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text134.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text134.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text134.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text134.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text134.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text135
        '
        Me.Text135 = New Stimulsoft.Report.Components.StiText()
        Me.Text135.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6R, 0.4R, 3.0R, 0.4R)
        AddHandler Me.Text135.BeforePrint, AddressOf Me.Text135_Conditions
        Me.Text135.Guid = "9f1afd45ab9d44cabe942b0e6fc1463c"
        Me.Text135.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text135.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text135.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text135.Name = "Text135"
        AddHandler Me.Text135.GetValue, AddressOf Me.Text135__GetValue
        Me.Text135.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text135.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text135.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text135.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text135.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text135.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text135.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data4.MasterComponent = Nothing
        '
        'Footer26
        '
        Me.Footer26 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 24.0R, 6.35R, 0.0R)
        AddHandler Me.Footer26.BeforePrint, AddressOf Me.Footer26_Conditions
        Me.Footer26.Guid = "73448ab9d07d472a89f3c6eb78d2e4bc"
        Me.Footer26.MaxHeight = 0.0R
        Me.Footer26.MinHeight = 0.0R
        Me.Footer26.Name = "Footer26"
        Me.Footer26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text136
        '
        Me.Text136 = New Stimulsoft.Report.Components.StiText()
        Me.Text136.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.0R, 0.4R)
        AddHandler Me.Text136.BeforePrint, AddressOf Me.Text136_Conditions
        Me.Text136.Guid = "bf73dd9cd7d1401c9faf10d7e81f9a0c"
        Me.Text136.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text136.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text136.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text136.Name = "Text136"
        AddHandler Me.Text136.GetValue, AddressOf Me.Text136__GetValue
        Me.Text136.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text136.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text136.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text136.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text136.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text136.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text136.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text136.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text137
        '
        Me.Text137 = New Stimulsoft.Report.Components.StiText()
        Me.Text137.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        AddHandler Me.Text137.BeforePrint, AddressOf Me.Text137_Conditions
        Me.Text137.Guid = "9f0030303114446ba3b117123c9f6c1d"
        Me.Text137.HideZeros = True
        Me.Text137.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text137.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text137.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text137.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text137.Name = "Text137"
        AddHandler Me.Text137.GetValue, AddressOf Me.Text137__GetValue
        Me.Text137.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text137.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text137.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text137.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text137.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text137.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text137.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer27
        '
        Me.Footer27 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 24.8R, 6.35R, 0.4R)
        AddHandler Me.Footer27.BeforePrint, AddressOf Me.Footer27_Conditions
        Me.Footer27.Guid = "55494a92c4324739b878056506b2f859"
        Me.Footer27.MaxHeight = 0.0R
        Me.Footer27.MinHeight = 0.0R
        Me.Footer27.Name = "Footer27"
        Me.Footer27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text138
        '
        Me.Text138 = New Stimulsoft.Report.Components.StiText()
        Me.Text138.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.0R, 0.4R)
        AddHandler Me.Text138.BeforePrint, AddressOf Me.Text138_Conditions
        Me.Text138.Guid = "d973e1448d6d48cdb3822bece8d2189f"
        Me.Text138.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text138.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text138.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text138.Name = "Text138"
        AddHandler Me.Text138.GetValue, AddressOf Me.Text138__GetValue
        Me.Text138.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text138.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text138.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text138.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text138.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text138.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text138.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text138.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text139
        '
        Me.Text139 = New Stimulsoft.Report.Components.StiText()
        Me.Text139.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        AddHandler Me.Text139.BeforePrint, AddressOf Me.Text139_Conditions
        Me.Text139.Guid = "746c25fe3dc74c51b8ced80ef2dd45b7"
        Me.Text139.HideZeros = True
        Me.Text139.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text139.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text139.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text139.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text139.Name = "Text139"
        AddHandler Me.Text139.GetValue, AddressOf Me.Text139__GetValue
        Me.Text139.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text139.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text139.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text139.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text139.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text139.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text139.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text139.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text140
        '
        Me.Text140 = New Stimulsoft.Report.Components.StiText()
        Me.Text140.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.4R, 2.2R, 0.4R)
        AddHandler Me.Text140.BeforePrint, AddressOf Me.Text140_Conditions
        Me.Text140.Guid = "9fbf59fb0b24480db61d11ebd5c2ac24"
        Me.Text140.HideZeros = True
        Me.Text140.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text140.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text140.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text140.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text140.Name = "Text140"
        AddHandler Me.Text140.GetValue, AddressOf Me.Text140__GetValue
        Me.Text140.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text140.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text140.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text140.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text140.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text140.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text140.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text140.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text141
        '
        Me.Text141 = New Stimulsoft.Report.Components.StiText()
        Me.Text141.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.4R, 3.6R, 0.4R)
        AddHandler Me.Text141.BeforePrint, AddressOf Me.Text141_Conditions
        Me.Text141.Guid = "8cf9a16dbf6b4293aaf555e91b37f201"
        Me.Text141.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text141.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text141.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text141.Name = "Text141"
        AddHandler Me.Text141.GetValue, AddressOf Me.Text141__GetValue
        Me.Text141.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text141.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text141.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text141.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text141.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text141.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text141.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text141.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer28
        '
        Me.Footer28 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 26.0R, 6.35R, 0.4R)
        AddHandler Me.Footer28.BeforePrint, AddressOf Me.Footer28_Conditions
        Me.Footer28.Guid = "9c7057081560451fa5481ec60601a0a5"
        Me.Footer28.MaxHeight = 0.0R
        Me.Footer28.MinHeight = 0.0R
        Me.Footer28.Name = "Footer28"
        Me.Footer28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text142
        '
        Me.Text142 = New Stimulsoft.Report.Components.StiText()
        Me.Text142.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 3.0R, 0.4R)
        Me.Text142.Guid = "91bf27df96e647e0aff821e8e27ddb68"
        Me.Text142.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text142.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text142.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text142.Name = "Text142"
        AddHandler Me.Text142.GetValue, AddressOf Me.Text142__GetValue
        Me.Text142.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text142.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text142.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text142.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text142.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text142.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text142.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text142.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text143
        '
        Me.Text143 = New Stimulsoft.Report.Components.StiText()
        Me.Text143.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0R, 0.0R, 2.2R, 0.4R)
        Me.Text143.Guid = "1ea0ae4c784f4a9c82955f3696f63662"
        Me.Text143.HideZeros = True
        Me.Text143.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text143.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text143.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text143.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text143.Name = "Text143"
        AddHandler Me.Text143.GetValue, AddressOf Me.Text143__GetValue
        Me.Text143.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text143.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text143.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text143.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text143.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text143.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text143.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text143.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer29
        '
        Me.Footer29 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 27.2R, 6.35R, 1.4R)
        AddHandler Me.Footer29.BeforePrint, AddressOf Me.Footer29_Conditions
        Me.Footer29.Guid = "d1d8d0fdc6e345209d18cbd6c2f41a54"
        Me.Footer29.MaxHeight = 0.0R
        Me.Footer29.MinHeight = 0.0R
        Me.Footer29.Name = "Footer29"
        Me.Footer29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text144
        '
        Me.Text144 = New Stimulsoft.Report.Components.StiText()
        Me.Text144.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8R, 1.0R, 2.4R, 0.4R)
        Me.Text144.Guid = "69f92a6f6944444c900397205ddad6a7"
        Me.Text144.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text144.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text144.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text144.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text144.Name = "Text144"
        AddHandler Me.Text144.GetValue, AddressOf Me.Text144__GetValue
        Me.Text144.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text144.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text144.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text144.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text144.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text144.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text144.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text144.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine9
        '
        Me.HorizontalLine9 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2R, 1.0R, 6.0R, 0.0254R)
        Me.HorizontalLine9.Color = System.Drawing.Color.Black
        Me.HorizontalLine9.Guid = "a95a9260d6b54b3b9c880572c7c527b6"
        Me.HorizontalLine9.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine9.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine9.Name = "HorizontalLine9"
        Me.HorizontalLine9.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'Footer30
        '
        Me.Footer30 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 29.4R, 6.35R, 1.0R)
        Me.Footer30.Guid = "a5f0d323a9e64816b229fd321e2faefa"
        Me.Footer30.MaxHeight = 0.0R
        Me.Footer30.MinHeight = 0.0R
        Me.Footer30.Name = "Footer30"
        Me.Footer30.PrintIfEmpty = True
        Me.Footer30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text145
        '
        Me.Text145 = New Stimulsoft.Report.Components.StiText()
        Me.Text145.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.4R, 6.4R, 0.6R)
        Me.Text145.Guid = "b3bb569757984480868c2285fb109fe9"
        Me.Text145.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text145.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text145.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text145.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text145.Name = "Text145"
        AddHandler Me.Text145.GetValue, AddressOf Me.Text145__GetValue
        Me.Text145.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text145.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text145.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text145.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text145.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text145.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text145.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text145.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer31
        '
        Me.Footer31 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 31.2R, 6.35R, 1.4R)
        Me.Footer31.Guid = "6cbf313eb9904d98bb0b2023270d094b"
        Me.Footer31.MaxHeight = 0.0R
        Me.Footer31.MinHeight = 0.0R
        Me.Footer31.Name = "Footer31"
        Me.Footer31.PrintIfEmpty = True
        Me.Footer31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text146
        '
        Me.Text146 = New Stimulsoft.Report.Components.StiText()
        Me.Text146.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.2R, 6.4R, 1.0R)
        Me.Text146.Guid = "4b7530d8054849d8b1bc126e5d0d0a4f"
        Me.Text146.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text146.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text146.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text146.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text146.Name = "Text146"
        AddHandler Me.Text146.GetValue, AddressOf Me.Text146__GetValue
        Me.Text146.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text146.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text146.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text146.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text146.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text146.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text146.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text146.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text147
        '
        Me.Text147 = New Stimulsoft.Report.Components.StiText()
        Me.Text147.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6R, 0.8R, 3.6R, 0.4R)
        Me.Text147.Guid = "1479fd45eed54286923742d9eff29f28"
        Me.Text147.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text147.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text147.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text147.Name = "Text147"
        AddHandler Me.Text147.GetValue, AddressOf Me.Text147__GetValue
        Me.Text147.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text147.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text147.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text147.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text147.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text147.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text147.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text148
        '
        Me.Text148 = New Stimulsoft.Report.Components.StiText()
        Me.Text148.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2R, 0.8R, 1.4R, 0.4R)
        Me.Text148.Guid = "87dac793aebd4b7fa457d47a200ac86b"
        Me.Text148.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text148.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text148.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.Text148.Name = "Text148"
        AddHandler Me.Text148.GetValue, AddressOf Me.Text148__GetValue
        Me.Text148.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text148.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text148.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text148.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text148.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text148.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text148.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text148.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine10
        '
        Me.HorizontalLine10 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8R, 0.2R, 5.0R, 0.0254R)
        Me.HorizontalLine10.Color = System.Drawing.Color.Black
        Me.HorizontalLine10.Guid = "6bd4739f83e4424998aa7fce0a439e2b"
        Me.HorizontalLine10.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine10.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine10.Name = "HorizontalLine10"
        Me.HorizontalLine10.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'HorizontalLine11
        '
        Me.HorizontalLine11 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8R, 1.2R, 5.0R, 0.0254R)
        Me.HorizontalLine11.Color = System.Drawing.Color.Black
        Me.HorizontalLine11.Guid = "704c6177446549d3924532e47453745b"
        Me.HorizontalLine11.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine11.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine11.Name = "HorizontalLine11"
        Me.HorizontalLine11.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'HorizontalLine12
        '
        Me.HorizontalLine12 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8R, 1.4R, 5.0R, 0.0254R)
        Me.HorizontalLine12.Color = System.Drawing.Color.Black
        Me.HorizontalLine12.Guid = "1cd8581552dc4ab5a6d2fbe82ea3c0d2"
        Me.HorizontalLine12.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine12.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0R, 0.0R)
        Me.HorizontalLine12.Name = "HorizontalLine12"
        Me.HorizontalLine12.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'Footer32
        '
        Me.Footer32 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 33.4R, 6.35R, 0.8R)
        Me.Footer32.Guid = "c4bd54395771445c97cfed6647aba121"
        Me.Footer32.MaxHeight = 0.0R
        Me.InitializeComponent4()
    End Sub
End Class
