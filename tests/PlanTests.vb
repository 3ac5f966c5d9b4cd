''' <summary>
''' Checks the labour-plan report for one unit over two days, comparing planned heads with the
''' people who punched. The constructor reseeds the shared database before each test, and each test
''' reads the rendered report as tab-separated lines.
''' </summary>
Public Class PlanTests
    Public Sub New()
        Clear()
        AddPerson("P1", "Unit A", position:="Tech")
        AddPerson("P2", "Unit A")
        AddPerson("P3", "Unit A")
        AddPunch("P1", "2015-02-01 08:00:00")
        AddPunch("P2", "2015-02-01 08:01:00")
        AddPunch("P2", "2015-02-02 08:00:00")
        AddPunch("P3", "2015-02-02 08:01:00")
        ' P3 punches twice on the second day but counts once, so actual there is 2 (P2, P3)
        ' against a plan of 4, giving diff 2.
        AddPunch("P3", "2015-02-02 17:01:00")
        Insert("plans", #2/1/2015#, "Unit A", "C2", "C3", "C4", "C5", "Tech", 2)
        Insert("plans", #2/1/2015#, "Unit A", "C2", "C3", "C4", "C5", "Staff", 3)
        Insert("plans", #2/2/2015#, "Unit A", "C2", "C3", "C4", "C5", "Staff", 4)
    End Sub

    <Fact>
    Public Sub PrintsPlanActualAndDiffPerDateUnitAndTotal()
        Dim lines = Render(New RalveZa.rpt_Plan)
        Assert.Equal("รายงานแผนจำนวนแรงงาน", lines(0))
        Assert.EndsWith(vbTab & "Unit A	01/02/2015	Plan	Actual	Diff", lines(1))
        Assert.Equal("C3	5	2	3", lines(2))
        Assert.EndsWith(vbTab & "Unit A	02/02/2015	Plan	Actual	Diff", lines(3))
        Assert.Equal("C3	4	2	2", lines(4))
        Assert.Equal("9	4	5", lines(5))
        Assert.EndsWith(vbTab & "1/1", lines(6))
    End Sub

    <Fact>
    Public Sub ShowSumReportFalseShowsEveryUnitAndPosition()
        Dim lines = Render(New RalveZa.rpt_Plan With {.ShowSumReport = False})
        ' With the summary off each level is listed; on the first day Staff plans 3 with only P2
        ' punching (diff 2), and Tech plans 2 with P1 (diff 1).
        Assert.Equal({"C2	5	2	3", "C3	5	2	3", "C4	5	2	3", "C5	5	2	3", "Staff	3	1	2", "Tech	2	1	1"}, lines.Skip(2).Take(6))
        Assert.Equal({"C2	4	2	2", "C3	4	2	2", "C4	4	2	2", "C5	4	2	2", "Staff	4	2	2", "9	4	5"}, lines.Skip(9).Take(6))
    End Sub
End Class
