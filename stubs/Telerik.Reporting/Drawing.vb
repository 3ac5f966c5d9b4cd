' Stand-in for Telerik Reporting's drawing types (Telerik Reporting is served by no registry here):
' only the types and members that the reports in src/ use. Sizes and styles are kept, not drawn.
Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Pixel
        Point
        Inch
        Cm
    End Enum

    Public Structure Unit
        Public ReadOnly Value As Double
        Public ReadOnly Type As UnitType

        Public Sub New(ByVal value As Double)
            Me.New(value, UnitType.Pixel)
        End Sub

        Public Sub New(ByVal value As Double, ByVal type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Shared Function Inch(ByVal value As Double) As Unit
            Return New Unit(value, UnitType.Inch)
        End Function

        Public Shared Function Cm(ByVal value As Double) As Unit
            Return New Unit(value, UnitType.Cm)
        End Function

        Public Shared Function Point(ByVal value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function

        ''' <summary>The length in points, so that lengths given in different units compare.</summary>
        Public Function ToPoints() As Double
            Select Case Type
                Case UnitType.Inch : Return Value * 72
                Case UnitType.Cm : Return Value * 72 / 2.54
                Case UnitType.Pixel : Return Value * 0.75
                Case Else : Return Value
            End Select
        End Function
    End Structure

    Public Structure PointU
        Public ReadOnly X As Unit
        Public ReadOnly Y As Unit

        Public Sub New(ByVal x As Unit, ByVal y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public ReadOnly Width As Unit
        Public ReadOnly Height As Unit

        Public Sub New(ByVal width As Unit, ByVal height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Structure MarginsU
        Public ReadOnly Left As Unit
        Public ReadOnly Right As Unit
        Public ReadOnly Top As Unit
        Public ReadOnly Bottom As Unit

        Public Sub New(ByVal left As Unit, ByVal right As Unit, ByVal top As Unit, ByVal bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Enum HorizontalAlign
        Left
        Center
        Right
    End Enum

    Public Enum BorderType
        None
        Solid
    End Enum

    Public Enum LineStyle
        Solid
        Dotted
    End Enum

    Public Class Font
        Public Property Name As String
        Public Property Size As Unit
        Public Property Bold As Boolean
        Public Property Underline As Boolean
    End Class

    ''' <summary>
    ''' Telerik Reporting's BorderWidth also has Right, Top and Bottom; this stub keeps only Default
    ''' and Left.
    ''' </summary>
    Public Class BorderWidth
        Public Property [Default] As Unit
        Public Property Left As Unit
    End Class

    Public Class BorderStyle
        Public Property [Default] As BorderType
    End Class

    ''' <summary>
    ''' Telerik Reporting's Padding also has Top and Bottom; this stub keeps only Left and Right.
    ''' </summary>
    Public Class Padding
        Public Property Left As Unit
        Public Property Right As Unit
    End Class

    Public Class Style
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property BorderWidth As New BorderWidth
        Public ReadOnly Property BorderStyle As New BorderStyle
        Public ReadOnly Property Padding As New Padding
        Public Property TextAlign As HorizontalAlign
        Public Property Visible As Boolean = True
        Public Property LineWidth As Unit
        Public Property LineStyle As LineStyle
        Public Property BackgroundColor As System.Drawing.Color
        Public Property Color As System.Drawing.Color
    End Class

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector

        Public ReadOnly Property Type As System.Type

        Public Sub New(ByVal type As System.Type)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

    Namespace Shapes
        Public Enum LineDirection
            NS
            EW
        End Enum

        Public Class LineShape
            Public ReadOnly Property Direction As LineDirection

            Public Sub New(ByVal direction As LineDirection)
                Me.Direction = direction
            End Sub
        End Class
    End Namespace

End Namespace
