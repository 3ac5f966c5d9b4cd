' Prepares a Telerik report of raw time records per person just before it binds to data. The
' ItemDataBinding handler sets the connection string, applies the grouping, detail and time-format
' options from the public fields, stamps the print date and title, then switches the header text
' to English when the language setting is not "T". Callers must set those public fields before the
' report binds, because they are read only at that point.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rpt_TimePerson2
    Private Const CodeReport As String = "R002"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function

    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False


    Public ds As New DataSet
    Public ckCase As Integer = 0

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Group hiding runs before the page-break step. So with ShowGroupCm1 False and
    ''' GroupCm1_NewPageAfter True, the footer is made visible again at zero height and still breaks
    ''' the page after each group.
    ''' </summary>
    Sub ShowGroupReport()
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        If ShowGroupCm1 = False Then
            Me.groupHeaderSection.Visible = False
            Me.groupHeaderSection.Height = New Unit(0)
            Me.groupFooterSection.Height = New Unit(0)
        Else
            Me.groupHeaderSection.Visible = True
        End If

        If GroupCm1_NewPageAfter = True Then
            Me.groupFooterSection.Visible = True ' The designer hides it, and a hidden section breaks no page.
            Me.groupFooterSection.PageBreak = PageBreak.After
        End If

        ' Replaces the first grouping expression of the first group with GroupNameTree; the group
        ' must already hold at least one grouping or RemoveAt throws.
        Me.Groups(0).Groupings.RemoveAt(0)
        Me.Groups(0).Groupings.Add(GroupNameTree)
        Me.Groups(0).DocumentMapText = GroupNameTree
        TextBox1.Value = GroupNameTree

        ' Only ckCase 13 switches the ten time columns to a 24-hour clock format; any other value
        ' keeps the designer's formats.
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
            Me.detail.Visible = False
            Me.detail.Height = New Unit(0)
        Else
            Me.detail.Visible = True
        End If
    End Sub
 
    Private Sub rpt_TimePerson2_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection ' จะถูกเเก้ไขตามการใช้งาน เมื่อส่งไปตรงเเหน่งใด จะกลายเป็นแหน่งนั้น
        ShowGroupReport()
        TxtDatePrint.Value = ConfigReport.GET_DatePrint()
        ' Lang runs after this, so it can overwrite this Thai title with the English one.
        Txt_ReportName.Value = "รายงานข้อมูลดิบ " & ShowTxtReport
        Lang()
    End Sub
    Sub Lang()
        If ConfigReport.ShowLang <> "T" Then
            TextBox5.Value = "=Fields.FnameE+'  '+ Fields.LnameE"
            TextBox6.Value = "PersonCode"
            TextBox7.Value = "Name"
            TextBox19.Value = "Amount"
            Txt_ReportName.Value = "Report DataTime " & ShowTxtReport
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
    ''' <summary>
    ''' Looks only at direct children of x. Each text box whose name starts with "lbl", in any
    ''' letter case, gets its text from Label_Text; an exception there leaves that box unchanged and
    ''' the loop moves on.
    ''' </summary>
    Private Sub SetLabel(ByVal x As ReportItemBase)
        For Each current As ReportItemBase In x.Items
            If TypeOf current Is Telerik.Reporting.TextBox Then
                If current.Name.ToLower.StartsWith("lbl") Then
                    Try
                        DirectCast(current, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(DirectCast(current, Telerik.Reporting.TextBox))

                    Catch ex As Exception


                    End Try
                End If
            End If


        Next
    End Sub
End Class
