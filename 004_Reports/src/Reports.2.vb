Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Engine
Imports Stimulsoft.Base.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Report.Export

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    Public Sub InitializeComponent2()
        Me.Footer1 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Text21 = New Stimulsoft.Report.Components.StiText
        Me.Text29 = New Stimulsoft.Report.Components.StiText
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        Me.Text32 = New Stimulsoft.Report.Components.StiText
        Me.Text39 = New Stimulsoft.Report.Components.StiText
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        Me.Text60 = New Stimulsoft.Report.Components.StiText
        Me.Text61 = New Stimulsoft.Report.Components.StiText
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        Me.Text62 = New Stimulsoft.Report.Components.StiText
        Me.Text63 = New Stimulsoft.Report.Components.StiText
        Me.Footer6 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Text4 = New Stimulsoft.Report.Components.StiText
        Me.Text33 = New Stimulsoft.Report.Components.StiText
        Me.Footer7 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Text56 = New Stimulsoft.Report.Components.StiText
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Footer2 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Text64 = New Stimulsoft.Report.Components.StiText
        Me.Text65 = New Stimulsoft.Report.Components.StiText
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.Footer8 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Text54 = New Stimulsoft.Report.Components.StiText
        Me.Text55 = New Stimulsoft.Report.Components.StiText
        Me.Header1 = New Stimulsoft.Report.Components.StiHeaderBand
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text20 = New Stimulsoft.Report.Components.StiText
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.HorizontalLine5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.Text23 = New Stimulsoft.Report.Components.StiText
        Me.Text66 = New Stimulsoft.Report.Components.StiText
        Me.Text67 = New Stimulsoft.Report.Components.StiText
        '
        'Footer1
        '
        Me.Footer1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 15.4, 7.2, 2.0)
        Me.Footer1.Guid = "495cc7aee8c748a0b04c4ab1a96c2d9b"
        Me.Footer1.MaxHeight = 0.0
        Me.Footer1.MinHeight = 0.0
        Me.Footer1.Name = "Footer1"
        Me.Footer1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text21
        '
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.0, 2.0, 0.4)
        Me.Text21.Guid = "1c72d275bce44b5d91f6d979f62a3bd8"
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text21.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text21.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text21.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text29
        '
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.0, 4.4, 0.4)
        Me.Text29.Guid = "5cb359371f36496f8041c356497d2687"
        Me.Text29.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text29.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text29.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text29.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text29.Name = "Text29"
        AddHandler Me.Text29.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text30
        '
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.4, 4.4, 0.4)
        Me.Text30.Guid = "a6b5dfcb96e94a3d8669a986def1a7eb"
        Me.Text30.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text30.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text30.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text30.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text30__GetValue)
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text32
        '
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.4, 2.0, 0.4)
        Me.Text32.Guid = "153914f94e9142c6966ba6b916731c69"
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text32.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text32.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text32__GetValue)
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text39
        '
        Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.8, 4.4, 0.4)
        Me.Text39.Guid = "d836d9cec9084d75bbc9512265e5e41b"
        Me.Text39.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text39.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text39.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text39.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text39.Name = "Text39"
        AddHandler Me.Text39.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text39__GetValue)
        Me.Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text39.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.8, 2.0, 0.4)
        Me.Text43.Guid = "296c0f4cc0084ae9af5dee75f961d589"
        Me.Text43.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text43.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text43.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text43.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text60
        '
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 1.2, 4.4, 0.4)
        Me.Text60.Guid = "5f0534e2fab9405a9a4ab95e4ce0e91b"
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text60.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text60.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text60.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text60__GetValue)
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text61
        '
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1.2, 2.0, 0.4)
        Me.Text61.Guid = "faf378fdba254fa49befdf57dd2cbdfe"
        Me.Text61.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text61.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text61.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text61.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text61__GetValue)
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.Top Or Stimulsoft.Base.Drawing.StiBorderSides.Bottom), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text31
        '
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 1.6, 4.4, 0.4)
        Me.Text31.Guid = "a03a4aebd25a44f5aa010700389e5351"
        Me.Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text31.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text31.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text31.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text62
        '
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1.6, 2.0, 0.4)
        Me.Text62.Guid = "9d9b8593a9234a0a9d0831a2fc0bd8f5"
        Me.Text62.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text62.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text62.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text62.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text62__GetValue)
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text63
        '
        Me.Text63.CanGrow = True
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, 0.4, 0.6, 0.4)
        Me.Text63.Guid = "de75706ac079416fa646152919e0a35f"
        Me.Text63.HideZeros = True
        Me.Text63.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text63.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text63.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text63__GetValue)
        Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer6
        '
        Me.Footer6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 18.2, 7.2, 0.0)
        Me.Footer6.Guid = "9c170cdb16dc43bb9daeec0b6bbd3cad"
        Me.Footer6.MaxHeight = 0.0
        Me.Footer6.MinHeight = 0.0
        Me.Footer6.Name = "Footer6"
        Me.Footer6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text4
        '
        AddHandler Me.Text4.BeforePrint, New System.EventHandler(AddressOf Me.Text4_Conditions)
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 0.0, 3.0, 0.4)
        Me.Text4.Guid = "d2529d9b65a842e396ce458628ec2c21"
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text4.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text4.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text4.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text33
        '
        AddHandler Me.Text33.BeforePrint, New System.EventHandler(AddressOf Me.Text33_Conditions)
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.0, 1.8, 0.4)
        Me.Text33.Guid = "35d3c8192ff442078751999e0d73bacf"
        Me.Text33.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text33.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text33.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text33.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer7
        '
        Me.Footer7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 19.0, 7.2, 0.4)
        Me.Footer7.Guid = "d41603db87054dc2a75ea23b3fe43175"
        Me.Footer7.MaxHeight = 0.0
        Me.Footer7.MinHeight = 0.0
        Me.Footer7.Name = "Footer7"
        Me.Footer7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text56
        '
        AddHandler Me.Text56.BeforePrint, New System.EventHandler(AddressOf Me.Text56_Conditions)
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 0.0, 3.0, 0.4)
        Me.Text56.Guid = "a13d565677b8441bb5b0b1cd5186edcd"
        Me.Text56.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text56.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text56.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text56.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text56__GetValue)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text56.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text18
        '
        AddHandler Me.Text18.BeforePrint, New System.EventHandler(AddressOf Me.Text18_Conditions)
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.0, 1.8, 0.4)
        Me.Text18.Guid = "1a932fa6d31740739158f7ef6b16d4ab"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text18.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text18.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text18.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Footer2
        '
        Me.Footer2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 20.2, 7.2, 0.8)
        Me.Footer2.Guid = "ecfe44940ae547418c8333f6173440e3"
        Me.Footer2.MaxHeight = 0.0
        Me.Footer2.MinHeight = 0.0
        Me.Footer2.Name = "Footer2"
        Me.Footer2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text64
        '
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 0.2, 3.0, 0.6)
        Me.Text64.Guid = "08183f6c1dab4033a47f7416a3158c53"
        Me.Text64.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text64.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text64.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text64.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text64__GetValue)
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text64.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text65
        '
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.2, 2.0, 0.6)
        Me.Text65.Guid = "f2921f1478494bf6b1ee3197fd24a99c"
        Me.Text65.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text65.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text65.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text65.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text65.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.8, 6.8, 0.0254)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Guid = "6d3466a8126f47a4a072ffe76f296cc8"
        Me.HorizontalLine2.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.HorizontalLine2.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'HorizontalLine4
        '
        Me.HorizontalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.0, 6.8, 0.0254)
        Me.HorizontalLine4.Color = System.Drawing.Color.Black
        Me.HorizontalLine4.Guid = "1675b30c69bb41d9826a41c9b75f8f19"
        Me.HorizontalLine4.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.HorizontalLine4.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.HorizontalLine4.Name = "HorizontalLine4"
        Me.HorizontalLine4.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'Footer8
        '
        AddHandler Me.Footer8.BeforePrint, New System.EventHandler(AddressOf Me.Footer8_Conditions)
        Me.Footer8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 21.8, 7.2, 0.6)
        Me.Footer8.Guid = "54d26b2f7af54caf96b2c60721ef4d6d"
        Me.Footer8.MaxHeight = 0.0
        Me.Footer8.MinHeight = 0.0
        Me.Footer8.Name = "Footer8"
        Me.Footer8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text54
        '
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.0, 0.0, 2.6, 0.6)
        Me.Text54.Guid = "acc54b283c8e4f0db19e27efb6898e4b"
        Me.Text54.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text54.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text54.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text54.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text54__GetValue)
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text54.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text55
        '
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.0, 1.8, 0.6)
        Me.Text55.Guid = "e15f2da3b36c494ebad920832f118614"
        Me.Text55.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text55.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text55.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text55.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text55__GetValue)
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text55.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(CType((Stimulsoft.Base.Drawing.StiBorderSides.Top Or Stimulsoft.Base.Drawing.StiBorderSides.Bottom), Stimulsoft.Base.Drawing.StiBorderSides), System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Header1
        '
        Me.Header1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 23.2, 7.2, 0.8)
        Me.Header1.Guid = "c71855fc711d4cd09754f813b35a548e"
        Me.Header1.MaxHeight = 0.0
        Me.Header1.MinHeight = 0.0
        Me.Header1.Name = "Header1"
        Me.Header1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Header1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text19
        '
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.4, 2.2, 0.4)
        Me.Text19.Guid = "ea915972b0dc40b7b14584ac1b64a233"
        Me.Text19.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text19.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text19.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text20
        '
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.0, 0.4, 1.8, 0.4)
        Me.Text20.Guid = "aae4defffbf2492a83255a2932207f6b"
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text20.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text20.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text20.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text22
        '
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.4, 0.4, 1.4, 0.4)
        Me.Text22.Guid = "5fcb82aa22c34d418b1b0ae49dd9eaa1"
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text22.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text22.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text22.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine5
        '
        Me.HorizontalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.8, 7.0, 0.0254)
        Me.HorizontalLine5.Color = System.Drawing.Color.Black
        Me.HorizontalLine5.Guid = "c394a64a237246b78f2e8aaa253d9f03"
        Me.HorizontalLine5.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.HorizontalLine5.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.HorizontalLine5.Name = "HorizontalLine5"
        Me.HorizontalLine5.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        '
        'GroupHeader1
        '
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 24.8, 7.2, 0.0)
        Me.GroupHeader1.Guid = "49e62d7632634266816b33bd507cab0c"
        Me.GroupHeader1.MaxHeight = 0.0
        Me.GroupHeader1.MinHeight = 0.0
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Data1
        '
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 25.6, 7.2, 0.0)
        Me.Data1.DataRelationName = ""
        Me.Data1.DataSourceName = "HoldSales5"
        Me.Data1.Guid = "71cc78ed5bd84713a3d36c934d30c1b1"
        Me.Data1.MaxHeight = 0.0
        Me.Data1.MinHeight = 0.0
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String(-1) {}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.MasterComponent = Nothing
        '
        'GroupFooter1
        '
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 26.4, 7.2, 0.4)
        Me.GroupFooter1.Guid = "0258f511c5484303bfb24ea39a2f3382"
        Me.GroupFooter1.MaxHeight = 0.0
        Me.GroupFooter1.MinHeight = 0.0
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text23
        '
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.0, 1.8, 0.4)
        Me.Text23.Guid = "57f70517ff0f46bca7157e0c1cd998ed"
        Me.Text23.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text23.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text23.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text23__GetValue)
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text66
        '
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.0, 1.6, 0.4)
        Me.Text66.Guid = "9b368ed3919445df8c7a3383b8975b61"
        Me.Text66.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text66.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text66.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text66.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text66__GetValue)
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text67
        '
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.0, 0.0, 1.8, 0.4)
        Me.Text67.Guid = "7ca4c77cefb04dd7ab7c5bc82b75e7d4"
        Me.Text67.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text67.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text67.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text67.MinSize = New Stimulsoft.Base.Drawing.SizeD(0.0, 0.0)
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text67__GetValue)
        Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService()
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        Me.Report_PrinterSettings.PrinterName = "Send To OneNote 2010"
        Me.PrinterSettings = Me.Report_PrinterSettings
        '
        'Page1
        '
        Me.Page1.Page = Me.Page1
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        '
        'ReportTitle1
        '
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        '
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.ReportTitle1
        '
        'ReportTitle6
        '
        Me.ReportTitle6.Page = Me.Page1
        Me.ReportTitle6.Parent = Me.Page1
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.ReportTitle6
        '
        'ReportTitle5
        '
        Me.ReportTitle5.Page = Me.Page1
        Me.ReportTitle5.Parent = Me.Page1
        '
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.ReportTitle5
        '
        'Text47
        '
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle5
        '
        'Text49
        '
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.ReportTitle5
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle5
        '
        'Text50
        '
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.ReportTitle5
        '
        'Text51
        '
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.ReportTitle5
        '
        'Text52
        '
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.ReportTitle5
        '
        'Text53
        '
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.ReportTitle5
        '
        'Text57
        '
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.ReportTitle5
        '
        'ReportTitle4
        '
        Me.ReportTitle4.Page = Me.Page1
        Me.ReportTitle4.Parent = Me.Page1
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportTitle4
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.ReportTitle4
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.ReportTitle4
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.ReportTitle4
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.ReportTitle4
        '
        'Text35
        '
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.ReportTitle4
        '
        'Text36
        '
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.ReportTitle4
        '
        'Text37
        '
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.ReportTitle4
        '
        'Text38
        '
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.ReportTitle4
        '
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.ReportTitle4
        '
        'Text34
        '
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.ReportTitle4
        '
        'Text41
        '
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.ReportTitle4
        '
        'Text42
        '
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.ReportTitle4
        '
        'Text45
        '
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.ReportTitle4
        '
        'Text58
        '
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.ReportTitle4
        '
        'Text59
        '
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.ReportTitle4
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.ReportTitle4
        '
        'ReportTitle3
        '
        Me.ReportTitle3.Page = Me.Page1
        Me.ReportTitle3.Parent = Me.Page1
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle3
        '
        'Text48
        '
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.ReportTitle3
        '
        'Text44
        '
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.ReportTitle3
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Page = Me.Page1
        Me.GroupHeader2.Parent = Me.Page1
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.GroupHeader2
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeader2
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.GroupHeader2
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.GroupHeader2
        '
        'Data2
        '
        Me.Data2.Page = Me.Page1
        Me.Data2.Parent = Me.Page1
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.Data2
        '
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Data2
        '
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data2
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data2
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data2
        '
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data2
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data2
        '
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data2
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Page = Me.Page1
        Me.GroupFooter2.Parent = Me.Page1
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.GroupFooter2
        '
        'Footer1
        '
        Me.Footer1.Page = Me.Page1
        Me.Footer1.Parent = Me.Page1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.Footer1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.Footer1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.Footer1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.Footer1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Footer1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.Footer1
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.Footer1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Footer1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Footer1
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Footer1
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.Footer1
        '
        'Footer6
        '
        Me.Footer6.Page = Me.Page1
        Me.Footer6.Parent = Me.Page1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.Footer6
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Footer6
        '
        'Footer7
        '
        Me.Footer7.Page = Me.Page1
        Me.Footer7.Parent = Me.Page1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.Footer7
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Footer7
        '
        'Footer2
        '
        Me.Footer2.Page = Me.Page1
        Me.Footer2.Parent = Me.Page1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.Footer2
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.Footer2
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.Footer2
        Me.HorizontalLine4.Page = Me.Page1
        Me.HorizontalLine4.Parent = Me.Footer2
        '
        'Footer8
        '
        Me.Footer8.Page = Me.Page1
        Me.Footer8.Parent = Me.Page1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.Footer8
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.Footer8
        '
        'Header1
        '
        Me.Header1.Page = Me.Page1
        Me.Header1.Parent = Me.Page1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Header1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.Header1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.Header1
        Me.HorizontalLine5.Page = Me.Page1
        Me.HorizontalLine5.Parent = Me.Header1
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        '
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupFooter1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.GroupFooter1
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.GroupFooter1
        '
        'GroupHeader1__GetValue
        '
        AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
        '
        'GroupHeader1__BeginRender
        '
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        '
        'GroupHeader1__EndRender
        '
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        '
        'Data2__BeginRender
        '
        AddHandler Me.Data2.BeginRender, New System.EventHandler(AddressOf Me.Data2__BeginRender)
        '
        'Data2__EndRender
        '
        AddHandler Me.Data2.EndRender, New System.EventHandler(AddressOf Me.Data2__EndRender)
        '
        'Data2__Rendering
        '
        AddHandler Me.Data2.Rendering, New System.EventHandler(AddressOf Me.Data2__Rendering)
        '
        'Data1__Rendering
        '
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        '
        '_dataTotals
        '
        Me.AggregateFunctions = New Object() {Me.Text21_Sum, Me.Text43_Sum, Me.Text66_Sum, Me.Text67_Sum}
        '
        'Report
        '
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text17})
        Me.ReportTitle6.Components.Clear()
        Me.ReportTitle6.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1})
        Me.ReportTitle5.Components.Clear()
        Me.ReportTitle5.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text28, Me.Text47, Me.Text49, Me.Text2, Me.Text50, Me.Text51, Me.Text52, Me.Text53, Me.Text57})
        Me.ReportTitle4.Components.Clear()
        Me.ReportTitle4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text24, Me.Text25, Me.Text26, Me.Text27, Me.Text35, Me.Text36, Me.Text37, Me.Text38, Me.Text40, Me.Text34, Me.Text41, Me.Text42, Me.Text45, Me.Text58, Me.Text59, Me.HorizontalLine1})
        Me.ReportTitle3.Components.Clear()
        Me.ReportTitle3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text46, Me.Text48, Me.Text44})
        Me.GroupHeader2.Components.Clear()
        Me.GroupHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text5, Me.Text6, Me.Text7, Me.Text8})
        Me.Data2.Components.Clear()
        Me.Data2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text10, Me.Text11, Me.Text9, Me.Text13, Me.Text14, Me.Text12, Me.Text15, Me.Text16})
        Me.GroupFooter2.Components.Clear()
        Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HorizontalLine3})
        Me.Footer1.Components.Clear()
        Me.Footer1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text21, Me.Text29, Me.Text30, Me.Text32, Me.Text39, Me.Text43, Me.Text60, Me.Text61, Me.Text31, Me.Text62, Me.Text63})
        Me.Footer6.Components.Clear()
        Me.Footer6.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text33})
        Me.Footer7.Components.Clear()
        Me.Footer7.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text56, Me.Text18})
        Me.Footer2.Components.Clear()
        Me.Footer2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text64, Me.Text65, Me.HorizontalLine2, Me.HorizontalLine4})
        Me.Footer8.Components.Clear()
        Me.Footer8.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text54, Me.Text55})
        Me.Header1.Components.Clear()
        Me.Header1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text19, Me.Text20, Me.Text22, Me.HorizontalLine5})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text23, Me.Text66, Me.Text67})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.ReportTitle6, Me.ReportTitle5, Me.ReportTitle4, Me.ReportTitle3, Me.GroupHeader2, Me.Data2, Me.GroupFooter2, Me.Footer1, Me.Footer6, Me.Footer7, Me.Footer2, Me.Footer8, Me.Header1, Me.GroupHeader1, Me.Data1, Me.GroupFooter1})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        '
        'HoldSales
        '
        Me.HoldSales.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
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
                  New Stimulsoft.Report.Dictionary.StiDataColumn("InCardCreditTrxType", "InCardCreditTrxType", "InCardCreditTrxType", GetType(String)),
                  New Stimulsoft.Report.Dictionary.StiDataColumn("InCardOpenCredit", "InCardOpenCredit", "InCardOpenCredit", GetType(Decimal)),
                  New Stimulsoft.Report.Dictionary.StiDataColumn("InCardCredit", "InCardCredit", "InCardCredit", GetType(Decimal)),
                  New Stimulsoft.Report.Dictionary.StiDataColumn("InCardCreditBalance", "InCardCreditBalance", "InCardCreditBalance", GetType(Decimal)),
                  New Stimulsoft.Report.Dictionary.StiDataColumn("InCardCreditApprovalNo", "InCardCreditApprovalNo", "InCardCreditApprovalNo", GetType(String)),
                  New Stimulsoft.Report.Dictionary.StiDataColumn("DepositDocNo", "DepositDocNo", "DepositDocNo", GetType(String)),
                  New Stimulsoft.Report.Dictionary.StiDataColumn("DepositDate", "DepositDate", "DepositDate", GetType(Date)),
                  New Stimulsoft.Report.Dictionary.StiDataColumn("DepositAmount", "DepositAmount", "DepositAmount", GetType(Decimal))})
        Me.DataSources.Add(Me.HoldSales)
        '
        'HoldSales1
        '
        Me.HoldSales1.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
                    New Stimulsoft.Report.Dictionary.StiDataColumn("Terminal", "Terminal", "Terminal", GetType(String)),
                    New Stimulsoft.Report.Dictionary.StiDataColumn("ReceiptNo", "ReceiptNo", "ReceiptNo", GetType(String)),
                    New Stimulsoft.Report.Dictionary.StiDataColumn("VoucherNo", "VoucherNo", "VoucherNo", GetType(String)),
                    New Stimulsoft.Report.Dictionary.StiDataColumn("Amount", "Amount", "Amount", GetType(Decimal))})
        Me.DataSources.Add(Me.HoldSales1)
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
        'HoldSales2
        '
        Me.HoldSales2.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
                   New Stimulsoft.Report.Dictionary.StiDataColumn("IsMaskCardNum", "IsMaskCardNum", "IsMaskCardNum", GetType(String))})
        Me.DataSources.Add(Me.HoldSales2)
        '
        'HoldSales3
        '
        Me.HoldSales3.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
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
        Me.DataSources.Add(Me.HoldSales3)
        '
        'HoldSales4
        '
        Me.HoldSales4.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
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
        Me.DataSources.Add(Me.HoldSales4)
        '
        'HoldSales5
        '
        Me.HoldSales5.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
                      New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentNo", "DocumentNo", "DocumentNo", GetType(String)),
                      New Stimulsoft.Report.Dictionary.StiDataColumn("AcGstTaxCode", "AcGstTaxCode", "AcGstTaxCode", GetType(String)),
                      New Stimulsoft.Report.Dictionary.StiDataColumn("fGSTRate", "fGSTRate", "fGSTRate", GetType(Decimal)),
                      New Stimulsoft.Report.Dictionary.StiDataColumn("TaxableAmount", "TaxableAmount", "TaxableAmount", GetType(Decimal)),
                      New Stimulsoft.Report.Dictionary.StiDataColumn("fGSTAmtDisplay", "fGSTAmtDisplay", "fGSTAmtDisplay", GetType(Decimal))})
        Me.DataSources.Add(Me.HoldSales5)
    End Sub

End Class
