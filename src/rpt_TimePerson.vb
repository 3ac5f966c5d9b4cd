' Configures and fills a Telerik person-time report just before it binds to data. On each
' ItemDataBinding, the handler points the data source at ConfigReport's connection and calls
' ShowGroupReport. That call applies the public fields, which callers must set before the report
' is processed: group and detail visibility, the page break after each group, the grouping
' expression and the time formats. The handler then writes the print date and a Thai title, and
' Lang replaces that title and the column labels with English text unless ShowLang is "T".
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rpt_TimePerson
    Inherits Telerik.Reporting.Report
    Const CodeReport = "R002"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' This one value serves as the grouping expression, the document map text and the visible
    ''' group header text.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Public ds As New DataSet
    Public ckCase As Integer = 0
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Setting a hidden section's height to zero removes its space from the page as well as its
    ''' content.
    ''' </summary>
    Public Sub ShowGroupReport()
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        If ShowGroupCm1 = False Then
            groupHeaderSection.Visible = False
            groupHeaderSection.Height = New Unit(0)
            groupFooterSection.Height = New Unit(0)
        Else
            groupHeaderSection.Visible = True
        End If
        ''check group new page
        If GroupCm1_NewPageAfter = True Then
            groupFooterSection.Visible = True ' The designer hides it, and a hidden section breaks no page.
            groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If
        ''---------set group
        ''CM1
        Me.Groups().Item(0).Groupings.RemoveAt(0)
        Me.Groups().Item(0).Groupings.Add(GroupNameTree)
        Me.Groups.Item(0).DocumentMapText = GroupNameTree
        ''-----Show GrouPnameT
        TextBox1.Value = GroupNameTree

        ''Bind Time
        If ckCase = 13 Then
            TextBox8.Format = "{0:HH:mm:ss}"
            TextBox9.Format = "{0:HH:mm:ss}"
            TextBox10.Format = "{0:HH:mm:ss}"
            TextBox11.Format = "{0:HH:mm:ss}"
            TextBox12.Format = "{0:HH:mm:ss}"
            TextBox13.Format = "{0:HH:mm:ss}"
            TextBox14.Format = "{0:HH:mm:ss}"
            TextBox15.Format = "{0:HH:mm:ss}"
            TextBox16.Format = "{0:HH:mm:ss}"
            TextBox17.Format = "{0:HH:mm:ss}"
        End If

        If ShowDetail = False Then
            detail.Visible = False
            detail.Height = New Unit(0)
        Else
            detail.Visible = True
        End If

    End Sub

    Private Sub rpt_TimePerson_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        ' The data source reads ConfigReport's connection string on every binding, so the
        ' designer's connection is never used.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        ShowGroupReport()
        ''Show Date Time Printing
        TxtDatePrint.Value = ConfigReport.GET_DatePrint()
        ''Show Title Report 
        Txt_ReportName.Value = "รายงานข้อมูลดิบ " & ShowTxtReport
        ' Lang runs after the Thai title is written, so in any language other than "T" it
        ' overwrites that title.
        Lang()
    End Sub

    Sub Lang()
        If ConfigReport.ShowLang <> "T" Then
            ' The leading "=" makes this an expression evaluated per row, joining the English
            ' first and last names.
            TextBox5.Value = "=Fields.FnameE+'  '+ Fields.LnameE"
            TextBox6.Value = "PersonCode"
            TextBox7.Value = "Name"
            TextBox19.Value = "Amount"
            Txt_ReportName.Value = "Report DataTime " & ShowTxtReport
            ''Date Time
            TextBox20.Value = "Time1"
            TextBox21.Value = "Time2"
            TextBox22.Value = "Time3"
            TextBox23.Value = "Time4"
            TextBox24.Value = "Time5"
            TextBox25.Value = "Time6"
            TextBox26.Value = "Time7"
            TextBox27.Value = "Time8"
            TextBox28.Value = "Time9"
            TextBox29.Value = "Time10"
        End If
    End Sub
    Private Sub SetLabel(x As ReportItemBase)
        For Each item As ReportItemBase In x.Items
            If TypeOf item Is TextBox Then
                ''---check It's TextBox
                If item.Name.ToLower.StartsWith("lbl") Then
                    Try
                        Dim t As TextBox = item
                        t.Value = ConfigReport.Label_Text(item)
                    Catch ex As Exception

                    End Try
                End If
            End If
        Next
    End Sub
End Class
