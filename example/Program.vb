' The start: does what the program's report screen does. It creates the report named by the first
' argument, sets the public fields given as Name=Value (ShowLang on its ConfigReport), renders it
' through the ReportProcessor and writes the text to standard output.
Module Program
    Sub Main(ByVal args As String())
        Dim report As Telerik.Reporting.Report = Activator.CreateInstance(GetType(RalveZa.VELSANIA_Function).Assembly.GetType("RalveZa." & args(0), True))
        For Each argument In args.Skip(1)
            Dim split = argument.IndexOf("="c)
            Dim name = argument.Substring(0, split), value = argument.Substring(split + 1)
            Dim target As Object = report
            If name = "ShowLang" Then target = report.GetType().GetField("ConfigReport").GetValue(report)
            Dim field = target.GetType().GetField(name)
            field.SetValue(target, Convert.ChangeType(value, field.FieldType, Globalization.CultureInfo.InvariantCulture))
        Next
        Dim source As New Telerik.Reporting.InstanceReportSource With {.ReportDocument = report}
        Dim result = New Telerik.Reporting.Processing.ReportProcessor().RenderReport("TXT", source, Nothing)
        Using output = Console.OpenStandardOutput()
            output.Write(result.DocumentBytes, 0, result.DocumentBytes.Length)
        End Using
    End Sub
End Module
