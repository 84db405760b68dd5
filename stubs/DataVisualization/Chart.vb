' Stand-in for the charting library (System.Windows.Forms.DataVisualization), whose Mono copy
' lacks what the main window uses. It holds only the members that SessionViewer calls and keeps
' the values set. It paints each visible chart area as a plain box, one above the other, and
' joins each series' points with lines in its colour, scaled to the area's axis range (Y2 for a
' series on the secondary axis). Legends, titles, labels and styles are kept but not drawn.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum ChartColorPalette
        None
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        Solid
    End Enum

    Public Enum DateTimeIntervalType
        [Auto]
    End Enum

    Public Enum Docking
        Bottom
    End Enum

    Public Enum LabelMarkStyle
        None
    End Enum

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum TextOrientation
        [Auto]
        Rotated270
    End Enum

    Public Enum TickMarkStyle
        OutsideArea
        InsideArea
    End Enum

    ' A collection of named chart elements, indexed by position or by name.
    Public Class NamedCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly owner As Chart

        Friend Sub New(ByVal chart As Chart)
            owner = chart
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            item.Chart = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each element As T In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element named " & name)
            End Get
        End Property
    End Class

    Public MustInherit Class ChartNamedElement
        Public Property Name As String
        ' the chart that holds this element, repainted when the element changes
        Friend Chart As Chart
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As NamedCollection(Of ChartArea)
        Public ReadOnly Property Legends As NamedCollection(Of Legend)
        Public ReadOnly Property Series As NamedCollection(Of Series)
        Public ReadOnly Property Titles As NamedCollection(Of Title)
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property BackSecondaryColor As Color
        Public Property BorderlineColor As Color
        Public Property BorderlineDashStyle As ChartDashStyle
        Public Property Palette As ChartColorPalette

        Public Sub New()
            ChartAreas = New NamedCollection(Of ChartArea)(Me)
            Legends = New NamedCollection(Of Legend)(Me)
            Series = New NamedCollection(Of Series)(Me)
            Titles = New NamedCollection(Of Title)(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim areas As New List(Of ChartArea)
            For Each area As ChartArea In ChartAreas
                If area.Visible Then areas.Add(area)
            Next
            If areas.Count = 0 Then Return

            Dim areaHeight As Integer = (ClientSize.Height - 8) \ areas.Count
            For i As Integer = 0 To areas.Count - 1
                Dim box As New Rectangle(4, 4 + i * areaHeight, ClientSize.Width - 8, areaHeight - 4)
                Using back As New SolidBrush(areas(i).BackColor), border As New Pen(areas(i).BorderColor)
                    e.Graphics.FillRectangle(back, box)
                    e.Graphics.DrawRectangle(border, box)
                End Using
                For Each s As Series In Series
                    ' Every series is drawn as a line whatever its ChartType holds, while the
                    ' library draws each series by its chart type.
                    If s.ChartArea = areas(i).Name Then DrawSeries(e.Graphics, box, areas(i), s)
                Next
            Next
        End Sub

        Private Sub DrawSeries(ByVal g As Graphics, ByVal box As Rectangle, ByVal area As ChartArea, ByVal s As Series)
            Dim xAxis As Axis = area.AxisX
            Dim yAxis As Axis = If(s.YAxisType = AxisType.Secondary, area.AxisY2, area.AxisY)
            ' Axes here start with Minimum and Maximum both 0, so a series is drawn only after the
            ' caller sets each axis range; the library instead scales an axis left unset to its
            ' data.
            If s.Points.Count < 2 OrElse xAxis.Maximum <= xAxis.Minimum OrElse yAxis.Maximum <= yAxis.Minimum Then Return

            Dim pts(s.Points.Count - 1) As PointF
            For i As Integer = 0 To s.Points.Count - 1
                Dim x As Double = (s.Points(i).X - xAxis.Minimum) / (xAxis.Maximum - xAxis.Minimum)
                Dim y As Double = (s.Points(i).Y - yAxis.Minimum) / (yAxis.Maximum - yAxis.Minimum)
                x = Math.Min(Math.Max(x, 0), 1)
                y = Math.Min(Math.Max(y, 0), 1)
                pts(i) = New PointF(CSng(box.Left + x * box.Width), CSng(box.Bottom - y * box.Height))
            Next
            Using line As New Pen(s.Color, Math.Max(1, s.BorderWidth))
                g.DrawLines(line, pts)
            End Using
        End Sub
    End Class

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property BackSecondaryColor As Color
        Public Property BorderColor As Color
        Public Property PageColor As Color
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Private isVisible As Boolean = True
        Public Property Visible As Boolean
            Get
                Return isVisible
            End Get
            Set(ByVal value As Boolean)
                isVisible = value
                If Chart IsNot Nothing Then Chart.Invalidate()
            End Set
        End Property
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer
        Public Property IsSameFontSizeForAllAxes As Boolean
    End Class

    Public Class Axis
        Public Property Minimum As Double
        Public Property Maximum As Double
        Public Property Interval As Double
        Public Property Crossing As Double
        Public Property IsLabelAutoFit As Boolean
        Public Property TextOrientation As TextOrientation
        Public Property Title As String
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color
        Public ReadOnly Property CustomLabels As New CustomLabelsCollection
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        ''' <summary>
        ''' Both grids start enabled here, while the library enables the major grid but not the
        ''' minor one by default.
        ''' </summary>
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
    End Class

    Public Class CustomLabelsCollection
        Inherits Collection(Of CustomLabel)

        Public Overloads Function Add(ByVal fromPosition As Double, ByVal toPosition As Double, ByVal text As String,
                                      ByVal rowIndex As Integer, ByVal markStyle As LabelMarkStyle) As CustomLabel
            ' rowIndex and markStyle are ignored here; the library keeps them on the label as its
            ' row and its mark.
            Dim label As New CustomLabel With {.FromPosition = fromPosition, .ToPosition = toPosition, .Text = text}
            Add(label)
            Return label
        End Function
    End Class

    Public Class CustomLabel
        Public Property FromPosition As Double
        Public Property ToPosition As Double
        Public Property Text As String
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Format As String
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property LineColor As Color
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean = True
        Public Property TickMarkStyle As TickMarkStyle
    End Class

    Public Class Legend
        Inherits ChartNamedElement

        Public Property Enabled As Boolean = True
        Public Property Alignment As StringAlignment
        Public Property BackColor As Color
        Public Property DockedToChartArea As String
        Public Property Docking As Docking
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property IsTextAutoFit As Boolean
    End Class

    Public Class Title
        Inherits ChartNamedElement

        Public Property Alignment As ContentAlignment
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Text As String
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Public ReadOnly Property Points As New DataPointCollection(Me)
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property BorderWidth As Integer
        Public Property LabelBackColor As Color
        Public Property LabelForeColor As Color
        Public Property Legend As String
        Public Property YAxisType As AxisType
    End Class

    Public Class SmartLabelStyle
        Public Property CalloutLineColor As Color
    End Class

    ' The points of a series, each as its X value and Y value.
    Public Class DataPointCollection
        Inherits Collection(Of PointF)

        Private ReadOnly owner As Series

        Friend Sub New(ByVal series As Series)
            owner = series
        End Sub

        Public Sub AddXY(ByVal xValue As Double, ByVal yValue As Double)
            ' X and Y are narrowed to Single and kept as a PointF, where the library keeps Double
            ' values in a DataPoint.
            Add(New PointF(CSng(xValue), CSng(yValue)))
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As PointF)
            MyBase.InsertItem(index, item)
            If owner.Chart IsNot Nothing Then owner.Chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If owner.Chart IsNot Nothing Then owner.Chart.Invalidate()
        End Sub
    End Class

End Namespace
