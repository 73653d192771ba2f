Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " Designer generated code "
    'Required by the Stimulsoft Report Designer
    Private Sub InitializeComponent()
        Me.CashSales4 = New Report.CashSales4DataSource
        Me.SysCompanyProfile = New Report.SysCompanyProfileDataSource
        Me.CashSales3 = New Report.CashSales3DataSource
        Me.CashSales2 = New Report.CashSales2DataSource
        Me.CashSales1 = New Report.CashSales1DataSource
        Me.CashSales = New Report.CashSalesDataSource
        Me.NeedsCompiling = False
        Me.Text113_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text21_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text22_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.AutoLocalizeReportOnRun = True
        '
        'Report
        '
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Report"
        Me.ReportCacheMode = Stimulsoft.Report.StiReportCacheMode.On
        Me.ReportChanged = New Date(2011, 8, 11, 17, 45, 20, 0)
        Me.ReportCreated = New Date(2007, 8, 3, 9, 1, 21, 0)
        Me.ReportGuid = "c9e9977aa0d4404ea8730924211ea0f6"
        Me.ReportName = "Report"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Centimeters
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        '
        'Page1
        '
        Me.Page1 = New Stimulsoft.Report.Components.StiPage
        Me.Page1.Guid = "cec1faa40165448395084f647af82523"
        Me.Page1.Name = "Page1"
        Me.Page1.NumberOfCopies = 2
        Me.Page1.PageHeight = 327.6
        Me.Page1.PageWidth = 6.35
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'ReportTitle3
        '
        Me.ReportTitle3 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.4, 6.35, 0.6)
        Me.ReportTitle3.MaxHeight = 0
        Me.ReportTitle3.MinHeight = 0
        Me.ReportTitle3.Name = "ReportTitle3"
        Me.ReportTitle3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text63
        '
        Me.Text63 = New Stimulsoft.Report.Components.StiText
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0, 4, 0.6)
        AddHandler Me.Text63.BeforePrint, AddressOf Me.Text63_Conditions
        Me.Text63.Guid = "999d01447a1f4a45ba708a18736bbc0f"
        Me.Text63.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text63.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text63.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text63.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, AddressOf Me.Text63__GetValue
        Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle3.Guid = Nothing
        '
        'ReportTitle1
        '
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.8, 6.35, 2.4)
        Me.ReportTitle1.MaxHeight = 0
        Me.ReportTitle1.MinHeight = 0
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.CanGrow = True
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0, 6, 0.4)
        Me.Text1.GrowToHeight = True
        Me.Text1.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text1.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text1.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text1.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, AddressOf Me.Text1__GetValue
        Me.Text1.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Typographic
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text1.Guid = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.4, 6, 0.4)
        AddHandler Me.Text2.BeforePrint, AddressOf Me.Text2_Conditions
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text2.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text2.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text2.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, AddressOf Me.Text2__GetValue
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text2.Guid = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.8, 6, 0.4)
        AddHandler Me.Text3.BeforePrint, AddressOf Me.Text3_Conditions
        Me.Text3.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text3.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text3.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text3.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, AddressOf Me.Text3__GetValue
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text3.Guid = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 1.6, 2.2, 0.4)
        AddHandler Me.Text49.BeforePrint, AddressOf Me.Text49_Conditions
        Me.Text49.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text49.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text49.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, AddressOf Me.Text49__GetValue
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text49.Guid = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text25
        '
        Me.Text25 = New Stimulsoft.Report.Components.StiText
        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 1.2, 6, 0.4)
        AddHandler Me.Text25.BeforePrint, AddressOf Me.Text25_Conditions
        Me.Text25.Guid = "057b1eae1a5240bfbfbd0d1416873038"
        Me.Text25.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text25.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text25.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text25.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text25.Name = "Text25"
        AddHandler Me.Text25.GetValue, AddressOf Me.Text25__GetValue
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text25.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text26
        '
        Me.Text26 = New Stimulsoft.Report.Components.StiText
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.4, 2, 2.2, 0.4)
        AddHandler Me.Text26.BeforePrint, AddressOf Me.Text26_Conditions
        Me.Text26.Guid = "14f9df39088140fda3fb4684525f91a6"
        Me.Text26.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text26.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text26.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text26.Name = "Text26"
        AddHandler Me.Text26.GetValue, AddressOf Me.Text26__GetValue
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text47
        '
        Me.Text47 = New Stimulsoft.Report.Components.StiText
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 1.6, 0.8, 0.4)
        Me.Text47.Guid = "b06894cc8a654fd0a2ccdeed1ff34be3"
        Me.Text47.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text47.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text47.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, AddressOf Me.Text47__GetValue
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text62
        '
        Me.Text62 = New Stimulsoft.Report.Components.StiText
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 2, 1, 0.4)
        Me.Text62.Guid = "1717f964d63b4f55b295fd60a18d2817"
        Me.Text62.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text62.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text62.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, AddressOf Me.Text62__GetValue
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        '
        'ReportTitle2
        '
        Me.ReportTitle2 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5, 6.35, 2.2)
        Me.ReportTitle2.MaxHeight = 0
        Me.ReportTitle2.MinHeight = 0
        Me.ReportTitle2.Name = "ReportTitle2"
        Me.ReportTitle2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.99, 1.2, 0.4)
        Me.Text6.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text6.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text6.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, AddressOf Me.Text6__GetValue
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text6.Guid = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0.99, 0.4, 0.4)
        Me.Text43.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text43.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text43.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, AddressOf Me.Text43__GetValue
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text43.Guid = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 1, 2, 0.6)
        Me.Text50.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text50.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text50.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, AddressOf Me.Text50__GetValue
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text50.Guid = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text4
        '
        Me.Text4 = New Stimulsoft.Report.Components.StiText
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.4, 1.2, 0.4)
        Me.Text4.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text4.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text4.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, AddressOf Me.Text4__GetValue
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text4.Guid = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text5
        '
        Me.Text5 = New Stimulsoft.Report.Components.StiText
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 1.4, 0.4, 0.4)
        Me.Text5.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text5.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text5.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, AddressOf Me.Text5__GetValue
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text5.Guid = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 1.4, 3.4, 0.4)
        Me.Text10.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text10.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text10.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, AddressOf Me.Text10__GetValue
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text10.Guid = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.8, 1.2, 0.4)
        Me.Text45.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text45.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text45.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, AddressOf Me.Text45__GetValue
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text45.Guid = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 1.8, 0.4, 0.4)
        Me.Text46.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text46.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text46.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, AddressOf Me.Text46__GetValue
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text46.Guid = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text51
        '
        Me.Text51 = New Stimulsoft.Report.Components.StiText
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 1.8, 3, 0.4)
        Me.Text51.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text51.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text51.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text51.Name = "Text51"
        AddHandler Me.Text51.GetValue, AddressOf Me.Text51__GetValue
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text51.Guid = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 0.4, 1.6, 0.6)
        Me.Text33.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text33.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text33.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, AddressOf Me.Text33__GetValue
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text33.Guid = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text34
        '
        Me.Text34 = New Stimulsoft.Report.Components.StiText
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.4, 1.6, 0.6)
        Me.Text34.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text34.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text34.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, AddressOf Me.Text34__GetValue
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text34.Guid = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text61
        '
        Me.Text61 = New Stimulsoft.Report.Components.StiText
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8, 1, 1.2, 0.4)
        Me.Text61.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text61.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text61.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, AddressOf Me.Text61__GetValue
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text61.Guid = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text64
        '
        Me.Text64 = New Stimulsoft.Report.Components.StiText
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.6, 1, 1, 0.4)
        Me.Text64.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text64.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text64.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, AddressOf Me.Text64__GetValue
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text64.Guid = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text65
        '
        Me.Text65 = New Stimulsoft.Report.Components.StiText
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1, 0.2, 0.4)
        Me.Text65.Guid = "36c8d241313a4673a2c74da1f414b5e3"
        Me.Text65.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text65.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text65.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, AddressOf Me.Text65__GetValue
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle2.Guid = Nothing
        '
        'Text35
        '
        Me.Text35 = New Stimulsoft.Report.Components.StiText
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(18, 3.4, 1.52, 0.31)
        Me.Text35.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text35.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text35.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, AddressOf Me.Text35__GetValue
        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Text35.Guid = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'GroupHeader1
        '
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 8, 6.35, 0.6)
        AddHandler Me.GroupHeader1.GetValue, AddressOf Me.GroupHeader1__GetValue
        Me.GroupHeader1.MaxHeight = 0
        Me.GroupHeader1.MinHeight = 0
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.StartNewPage = True
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dash, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1, 0.2, 1.6, 0.4)
        Me.Text42.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text42.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text42.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, AddressOf Me.Text42__GetValue
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Text42.Guid = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text23
        '
        Me.Text23 = New Stimulsoft.Report.Components.StiText
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.2, 0.6, 0.4)
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text23.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text23.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text23.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, AddressOf Me.Text23__GetValue
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Text23.Guid = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5, 0.2, 1.2, 0.4)
        Me.Text44.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text44.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text44.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text44.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, AddressOf Me.Text44__GetValue
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Text44.Guid = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text106
        '
        Me.Text106 = New Stimulsoft.Report.Components.StiText
        Me.Text106.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.2, 0.8, 0.4)
        Me.Text106.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text106.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text106.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text106.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text106.Name = "Text106"
        AddHandler Me.Text106.GetValue, AddressOf Me.Text106__GetValue
        Me.Text106.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text106.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text106.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text106.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Text106.Guid = Nothing
        Me.Text106.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text106.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text106.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text106.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader1.Guid = Nothing
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 9.4, 6.35, 0.4)
        Me.Data1.DataRelationName = ""
        Me.Data1.DataSourceName = "CashSales"
        Me.Data1.FilterOn = False
        Me.Data1.MaxHeight = 0
        Me.Data1.MinHeight = 0
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "PositionNo", "ASC", "ItemNo"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0, 0.6, 0.4)
        Me.Text8.HideZeros = True
        Me.Text8.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text8.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text8.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text8.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, AddressOf Me.Text8__GetValue
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text8.Guid = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5, 0, 1.2, 0.4)
        Me.Text9.HideZeros = True
        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text9.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text9.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text9.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, AddressOf Me.Text9__GetValue
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text9.Guid = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, True, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText
        Me.Text41.CanGrow = True
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0, 0.6, 0.4)
        AddHandler Me.Text41.BeforePrint, AddressOf Me.Text41_Conditions
        Me.Text41.HideZeros = True
        Me.Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text41.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text41.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text41.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text41.Name = "Text41"
        Me.Text41.ProcessingDuplicates = Stimulsoft.Report.Components.StiProcessingDuplicatesType.Hide
        AddHandler Me.Text41.GetValue, AddressOf Me.Text41__GetValue
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text41.Guid = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text105
        '
        Me.Text105 = New Stimulsoft.Report.Components.StiText
        Me.Text105.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0, 1, 0.4)
        Me.Text105.HideZeros = True
        Me.Text105.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text105.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text105.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text105.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text105.Name = "Text105"
        AddHandler Me.Text105.GetValue, AddressOf Me.Text105__GetValue
        Me.Text105.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text105.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text105.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text105.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text105.Guid = Nothing
        Me.Text105.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text105.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text105.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text105.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1, 0.4, 3.8, 0.4)
        AddHandler Me.Text11.BeforePrint, AddressOf Me.Text11_Conditions
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text11.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text11.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text11.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, AddressOf Me.Text11__GetValue
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text11.Guid = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5, 0.4, 1.2, 0.4)
        AddHandler Me.Text12.BeforePrint, AddressOf Me.Text12_Conditions
        Me.Text12.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text12.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text12.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text12.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, AddressOf Me.Text12__GetValue
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text12.Guid = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText
        Me.Text40.CanGrow = True
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1, 0, 2.2, 0.4)
        Me.Text40.Guid = "1c09a6e6abc54f478971b278de05f1c4"
        Me.Text40.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text40.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text40.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, AddressOf Me.Text40__GetValue
        Me.Text40.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Typographic
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Double, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data1.Guid = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'GroupFooter1
        '
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.6, 6.35, 0.6)
        Me.GroupFooter1.MaxHeight = 0
        Me.GroupFooter1.MinHeight = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.4, 6.4, 0.0254)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine2.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.HorizontalLine2.Guid = Nothing
        Me.GroupFooter1.Guid = Nothing
        '
        'Footer1
        '
        Me.Footer1 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Footer1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 12, 6.35, 0.8)
        Me.Footer1.MaxHeight = 0
        Me.Footer1.MinHeight = 0
        Me.Footer1.Name = "Footer1"
        Me.Footer1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text29
        '
        Me.Text29 = New Stimulsoft.Report.Components.StiText
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.4, 2.2, 0.4)
        AddHandler Me.Text29.BeforePrint, AddressOf Me.Text29_Conditions
        Me.Text29.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text29.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text29.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text29.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text29.Name = "Text29"
        AddHandler Me.Text29.GetValue, AddressOf Me.Text29__GetValue
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text29.Guid = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(0, ".", 2, ",", 3, True, False, " ")
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text22
        '
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0, 1.6, 0.4)
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text22.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text22.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text22.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, AddressOf Me.Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.None
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.Guid = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text31
        '
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0, 2.2, 0.4)
        Me.Text31.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text31.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text31.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, AddressOf Me.Text31__GetValue
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text31.Guid = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.4, 3.4, 0.4)
        AddHandler Me.Text28.BeforePrint, AddressOf Me.Text28_Conditions
        Me.Text28.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text28.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text28.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, AddressOf Me.Text28__GetValue
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Text28.Guid = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Footer1.Guid = Nothing
        '
        'Footer16
        '
        Me.Footer16 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Footer16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 13.6, 6.35, 0.8)
        Me.Footer16.MaxHeight = 0
        Me.Footer16.MinHeight = 0
        Me.Footer16.Name = "Footer16"
        Me.Footer16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text21
        '
        Me.Text21 = New Stimulsoft.Report.Components.StiText
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0, 2.2, 0.6)
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text21.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.Text21.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text21.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, AddressOf Me.Text21__GetValue
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text21.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Guid = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, True, " ")
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0, 3, 0.6)
        Me.Text20.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text20.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text20.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, AddressOf Me.Text20__GetValue
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text20.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.None, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text20.Guid = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiGeneralFormatService
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.6, 6.2, 0.0254)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine1.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.HorizontalLine1.Guid = Nothing
        Me.Footer16.Guid = Nothing
        '
        'Footer18
        '
        Me.Footer18 = New Stimulsoft.Report.Components.StiFooterBand
        Me.Footer18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 15.2, 6.35, 2.6)
        AddHandler Me.Footer18.BeforePrint, AddressOf Me.Footer18_Conditions
        Me.Footer18.Guid = "bf8badf220bc4272b9b6ccfd1027207e"
        Me.Footer18.MaxHeight = 0
        Me.Footer18.MinHeight = 0
        Me.Footer18.Name = "Footer18"
        Me.Footer18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text70
        '
        Me.Text70 = New Stimulsoft.Report.Components.StiText
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 2, 5.4, 0.4)
        Me.Text70.Guid = "6f25345a0193445d81afbedad2794f50"
        Me.Text70.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text70.LinesOfUnderline = Stimulsoft.Base.Drawing.StiPenStyle.None
        Me.Text70.MaxSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text70.MinSize = New Stimulsoft.Base.Drawing.SizeD(0, 0)
        Me.Text70.Name = "Text70"
        Me.InitializeComponent2()
    End Sub
#End Region

End Class
