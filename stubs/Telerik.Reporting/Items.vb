' Stand-in for Telerik Reporting's report items (Telerik Reporting is served by no registry here):
' only the types and members that the reports in src/ use. Processing.vb renders them as text.
Namespace Telerik.Reporting

    Public Class ReportItemBase
        Public Property Name As String
        Public Property Location As PointU
        Public Property Size As SizeU
        Public ReadOnly Property Style As New Style
        Public ReadOnly Property Items As New List(Of ReportItemBase)

        ''' <summary>
        ''' Here only the report raises both events, with itself as sender, and text boxes raise
        ''' only ItemDataBound. Telerik Reporting raises them for every processed item, with the
        ''' processing item as sender.
        ''' </summary>
        Public Event ItemDataBinding As EventHandler
        Public Event ItemDataBound As EventHandler

        ''' <summary>The same value as Style.Visible: the designers set one, the code the other.</summary>
        Public Property Visible As Boolean
            Get
                Return Style.Visible
            End Get
            Set(ByVal value As Boolean)
                Style.Visible = value
            End Set
        End Property

        Friend Sub RaiseItemDataBinding(ByVal sender As Object)
            RaiseEvent ItemDataBinding(sender, EventArgs.Empty)
        End Sub

        Friend Sub RaiseItemDataBound(ByVal sender As Object)
            RaiseEvent ItemDataBound(sender, EventArgs.Empty)
        End Sub
    End Class

    Public Class TextItemBase
        Inherits ReportItemBase

        ''' <summary>Literal text, or an expression after "=".</summary>
        Public Property Value As String
    End Class

    Public Class TextBox
        Inherits TextItemBase

        ''' <summary>A composite format such as "{0:HH:mm}", applied in the report's Culture.</summary>
        Public Property Format As String
    End Class

    ''' <summary>
    ''' Only TextBox items are printed here, so an HtmlTextBox's Value never reaches the output,
    ''' while Telerik Reporting renders it.
    ''' </summary>
    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class Shape
        Inherits ReportItemBase

        Public Property ShapeType As Shapes.LineShape
    End Class

    Public Enum PageBreak
        None
        After
    End Enum

    Public Class SectionBase
        Inherits ReportItemBase

        Public Property Height As Unit
        Public Property PageBreak As PageBreak
        Public Property DocumentMapText As String
    End Class

    Public Class PageHeaderSection
        Inherits SectionBase
    End Class

    Public Class PageFooterSection
        Inherits SectionBase
    End Class

    Public Class DetailSection
        Inherits SectionBase
    End Class

    Public Class GroupHeaderSection
        Inherits SectionBase
    End Class

    Public Class GroupFooterSection
        Inherits SectionBase
    End Class

    Public Class ReportFooterSection
        Inherits SectionBase
    End Class

    Public Class Grouping
        Public ReadOnly Property Expression As String

        Public Sub New(ByVal expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class GroupingCollection
        Inherits List(Of Grouping)

        Public Overloads Sub Add(ByVal expression As String)
            Add(New Grouping(expression))
        End Sub
    End Class

    Public Class Group
        Public Property Name As String
        Public Property DocumentMapText As String
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public ReadOnly Property Groupings As New GroupingCollection
    End Class

    Public Class CalculatedField
        Public ReadOnly Property Name As String
        Public ReadOnly Property DataType As System.Type
        Public ReadOnly Property Expression As String

        Public Sub New(ByVal name As String, ByVal dataType As System.Type, ByVal expression As String)
            Me.Name = name
            Me.DataType = dataType
            Me.Expression = expression
        End Sub
    End Class

    Public Class SqlDataSource
        Public Property Name As String
        ''' <summary>The name of an entry of the configuration's connectionStrings, or a connection string.</summary>
        Public Property ConnectionString As String
        Public Property SelectCommand As String
        Public ReadOnly Property CalculatedFields As New List(Of CalculatedField)
    End Class

    ''' <summary>
    ''' Nothing reads these settings here: pages end only where a section's PageBreak is After,
    ''' whereas Telerik Reporting also starts a new page when one fills.
    ''' </summary>
    Public Class PageSettings
        Public Property Landscape As Boolean
        Public Property Margins As MarginsU
        Public Property PaperKind As System.Drawing.Printing.PaperKind
    End Class

    Public Class Report
        Inherits ReportItemBase
        Implements System.ComponentModel.ISupportInitialize

        Public Property DataSource As Object
        Public Property Culture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentCulture
        Public Property Width As Unit
        Public ReadOnly Property Groups As New List(Of Group)
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New List(Of StyleRule)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Hands a report instance to the ReportProcessor.</summary>
    Public Class InstanceReportSource
        Public Property ReportDocument As Report
    End Class

End Namespace
