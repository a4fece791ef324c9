' Stand-in for the chart of System.Windows.Forms.DataVisualization, whose Mono build is an empty shell.
' It holds only the members that Form3 and Datos_grafica use. Styling members just hold their values;
' the chart paints each series as a line through its points, scaled into the control, with the axis
' titles and the points' labels, and HitTest finds the point under the mouse by the same scaling.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Enum SeriesChartType
    Spline
End Enum

Public Enum LineAnchorCapStyle
    Square
End Enum

Public Enum ChartValueType
    [Double]
End Enum

Public Enum AntiAliasingStyles
    All
End Enum

Public Enum MarkerStyle
    Cross
End Enum

Public Enum AxisArrowStyle
    Triangle
End Enum

Public Enum IntervalAutoMode
    FixedCount
End Enum

Public Enum ChartElementType
    [Nothing]
    DataPoint
End Enum

Public Class Chart
    Inherits Control
    Implements ISupportInitialize

    Private Const Edge As Integer = 60

    Public ReadOnly Property ChartAreas As New ChartAreaCollection
    Public ReadOnly Property Legends As New List(Of Legend)
    Public ReadOnly Property Series As New List(Of Series)
    Public Property AntiAliasing As AntiAliasingStyles

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    ''' <summary>
    ''' The point within 6 pixels of (x, y), else ChartElementType.Nothing.
    ''' </summary>
    Public Function HitTest(x As Integer, y As Integer) As HitTestResult
        ' Only data points are hit-tested here, by the stub's own scaling, whereas the library's
        ' HitTest also reports axes, titles, legends and the plot area.
        For Each s In Series
            For i = 0 To s.Points.Count - 1
                Dim p = ToPixel(s.Points(i))
                If Math.Abs(p.X - x) <= 6 AndAlso Math.Abs(p.Y - y) <= 6 Then
                    Return New HitTestResult With {.ChartElementType = ChartElementType.DataPoint, .Series = s, .PointIndex = i}
                End If
            Next
        Next
        Return New HitTestResult With {.ChartElementType = ChartElementType.Nothing, .PointIndex = -1}
    End Function

    Private Function AllPoints() As IEnumerable(Of DataPoint)
        Return Series.SelectMany(Function(s) s.Points)
    End Function

    Private Function ToPixel(p As DataPoint) As PointF
        Dim xMin = AllPoints.Min(Function(q) q.XValue), xMax = AllPoints.Max(Function(q) q.XValue)
        Dim yMin = AllPoints.Min(Function(q) q.YValues(0)), yMax = AllPoints.Max(Function(q) q.YValues(0))
        Return New PointF(CSng(Edge + (p.XValue - xMin) / Math.Max(xMax - xMin, 1.0E-9) * (Width - 2 * Edge)),
                          CSng(Height - Edge - (p.YValues(0) - yMin) / Math.Max(yMax - yMin, 1.0E-9) * (Height - 2 * Edge)))
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g = e.Graphics
        Dim area = If(ChartAreas.Count > 0, ChartAreas(0), New ChartArea)
        g.Clear(If(area.BackColor.IsEmpty, Color.White, area.BackColor))
        g.DrawRectangle(Pens.Black, Edge, Edge, Width - 2 * Edge, Height - 2 * Edge)
        g.DrawString(area.AxisX.Title, If(area.AxisX.TitleFont, Font), Brushes.Black, Width / 2.0F - 100, Height - Edge + 10)
        g.TranslateTransform(5, Height / 2.0F + 100)
        g.RotateTransform(-90)
        g.DrawString(area.AxisY.Title, If(area.AxisY.TitleFont, Font), Brushes.Black, 0, 0)
        g.ResetTransform()
        ' Every series is drawn as straight segments between its points, with no markers, legend
        ' or grid, whatever ChartType, MarkerStyle or MajorGrid hold, whereas the library draws
        ' Spline as a smoothed curve.
        For Each s In Series.Where(Function(q) q.Points.Count > 1)
            Dim pixels = s.Points.Select(AddressOf ToPixel).ToArray()
            Using pen As New Pen(s.Color, s.BorderWidth)
                g.DrawLines(pen, pixels)
            End Using
            For i = 0 To s.Points.Count - 1
                If Not String.IsNullOrEmpty(s.Points(i).Label) Then g.DrawString(s.Points(i).Label, If(s.Font, Font), Brushes.Black, pixels(i))
            Next
        Next
    End Sub
End Class

Public Class ChartAreaCollection
    Inherits KeyedCollection(Of String, ChartArea)

    Protected Overrides Function GetKeyForItem(item As ChartArea) As String
        Return item.Name
    End Function
End Class

Public Class ChartArea
    Public Property Name As String
    Public Property BackColor As Color
    Public ReadOnly Property AxisX As New Axis
    Public ReadOnly Property AxisY As New Axis
End Class

Public Class Axis
    Public Property Title As String = ""
    Public Property TitleFont As Font
    Public ReadOnly Property MajorGrid As New Grid
    Public Property ArrowStyle As AxisArrowStyle
    Public Property IntervalAutoMode As IntervalAutoMode

    ''' <summary>
    ''' This does nothing in the stub, whereas in the library it rounds the axis scale's minimum and
    ''' maximum.
    ''' </summary>
    Public Sub RoundAxisValues()
    End Sub
End Class

Public Class Grid
    Public Property LineColor As Color
End Class

Public Class Legend
    Public Property Name As String
End Class

Public Class SmartLabelStyle
    Public Property CalloutLineAnchorCapStyle As LineAnchorCapStyle
End Class

Public Class Series
    Public Property Name As String
    Public Property ChartArea As String
    Public Property Legend As String
    Public Property ChartType As SeriesChartType
    Public Property Color As Color = Color.Blue
    Public Property BackSecondaryColor As Color
    Public Property BorderWidth As Integer = 1
    Public Property LabelBackColor As Color
    Public Property LabelBorderWidth As Integer
    Public Property IsVisibleInLegend As Boolean = True
    Public Property MarkerStyle As MarkerStyle
    Public Property MarkerSize As Integer
    Public Property MarkerStep As Integer
    Public Property MarkerColor As Color
    Public Property Font As Font
    Public Property XValueType As ChartValueType
    Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class DataPointCollection
    Inherits List(Of DataPoint)

    Public Sub AddXY(xValue As Double, yValue As Double)
        Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
    End Sub
End Class

Public Class DataPoint
    Public Property XValue As Double
    Public Property YValues As Double()
    Public Property Label As String
End Class

Public Class HitTestResult
    Public Property ChartElementType As ChartElementType
    Public Property Series As Series
    Public Property PointIndex As Integer
End Class
