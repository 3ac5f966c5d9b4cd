' Sets up the report when it binds to data: it regroups the first group by the GroupNameTree
' expression, hides sections according to the public flags, then sets the print date and title.
' Lang runs last, so a setting other than Thai can replace the Thai title with an English one.
' Callers must set the public fields before the report binds.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Globalization

Partial Public Class rpt_Plan
    Private Const CodeReport As String = "R005"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    Public GroupNameTree As String = "=Fields.DateI.ToString('dd/MM/yyyy')"
    Public GroupCm1_NewPageAfter As Boolean = False
    Public ds As New DataSet
    Public ckCase As Integer = 0
    Public ShowSumReport As Boolean = True

    Sub New()

        ' This call is required by the report designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub ShowGroupReport()
        Me.Culture = New CultureInfo("en-US")
        ' This replaces the first grouping with GroupNameTree, and it throws if the first group
        ' has no grouping.
        groups.Item(0).Groupings.RemoveAt(0)
        groups.Item(0).Groupings.Add(GroupNameTree)
        groups.Item(0).DocumentMapText = GroupNameTree
        txtGroup.Value = GroupNameTree
        If ShowSumReport Then
            Me.groupHeaderCMB2.Visible = False
            Me.groupHeaderCMB4.Visible = False
            Me.groupHeaderCMB5.Visible = False
            Me.groupHeaderPosition.Visible = False
        End If
        If ShowDetail = False Then
            Me.detail.Visible = False
            Me.detail.Height = New Unit(0)
        Else
            Me.detail.Visible = True
        End If

    End Sub

    Private Sub rpt_Plan_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        ShowGroupReport()
        Me.TxtDatePrint.Value = ConfigReport.GET_DatePrint
        Me.Txt_ReportName.Value = "รายงานแผนจำนวนแรงงาน"
        Lang()
    End Sub
    Public Sub Lang()

        ' Under Option Compare Text this comparison ignores case, so "t" also keeps the Thai text.
        If ConfigReport.ShowLang <> "T" Then
            Me.TextBox19.Value = "Amount"
            Me.Txt_ReportName.Value = "Report DataTime " & ShowTxtReport
        End If


    End Sub

    Private Sub SetLabel(ByVal x As ReportItemBase)
        ' Only the direct children of x are visited, and a label whose lookup throws keeps its
        ' designer value.
        For Each item As ReportItemBase In x.Items
            If TypeOf item Is TextBox AndAlso _
                item.Name.ToLower().StartsWith("lbl") Then
                Try
                    CType(item, TextBox).Value = ConfigReport.Label_Text(CType(item, TextBox))
                Catch ex As Exception

                End Try
            End If

        Next
    End Sub

End Class
