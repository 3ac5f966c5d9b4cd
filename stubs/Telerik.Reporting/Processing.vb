' Stand-in for Telerik Reporting's processing (Telerik Reporting is served by no registry here):
' a plain processor that binds a report to its SqlDataSource, on PostgreSQL through Npgsql in
' place of SQL Server, groups the rows and prints the report as text. It renders one format,
' "TXT": one line per printed section that holds text boxes, its text boxes left to right,
' tab-separated; a line holding a form feed between pages.
Namespace Telerik.Reporting.Processing

    ''' <summary>A row of the data source, read by field name without regard to case.</summary>
    Public Interface IDataObject
        Default ReadOnly Property Item(ByVal name As String) As Object
    End Interface

    ''' <summary>A text box while it is processed: the sender of the item's ItemDataBound.</summary>
    Public Class TextBox
        Public Property Value As Object
        Public Property DataObject As IDataObject
    End Class

    Public Class RenderingResult
        Public Property DocumentBytes As Byte()
    End Class

    Friend Class CalculatedFieldDefinition
        Public DataType As Type
        Public Value As Func(Of Scope, Object)
    End Class

    Friend Class DataItem
        Implements IDataObject

        Private ReadOnly values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly calculated As Dictionary(Of String, CalculatedFieldDefinition)
        Private ReadOnly culture As CultureInfo

        Public Sub New(ByVal record As System.Data.IDataRecord, ByVal calculated As Dictionary(Of String, CalculatedFieldDefinition), ByVal culture As CultureInfo)
            For i = 0 To record.FieldCount - 1
                values(record.GetName(i)) = If(record.IsDBNull(i), Nothing, record.GetValue(i))
            Next
            Me.calculated = calculated
            Me.culture = culture
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object Implements IDataObject.Item
            Get
                Dim value As Object = Nothing
                If values.TryGetValue(name, value) Then Return value
                Dim field As CalculatedFieldDefinition = Nothing
                If Not calculated.TryGetValue(name, field) Then Throw New KeyNotFoundException("The data source has no field " & name & ".")
                value = field.Value(New Scope With {.Rows = {Me}, .Culture = culture})
                If value IsNot Nothing Then value = Convert.ChangeType(value, field.DataType, culture)
                values(name) = value
                Return value
            End Get
        End Property
    End Class

    Public Class ReportProcessor

        Private report As Report
        Private pages As List(Of List(Of String))

        Public Function RenderReport(ByVal format As String, ByVal reportSource As InstanceReportSource, ByVal deviceInfo As Hashtable) As RenderingResult
            If format <> "TXT" Then Throw New NotSupportedException("The stand-in renders only TXT.")
            report = reportSource.ReportDocument
            report.RaiseItemDataBinding(report)
            Dim rows = ReadRows(CType(report.DataSource, SqlDataSource))
            pages = New List(Of List(Of String)) From {New List(Of String)}
            PrintGroups(0, rows)
            Print(Section(Of ReportFooterSection)(), ScopeOf(rows))
            If pages.Count > 1 AndAlso pages(pages.Count - 1).Count = 0 Then pages.RemoveAt(pages.Count - 1)
            Dim text As New System.Text.StringBuilder
            For number = 1 To pages.Count
                Dim pageScope = New Scope With {.Rows = New List(Of DataItem), .PageNumber = number, .PageCount = pages.Count, .Culture = report.Culture}
                If number > 1 Then text.Append(ChrW(12)).Append(vbLf)
                Dim header = PrintLine(Section(Of PageHeaderSection)(), pageScope)
                Dim footer = PrintLine(Section(Of PageFooterSection)(), pageScope)
                For Each line In {header}.Concat(pages(number - 1)).Concat({footer}).Where(Function(l) l IsNot Nothing)
                    text.Append(line).Append(vbLf)
                Next
            Next
            report.RaiseItemDataBound(report)
            Return New RenderingResult With {.DocumentBytes = System.Text.Encoding.UTF8.GetBytes(text.ToString())}
        End Function

        Private Function Section(Of T As SectionBase)() As T
            Return report.Items.OfType(Of T)().FirstOrDefault()
        End Function

        Private Function ScopeOf(ByVal rows As IList(Of DataItem)) As Scope
            Return New Scope With {.Rows = rows, .Culture = report.Culture}
        End Function

        Private Function ReadRows(ByVal source As SqlDataSource) As List(Of DataItem)
            Dim calculated As New Dictionary(Of String, CalculatedFieldDefinition)(StringComparer.OrdinalIgnoreCase)
            For Each field In source.CalculatedFields
                calculated(field.Name) = New CalculatedFieldDefinition With {.DataType = field.DataType, .Value = Expression.Compile(field.Expression)}
            Next
            Dim named = ConfigurationManager.ConnectionStrings(source.ConnectionString)
            Dim rows As New List(Of DataItem)
            Using connection As New Npgsql.NpgsqlConnection(If(named Is Nothing, source.ConnectionString, named.ConnectionString))
                connection.Open()
                Using command As New Npgsql.NpgsqlCommand(source.SelectCommand, connection), reader = command.ExecuteReader()
                    While reader.Read()
                        rows.Add(New DataItem(reader, calculated, report.Culture))
                    End While
                End Using
            End Using
            Return rows
        End Function

        ''' <summary>Groups nest in the order of Report.Groups; each splits its rows by its groupings'
        ''' values in order of first appearance, between its header and its footer.</summary>
        Private Sub PrintGroups(ByVal level As Integer, ByVal rows As List(Of DataItem))
            If level = report.Groups.Count Then
                For Each row In rows
                    Print(Section(Of DetailSection)(), ScopeOf({row}))
                Next
                Return
            End If
            Dim group = report.Groups(level)
            Dim keys = group.Groupings.Select(Function(g) Expression.Compile(g.Expression)).ToList()
            Dim parts As New Dictionary(Of String, List(Of DataItem))
            For Each row In rows
                Dim rowScope = ScopeOf({row})
                Dim key = String.Join(ChrW(31), keys.Select(Function(k) Convert.ToString(k(rowScope), CultureInfo.InvariantCulture)))
                If Not parts.ContainsKey(key) Then parts(key) = New List(Of DataItem)
                parts(key).Add(row)
            Next
            For Each part In parts.Values
                Print(group.GroupHeader, ScopeOf(part))
                PrintGroups(level + 1, part)
                Print(group.GroupFooter, ScopeOf(part))
            Next
        End Sub

        ''' <summary>Prints a visible section's line, then ends the page where the section asks for it.</summary>
        Private Sub Print(ByVal section As SectionBase, ByVal scope As Scope)
            If section Is Nothing OrElse Not section.Visible Then Return
            Dim line = PrintLine(section, scope)
            If line IsNot Nothing Then pages(pages.Count - 1).Add(line)
            If section.PageBreak = PageBreak.After Then pages.Add(New List(Of String))
        End Sub

        ''' <summary>A visible section's text boxes left to right, tab-separated, each raising its
        ''' ItemDataBound; Nothing when the section is hidden or holds no text box.</summary>
        Private Function PrintLine(ByVal section As SectionBase, ByVal scope As Scope) As String
            If section Is Nothing OrElse Not section.Visible Then Return Nothing
            Dim boxes = section.Items.OfType(Of Telerik.Reporting.TextBox)().Where(Function(b) b.Visible).OrderBy(Function(b) b.Location.X.ToPoints()).ToList()
            If boxes.Count = 0 Then Return Nothing
            Dim cells As New List(Of String)
            For Each box In boxes
                Dim processing As New TextBox With {.Value = Expression.Compile(box.Value)(scope), .DataObject = scope.Row}
                box.RaiseItemDataBound(processing)
                If processing.Value Is Nothing Then
                    cells.Add("")
                ElseIf String.IsNullOrEmpty(box.Format) Then
                    cells.Add(Convert.ToString(processing.Value, scope.Culture))
                Else
                    cells.Add(String.Format(scope.Culture, box.Format, processing.Value))
                End If
            Next
            Return String.Join(vbTab, cells)
        End Function
    End Class

End Namespace
