' Sets up the raw time-record report before it binds to data. On ItemDataBinding it sets the
' connection string from ConfigReport, then calls ShowGroupReport to apply the public layout
' flags, sets the print date and title, and calls Lang last. TextBox9's per-row handler turns the
' numeric VerifyMode into a text label. Callers must set the public fields before binding, because
' they are only read during ItemDataBinding.
Option Compare Text
Imports System.Data.SqlClient


Partial Public Class rpt_DataTime
    '-------------- main Report DateTime ------------
    Const CodeReport As String = "R001"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Public ckCase As Integer = 0
    Public Sub New()
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Hiding a section also sets its height to zero so that it leaves no blank gap.
    ''' </summary>
    Public Sub ShowGroupReport()
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        If ShowGroupCm1 = False Then groupHeaderSection.Visible = False
        If ShowGroupCm1 = False Then groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0)
        If ShowGroupCm1 = False Then groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0)

        If ShowGroupCm1 = True Then groupHeaderSection.Visible = True


        If GroupCm1_NewPageAfter = True Then
            groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If
        ' The first grouping of the first group is replaced by the GroupNameTree expression, which
        ' is also used as the map text and header text. RemoveAt throws if that group has no
        ' grouping.
        Me.Groups(0).Groupings.RemoveAt(0)
        Me.Groups(0).Groupings.Add(GroupNameTree)
        Me.Groups(0).DocumentMapText = GroupNameTree
        TxtGroup.Value = GroupNameTree

        ' When ckCase is 13, TextBox7 shows a 24-hour time such as 14:05:09.
        If Me.ckCase = 13 Then TextBox7.Format = "{0:HH:mm:ss}"
        '----------------visible detail ------------
        If ShowDetail = False Then detail.Visible = False
        If ShowDetail = False Then detail.Height = New Telerik.Reporting.Drawing.Unit(0)

        If ShowDetail = True Then detail.Visible = True


    End Sub


    Private Sub rpt_DataTime_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        ShowGroupReport()

        TxtDatePrint.Value = ConfigReport.GET_DatePrint()


        Me.Txt_ReportName.Value = "รายงานข้อมูลดิบ " + ShowTxtReport
        ' Lang runs after the Thai title is set, so its English title can overwrite it.
        Lang()
    End Sub
    Public Sub Lang()
        ' Any ShowLang value other than "T", including an empty one, switches the headers to
        ' English, and TextBox3 then joins FnameE and LnameE.
        If ConfigReport.ShowLang <> "T" Then
            TextBox10.Value = "PersonCode"
            TextBox11.Value = "PersonCard"
            TextBox2.Value = "Name"
            TextBox12.Value = "Time"
            TextBox1.Value = "VerifyMode"

            TextBox15.Value = "MachCode"
            TextBox13.Value = "MachName"

            Me.Txt_ReportName.Value = "Report DataTime " + ShowTxtReport
            TextBox3.Value = "=Fields.FnameE+'  '+ Fields.LnameE"

        End If
    End Sub
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)


        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            ' Only direct child TextBoxes whose names start with "lbl", in any case, are changed.
            ' If Label_Text throws, the box keeps its value.
            If TypeOf item Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower().StartsWith("lbl") Then
                Try
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If

        Next
    End Sub

    Private Sub rpt_DataTime_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ItemDataBound



    End Sub

    Private Sub TextBox9_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.ItemDataBound
        '------------ Verify Mode ----------
        Dim processingTextBox As Telerik.Reporting.Processing.TextBox
        processingTextBox = CType(sender, Telerik.Reporting.Processing.TextBox)
        Dim dataObject As Telerik.Reporting.Processing.IDataObject = processingTextBox.DataObject
        ' Appending "" before Val makes an empty value read as 0, so it shows "Password". Codes 0
        ' and 3 map to Password, 1 to Finger, 2 and 4 to ProxCard, 15 to Face, and any other code
        ' to "-".
        If Val(dataObject("VerifyMode") & "") = 0 OrElse Val(dataObject("VerifyMode") & "") = 3 Then
            processingTextBox.Value = "Password"
        ElseIf Val(dataObject("VerifyMode") & "") = 1 Then
            processingTextBox.Value = "Finger"
        ElseIf Val(dataObject("VerifyMode") & "") = 2 OrElse Val(dataObject("VerifyMode") & "") = 4 Then
            processingTextBox.Value = "ProxCard"
        ElseIf Val(dataObject("VerifyMode") & "") = 15 Then
            processingTextBox.Value = "Face"
        Else
            processingTextBox.Value = "-"
        End If
    End Sub
End Class
