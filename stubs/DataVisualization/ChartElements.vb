' Stand-in for the framework's charting assembly (System.Windows.Forms.DataVisualization), for Mono only:
' Mono's own one throws NotImplementedException. It holds only the types and members that
' dordaTo/src/dordaToPie.vb uses. The drawing and the hit test are in Chart.vb.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Pie
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Solid
    End Enum

    Public Enum BorderSkinStyle
        None
        Emboss
    End Enum

    Public Enum ChartColorPalette
        None
    End Enum

    Public Enum ChartHatchStyle
        None
        Percent25
    End Enum

    Public Enum ChartElementType
        [Nothing]
        DataPoint
        LegendItem
    End Enum

    ''' <summary>Base of the elements that a chart's collections hold by name.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ''' <summary>A collection of named chart elements: index by position or by name, add by name.</summary>
    Public Class ChartNamedElementCollection(Of T As {ChartNamedElement, New})
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each element As T In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element named '" & name & "'.", NameOf(name))
            End Get
        End Property

        Public Overloads Function Add(ByVal name As String) As T
            Dim element As New T()
            element.Name = name
            Add(element)
            Return element
        End Function
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)
    End Class

    Public Class TitleCollection
        Inherits ChartNamedElementCollection(Of Title)
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)

        Private ReadOnly owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Chart = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub
    End Class

    Public Class ChartArea3DStyle
        ' Kept, not drawn: the stand-in draws the pie flat.
        Public Property Enable3D As Boolean
        Public Property Inclination As Integer = 30
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle()
        Public Property BackColor As Color = Color.Empty
    End Class

    Public Class Legend
        Inherits ChartNamedElement

        Public Property BackColor As Color = Color.Empty
        ' The legend is always drawn on the right of the chart area, outside it.
        Public Property DockedToChartArea As String = ""
        Public Property IsDockedInsideChartArea As Boolean = True
    End Class

    Public Class Title
        Inherits ChartNamedElement

        Public Property Text As String = ""
        Public Property ForeColor As Color = Color.Black
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8.0F)
        ' The title is always drawn above the chart area, outside it.
        Public Property DockedToChartArea As String = ""
        Public Property IsDockedInsideChartArea As Boolean = True
    End Class

    Public Class BorderSkin
        Public Property SkinStyle As BorderSkinStyle = BorderSkinStyle.None
        Public Property PageColor As Color = Color.White
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Friend Chart As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Property ChartArea As String = ""
        ' Every series is drawn as a pie.
        Public Property ChartType As SeriesChartType = SeriesChartType.Pie
        Public ReadOnly Property Points As DataPointCollection

        Friend Sub Invalidate()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly owner As Series

        Friend Sub New(ByVal owner As Series)
            Me.owner = owner
        End Sub

        ''' <summary>Adds a point with this Y value; returns its index.</summary>
        Public Function AddY(ByVal yValue As Double) As Integer
            Dim point As New DataPoint()
            point.YValue = yValue
            Add(point)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            item.Series = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.Invalidate()
        End Sub
    End Class

    Public Class DataPoint
        Friend Series As Series
        Friend YValue As Double

        ' Custom properties as name/value pairs, in the order they were set.
        Private ReadOnly customNames As New List(Of String)
        Private ReadOnly customValues As New List(Of String)

        Private _label As String = ""
        Private _legendText As String = ""
        Private _backSecondaryColor As Color = Color.Empty
        Private _backHatchStyle As ChartHatchStyle = ChartHatchStyle.None

        ''' <summary>
        ''' "Name=Value" pairs separated by commas. Spaces around names and values are dropped, so
        ''' setting "Exploded = true" reads back as "Exploded=true".
        ''' </summary>
        Public Property CustomProperties As String
            Get
                Dim pairs As New List(Of String)
                For i As Integer = 0 To customNames.Count - 1
                    pairs.Add(customNames(i) & "=" & customValues(i))
                Next
                Return String.Join(", ", pairs)
            End Get
            Set(ByVal value As String)
                customNames.Clear()
                customValues.Clear()
                For Each pair As String In If(value, "").Split(","c)
                    Dim equals As Integer = pair.IndexOf("="c)
                    If pair.Trim() = "" Then Continue For
                    If equals < 0 Then Throw New FormatException("Custom property '" & pair.Trim() & "' has no value.")
                    customNames.Add(pair.Substring(0, equals).Trim())
                    customValues.Add(pair.Substring(equals + 1).Trim())
                Next
                Invalidate()
            End Set
        End Property

        ''' <summary>True when the custom property "Exploded" is "true".</summary>
        Friend ReadOnly Property IsExploded As Boolean
            Get
                Dim i As Integer = customNames.FindIndex(Function(n) String.Equals(n, "Exploded", StringComparison.OrdinalIgnoreCase))
                Return i >= 0 AndAlso String.Equals(customValues(i), "true", StringComparison.OrdinalIgnoreCase)
            End Get
        End Property

        Public Property Label As String
            Get
                Return _label
            End Get
            Set(ByVal value As String)
                _label = value
                Invalidate()
            End Set
        End Property

        Public Property LegendText As String
            Get
                Return _legendText
            End Get
            Set(ByVal value As String)
                _legendText = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The colour of the hatch lines.</summary>
        Public Property BackSecondaryColor As Color
            Get
                Return _backSecondaryColor
            End Get
            Set(ByVal value As Color)
                If value = _backSecondaryColor Then Return
                _backSecondaryColor = value
                Invalidate()
            End Set
        End Property

        Public Property BackHatchStyle As ChartHatchStyle
            Get
                Return _backHatchStyle
            End Get
            Set(ByVal value As ChartHatchStyle)
                If value = _backHatchStyle Then Return
                _backHatchStyle = value
                Invalidate()
            End Set
        End Property

        ' Kept, not drawn: slices have no border colour, so no border is drawn.
        Public Property BorderWidth As Integer = 1

        Private Sub Invalidate()
            If Series IsNot Nothing Then Series.Invalidate()
        End Sub
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType = ChartElementType.Nothing
        ''' <summary>Index of the slice hit, or of the slice a legend entry stands for; -1 if none.</summary>
        Public Property PointIndex As Integer = -1
    End Class

End Namespace
