Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent4()
        Me.Footer32.MinHeight = 0.0R
        Me.Footer32.Name = "Footer32"
        Me.Footer32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Footer32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Page2
        '
        Me.Page2.ExcelSheetValue = Nothing
        Me.Page2.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        '
        'Page2_Watermark
        '
        Me.Page2_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page2_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page2_Watermark.Image = Nothing
        Me.Page2_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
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
        'ReportTitle1
        '
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.ReportTitle1
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportTitle1
        '
        'Text49
        '
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.ReportTitle1
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.ReportTitle1
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.ReportTitle1
        '
        'Text47
        '
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        '
        'Text62
        '
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.ReportTitle1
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
        'Text43
        '
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.ReportTitle2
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
        'Text35
        '
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.Page1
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
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Data1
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
        'Footer1
        '
        Me.Footer1.Page = Me.Page1
        Me.Footer1.Parent = Me.Page1
        '
        'Text29
        '
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.Footer1
        '
        'Text22
        '
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.Footer1
        '
        'Text31
        '
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Footer1
        '
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.Footer1
        '
        'Footer16
        '
        Me.Footer16.Page = Me.Page1
        Me.Footer16.Parent = Me.Page1
        '
        'Text21
        '
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.Footer16
        '
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.Footer16
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.Footer16
        '
        'Footer18
        '
        Me.Footer18.Page = Me.Page1
        Me.Footer18.Parent = Me.Page1
        '
        'Text70
        '
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.Footer18
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6.Page = Me.Page1
        Me.HorizontalLine6.Parent = Me.Footer18
        '
        'Footer17
        '
        Me.Footer17.Page = Me.Page1
        Me.Footer17.Parent = Me.Page1
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Footer17
        '
        'Footer14
        '
        Me.Footer14.Page = Me.Page1
        Me.Footer14.Parent = Me.Page1
        '
        'Text67
        '
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.Footer14
        '
        'Text68
        '
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.Footer14
        '
        'Text69
        '
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.Footer14
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.Footer14
        '
        'HorizontalLine4
        '
        Me.HorizontalLine4.Page = Me.Page1
        Me.HorizontalLine4.Parent = Me.Footer14
        '
        'HorizontalLine5
        '
        Me.HorizontalLine5.Page = Me.Page1
        Me.HorizontalLine5.Parent = Me.Footer14
        '
        'Footer15
        '
        Me.Footer15.Page = Me.Page1
        Me.Footer15.Parent = Me.Page1
        '
        'Page2
        '
        Me.Page2.Page = Me.Page2
        Me.Page2.Report = Me
        Me.Page2.Watermark = Me.Page2_Watermark
        '
        'ReportTitle4
        '
        Me.ReportTitle4.Page = Me.Page2
        Me.ReportTitle4.Parent = Me.Page2
        '
        'Text30
        '
        Me.Text30.Page = Me.Page2
        Me.Text30.Parent = Me.ReportTitle4
        '
        'ReportTitle5
        '
        Me.ReportTitle5.Page = Me.Page2
        Me.ReportTitle5.Parent = Me.Page2
        '
        'Text72
        '
        Me.Text72.Page = Me.Page2
        Me.Text72.Parent = Me.ReportTitle5
        '
        'Text73
        '
        Me.Text73.Page = Me.Page2
        Me.Text73.Parent = Me.ReportTitle5
        '
        'Text74
        '
        Me.Text74.Page = Me.Page2
        Me.Text74.Parent = Me.ReportTitle5
        '
        'Text75
        '
        Me.Text75.Page = Me.Page2
        Me.Text75.Parent = Me.ReportTitle5
        '
        'Text76
        '
        Me.Text76.Page = Me.Page2
        Me.Text76.Parent = Me.ReportTitle5
        '
        'Text77
        '
        Me.Text77.Page = Me.Page2
        Me.Text77.Parent = Me.ReportTitle5
        '
        'Text78
        '
        Me.Text78.Page = Me.Page2
        Me.Text78.Parent = Me.ReportTitle5
        '
        'Text79
        '
        Me.Text79.Page = Me.Page2
        Me.Text79.Parent = Me.ReportTitle5
        '
        'ReportTitle6
        '
        Me.ReportTitle6.Page = Me.Page2
        Me.ReportTitle6.Parent = Me.Page2
        '
        'Text80
        '
        Me.Text80.Page = Me.Page2
        Me.Text80.Parent = Me.ReportTitle6
        '
        'Text81
        '
        Me.Text81.Page = Me.Page2
        Me.Text81.Parent = Me.ReportTitle6
        '
        'Text82
        '
        Me.Text82.Page = Me.Page2
        Me.Text82.Parent = Me.ReportTitle6
        '
        'Text83
        '
        Me.Text83.Page = Me.Page2
        Me.Text83.Parent = Me.ReportTitle6
        '
        'Text84
        '
        Me.Text84.Page = Me.Page2
        Me.Text84.Parent = Me.ReportTitle6
        '
        'Text85
        '
        Me.Text85.Page = Me.Page2
        Me.Text85.Parent = Me.ReportTitle6
        '
        'Text86
        '
        Me.Text86.Page = Me.Page2
        Me.Text86.Parent = Me.ReportTitle6
        '
        'Text87
        '
        Me.Text87.Page = Me.Page2
        Me.Text87.Parent = Me.ReportTitle6
        '
        'Text88
        '
        Me.Text88.Page = Me.Page2
        Me.Text88.Parent = Me.ReportTitle6
        '
        'Text89
        '
        Me.Text89.Page = Me.Page2
        Me.Text89.Parent = Me.ReportTitle6
        '
        'Text90
        '
        Me.Text90.Page = Me.Page2
        Me.Text90.Parent = Me.ReportTitle6
        '
        'Text91
        '
        Me.Text91.Page = Me.Page2
        Me.Text91.Parent = Me.ReportTitle6
        '
        'Text92
        '
        Me.Text92.Page = Me.Page2
        Me.Text92.Parent = Me.ReportTitle6
        '
        'Text93
        '
        Me.Text93.Page = Me.Page2
        Me.Text93.Parent = Me.ReportTitle6
        '
        'Text94
        '
        Me.Text94.Page = Me.Page2
        Me.Text94.Parent = Me.Page2
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Page = Me.Page2
        Me.GroupHeader2.Parent = Me.Page2
        '
        'Text95
        '
        Me.Text95.Page = Me.Page2
        Me.Text95.Parent = Me.GroupHeader2
        '
        'Text96
        '
        Me.Text96.Page = Me.Page2
        Me.Text96.Parent = Me.GroupHeader2
        '
        'Text97
        '
        Me.Text97.Page = Me.Page2
        Me.Text97.Parent = Me.GroupHeader2
        '
        'Text98
        '
        Me.Text98.Page = Me.Page2
        Me.Text98.Parent = Me.GroupHeader2
        '
        'Data3
        '
        Me.Data3.Page = Me.Page2
        Me.Data3.Parent = Me.Page2
        '
        'Text99
        '
        Me.Text99.Page = Me.Page2
        Me.Text99.Parent = Me.Data3
        '
        'Text100
        '
        Me.Text100.Page = Me.Page2
        Me.Text100.Parent = Me.Data3
        '
        'Text101
        '
        Me.Text101.Page = Me.Page2
        Me.Text101.Parent = Me.Data3
        '
        'Text102
        '
        Me.Text102.Page = Me.Page2
        Me.Text102.Parent = Me.Data3
        '
        'Text103
        '
        Me.Text103.Page = Me.Page2
        Me.Text103.Parent = Me.Data3
        '
        'Text108
        '
        Me.Text108.Page = Me.Page2
        Me.Text108.Parent = Me.Data3
        '
        'Text109
        '
        Me.Text109.Page = Me.Page2
        Me.Text109.Parent = Me.Data3
        '
        'Text110
        '
        Me.Text110.Page = Me.Page2
        Me.Text110.Parent = Me.Data3
        '
        'Text111
        '
        Me.Text111.Page = Me.Page2
        Me.Text111.Parent = Me.Data3
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Page = Me.Page2
        Me.GroupFooter2.Parent = Me.Page2
        '
        'HorizontalLine7
        '
        Me.HorizontalLine7.Page = Me.Page2
        Me.HorizontalLine7.Parent = Me.GroupFooter2
        '
        'Footer7
        '
        Me.Footer7.Page = Me.Page2
        Me.Footer7.Parent = Me.Page2
        '
        'Text112
        '
        Me.Text112.Page = Me.Page2
        Me.Text112.Parent = Me.Footer7
        '
        'Text113
        '
        Me.Text113.Page = Me.Page2
        Me.Text113.Parent = Me.Footer7
        '
        'Text114
        '
        Me.Text114.Page = Me.Page2
        Me.Text114.Parent = Me.Footer7
        '
        'Text115
        '
        Me.Text115.Page = Me.Page2
        Me.Text115.Parent = Me.Footer7
        '
        'Footer8
        '
        Me.Footer8.Page = Me.Page2
        Me.Footer8.Parent = Me.Page2
        '
        'Text116
        '
        Me.Text116.Page = Me.Page2
        Me.Text116.Parent = Me.Footer8
        '
        'Text117
        '
        Me.Text117.Page = Me.Page2
        Me.Text117.Parent = Me.Footer8
        '
        'Footer12
        '
        Me.Footer12.Page = Me.Page2
        Me.Footer12.Parent = Me.Page2
        '
        'Text118
        '
        Me.Text118.Page = Me.Page2
        Me.Text118.Parent = Me.Footer12
        '
        'Text119
        '
        Me.Text119.Page = Me.Page2
        Me.Text119.Parent = Me.Footer12
        '
        'Footer20
        '
        Me.Footer20.Page = Me.Page2
        Me.Footer20.Parent = Me.Page2
        '
        'Text120
        '
        Me.Text120.Page = Me.Page2
        Me.Text120.Parent = Me.Footer20
        '
        'Text121
        '
        Me.Text121.Page = Me.Page2
        Me.Text121.Parent = Me.Footer20
        '
        'Footer21
        '
        Me.Footer21.Page = Me.Page2
        Me.Footer21.Parent = Me.Page2
        '
        'Text122
        '
        Me.Text122.Page = Me.Page2
        Me.Text122.Parent = Me.Footer21
        '
        'Text123
        '
        Me.Text123.Page = Me.Page2
        Me.Text123.Parent = Me.Footer21
        '
        'Footer22
        '
        Me.Footer22.Page = Me.Page2
        Me.Footer22.Parent = Me.Page2
        '
        'Text124
        '
        Me.Text124.Page = Me.Page2
        Me.Text124.Parent = Me.Footer22
        '
        'Text125
        '
        Me.Text125.Page = Me.Page2
        Me.Text125.Parent = Me.Footer22
        '
        'Footer23
        '
        Me.Footer23.Page = Me.Page2
        Me.Footer23.Parent = Me.Page2
        '
        'Text126
        '
        Me.Text126.Page = Me.Page2
        Me.Text126.Parent = Me.Footer23
        '
        'Text127
        '
        Me.Text127.Page = Me.Page2
        Me.Text127.Parent = Me.Footer23
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8.Page = Me.Page2
        Me.HorizontalLine8.Parent = Me.Footer23
        '
        'Footer24
        '
        Me.Footer24.Page = Me.Page2
        Me.Footer24.Parent = Me.Page2
        '
        'Text128
        '
        Me.Text128.Page = Me.Page2
        Me.Text128.Parent = Me.Footer24
        '
        'Text129
        '
        Me.Text129.Page = Me.Page2
        Me.Text129.Parent = Me.Footer24
        '
        'Footer25
        '
        Me.Footer25.Page = Me.Page2
        Me.Footer25.Parent = Me.Page2
        '
        'Text130
        '
        Me.Text130.Page = Me.Page2
        Me.Text130.Parent = Me.Footer25
        '
        'Text131
        '
        Me.Text131.Page = Me.Page2
        Me.Text131.Parent = Me.Footer25
        '
        'Data4
        '
        Me.Data4.Page = Me.Page2
        Me.Data4.Parent = Me.Page2
        '
        'Text132
        '
        Me.Text132.Page = Me.Page2
        Me.Text132.Parent = Me.Data4
        '
        'Text133
        '
        Me.Text133.Page = Me.Page2
        Me.Text133.Parent = Me.Data4
        '
        'Text134
        '
        Me.Text134.Page = Me.Page2
        Me.Text134.Parent = Me.Data4
        '
        'Text135
        '
        Me.Text135.Page = Me.Page2
        Me.Text135.Parent = Me.Data4
        '
        'Footer26
        '
        Me.Footer26.Page = Me.Page2
        Me.Footer26.Parent = Me.Page2
        '
        'Text136
        '
        Me.Text136.Page = Me.Page2
        Me.Text136.Parent = Me.Footer26
        '
        'Text137
        '
        Me.Text137.Page = Me.Page2
        Me.Text137.Parent = Me.Footer26
        '
        'Footer27
        '
        Me.Footer27.Page = Me.Page2
        Me.Footer27.Parent = Me.Page2
        '
        'Text138
        '
        Me.Text138.Page = Me.Page2
        Me.Text138.Parent = Me.Footer27
        '
        'Text139
        '
        Me.Text139.Page = Me.Page2
        Me.Text139.Parent = Me.Footer27
        '
        'Text140
        '
        Me.Text140.Page = Me.Page2
        Me.Text140.Parent = Me.Footer27
        '
        'Text141
        '
        Me.Text141.Page = Me.Page2
        Me.Text141.Parent = Me.Footer27
        '
        'Footer28
        '
        Me.Footer28.Page = Me.Page2
        Me.Footer28.Parent = Me.Page2
        '
        'Text142
        '
        Me.Text142.Page = Me.Page2
        Me.Text142.Parent = Me.Footer28
        '
        'Text143
        '
        Me.Text143.Page = Me.Page2
        Me.Text143.Parent = Me.Footer28
        '
        'Footer29
        '
        Me.Footer29.Page = Me.Page2
        Me.Footer29.Parent = Me.Page2
        '
        'Text144
        '
        Me.Text144.Page = Me.Page2
        Me.Text144.Parent = Me.Footer29
        '
        'HorizontalLine9
        '
        Me.HorizontalLine9.Page = Me.Page2
        Me.HorizontalLine9.Parent = Me.Footer29
        '
        'Footer30
        '
        Me.Footer30.Page = Me.Page2
        Me.Footer30.Parent = Me.Page2
        '
        'Text145
        '
        Me.Text145.Page = Me.Page2
        Me.Text145.Parent = Me.Footer30
        '
        'Footer31
        '
        Me.Footer31.Page = Me.Page2
        Me.Footer31.Parent = Me.Page2
        '
        'Text146
        '
        Me.Text146.Page = Me.Page2
        Me.Text146.Parent = Me.Footer31
        '
        'Text147
        '
        Me.Text147.Page = Me.Page2
        Me.Text147.Parent = Me.Footer31
        '
        'Text148
        '
        Me.Text148.Page = Me.Page2
        Me.Text148.Parent = Me.Footer31
        '
        'HorizontalLine10
        '
        Me.HorizontalLine10.Page = Me.Page2
        Me.HorizontalLine10.Parent = Me.Footer31
        '
        'HorizontalLine11
        '
        Me.HorizontalLine11.Page = Me.Page2
        Me.HorizontalLine11.Parent = Me.Footer31
        '
        'HorizontalLine12
        '
        Me.HorizontalLine12.Page = Me.Page2
        Me.HorizontalLine12.Parent = Me.Footer31
        '
        'Footer32
        '
        Me.Footer32.Page = Me.Page2
        Me.Footer32.Parent = Me.Page2
        '
        'Data1__BeginRender
        '
        AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
        '
        'Data1__Rendering
        '
        AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
        '
        'Data1__EndRender
        '
        AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
        '
        'Data3__BeginRender
        '
        AddHandler Me.Data3.BeginRender, AddressOf Me.Data3__BeginRender
        '
        'Data3__Rendering
        '
        AddHandler Me.Data3.Rendering, AddressOf Me.Data3__Rendering
        '
        'Data3__EndRender
        '
        AddHandler Me.Data3.EndRender, AddressOf Me.Data3__EndRender
        '
        'Report
        '
        Me.ReportTitle3.Components.Clear()
        Me.ReportTitle3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text63})
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text2, Me.Text3, Me.Text49, Me.Text25, Me.Text26, Me.Text47, Me.Text62})
        Me.ReportTitle2.Components.Clear()
        Me.ReportTitle2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text6, Me.Text43, Me.Text50, Me.Text4, Me.Text5, Me.Text10, Me.Text45, Me.Text46, Me.Text51, Me.Text33, Me.Text34, Me.Text61, Me.Text64, Me.Text65})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text42, Me.Text23, Me.Text44, Me.Text106})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text8, Me.Text9, Me.Text41, Me.Text105, Me.Text11, Me.Text12, Me.Text40})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HorizontalLine2})
        Me.Footer1.Components.Clear()
        Me.Footer1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text29, Me.Text22, Me.Text31, Me.Text28})
        Me.Footer16.Components.Clear()
        Me.Footer16.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text21, Me.Text20, Me.HorizontalLine1})
        Me.Footer18.Components.Clear()
        Me.Footer18.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text70, Me.HorizontalLine6})
        Me.Footer17.Components.Clear()
        Me.Footer17.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text24})
        Me.Footer14.Components.Clear()
        Me.Footer14.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text67, Me.Text68, Me.Text69, Me.HorizontalLine3, Me.HorizontalLine4, Me.HorizontalLine5})
        Me.Footer15.Components.Clear()
        Me.Footer15.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle3, Me.ReportTitle1, Me.ReportTitle2, Me.Text35, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.Footer1, Me.Footer16, Me.Footer18, Me.Footer17, Me.Footer14, Me.Footer15})
        Me.ReportTitle4.Components.Clear()
        Me.ReportTitle4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text30})
        Me.ReportTitle5.Components.Clear()
        Me.ReportTitle5.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text72, Me.Text73, Me.Text74, Me.Text75, Me.Text76, Me.Text77, Me.Text78, Me.Text79})
        Me.ReportTitle6.Components.Clear()
        Me.ReportTitle6.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text80, Me.Text81, Me.Text82, Me.Text83, Me.Text84, Me.Text85, Me.Text86, Me.Text87, Me.Text88, Me.Text89, Me.Text90, Me.Text91, Me.Text92, Me.Text93})
        Me.GroupHeader2.Components.Clear()
        Me.GroupHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text95, Me.Text96, Me.Text97, Me.Text98})
        Me.Data3.Components.Clear()
        Me.Data3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text99, Me.Text100, Me.Text101, Me.Text102, Me.Text103, Me.Text108, Me.Text109, Me.Text110, Me.Text111})
        Me.GroupFooter2.Components.Clear()
        Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HorizontalLine7})
        Me.Footer7.Components.Clear()
        Me.Footer7.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text112, Me.Text113, Me.Text114, Me.Text115})
        Me.Footer8.Components.Clear()
        Me.Footer8.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text116, Me.Text117})
        Me.Footer12.Components.Clear()
        Me.Footer12.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text118, Me.Text119})
        Me.Footer20.Components.Clear()
        Me.Footer20.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text120, Me.Text121})
        Me.Footer21.Components.Clear()
        Me.Footer21.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text122, Me.Text123})
        Me.Footer22.Components.Clear()
        Me.Footer22.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text124, Me.Text125})
        Me.Footer23.Components.Clear()
        Me.Footer23.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text126, Me.Text127, Me.HorizontalLine8})
        Me.Footer24.Components.Clear()
        Me.Footer24.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text128, Me.Text129})
        Me.Footer25.Components.Clear()
        Me.Footer25.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text130, Me.Text131})
        Me.Data4.Components.Clear()
        Me.Data4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text132, Me.Text133, Me.Text134, Me.Text135})
        Me.Footer26.Components.Clear()
        Me.Footer26.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text136, Me.Text137})
        Me.Footer27.Components.Clear()
        Me.Footer27.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text138, Me.Text139, Me.Text140, Me.Text141})
        Me.Footer28.Components.Clear()
        Me.Footer28.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text142, Me.Text143})
        Me.Footer29.Components.Clear()
        Me.Footer29.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text144, Me.HorizontalLine9})
        Me.Footer30.Components.Clear()
        Me.Footer30.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text145})
        Me.Footer31.Components.Clear()
        Me.Footer31.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text146, Me.Text147, Me.Text148, Me.HorizontalLine10, Me.HorizontalLine11, Me.HorizontalLine12})
        Me.Footer32.Components.Clear()
        Me.Footer32.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {})
        Me.Page2.Components.Clear()
        Me.Page2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle4, Me.ReportTitle5, Me.ReportTitle6, Me.Text94, Me.GroupHeader2, Me.Data3, Me.GroupFooter2, Me.Footer7, Me.Footer8, Me.Footer12, Me.Footer20, Me.Footer21, Me.Footer22, Me.Footer23, Me.Footer24, Me.Footer25, Me.Data4, Me.Footer26, Me.Footer27, Me.Footer28, Me.Footer29, Me.Footer30, Me.Footer31, Me.Footer32})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1, Me.Page2})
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
            New Stimulsoft.Report.Dictionary.StiDataColumn("userId", "userId", "userId", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("StaffName", "StaffName", "StaffName", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CustomerName", "CustomerName", "CustomerName", GetType(String)),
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
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositDocNo", "DepositDocNo", "DepositDocNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositDate", "DepositDate", "DepositDate", GetType(DateTime)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositAmount", "DepositAmount", "DepositAmount", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositCash", "DepositCash", "DepositCash", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositCard", "DepositCard", "DepositCard", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositOther", "DepositOther", "DepositOther", GetType(Decimal)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DepositRemark", "DepositRemark", "DepositRemark", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CollectionDate", "CollectionDate", "CollectionDate", GetType(DateTime)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("VoucherCount", "VoucherCount", "VoucherCount", GetType(Integer)),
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
            New Stimulsoft.Report.Dictionary.StiDataColumn("PaymentType", "PaymentType", "PaymentType", GetType(String))})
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
            New Stimulsoft.Report.Dictionary.StiDataColumn("EditDate", "EditDate", "EditDate", GetType(Date))})
        Me.DataSources.Add(Me.SysCompanyProfile)
        '
        'CashSales4
        '
        Me.CashSales4.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("DocumentNo", "DocumentNo", "DocumentNo", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountCodeItem", "DiscountCodeItem", "DiscountCodeItem", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountDescItem", "DiscountDescItem", "DiscountDescItem", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountCodeBill", "DiscountCodeBill", "DiscountCodeBill", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DiscountDescBill", "DiscountDescBill", "DiscountDescBill", GetType(String))})
        Me.DataSources.Add(Me.CashSales4)
    End Sub
End Class
