#Region "Imports"
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

#End Region

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    Public Sub InitializeComponent2()
        '
        'Text22
        '
        Me.Text22.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text32
        '
        Me.Text32 = New Stimulsoft.Report.Components.StiText()
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.4, 4.4, 0.4)
        Me.Text32.Guid = "028f5ed7f3ba4dd6b5808e6dad074d75"
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text32.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text32.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text32__GetValue)
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.4, 2, 0.4)
        Me.Text13.Guid = "5c5700bbb2894d3abd32709fa0601f0b"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text13.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text13.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.8, 4.4, 0.4)
        Me.Text14.Guid = "203ec7affa0a488cb763457666163c35"
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text14.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text14.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text14.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text14__GetValue)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text101
        '
        Me.Text101 = New Stimulsoft.Report.Components.StiText()
        Me.Text101.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.8, 2, 0.4)
        Me.Text101.Guid = "f0b397b593754118b149e50b2e05b744"
        Me.Text101.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text101.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text101.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text101.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text101.Name = "Text101"
        AddHandler Me.Text101.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text101__GetValue)
        Me.Text101.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text101.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text101.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text101.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text101.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text101.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text101.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text101.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText()
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.2, 4.4, 0.4)
        Me.Text28.Guid = "c42426bb698b4d8f9602beff9eef83bc"
        Me.Text28.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text28.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text28.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text28.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text28__GetValue)
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text31
        '
        Me.Text31 = New Stimulsoft.Report.Components.StiText()
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1.2, 2, 0.4)
        Me.Text31.Guid = "643b1938c1e84acf9d6cb0a7d4227f38"
        Me.Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text31.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text31.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text31.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text31__GetValue)
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top Or Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text36
        '
        Me.Text36 = New Stimulsoft.Report.Components.StiText()
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.6, 4.4, 0.4)
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text36.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text36.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text36.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text36__GetValue)
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text36.Guid = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text37
        '
        Me.Text37 = New Stimulsoft.Report.Components.StiText()
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1.6, 2, 0.4)
        Me.Text37.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text37.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text37.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text37.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text37__GetValue)
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text37.Guid = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text38
        '
        Me.Text38 = New Stimulsoft.Report.Components.StiText()
        Me.Text38.CanGrow = True
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, 0.4, 0.6, 0.4)
        AddHandler Me.Text38.BeforePrint, New System.EventHandler(AddressOf Text38_Conditions)
        Me.Text38.Guid = "ad84bf4fa6744456aee4f4aa9791cf46"
        Me.Text38.HideZeros = True
        Me.Text38.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text38.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text38.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text38__GetValue)
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer16
        '
        Me.Footer16 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 16.2, 7.2, 0.8)
        Me.Footer16.MaxHeight = 0
        Me.Footer16.MinHeight = 0
        Me.Footer16.Name = "Footer16"
        Me.Footer16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText()
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 0.2, 3, 0.6)
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text20.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text20.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text20.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text20.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text20.Guid = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text39
        '
        Me.Text39 = New Stimulsoft.Report.Components.StiText()
        Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.2, 2, 0.6)
        Me.Text39.Guid = "f8f5a88a237448c6b0b4fc37e9ba8354"
        Me.Text39.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text39.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text39.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text39.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text39.Name = "Text39"
        AddHandler Me.Text39.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text39__GetValue)
        Me.Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text39.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text39.Font = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.8, 6.8, 0.0254)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine1.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.HorizontalLine1.Guid = Nothing
        '
        'HorizontalLine7
        '
        Me.HorizontalLine7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0, 6.8, 0.0254)
        Me.HorizontalLine7.Color = System.Drawing.Color.Black
        Me.HorizontalLine7.Guid = "9c7f2ffbeb324a619de078828f7fb878"
        Me.HorizontalLine7.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine7.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine7.Name = "HorizontalLine7"
        Me.HorizontalLine7.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.Footer16.Guid = Nothing
        '
        'Footer19
        '
        Me.Footer19 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 17.8, 7.2, 0)
        AddHandler Me.Footer19.BeforePrint, New System.EventHandler(AddressOf Footer19_Conditions)
        Me.Footer19.MaxHeight = 0
        Me.Footer19.MinHeight = 0
        Me.Footer19.Name = "Footer19"
        Me.Footer19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text104
        '
        Me.Text104 = New Stimulsoft.Report.Components.StiText()
        Me.Text104.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0, 2, 0.4)
        AddHandler Me.Text104.BeforePrint, New System.EventHandler(AddressOf Text104_Conditions)
        Me.Text104.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text104.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text104.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text104.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text104.Name = "Text104"
        AddHandler Me.Text104.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text104__GetValue)
        Me.Text104.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text104.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text104.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text104.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text104.Guid = Nothing
        Me.Text104.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text104.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text104.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text104.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0, 4, 0.6)
        AddHandler Me.Text11.BeforePrint, New System.EventHandler(AddressOf Text11_Conditions)
        Me.Text11.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text11.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text11.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text11__GetValue)
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text11.Guid = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Footer19.Guid = Nothing
        '
        'Data2
        '
        Me.Data2 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 18.6, 7.2, 0.4)
        AddHandler Me.Data2.BeforePrint, New System.EventHandler(AddressOf Data2_Conditions)
        Me.Data2.DataRelationName = ""
        Me.Data2.DataSourceName = "CashSales3"
        Me.Data2.MaxHeight = 0
        Me.Data2.MinHeight = 0
        Me.Data2.Name = "Data2"
        Me.Data2.Sort = New String(-1) {}
        Me.Data2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text66
        '
        Me.Text66 = New Stimulsoft.Report.Components.StiText()
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8, 0, 1.8, 0.4)
        Me.Text66.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text66.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text66.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text66.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text66__GetValue)
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text66.Guid = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text27
        '
        Me.Text27 = New Stimulsoft.Report.Components.StiText()
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0, 4.6, 0.4)
        Me.Text27.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text27.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text27.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text27__GetValue)
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text27.Guid = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data2.Guid = Nothing
        Me.Data2.MasterComponent = Nothing
        '
        'Footer1
        '
        Me.Footer1 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 19.8, 7.2, 0.8)
        AddHandler Me.Footer1.BeforePrint, New System.EventHandler(AddressOf Footer1_Conditions)
        Me.Footer1.MaxHeight = 0
        Me.Footer1.MinHeight = 0
        Me.Footer1.Name = "Footer1"
        Me.Footer1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text149
        '
        Me.Text149 = New Stimulsoft.Report.Components.StiText()
        Me.Text149.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0, 6.8, 0.4)
        Me.Text149.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text149.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text149.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text149.Name = "Text149"
        AddHandler Me.Text149.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text149__GetValue)
        Me.Text149.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text149.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text149.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text149.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text149.Guid = Nothing
        Me.Text149.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text149.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text149.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text149.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text107
        '
        Me.Text107 = New Stimulsoft.Report.Components.StiText()
        Me.Text107.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.4, 6.8, 0.4)
        AddHandler Me.Text107.BeforePrint, New System.EventHandler(AddressOf Text107_Conditions)
        Me.Text107.Guid = "1c28b1f0673d4de38275ef0ac5d88479"
        Me.Text107.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text107.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text107.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text107.Name = "Text107"
        AddHandler Me.Text107.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text107__GetValue)
        Me.Text107.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text107.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text107.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text107.Font = New System.Drawing.Font("Tahoma", 9)
        Me.Text107.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text107.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text107.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text107.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Footer1.Guid = Nothing
        '
        'Footer14
        '
        Me.Footer14 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 21.4, 7.2, 0.4)
        AddHandler Me.Footer14.BeforePrint, New System.EventHandler(AddressOf Footer14_Conditions)
        Me.Footer14.Guid = "b1b0143985af4625b4ae5af94d5af664"
        Me.Footer14.MaxHeight = 0
        Me.Footer14.MinHeight = 0
        Me.Footer14.Name = "Footer14"
        Me.Footer14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text85
        '
        Me.Text85 = New Stimulsoft.Report.Components.StiText()
        Me.Text85.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0, 3, 0.4)
        AddHandler Me.Text85.BeforePrint, New System.EventHandler(AddressOf Text85_Conditions)
        Me.Text85.Guid = "8511ba879505474682110dab58776beb"
        Me.Text85.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text85.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text85.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text85.Name = "Text85"
        AddHandler Me.Text85.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text85__GetValue)
        Me.Text85.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text85.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text85.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text85.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text85.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text85.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text85.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text93
        '
        Me.Text93 = New Stimulsoft.Report.Components.StiText()
        Me.Text93.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 0, 2.2, 0.4)
        AddHandler Me.Text93.BeforePrint, New System.EventHandler(AddressOf Text93_Conditions)
        Me.Text93.Guid = "65cc1d2e34784df19a13272d59c9af43"
        Me.Text93.HideZeros = True
        Me.Text93.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text93.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text93.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text93.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text93.Name = "Text93"
        AddHandler Me.Text93.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text93__GetValue)
        Me.Text93.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text93.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text93.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text93.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text93.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text93.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text93.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine5
        '
        Me.HorizontalLine5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 0, 2.2, 0.0254)
        Me.HorizontalLine5.Color = System.Drawing.Color.Black
        Me.HorizontalLine5.Guid = "15b03e45bc9f4a5ea57a13689314b22a"
        Me.HorizontalLine5.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine5.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine5.Name = "HorizontalLine5"
        Me.HorizontalLine5.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 0.4, 2.2, 0.0254)
        Me.HorizontalLine6.Color = System.Drawing.Color.Black
        Me.HorizontalLine6.Guid = "a590f945622e4d479557979431751d8e"
        Me.HorizontalLine6.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine6.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine6.Name = "HorizontalLine6"
        Me.HorizontalLine6.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'Header2
        '
        Me.Header2 = New Stimulsoft.Report.Components.StiHeaderBand()
        Me.Header2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 22.6, 7.2, 0.8)
        Me.Header2.Guid = "309e43542da745979d072783c3c046d0"
        Me.Header2.MaxHeight = 0
        Me.Header2.MinHeight = 0
        Me.Header2.Name = "Header2"
        Me.Header2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Header2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text94
        '
        Me.Text94 = New Stimulsoft.Report.Components.StiText()
        Me.Text94.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.4, 2.2, 0.4)
        Me.Text94.Guid = "51de72a2b3e14bada95107a150060811"
        Me.Text94.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text94.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text94.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text94.Name = "Text94"
        AddHandler Me.Text94.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text94__GetValue)
        Me.Text94.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text94.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text94.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text94.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text94.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text94.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text94.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text94.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text95
        '
        Me.Text95 = New Stimulsoft.Report.Components.StiText()
        Me.Text95.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.8, 0.4, 1.8, 0.4)
        Me.Text95.Guid = "1e96374430dd4578b29ef42a6b2e9d35"
        Me.Text95.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text95.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text95.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text95.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text95.Name = "Text95"
        AddHandler Me.Text95.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text95__GetValue)
        Me.Text95.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text95.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text95.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text95.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text95.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text95.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text95.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text95.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text96
        '
        Me.Text96 = New Stimulsoft.Report.Components.StiText()
        Me.Text96.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5, 0.4, 1.8, 0.4)
        Me.Text96.Guid = "922fb416d61441c7bc7a760ccb6c440b"
        Me.Text96.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text96.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text96.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text96.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text96.Name = "Text96"
        AddHandler Me.Text96.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text96__GetValue)
        Me.Text96.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text96.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text96.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text96.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text96.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text96.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text96.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text96.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.8, 7, 0.0254)
        Me.HorizontalLine8.Color = System.Drawing.Color.Black
        Me.HorizontalLine8.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine8.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine8.Name = "HorizontalLine8"
        Me.HorizontalLine8.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.HorizontalLine8.Guid = Nothing
        '
        'GroupHeader3
        '
        Me.GroupHeader3 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 24.2, 7.2, 0)
        AddHandler Me.GroupHeader3.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf GroupHeader3__GetValue)
        Me.GroupHeader3.Guid = "96d283556dfa40c88fd7183c25a76d79"
        Me.GroupHeader3.MaxHeight = 0
        Me.GroupHeader3.MinHeight = 0
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Data4
        '
        Me.Data4 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 25, 7.2, 0)
        Me.Data4.DataRelationName = ""
        Me.Data4.DataSourceName = "CashSales5"
        Me.Data4.Guid = "2f07a470e80a42bd99d1d02965488db9"
        Me.Data4.MaxHeight = 0
        Me.Data4.MinHeight = 0
        Me.Data4.Name = "Data4"
        Me.Data4.Sort = New String(-1) {}
        Me.Data4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data4.MasterComponent = Nothing
        '
        'GroupFooter3
        '
        Me.GroupFooter3 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 25.8, 7.2, 0.4)
        Me.GroupFooter3.Guid = "5033bfe67b8346f6b25a23166e7096a6"
        Me.GroupFooter3.MaxHeight = 0
        Me.GroupFooter3.MinHeight = 0
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text97
        '
        Me.Text97 = New Stimulsoft.Report.Components.StiText()
        Me.Text97.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0, 2, 0.4)
        Me.Text97.Guid = "8de5f68a29804b46a4518a30b28e89ad"
        Me.Text97.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text97.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text97.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text97.Name = "Text97"
        AddHandler Me.Text97.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text97__GetValue)
        Me.Text97.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text97.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text97.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text97.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text97.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text97.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text97.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text97.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text98
        '
        Me.Text98 = New Stimulsoft.Report.Components.StiText()
        Me.Text98.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8, 0, 2, 0.4)
        Me.Text98.Guid = "6a36126fd13541a5bf4e231eb0077578"
        Me.Text98.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text98.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text98.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text98.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text98.Name = "Text98"
        AddHandler Me.Text98.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text98__GetValue)
        Me.Text98.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text98.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text98.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text98.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text98.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text98.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text98.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text98.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text99
        '
        Me.Text99 = New Stimulsoft.Report.Components.StiText()
        Me.Text99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.8, 0, 1.8, 0.4)
        Me.Text99.Guid = "bf356740f3c942f7b951d5423001aaa0"
        Me.Text99.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text99.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text99.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text99.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text99.Name = "Text99"
        AddHandler Me.Text99.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text99__GetValue)
        Me.Text99.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text99.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text99.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text99.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text99.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text99.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text99.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text99.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer7
        '
        Me.Footer7 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 27, 7.2, 1.2)
        AddHandler Me.Footer7.BeforePrint, New System.EventHandler(AddressOf Footer7_Conditions)
        Me.Footer7.Guid = "3836d93c74f74d2398543cf35984544f"
        Me.Footer7.MaxHeight = 0
        Me.Footer7.MinHeight = 0
        Me.Footer7.Name = "Footer7"
        Me.Footer7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0, 1.8, 0.4)
        Me.Text16.Guid = "fb0fdbf34ebb49658134efa57e316c0d"
        Me.Text16.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text16.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text16.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText()
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.4, 1.8, 0.4)
        Me.Text24.Guid = "225c3ac231ed463c9da65433522ada28"
        Me.Text24.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text24.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text24.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text24__GetValue)
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text30
        '
        Me.Text30 = New Stimulsoft.Report.Components.StiText()
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 0, 4.4, 0.4)
        Me.Text30.Guid = "cefa5fdec68e44278cf8d4b18284df49"
        Me.Text30.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text30.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text30.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text30__GetValue)
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiCustomFormatService()
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text47
        '
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 0.4, 4.4, 0.4)
        Me.Text47.Guid = "ad68722e83f04f9a87669de03c335782"
        Me.Text47.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text47.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text47.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text47__GetValue)
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText()
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.8, 1.8, 0.4)
        Me.Text52.Guid = "19628330941e4bd78b7108ebd1341344"
        Me.Text52.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text52.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text52.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText()
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 0.8, 4.4, 0.4)
        Me.Text53.Guid = "1833d3dd9d9a4e46853405a029484b65"
        Me.Text53.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text53.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text53.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text53__GetValue)
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer8
        '
        Me.Footer8 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 29, 7.2, 1.8)
        AddHandler Me.Footer8.BeforePrint, New System.EventHandler(AddressOf Footer8_Conditions)
        Me.Footer8.Guid = "2dac219ae8964e4baefa74debf91b037"
        Me.Footer8.MaxHeight = 0
        Me.Footer8.MinHeight = 0
        Me.Footer8.Name = "Footer8"
        Me.Footer8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text56
        '
        Me.Text56 = New Stimulsoft.Report.Components.StiText()
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0, 2, 0.4)
        Me.Text56.Guid = "e6eadc1a99354d1383efcd357335a522"
        Me.Text56.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text56.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text56.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text56__GetValue)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text58
        '
        Me.Text58 = New Stimulsoft.Report.Components.StiText()
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.4, 2, 0.4)
        Me.Text58.Guid = "0447465a294b4a7aa0ef206ad1d88ab5"
        Me.Text58.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text58.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text58.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text58__GetValue)
        Me.Text58.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text58.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text62
        '
        Me.Text62 = New Stimulsoft.Report.Components.StiText()
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.2, 1.8, 0.4)
        Me.Text62.Guid = "832babfde71245b9aa8b78009325652e"
        Me.Text62.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text62.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text62.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text62__GetValue)
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text67
        '
        Me.Text67 = New Stimulsoft.Report.Components.StiText()
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 0, 1.6, 0.4)
        Me.Text67.Guid = "7501453e6179474f9fb945d73d83ccee"
        Me.Text67.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text67.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text67.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text67.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text67__GetValue)
        Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text68
        '
        Me.Text68 = New Stimulsoft.Report.Components.StiText()
        Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 0.4, 1.6, 0.4)
        Me.Text68.Guid = "eedee3edb90148f69fcc3f406a841628"
        Me.Text68.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text68.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text68.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text68.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text68.Name = "Text68"
        AddHandler Me.Text68.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text68__GetValue)
        Me.Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text68.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text68.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text69
        '
        Me.Text69 = New Stimulsoft.Report.Components.StiText()
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 1.2, 1.6, 0.4)
        Me.Text69.Guid = "8cf58c2ab67b4950b0c6340122291446"
        Me.Text69.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text69.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text69.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text69.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text69.Name = "Text69"
        AddHandler Me.Text69.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text69__GetValue)
        Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text70
        '
        Me.Text70 = New Stimulsoft.Report.Components.StiText()
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.8, 2, 0.4)
        Me.Text70.Guid = "8cabd7af82d040a49408663de7c277a7"
        Me.Text70.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text70.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text70.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text70.Name = "Text70"
        AddHandler Me.Text70.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text70__GetValue)
        Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text70.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text70.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 0.8, 1.6, 0.4)
        Me.Text54.Guid = "51cbe3cec9aa40da843f5e112975bd93"
        Me.Text54.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text54.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text54.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text54.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text54__GetValue)
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer9
        '
        Me.Footer9 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 31.6, 7.2, 1)
        AddHandler Me.Footer9.BeforePrint, New System.EventHandler(AddressOf Footer9_Conditions)
        Me.Footer9.Guid = "fa1d7df62c1a4bcaa95d151a78fb9bc9"
        Me.Footer9.MaxHeight = 0
        Me.Footer9.MinHeight = 0
        Me.Footer9.Name = "Footer9"
        Me.Footer9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text72
        '
        Me.Text72 = New Stimulsoft.Report.Components.StiText()
        Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0, 2.8, 0.4)
        Me.Text72.Guid = "b6d6aeb69e554f188f7b9cc9f98fe3af"
        Me.Text72.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text72.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text72.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text72.Name = "Text72"
        AddHandler Me.Text72.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text72__GetValue)
        Me.Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text72.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.InitializeComponent3()
    End Sub
End Class
