' The tests share one database: none runs beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Puts each test's own rows in the local PostgreSQL and renders a report as the start does.</summary>
Friend Module Database
    Private ReadOnly ConnectionString As String = New RalveZa.VELSANIA_Function().SQL_Connection

    ''' <summary>Empties the tables that the reports read.</summary>
    Sub Clear()
        Execute("DELETE FROM punches; DELETE FROM persons; DELETE FROM machines; DELETE FROM plans")
    End Sub

    ''' <summary>Inserts one row, its values in the table's column order.</summary>
    Sub Insert(ByVal table As String, ByVal ParamArray values As Object())
        Dim names = Enumerable.Range(0, values.Length).Select(Function(i) "@p" & i)
        Execute("INSERT INTO " & table & " VALUES (" & String.Join(", ", names) & ")", values)
    End Sub

    Private Sub Execute(ByVal sql As String, ByVal ParamArray values As Object())
        Using connection As New Npgsql.NpgsqlConnection(ConnectionString)
            connection.Open()
            Using command As New Npgsql.NpgsqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>A person of unit levels cmb1 and cmb6, named after the code in Thai and English.</summary>
    Sub AddPerson(ByVal code As String, ByVal cmb1 As String, Optional ByVal cmb6 As String = "C6", Optional ByVal position As String = "Staff")
        Insert("persons", code, "K" & code, "ชื่อ" & code, "สกุล", "Name" & code, "Last", cmb1, "C2", "C3", "C4", "C5", cmb6, position)
    End Sub

    Sub AddPunch(ByVal code As String, ByVal time As String, Optional ByVal verifyMode As String = "1")
        Insert("punches", "K" & code, Date.Parse(time, Globalization.CultureInfo.InvariantCulture), "I", verifyMode, "M1")
    End Sub

    Function Render(ByVal report As Telerik.Reporting.Report) As String()
        Dim source As New Telerik.Reporting.InstanceReportSource With {.ReportDocument = report}
        Dim result = New Telerik.Reporting.Processing.ReportProcessor().RenderReport("TXT", source, Nothing)
        Return Text.Encoding.UTF8.GetString(result.DocumentBytes).Split(vbLf)
    End Function
End Module
