' The point-of-sale program's part, and no more: reads a data set from an XML file, makes the
' report of a part's built assembly, gives it the data, renders it and prints it.
' Usage: mono example.exe <part's Reports.dll> <data.xml>
Module Program
    Sub Main(ByVal args As String())
        Dim data As New DataSet()
        data.ReadXml(args(1))
        Dim report As Stimulsoft.Report.StiReport = CType(System.Reflection.Assembly.LoadFrom(args(0)).CreateInstance("Reports.Report"), Stimulsoft.Report.StiReport)
        report.RegData(data)
        report.Render()
        report.Print()
    End Sub
End Module
