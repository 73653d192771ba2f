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
    Public Sub InitializeComponent3()
        '
        'Text72
        '
        Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text72.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text73
        '
        Me.Text73 = New Stimulsoft.Report.Components.StiText()
        Me.Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.4, 3, 0.4)
        Me.Text73.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text73.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text73.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text73.Name = "Text73"
        AddHandler Me.Text73.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text73__GetValue)
        Me.Text73.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text73.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text73.Guid = Nothing
        Me.Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text73.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text74
        '
        Me.Text74 = New Stimulsoft.Report.Components.StiText()
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.6, 0, 3.2, 0.4)
        Me.Text74.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text74.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text74.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text74.Name = "Text74"
        AddHandler Me.Text74.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text74__GetValue)
        Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text74.Guid = Nothing
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text75
        '
        Me.Text75 = New Stimulsoft.Report.Components.StiText()
        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.6, 0.4, 3.2, 0.4)
        Me.Text75.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text75.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text75.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text75.Name = "Text75"
        AddHandler Me.Text75.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text75__GetValue)
        Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text75.Guid = Nothing
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text75.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer10
        '
        Me.Footer10 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 33.4, 7.2, 0.8)
        Me.Footer10.MaxHeight = 0
        Me.Footer10.MinHeight = 0
        Me.Footer10.Name = "Footer10"
        Me.Footer10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text76
        '
        Me.Text76 = New Stimulsoft.Report.Components.StiText()
        Me.Text76.CanGrow = True
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0, 6.6, 0.8)
        Me.Text76.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text76.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text76.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text76.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text76__GetValue)
        Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text76.Guid = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Footer10.Guid = Nothing
        '
        'Footer12
        '
        Me.Footer12 = New Stimulsoft.Report.Components.StiFooterBand()
        Me.Footer12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 35, 7.2, 4.4)
        AddHandler Me.Footer12.BeforePrint, New System.EventHandler(AddressOf Footer12_Conditions)
        Me.Footer12.MaxHeight = 0
        Me.Footer12.MinHeight = 0
        Me.Footer12.Name = "Footer12"
        Me.Footer12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text86
        '
        Me.Text86 = New Stimulsoft.Report.Components.StiText()
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.6, 2.4, 0.4)
        Me.Text86.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text86.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text86.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text86.Name = "Text86"
        AddHandler Me.Text86.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text86__GetValue)
        Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text86.Guid = Nothing
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text87
        '
        Me.Text87 = New Stimulsoft.Report.Components.StiText()
        Me.Text87.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 2, 2.4, 0.4)
        Me.Text87.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text87.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text87.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text87.Name = "Text87"
        AddHandler Me.Text87.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text87__GetValue)
        Me.Text87.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text87.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text87.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text87.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text87.Guid = Nothing
        Me.Text87.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text87.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text87.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text87.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text88
        '
        Me.Text88 = New Stimulsoft.Report.Components.StiText()
        Me.Text88.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3, 1.6, 3.8, 0.4)
        Me.Text88.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text88.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text88.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text88.Name = "Text88"
        AddHandler Me.Text88.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text88__GetValue)
        Me.Text88.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text88.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text88.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text88.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text88.Guid = Nothing
        Me.Text88.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text88.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text88.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiCustomFormatService()
        Me.Text88.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text89
        '
        Me.Text89 = New Stimulsoft.Report.Components.StiText()
        Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3, 2, 3.8, 0.4)
        Me.Text89.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text89.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text89.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text89.Name = "Text89"
        AddHandler Me.Text89.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text89__GetValue)
        Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text89.Guid = Nothing
        Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text89.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text90
        '
        Me.Text90 = New Stimulsoft.Report.Components.StiText()
        Me.Text90.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0, 6.6, 0.4)
        Me.Text90.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text90.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text90.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text90.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text90.Name = "Text90"
        AddHandler Me.Text90.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text90__GetValue)
        Me.Text90.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text90.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text90.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text90.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text90.Guid = Nothing
        Me.Text90.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text90.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text90.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text90.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text91
        '
        Me.Text91 = New Stimulsoft.Report.Components.StiText()
        Me.Text91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.4, 6.6, 0.4)
        Me.Text91.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text91.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text91.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text91.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text91.Name = "Text91"
        AddHandler Me.Text91.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text91__GetValue)
        Me.Text91.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text91.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text91.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text91.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text91.Guid = Nothing
        Me.Text91.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text91.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text91.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text91.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text92
        '
        Me.Text92 = New Stimulsoft.Report.Components.StiText()
        Me.Text92.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.8, 2.4, 0.4)
        Me.Text92.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text92.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text92.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text92.Name = "Text92"
        AddHandler Me.Text92.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text92__GetValue)
        Me.Text92.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text92.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text92.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text92.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text92.Guid = Nothing
        Me.Text92.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text92.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text92.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text92.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text77
        '
        Me.Text77 = New Stimulsoft.Report.Components.StiText()
        Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3, 0.8, 3.8, 0.4)
        Me.Text77.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text77.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text77.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text77.Name = "Text77"
        AddHandler Me.Text77.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text77__GetValue)
        Me.Text77.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text77.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text77.Guid = Nothing
        Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text77.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text78
        '
        Me.Text78 = New Stimulsoft.Report.Components.StiText()
        Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.2, 2.4, 0.4)
        Me.Text78.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text78.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text78.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text78.Name = "Text78"
        AddHandler Me.Text78.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text78__GetValue)
        Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text78.Guid = Nothing
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text78.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text79
        '
        Me.Text79 = New Stimulsoft.Report.Components.StiText()
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3, 1.2, 3.8, 0.4)
        Me.Text79.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text79.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text79.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text79.Name = "Text79"
        AddHandler Me.Text79.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text79__GetValue)
        Me.Text79.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text79.Guid = Nothing
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text80
        '
        Me.Text80 = New Stimulsoft.Report.Components.StiText()
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 2.4, 2.4, 0.4)
        Me.Text80.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text80.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text80.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text80__GetValue)
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text80.Guid = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text81
        '
        Me.Text81 = New Stimulsoft.Report.Components.StiText()
        Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3, 2.4, 3.8, 0.4)
        Me.Text81.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text81.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text81.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text81.Name = "Text81"
        AddHandler Me.Text81.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text81__GetValue)
        Me.Text81.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text81.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text81.Guid = Nothing
        Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text81.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text82
        '
        Me.Text82 = New Stimulsoft.Report.Components.StiText()
        Me.Text82.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 4, 6.6, 0.4)
        Me.Text82.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text82.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text82.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text82.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text82.Name = "Text82"
        AddHandler Me.Text82.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text82__GetValue)
        Me.Text82.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text82.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text82.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text82.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text82.Guid = Nothing
        Me.Text82.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text82.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text82.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text82.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text83
        '
        Me.Text83 = New Stimulsoft.Report.Components.StiText()
        Me.Text83.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 2.8, 2.4, 0.4)
        Me.Text83.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text83.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text83.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text83.Name = "Text83"
        AddHandler Me.Text83.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text83__GetValue)
        Me.Text83.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text83.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text83.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text83.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text83.Guid = Nothing
        Me.Text83.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text83.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text83.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text83.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text84
        '
        Me.Text84 = New Stimulsoft.Report.Components.StiText()
        Me.Text84.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3, 2.8, 3.8, 0.4)
        Me.Text84.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text84.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text84.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text84.Name = "Text84"
        AddHandler Me.Text84.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text84__GetValue)
        Me.Text84.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text84.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text84.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text84.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0))
        Me.Text84.Guid = Nothing
        Me.Text84.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text84.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text84.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text84.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 4, 6.2, 0.0254)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine3.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.HorizontalLine3.Guid = Nothing
        Me.Footer12.Guid = Nothing
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Report_PrinterSettings
        '
        'Page1
        '
        Me.Page1.Page = Me.Page1
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        '
        'ReportTitle3
        '
        Me.ReportTitle3.Page = Me.Page1
        Me.ReportTitle3.Parent = Me.Page1
        '
        'Text63
        '
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.ReportTitle3
        '
        'ReportTitle7
        '
        Me.ReportTitle7.Page = Me.Page1
        Me.ReportTitle7.Parent = Me.Page1
        '
        'Text49
        '
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.ReportTitle7
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.ReportTitle7
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle7
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportTitle7
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.ReportTitle7
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.ReportTitle7
        '
        'Text18
        '
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.ReportTitle7
        '
        'Text100
        '
        Me.Text100.Page = Me.Page1
        Me.Text100.Parent = Me.ReportTitle7
        '
        'Text21
        '
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.ReportTitle7
        '
        'ReportTitle2
        '
        Me.ReportTitle2.Page = Me.Page1
        Me.ReportTitle2.Parent = Me.Page1
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.ReportTitle2
        '
        'Text50
        '
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.ReportTitle2
        '
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.ReportTitle2
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportTitle2
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.ReportTitle2
        '
        'Text45
        '
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.ReportTitle2
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle2
        '
        'Text51
        '
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.ReportTitle2
        '
        'Text33
        '
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.ReportTitle2
        '
        'Text34
        '
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.ReportTitle2
        '
        'Text61
        '
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.ReportTitle2
        '
        'Text64
        '
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.ReportTitle2
        '
        'Text65
        '
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.ReportTitle2
        '
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.ReportTitle2
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.ReportTitle2
        '
        'Text55
        '
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.ReportTitle2
        '
        'Text43
        '
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.ReportTitle2
        '
        'HorizontalLine4
        '
        Me.HorizontalLine4.Page = Me.Page1
        Me.HorizontalLine4.Parent = Me.ReportTitle2
        '
        'Text35
        '
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.Page1
        '
        'Text29
        '
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.Page1
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        '
        'Text42
        '
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.GroupHeader1
        '
        'Text23
        '
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupHeader1
        '
        'Text44
        '
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.GroupHeader1
        '
        'Text106
        '
        Me.Text106.Page = Me.Page1
        Me.Text106.Parent = Me.GroupHeader1
        '
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        '
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        '
        'Text41
        '
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Data1
        '
        'Text105
        '
        Me.Text105.Page = Me.Page1
        Me.Text105.Parent = Me.Data1
        '
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        '
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Data1
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.Data1
        '
        'Text71
        '
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.Data1
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.GroupFooter1
        '
        'Footer6
        '
        Me.Footer6.Page = Me.Page1
        Me.Footer6.Parent = Me.Page1
        '
        'Text19
        '
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Footer6
        '
        'Text22
        '
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.Footer6
        '
        'Text32
        '
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.Footer6
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Footer6
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Footer6
        '
        'Text101
        '
        Me.Text101.Page = Me.Page1
        Me.Text101.Parent = Me.Footer6
        '
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.Footer6
        '
        'Text31
        '
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Footer6
        '
        'Text36
        '
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.Footer6
        '
        'Text37
        '
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.Footer6
        '
        'Text38
        '
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.Footer6
        '
        'Footer16
        '
        Me.Footer16.Page = Me.Page1
        Me.Footer16.Parent = Me.Page1
        '
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.Footer16
        '
        'Text39
        '
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Footer16
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.Footer16
        '
        'HorizontalLine7
        '
        Me.HorizontalLine7.Page = Me.Page1
        Me.HorizontalLine7.Parent = Me.Footer16
        '
        'Footer19
        '
        Me.Footer19.Page = Me.Page1
        Me.Footer19.Parent = Me.Page1
        '
        'Text104
        '
        Me.Text104.Page = Me.Page1
        Me.Text104.Parent = Me.Footer19
        '
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Footer19
        '
        'Data2
        '
        Me.Data2.Page = Me.Page1
        Me.Data2.Parent = Me.Page1
        '
        'Text66
        '
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.Data2
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.Data2
        '
        'Footer1
        '
        Me.Footer1.Page = Me.Page1
        Me.Footer1.Parent = Me.Page1
        '
        'Text149
        '
        Me.Text149.Page = Me.Page1
        Me.Text149.Parent = Me.Footer1
        '
        'Text107
        '
        Me.Text107.Page = Me.Page1
        Me.Text107.Parent = Me.Footer1
        '
        'Footer14
        '
        Me.Footer14.Page = Me.Page1
        Me.Footer14.Parent = Me.Page1
        '
        'Text85
        '
        Me.Text85.Page = Me.Page1
        Me.Text85.Parent = Me.Footer14
        '
        'Text93
        '
        Me.Text93.Page = Me.Page1
        Me.Text93.Parent = Me.Footer14
        '
        'HorizontalLine5
        '
        Me.HorizontalLine5.Page = Me.Page1
        Me.HorizontalLine5.Parent = Me.Footer14
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6.Page = Me.Page1
        Me.HorizontalLine6.Parent = Me.Footer14
        '
        'Header2
        '
        Me.Header2.Page = Me.Page1
        Me.Header2.Parent = Me.Page1
        '
        'Text94
        '
        Me.Text94.Page = Me.Page1
        Me.Text94.Parent = Me.Header2
        '
        'Text95
        '
        Me.Text95.Page = Me.Page1
        Me.Text95.Parent = Me.Header2
        '
        'Text96
        '
        Me.Text96.Page = Me.Page1
        Me.Text96.Parent = Me.Header2
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8.Page = Me.Page1
        Me.HorizontalLine8.Parent = Me.Header2
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Page = Me.Page1
        Me.GroupHeader3.Parent = Me.Page1
        '
        'Data4
        '
        Me.Data4.Page = Me.Page1
        Me.Data4.Parent = Me.Page1
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Page = Me.Page1
        Me.GroupFooter3.Parent = Me.Page1
        '
        'Text97
        '
        Me.Text97.Page = Me.Page1
        Me.Text97.Parent = Me.GroupFooter3
        '
        'Text98
        '
        Me.Text98.Page = Me.Page1
        Me.Text98.Parent = Me.GroupFooter3
        '
        'Text99
        '
        Me.Text99.Page = Me.Page1
        Me.Text99.Parent = Me.GroupFooter3
        '
        'Footer7
        '
        Me.Footer7.Page = Me.Page1
        Me.Footer7.Parent = Me.Page1
        '
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Footer7
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Footer7
        '
        'Text30
        '
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.Footer7
        '
        'Text47
        '
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.Footer7
        '
        'Text52
        '
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.Footer7
        '
        'Text53
        '
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.Footer7
        '
        'Footer8
        '
        Me.Footer8.Page = Me.Page1
        Me.Footer8.Parent = Me.Page1
        '
        'Text56
        '
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.Footer8
        '
        'Text58
        '
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.Footer8
        '
        'Text62
        '
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Footer8
        '
        'Text67
        '
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.Footer8
        '
        'Text68
        '
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.Footer8
        '
        'Text69
        '
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.Footer8
        '
        'Text70
        '
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.Footer8
        '
        'Text54
        '
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.Footer8
        '
        'Footer9
        '
        Me.Footer9.Page = Me.Page1
        Me.Footer9.Parent = Me.Page1
        '
        'Text72
        '
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.Footer9
        '
        'Text73
        '
        Me.Text73.Page = Me.Page1
        Me.Text73.Parent = Me.Footer9
        '
        'Text74
        '
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.Footer9
        '
        'Text75
        '
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.Footer9
        '
        'Footer10
        '
        Me.Footer10.Page = Me.Page1
        Me.Footer10.Parent = Me.Page1
        '
        'Text76
        '
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.Footer10
        '
        'Footer12
        '
        Me.Footer12.Page = Me.Page1
        Me.Footer12.Parent = Me.Page1
        '
        'Text86
        '
        Me.Text86.Page = Me.Page1
        Me.Text86.Parent = Me.Footer12
        '
        'Text87
        '
        Me.Text87.Page = Me.Page1
        Me.Text87.Parent = Me.Footer12
        '
        'Text88
        '
        Me.Text88.Page = Me.Page1
        Me.Text88.Parent = Me.Footer12
        '
        'Text89
        '
        Me.Text89.Page = Me.Page1
        Me.Text89.Parent = Me.Footer12
        '
        'Text90
        '
        Me.Text90.Page = Me.Page1
        Me.Text90.Parent = Me.Footer12
        '
        'Text91
        '
        Me.Text91.Page = Me.Page1
        Me.Text91.Parent = Me.Footer12
        '
        'Text92
        '
        Me.Text92.Page = Me.Page1
        Me.Text92.Parent = Me.Footer12
        '
        'Text77
        '
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.Footer12
        '
        'Text78
        '
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.Footer12
        '
        'Text79
        '
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.Footer12
        '
        'Text80
        '
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.Footer12
        '
        'Text81
        '
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.Footer12
        '
        'Text82
        '
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.Footer12
        '
        'Text83
        '
        Me.Text83.Page = Me.Page1
        Me.Text83.Parent = Me.Footer12
        '
        'Text84
        '
        Me.Text84.Page = Me.Page1
        Me.Text84.Parent = Me.Footer12
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.Footer12
        '
        'Data1__BeginRender
        '
        AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Data1__BeginRender)
        '
        'Data1__Rendering
        '
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Data1__Rendering)
        '
        'Data1__EndRender
        '
        AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Data1__EndRender)
        '
        'GroupHeader3__BeginRender
        '
        AddHandler Me.GroupHeader3.BeginRender, New System.EventHandler(AddressOf GroupHeader3__BeginRender)
        '
        'GroupHeader3__EndRender
        '
        AddHandler Me.GroupHeader3.EndRender, New System.EventHandler(AddressOf GroupHeader3__EndRender)
        '
        'Data4__Rendering
        '
        AddHandler Me.Data4.Rendering, New System.EventHandler(AddressOf Data4__Rendering)
        '
        '_dataTotals
        '
        Me.AggregateFunctions = New Object() {Me.Text19_Sum, Me.Text101_Sum, Me.Text98_Sum, Me.Text99_Sum}
        '
        'Report
        '
        Me.ReportTitle3.Components.Clear()
        Me.ReportTitle3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text63})
        Me.ReportTitle7.Components.Clear()
        Me.ReportTitle7.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text49, Me.Text1, Me.Text2, Me.Text3, Me.Text25, Me.Text26, Me.Text18, Me.Text100, Me.Text21})
        Me.ReportTitle2.Components.Clear()
        Me.ReportTitle2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text6, Me.Text50, Me.Text4, Me.Text5, Me.Text10, Me.Text45, Me.Text46, Me.Text51, Me.Text33, Me.Text34, Me.Text61, Me.Text64, Me.Text65, Me.Text17, Me.Text15, Me.Text55, Me.Text43, Me.HorizontalLine4})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text42, Me.Text23, Me.Text44, Me.Text106})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text8, Me.Text9, Me.Text41, Me.Text105, Me.Text12, Me.Text40, Me.Text7, Me.Text71})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HorizontalLine2})
        Me.Footer6.Components.Clear()
        Me.Footer6.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text19, Me.Text22, Me.Text32, Me.Text13, Me.Text14, Me.Text101, Me.Text28, Me.Text31, Me.Text36, Me.Text37, Me.Text38})
        Me.Footer16.Components.Clear()
        Me.Footer16.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text20, Me.Text39, Me.HorizontalLine1, Me.HorizontalLine7})
        Me.Footer19.Components.Clear()
        Me.Footer19.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text104, Me.Text11})
        Me.Data2.Components.Clear()
        Me.Data2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text66, Me.Text27})
        Me.Footer1.Components.Clear()
        Me.Footer1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text149, Me.Text107})
        Me.Footer14.Components.Clear()
        Me.Footer14.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text85, Me.Text93, Me.HorizontalLine5, Me.HorizontalLine6})
        Me.Header2.Components.Clear()
        Me.Header2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text94, Me.Text95, Me.Text96, Me.HorizontalLine8})
        Me.GroupFooter3.Components.Clear()
        Me.GroupFooter3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text97, Me.Text98, Me.Text99})
        Me.Footer7.Components.Clear()
        Me.Footer7.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text24, Me.Text30, Me.Text47, Me.Text52, Me.Text53})
        Me.Footer8.Components.Clear()
        Me.Footer8.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text56, Me.Text58, Me.Text62, Me.Text67, Me.Text68, Me.Text69, Me.Text70, Me.Text54})
        Me.Footer9.Components.Clear()
        Me.Footer9.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text72, Me.Text73, Me.Text74, Me.Text75})
        Me.Footer10.Components.Clear()
        Me.Footer10.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text76})
        Me.Footer12.Components.Clear()
        Me.Footer12.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text86, Me.Text87, Me.Text88, Me.Text89, Me.Text90, Me.Text91, Me.Text92, Me.Text77, Me.Text78, Me.Text79, Me.Text80, Me.Text81, Me.Text82, Me.Text83, Me.Text84, Me.HorizontalLine3})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle3, Me.ReportTitle7, Me.ReportTitle2, Me.Text35, Me.Text29, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.Footer6, Me.Footer16, Me.Footer19, Me.Data2, Me.Footer1, Me.Footer14, Me.Header2, Me.GroupHeader3, Me.Data4, Me.GroupFooter3, Me.Footer7, Me.Footer8, Me.Footer9, Me.Footer10, Me.Footer12})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        '
        'CashSales
        '
        Me.CashSales.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentNo", "DocumentNo", "DocumentNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CardID", "CardID", "CardID", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentDate", "DocumentDate", "DocumentDate", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("SalesPerson", "SalesPerson", "SalesPerson", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Amount", "Amount", "Amount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("BillDiscount", "BillDiscount", "BillDiscount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("BillItemDiscount", "BillItemDiscount", "BillItemDiscount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Tax", "Tax", "Tax", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Remark", "Remark", "Remark", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Terminal", "Terminal", "Terminal", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Cash", "Cash", "Cash", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Cashier", "Cashier", "Cashier", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("TotalQty", "TotalQty", "TotalQty", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Change", "Change", "Change", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentTime", "DocumentTime", "DocumentTime", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Card", "Card", "Card", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Other", "Other", "Other", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CardNo", "CardNo", "CardNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CardNoLast4", "CardNoLast4", "CardNoLast4", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("BankCharges", "BankCharges", "BankCharges", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ApprovalCode", "ApprovalCode", "ApprovalCode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CardType", "CardType", "CardType", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("TableNo", "TableNo", "TableNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Tax1", "Tax1", "Tax1", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Point1", "Point1", "Point1", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Point2", "Point2", "Point2", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Point3", "Point3", "Point3", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Points", "Points", "Points", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PointAmount", "PointAmount", "PointAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Point4", "Point4", "Point4", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("NetAmount", "NetAmount", "NetAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("NetAmountWithBankCharges", "NetAmountWithBankCharges", "NetAmountWithBankCharges", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PointCollect", "PointCollect", "PointCollect", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Status", "Status", "Status", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Pax", "Pax", "Pax", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CentBalance", "CentBalance", "CentBalance", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PrintCount", "PrintCount", "PrintCount", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("HoldPrintCount", "HoldPrintCount", "HoldPrintCount", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("OrderSeq", "OrderSeq", "OrderSeq", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Deposit", "Deposit", "Deposit", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsDepositVoid", "IsDepositVoid", "IsDepositVoid", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsDepositRefund", "IsDepositRefund", "IsDepositRefund", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CollectionDate", "CollectionDate", "CollectionDate", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositRemark", "DepositRemark", "DepositRemark", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositCash", "DepositCash", "DepositCash", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositCard", "DepositCard", "DepositCard", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositOther", "DepositOther", "DepositOther", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemNo", "ItemNo", "ItemNo", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StockID", "StockID", "StockID", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CreateBy", "CreateBy", "CreateBy", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Createdate", "Createdate", "Createdate", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PriceModifier", "PriceModifier", "PriceModifier", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Price", "Price", "Price", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscount", "ItemDiscount", "ItemDiscount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Notes", "Notes", "Notes", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Barcode", "Barcode", "Barcode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Uom", "Uom", "Uom", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Qty", "Qty", "Qty", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint1", "StkPoint1", "StkPoint1", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint2", "StkPoint2", "StkPoint2", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint3", "StkPoint3", "StkPoint3", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsPwp", "IsPwp", "IsPwp", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("MixID", "MixID", "MixID", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsFreeOne", "IsFreeOne", "IsFreeOne", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("FOC", "FOC", "FOC", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("RecNo", "RecNo", "RecNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemAmount", "ItemAmount", "ItemAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemAmountModifier", "ItemAmountModifier", "ItemAmountModifier", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemTotal", "ItemTotal", "ItemTotal", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemTotalModifier", "ItemTotalModifier", "ItemTotalModifier", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Savings", "Savings", "Savings", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("TotalSavings", "TotalSavings", "TotalSavings", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscPercent", "ItemDiscPercent", "ItemDiscPercent", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StkPoint4", "StkPoint4", "StkPoint4", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StkPointAmt", "StkPointAmt", "StkPointAmt", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PromoPrice", "PromoPrice", "PromoPrice", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PositionNo", "PositionNo", "PositionNo", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Type", "Type", "Type", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ModifierGroup", "ModifierGroup", "ModifierGroup", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CustomerName", "CustomerName", "CustomerName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("MemberNo", "MemberNo", "MemberNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CreateByName", "CreateByName", "CreateByName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Address1", "Address1", "Address1", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Address2", "Address2", "Address2", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Address3", "Address3", "Address3", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Address4", "Address4", "Address4", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("tel1", "tel1", "tel1", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("tel2", "tel2", "tel2", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("fax", "fax", "fax", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("contact1", "contact1", "contact1", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("contact2", "contact2", "contact2", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("email", "email", "email", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PointBal1", "PointBal1", "PointBal1", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PointBal2", "PointBal2", "PointBal2", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("MemberPointBal", "MemberPointBal", "MemberPointBal", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("SalesPersonName", "SalesPersonName", "SalesPersonName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CashierName", "CashierName", "CashierName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ISBN", "ISBN", "ISBN", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StkDesp", "StkDesp", "StkDesp", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StkDesp1", "StkDesp1", "StkDesp1", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PointsCollected", "PointsCollected", "PointsCollected", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("TotalPoint", "TotalPoint", "TotalPoint", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Total", "Total", "Total", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CashRec", "CashRec", "CashRec", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CardRec", "CardRec", "CardRec", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("OtherRec", "OtherRec", "OtherRec", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CashChange", "CashChange", "CashChange", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("GovtTax", "GovtTax", "GovtTax", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("SvcChg", "SvcChg", "SvcChg", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("RndSenAdj", "RndSenAdj", "RndSenAdj", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositRec", "DepositRec", "DepositRec", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ToPrint", "ToPrint", "ToPrint", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PrintLineNo", "PrintLineNo", "PrintLineNo", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsModifier", "IsModifier", "IsModifier", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("SMCode", "SMCode", "SMCode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("VoucherCount", "VoucherCount", "VoucherCount", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("BillDiscDesc", "BillDiscDesc", "BillDiscDesc", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscDesc", "ItemDiscDesc", "ItemDiscDesc", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardNo", "InCardNo", "InCardNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IncardName", "IncardName", "IncardName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardOpenPointBalance", "InCardOpenPointBalance", "InCardOpenPointBalance", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardPointCollect", "InCardPointCollect", "InCardPointCollect", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardPointBalance", "InCardPointBalance", "InCardPointBalance", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardAmountAvailable", "InCardAmountAvailable", "InCardAmountAvailable", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardSaleApprovalNo", "InCardSaleApprovalNo", "InCardSaleApprovalNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardRedeemApprovalNo", "InCardRedeemApprovalNo", "InCardRedeemApprovalNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardRedeemAmount", "InCardRedeemAmount", "InCardRedeemAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardPointRedeem", "InCardPointRedeem", "InCardPointRedeem", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardRenewalYear", "InCardRenewalYear", "InCardRenewalYear", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardRenewalApprovalNo", "InCardRenewalApprovalNo", "InCardRenewalApprovalNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("InCardRenewalExpiry", "InCardRenewalExpiry", "InCardRenewalExpiry", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("MifareCardNo", "MifareCardNo", "MifareCardNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("MifareOpenValue", "MifareOpenValue", "MifareOpenValue", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("MifareBalanceValue", "MifareBalanceValue", "MifareBalanceValue", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("MifareValue", "MifareValue", "MifareValue", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ReceiptNo", "ReceiptNo", "ReceiptNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountReason", "DiscountReason", "DiscountReason", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsGstReg", "IsGstReg", "IsGstReg", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("FGSTRate", "FGSTRate", "FGSTRate", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Tax1WGST", "Tax1WGST", "Tax1WGST", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemPriceWGST", "ItemPriceWGST", "ItemPriceWGST", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemGSTAmt", "ItemGSTAmt", "ItemGSTAmt", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemDiscountWGST", "ItemDiscountWGST", "ItemDiscountWGST", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemTotalWGST", "ItemTotalWGST", "ItemTotalWGST", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemGSTRate", "ItemGSTRate", "ItemGSTRate", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemGSTTaxCode", "ItemGSTTaxCode", "ItemGSTTaxCode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("GSTFullTaxInvCompanyName", "GSTFullTaxInvCompanyName", "GSTFullTaxInvCompanyName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("GSTFullTaxInvCompanyAddress", "GSTFullTaxInvCompanyAddress", "GSTFullTaxInvCompanyAddress", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("GSTFullTaxInvCompanyBRN", "GSTFullTaxInvCompanyBRN", "GSTFullTaxInvCompanyBRN", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Tax1fGstAmt", "Tax1fGstAmt", "Tax1fGstAmt", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositDocNo", "DepositDocNo", "DepositDocNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositDate", "DepositDate", "DepositDate", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositAmount", "DepositAmount", "DepositAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ServerName", "ServerName", "ServerName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositNo", "DepositNo", "DepositNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("fGstAmt", "fGstAmt", "fGstAmt", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("GSTComAmt", "GSTComAmt", "GSTComAmt", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsFreeDiffItem", "IsFreeDiffItem", "IsFreeDiffItem", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsRangeDisc", "IsRangeDisc", "IsRangeDisc", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsRangeDiscPercent", "IsRangeDiscPercent", "IsRangeDiscPercent", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsStkGiveFreeDiffItem", "IsStkGiveFreeDiffItem", "IsStkGiveFreeDiffItem", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mAcPaymentCode", "mAcPaymentCode", "mAcPaymentCode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mAmount", "mAmount", "mAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mApprovalCode", "mApprovalCode", "mApprovalCode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mBankCharges", "mBankCharges", "mBankCharges", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mCardNo", "mCardNo", "mCardNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mDocumentNo", "mDocumentNo", "mDocumentNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("RangeDiscAmt", "RangeDiscAmt", "RangeDiscAmt", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("RangeDiscValue", "RangeDiscValue", "RangeDiscValue", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("sIsGSTCom", "sIsGSTCom", "sIsGSTCom", GetType(String))})
        Me.DataSources.Add(Me.CashSales)
        '
        'CashSales1
        '
        Me.CashSales1.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("Terminal", "Terminal", "Terminal", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ReceiptNo", "ReceiptNo", "ReceiptNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("VoucherNo", "VoucherNo", "VoucherNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Amount", "Amount", "Amount", GetType(Decimal))})
        Me.DataSources.Add(Me.CashSales1)
        '
        'CashSales2
        '
        Me.CashSales2.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("IsMaskCardNum", "IsMaskCardNum", "IsMaskCardNum", GetType(String))})
        Me.DataSources.Add(Me.CashSales2)
        '
        'CashSales3
        '
        Me.CashSales3.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("mDocumentNo", "mDocumentNo", "mDocumentNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mPaymentType", "mPaymentType", "mPaymentType", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mAmount", "mAmount", "mAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mCardNo", "mCardNo", "mCardNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mCardNoAlwaysMask", "mCardNoAlwaysMask", "mCardNoAlwaysMask", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mApprovalCode", "mApprovalCode", "mApprovalCode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mBankCharges", "mBankCharges", "mBankCharges", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("mPaymentDesc", "mPaymentDesc", "mPaymentDesc", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Column1", "Column1", "Column1", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("cardno", "cardno", "cardno", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("PaymentType", "PaymentType", "PaymentType", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CardName", "CardName", "CardName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositNo", "DepositNo", "DepositNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositTime", "DepositTime", "DepositTime", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CreateBy", "CreateBy", "CreateBy", GetType(String))})
        Me.DataSources.Add(Me.CashSales3)
        '
        'SysCompanyProfile
        '
        Me.SysCompanyProfile.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("CompanyID", "CompanyID", "CompanyID", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CompanyName", "CompanyName", "CompanyName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ROCNo", "ROCNo", "ROCNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Address1", "Address1", "Address1", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Address2", "Address2", "Address2", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Address3", "Address3", "Address3", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Address4", "Address4", "Address4", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("TelNo", "TelNo", "TelNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("FaxNo", "FaxNo", "FaxNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("EmailAddress", "EmailAddress", "EmailAddress", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("WebSite", "WebSite", "WebSite", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CreatedBy", "CreatedBy", "CreatedBy", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CreatedDate", "CreatedDate", "CreatedDate", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("EditedBy", "EditedBy", "EditedBy", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("EditDate", "EditDate", "EditDate", GetType(Date)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("GSTCode", "GSTCode", "GSTCode", GetType(String))})
        Me.DataSources.Add(Me.SysCompanyProfile)
        '
        'CashSales4
        '
        Me.CashSales4.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentNo", "DocumentNo", "DocumentNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountCodeItem", "DiscountCodeItem", "DiscountCodeItem", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountDescItem", "DiscountDescItem", "DiscountDescItem", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Barcode", "Barcode", "Barcode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Notes", "Notes", "Notes", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StockId", "StockId", "StockId", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Uom", "Uom", "Uom", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Qty", "Qty", "Qty", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Price", "Price", "Price", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("Discount", "Discount", "Discount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemAmount", "ItemAmount", "ItemAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("ItemTotal", "ItemTotal", "ItemTotal", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountCodeBill", "DiscountCodeBill", "DiscountCodeBill", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountDescBill", "DiscountDescBill", "DiscountDescBill", GetType(String))})
        Me.DataSources.Add(Me.CashSales4)
        '
        'CashSales5
        '
        Me.CashSales5.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentNo", "DocumentNo", "DocumentNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("AcGstTaxCode", "AcGstTaxCode", "AcGstTaxCode", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("fGSTRate", "fGSTRate", "fGSTRate", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("TaxableAmount", "TaxableAmount", "TaxableAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("fGSTAmtDisplay", "fGSTAmtDisplay", "fGSTAmtDisplay", GetType(Decimal))})
        Me.DataSources.Add(Me.CashSales5)
    End Sub
End Class
