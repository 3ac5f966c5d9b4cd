''' <summary>
''' xUnit tests that render RalveZa.rpt_DataTime to its tab-separated text and check output lines
''' and cells by position. xUnit runs the constructor before each Fact, so every test starts from
''' the same seeded machine and two people in different units, with one punch each; VerifyModeWords
''' reseeds its own punches. Each test sets public fields of the report, or ShowLang on its
''' ConfigReport, before it renders.
''' </summary>
Public Class DataTimeTests
    Public Sub New()
        Clear()
        Insert("machines", "M1", "Gate")
        AddPerson("P1", "Unit A")
        AddPerson("P2", "Unit B")
        AddPunch("P1", "2015-02-01 07:58:12")
        AddPunch("P2", "2015-02-02 17:05:03", "15")
    End Sub

    <Fact>
    Public Sub PrintsOneLinePerPunchGroupedWithTitleAndFooter()
        ' Grouping by =Fields.TimeInoutT gives one date header per punch day, 01/02/2015 and
        ' 02/02/2015, each above its own punch line.
        Dim report As New RalveZa.rpt_DataTime With {.GroupNameTree = "=Fields.TimeInoutT", .ShowTxtReport = "Feb"}
        Dim lines = Render(report)
        Assert.StartsWith("รายงานข้อมูลดิบ Feb" & vbTab & "รหัสพนักงาน", lines(0))
        Assert.Equal("01/02/2015", lines(1))
        Assert.Equal("P1	KP1	ชื่อP1  สกุล	07:58	I	Finger	M1	Gate", lines(2))
        Assert.Equal("02/02/2015", lines(3))
        Assert.Equal("P2	KP2	ชื่อP2  สกุล	17:05	I	Face	M1	Gate", lines(4))
        ' This is the page footer line: the print time, which changes on every run and so is
        ' matched by pattern, then a tab and page number/page count.
        Assert.Matches("^\d\d/[A-Z][a-z]{2}/\d{4} \d\d:\d\d:\d\d\t1/1$", lines(5))
    End Sub

    <Fact>
    Public Sub VerifyModeWords()
        Clear()
        Insert("machines", "M1", "Gate")
        AddPerson("P1", "Unit A")
        Dim modes = {"0", "3", "1", "2", "4", "15", "7", "", Nothing}
        For i = 0 To modes.Length - 1
            ' Minutes 08:00 to 08:08, one for each mode, keep the detail lines in the same order
            ' as modes.
            AddPunch("P1", "2015-02-01 08:0" & i & ":00", modes(i))
        Next
        Dim words = Render(New RalveZa.rpt_DataTime).Skip(2).Take(modes.Length).Select(Function(l) l.Split(vbTab)(5))
        Assert.Equal({"Password", "Password", "Finger", "ProxCard", "ProxCard", "Face", "-", "Password", "Password"}, words)
    End Sub

    <Fact>
    Public Sub CkCase13ShowsSeconds()
        Dim lines = Render(New RalveZa.rpt_DataTime With {.ckCase = 13})
        Assert.Equal("07:58:12", lines(2).Split(vbTab)(3))
    End Sub

    <Fact>
    Public Sub HiddenDetailAndHiddenGroupHeader()
        Dim noDetail = Render(New RalveZa.rpt_DataTime With {.GroupNameTree = "=Fields.Cmb1NameT", .ShowDetail = False})
        Assert.Equal({"Unit A", "Unit B"}, noDetail.Skip(1).Take(2))
        Dim noHeader = Render(New RalveZa.rpt_DataTime With {.GroupNameTree = "=Fields.Cmb1NameT", .ShowGroupCm1 = False})
        Assert.StartsWith("P1" & vbTab, noHeader(1))
        Assert.StartsWith("P2" & vbTab, noHeader(2))
    End Sub

    <Fact>
    Public Sub NewPageAfterEachGroup()
        Dim lines = Render(New RalveZa.rpt_DataTime With {.GroupNameTree = "=Fields.Cmb1NameT", .GroupCm1_NewPageAfter = True})
        ' Page 1 holds the header, Unit A, P1 and the footer 1/2; then comes a form-feed line, and
        ' page 2 repeats the header before Unit B.
        Assert.Equal(ChrW(12), lines(4))
        Assert.EndsWith(vbTab & "1/2", lines(3))
        Assert.Equal("Unit B", lines(6))
        Assert.EndsWith(vbTab & "2/2", lines(8))
        ' The rendered text ends in a line feed, which leaves this empty last element.
        Assert.Equal("", lines(9))
    End Sub

    <Fact>
    Public Sub EnglishLabelsAndNames()
        Dim report As New RalveZa.rpt_DataTime With {.ShowTxtReport = "Feb"}
        report.ConfigReport.ShowLang = "E"
        Dim lines = Render(report)
        Assert.Equal("Report DataTime Feb	PersonCode	PersonCard	Name	Time	I/O	VerifyMode	MachCode	MachName", lines(0))
        Assert.Equal("NameP1  Last", lines(2).Split(vbTab)(2))
    End Sub
End Class
