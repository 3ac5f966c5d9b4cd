''' <summary>
''' Checks the two raw-time reports, which list each person's punch times per day under their unit.
''' The constructor seeds one person with ten first-day punches and two second-day punches. The
''' tests read lines by index, and rpt_TimePerson2 output sits one line lower because of its extra
''' Shift line.
''' </summary>
Public Class TimePersonTests
    Public Sub New()
        Clear()
        AddPerson("P1", "Unit A", "Shift 1")
        For i = 0 To 9
            AddPunch("P1", "2015-02-01 08:0" & i & ":3" & i)
        Next
        AddPunch("P1", "2015-02-02 17:05:03")
        ' Inserted after the later punch, so the second-day row shows that times print in time
        ' order, 07:58 before 17:05.
        AddPunch("P1", "2015-02-02 07:58:12")
    End Sub

    ''' <summary>
    ''' Late binding lets either report type go through here, as long as it exposes these members;
    ''' in the tests below, ckCase 0 prints hours and minutes and 13 adds seconds.
    ''' </summary>
    Private Shared Function Report(ByVal type As Type, ByVal lang As String, ByVal ckCase As Integer, Optional ByVal newPageAfter As Boolean = False) As String()
        Dim r As Object = Activator.CreateInstance(type)
        r.GroupNameTree = "=Fields.Cmb1NameT"
        r.GroupCm1_NewPageAfter = newPageAfter
        r.ShowTxtReport = "Feb"
        r.ckCase = ckCase
        r.ConfigReport.ShowLang = lang
        Return Render(r)
    End Function

    <Fact>
    Public Sub TimePersonPrintsUnitPersonAndTenTimesADay()
        Dim lines = Report(GetType(RalveZa.rpt_TimePerson), "T", 0)
        Assert.StartsWith("รายงานข้อมูลดิบ Feb" & vbTab & "รหัสพนักงาน", lines(0))
        Assert.Equal({"Unit A", "P1" & vbTab & "ชื่อP1  สกุล"}, lines.Skip(1).Take(2))
        Assert.Equal("01/02/2015	08:00	08:01	08:02	08:03	08:04	08:05	08:06	08:07	08:08	08:09	10", lines(3))
        ' Unused time columns stay empty, so two punches leave eight blank cells before the count.
        Assert.Equal("02/02/2015	07:58	17:05									2", lines(4))
        Assert.EndsWith(vbTab & "1/1", lines(5))
    End Sub

    <Fact>
    Public Sub TimePerson2PrintsTheCmb6UnitUnderTheFirstGroup()
        Dim lines = Report(GetType(RalveZa.rpt_TimePerson2), "T", 0)
        Assert.Equal({"Unit A", "Shift 1", "P1" & vbTab & "ชื่อP1  สกุล"}, lines.Skip(1).Take(3))
        Assert.Equal("02/02/2015	07:58	17:05									2", lines(5))
    End Sub

    <Theory>
    <InlineData(GetType(RalveZa.rpt_TimePerson), 3)>
    <InlineData(GetType(RalveZa.rpt_TimePerson2), 4)>
    Public Sub CkCase13ShowsSecondsInAllTenColumns(ByVal type As Type, ByVal firstDay As Integer)
        ' Skip(1) drops the date column, and the row index passed in allows for the Shift line in
        ' the second report.
        Dim times = Report(type, "T", 13)(firstDay).Split(vbTab).Skip(1).Take(10)
        Assert.Equal(Enumerable.Range(0, 10).Select(Function(i) "08:0" & i & ":3" & i), times)
    End Sub

    <Fact>
    Public Sub TimePersonListsPersonsOfAUnitByCode()
        AddPerson("P0", "Unit A", "Shift 9")
        AddPunch("P0", "2015-02-01 08:00:00")
        ' P0 is added after P1 and sits in another level-6 unit, yet it is listed first, so
        ' persons within a unit follow their code.
        Dim persons = Report(GetType(RalveZa.rpt_TimePerson), "T", 0).Where(Function(l) l.StartsWith("P"))
        Assert.Equal({"P0", "P1"}, persons.Select(Function(l) l.Split(vbTab)(0)))
    End Sub

    <Theory>
    <InlineData(GetType(RalveZa.rpt_TimePerson))>
    <InlineData(GetType(RalveZa.rpt_TimePerson2))>
    Public Sub NewPageAfterEachUnit(ByVal type As Type)
        AddPerson("P2", "Unit B")
        AddPunch("P2", "2015-02-01 08:00:00")
        Dim lines = Report(type, "T", 0, True)
        Assert.Equal(2, lines.Count(Function(l) l.StartsWith("รายงานข้อมูลดิบ")))
        ' The form-feed line is followed by the second page's title and then the new unit's name.
        Assert.Equal("Unit B", lines(Array.IndexOf(lines, vbFormFeed) + 2))
    End Sub

    <Theory>
    <InlineData(GetType(RalveZa.rpt_TimePerson), 2)>
    <InlineData(GetType(RalveZa.rpt_TimePerson2), 3)>
    Public Sub EnglishLabelsAndNames(ByVal type As Type, ByVal person As Integer)
        Dim lines = Report(type, "E", 0)
        Assert.Equal("Report DataTime Feb	PersonCode	Name	Time1	Time2	Time3	Time4	Time5	Time6	Time7	Time8	Time9	Time10	Amount", lines(0))
        Assert.Equal("P1" & vbTab & "NameP1  Last", lines(person))
    End Sub
End Class
