Partial Class rpt_Plan
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_Plan))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection6 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtGroup = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderCMB2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderCMB3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderCMB4 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderCMB5 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderPosition = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtAmount = New Telerik.Reporting.TextBox()
        Me.txtActual = New Telerik.Reporting.TextBox()
        Me.txtDiff = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_ReportName = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TxtDatePrint = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection6
        '
        Me.groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Inch(0.01R)
        Me.groupFooterSection6.Name = "groupFooterSection6"
        '
        'groupHeaderSection6
        '
        Me.groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.01R)
        Me.groupHeaderSection6.Name = "groupHeaderSection6"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.292R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.None
        Me.groupFooterSection.Style.Visible = True
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.127R), Telerik.Reporting.Drawing.Unit.Cm(0.076R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.846R), Telerik.Reporting.Drawing.Unit.Cm(0.14R))
        Me.Shape1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dotted
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.721R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtGroup, Me.Shape3, Me.Shape2, Me.TextBox19, Me.TextBox7, Me.TextBox8, Me.TextBox12, Me.TextBox13})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.Visible = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.618R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.486R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox1.Value = "= Fields.Cmb1NameT"
        '
        'txtGroup
        '
        Me.txtGroup.Format = "{0:dd/MM/yyyy}"
        Me.txtGroup.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.618R), Telerik.Reporting.Drawing.Unit.Inch(0.236R))
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.528R), Telerik.Reporting.Drawing.Unit.Inch(0.203R))
        Me.txtGroup.Style.Font.Bold = True
        Me.txtGroup.Style.Font.Name = "BrowalliaUPC"
        Me.txtGroup.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtGroup.Value = "= Fields.DateI "
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.007R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.146R), Telerik.Reporting.Drawing.Unit.Cm(0.14R))
        Me.Shape3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.007R), Telerik.Reporting.Drawing.Unit.Cm(1.632R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.12R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Shape2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.09R), Telerik.Reporting.Drawing.Unit.Inch(0.501R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.48R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox19.Value = "Plan"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.204R), Telerik.Reporting.Drawing.Unit.Inch(0.487R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.48R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox7.Value = "Actual"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.441R), Telerik.Reporting.Drawing.Unit.Inch(0.493R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.48R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox8.Value = "Diff"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.027R), Telerik.Reporting.Drawing.Unit.Inch(0.029R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.529R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox12.Value = "โครงการ :"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.079R), Telerik.Reporting.Drawing.Unit.Inch(0.247R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.48R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox13.Value = "วันที่ :"
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.01R)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.Visible = True
        '
        'groupHeaderCMB2
        '
        Me.groupHeaderCMB2.Height = Telerik.Reporting.Drawing.Unit.Inch(0.221R)
        Me.groupHeaderCMB2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox30, Me.TextBox14, Me.TextBox20, Me.TextBox25})
        Me.groupHeaderCMB2.Name = "groupHeaderCMB2"
        Me.groupHeaderCMB2.Style.Visible = True
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.146R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.458R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox30.Value = "= Fields.Cmb2NameT"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.09R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox14.Value = "= Sum( Fields.SumPlanG4)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.204R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox20.Value = "= Sum(Fields.SumActualG4)"
        '
        'TextBox25
        '
        Me.TextBox25.Format = "{0:0}"
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.441R), Telerik.Reporting.Drawing.Unit.Inch(0.003R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.479R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox25.Value = "=  CInt(Sum(Fields.SumPlanG4)) - CInt(Sum(Fields.SumActualG4))"
        '
        'groupFooterSection4
        '
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Inch(0.001R)
        Me.groupFooterSection4.Name = "groupFooterSection4"
        '
        'groupHeaderCMB3
        '
        Me.groupHeaderCMB3.Height = Telerik.Reporting.Drawing.Unit.Inch(0.25R)
        Me.groupHeaderCMB3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox11, Me.TextBox18, Me.TextBox24})
        Me.groupHeaderCMB3.Name = "groupHeaderCMB3"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.25R), Telerik.Reporting.Drawing.Unit.Inch(0.036R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.396R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox2.Value = "= Fields.Cmb3NameT"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.082R), Telerik.Reporting.Drawing.Unit.Inch(0.041R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox11.Value = "= Sum(Fields.SumPlanG3)"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.204R), Telerik.Reporting.Drawing.Unit.Inch(0.035R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox18.Value = "= Sum(Fields.SumActualG3)"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:0}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.441R), Telerik.Reporting.Drawing.Unit.Inch(0.042R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.479R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox24.Value = "=  CInt(Sum(Fields.SumPlanG3)) - CInt(Sum(Fields.SumActualG3))"
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.001R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'groupHeaderCMB4
        '
        Me.groupHeaderCMB4.Height = Telerik.Reporting.Drawing.Unit.Inch(0.228R)
        Me.groupHeaderCMB4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox10, Me.TextBox17, Me.TextBox23})
        Me.groupHeaderCMB4.Name = "groupHeaderCMB4"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.347R), Telerik.Reporting.Drawing.Unit.Inch(0.028R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.34R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox3.Value = "= Fields.Cmb4NameT"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.075R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox10.Value = "= Sum(Fields.SumPlanG2)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.204R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox17.Value = "= Sum(Fields.SumActualG2)"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:0}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.441R), Telerik.Reporting.Drawing.Unit.Inch(0.02R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.479R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox23.Value = "=  CInt(Sum(Fields.SumPlanG2)) - CInt(Sum(Fields.SumActualG2))"
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Inch(0.001R)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        '
        'groupHeaderCMB5
        '
        Me.groupHeaderCMB5.Height = Telerik.Reporting.Drawing.Unit.Inch(0.229R)
        Me.groupHeaderCMB5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox9, Me.TextBox16, Me.TextBox22})
        Me.groupHeaderCMB5.Name = "groupHeaderCMB5"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.452R), Telerik.Reporting.Drawing.Unit.Inch(0.015R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.271R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox5.Value = "= Fields.Cmb5NameT"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.068R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox9.Value = "= Sum(Fields.SumPlanG1)"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.204R), Telerik.Reporting.Drawing.Unit.Inch(0.028R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox16.Value = "= Sum(Fields.SumActualG1)"
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:0}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.441R), Telerik.Reporting.Drawing.Unit.Inch(0.028R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.479R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox22.Value = "=  CInt(Sum(Fields.SumPlanG1)) - CInt(Sum(Fields.SumActualG1))"
        '
        'groupFooterSection5
        '
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.001R)
        Me.groupFooterSection5.Name = "groupFooterSection5"
        '
        'groupHeaderPosition
        '
        Me.groupHeaderPosition.Height = Telerik.Reporting.Drawing.Unit.Inch(0.214R)
        Me.groupHeaderPosition.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.txtAmount, Me.txtActual, Me.txtDiff})
        Me.groupHeaderPosition.Name = "groupHeaderPosition"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.339R), Telerik.Reporting.Drawing.Unit.Inch(0.035R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.215R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox6.Value = "=  Fields.PositionNameT"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.07R), Telerik.Reporting.Drawing.Unit.Inch(0.03R))
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.txtAmount.Style.Font.Bold = True
        Me.txtAmount.Style.Font.Name = "BrowalliaUPC"
        Me.txtAmount.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtAmount.Value = "=Fields.SumPlanPosition"
        '
        'txtActual
        '
        Me.txtActual.Format = "{0:0}"
        Me.txtActual.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.204R), Telerik.Reporting.Drawing.Unit.Inch(0.03R))
        Me.txtActual.Name = "txtActual"
        Me.txtActual.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.479R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.txtActual.Style.Font.Bold = True
        Me.txtActual.Style.Font.Name = "BrowalliaUPC"
        Me.txtActual.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtActual.Value = "= CInt(Fields.SumActual)"
        '
        'txtDiff
        '
        Me.txtDiff.Format = "{0:0}"
        Me.txtDiff.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.441R), Telerik.Reporting.Drawing.Unit.Inch(0.007R))
        Me.txtDiff.Name = "txtDiff"
        Me.txtDiff.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.479R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.txtDiff.Style.Font.Bold = True
        Me.txtDiff.Style.Font.Name = "BrowalliaUPC"
        Me.txtDiff.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtDiff.Value = "=  CInt(Fields.SumPlanPosition) - CInt(Fields.SumActual)"
        '
        'detail
        '
        Me.detail.DocumentMapText = ""
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.001R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.CalculatedFields.AddRange(New Telerik.Reporting.CalculatedField() {New Telerik.Reporting.CalculatedField("SumPlanG1", GetType(Long), "= Fields.SumPlanPosition"), New Telerik.Reporting.CalculatedField("SumPlanG2", GetType(Long), "= Fields.SumPlanG1"), New Telerik.Reporting.CalculatedField("SumPlanG3", GetType(Long), "= Fields.SumPlanG2"), New Telerik.Reporting.CalculatedField("SumPlanPosition", GetType(Long), "= CInt(Fields.Amount)"), New Telerik.Reporting.CalculatedField("SumPlanG4", GetType(Long), "= Fields.SumPlanG3"), New Telerik.Reporting.CalculatedField("SumActual", GetType(Long), "= Fields.Actual"), New Telerik.Reporting.CalculatedField("SumActualG1", GetType(Long), "= Fields.SumActual"), New Telerik.Reporting.CalculatedField("SumActualG2", GetType(Long), "= Fields.SumActualG1"), New Telerik.Reporting.CalculatedField("SumActualG3", GetType(Long), "= Fields.SumActualG2"), New Telerik.Reporting.CalculatedField("SumActualG4", GetType(ULong), "= Fields.SumActualG3")})
        Me.SqlDataSource1.ConnectionString = "RalveZa.My.MySettings.iclockj2"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.222R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox15, Me.TextBox21, Me.TextBox26})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.07R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox15.Value = "= Sum(Fields.SumPlanPosition)"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.204R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox21.Value = "= Sum(Fields.SumActual)"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.441R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.465R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox26.Value = "= Sum(Fields.SumPlanPosition) -  Sum(Fields.SumActual)"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.729R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ReportName})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Txt_ReportName
        '
        Me.Txt_ReportName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_ReportName.Name = "Txt_ReportName"
        Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.101R), Telerik.Reporting.Drawing.Unit.Cm(0.656R))
        Me.Txt_ReportName.Style.Font.Bold = False
        Me.Txt_ReportName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ReportName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_ReportName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ReportName.Value = "รายงาน สรุปวันทำงาน ระหว่างวันที่ 1/2/2558 ถึง 31/2/2558"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.275R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TxtDatePrint})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.871R), Telerik.Reporting.Drawing.Unit.Cm(0.077R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.14R), Telerik.Reporting.Drawing.Unit.Cm(0.538R))
        Me.TextBox4.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Value = "= PageNumber + '/' + PageCount"
        '
        'TxtDatePrint
        '
        Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
        Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.021R), Telerik.Reporting.Drawing.Unit.Cm(0.077R))
        Me.TxtDatePrint.Name = "TxtDatePrint"
        Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.712R), Telerik.Reporting.Drawing.Unit.Cm(0.538R))
        Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
        Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TxtDatePrint.Value = "= Now()"
        '
        'rpt_Plan
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.groupFooterSection6
        Group1.GroupHeader = Me.groupHeaderSection6
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Datei"))
        Group1.Name = "group"
        Group2.GroupFooter = Me.groupFooterSection
        Group2.GroupHeader = Me.groupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Cmb1NameT"))
        Group2.Name = "GroupCM1"
        Group3.GroupFooter = Me.groupFooterSection3
        Group3.GroupHeader = Me.groupHeaderCMB2
        Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Cmb2NameT"))
        Group3.Name = "GroupCM2"
        Group4.GroupFooter = Me.groupFooterSection4
        Group4.GroupHeader = Me.groupHeaderCMB3
        Group4.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Cmb3NameT"))
        Group4.Name = "GroupCM3"
        Group5.GroupFooter = Me.groupFooterSection1
        Group5.GroupHeader = Me.groupHeaderCMB4
        Group5.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Cmb4NameT"))
        Group5.Name = "GroupCM4"
        Group6.GroupFooter = Me.groupFooterSection2
        Group6.GroupHeader = Me.groupHeaderCMB5
        Group6.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Cmb5NameT"))
        Group6.Name = "GroupCM5"
        Group7.GroupFooter = Me.groupFooterSection5
        Group7.GroupHeader = Me.groupHeaderPosition
        Group7.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.PositionNameT"))
        Group7.Name = "GroupPosition"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3, Group4, Group5, Group6, Group7})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection6, Me.groupFooterSection6, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderCMB2, Me.groupFooterSection3, Me.groupHeaderCMB3, Me.groupFooterSection4, Me.groupHeaderCMB4, Me.groupFooterSection1, Me.groupHeaderCMB5, Me.groupFooterSection2, Me.groupHeaderPosition, Me.groupFooterSection5, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "rpt_Plan"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.153R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderCMB2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderCMB3 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderCMB4 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderCMB5 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderPosition As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtActual As Telerik.Reporting.TextBox
    Friend WithEvents txtAmount As Telerik.Reporting.TextBox
    Friend WithEvents txtGroup As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection6 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection6 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents txtDiff As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
End Class
