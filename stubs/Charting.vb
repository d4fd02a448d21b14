' Stand-in for System.Windows.Forms.DataVisualization.Charting, which Mono ships empty.
' Only the members that Druck_Zugpruef and Druck_Sichtpruef use; the chart draws its area,
' the axes from Minimum/Maximum with their titles, and each series as a line.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum GradientStyle
        None
        DiagonalLeft
    End Enum

    Public Enum SeriesChartType
        Line
    End Enum

    Public Class LabelStyle
        Public Property Font As Font = New Font("Arial", 8)
    End Class

    Public Class Axis
        ''' <summary>
        ''' Minimum and Maximum start at 0 and are never worked out from the points here, so an axis
        ''' left unset puts every point on its low edge; the library's chart scales such an axis to
        ''' the data.
        ''' </summary>
        Public Property Minimum As Double
        Public Property Maximum As Double
        Public Property Title As String = ""
        Public Property TitleAlignment As StringAlignment = StringAlignment.Center
        Public Property LabelStyle As New LabelStyle
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property BackColor As Color = Color.White
        Public Property BorderColor As Color = Color.Black
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Enabled As Boolean = True
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ''' <summary>
        ''' AddXY returns nothing here, while the library's AddXY returns the index of the new
        ''' point.
        ''' </summary>
        Public Sub AddXY(ByVal xValue As Object, ByVal yValue As Object)
            Add(New DataPoint With {.XValue = CDbl(xValue), .YValues = {CDbl(yValue)}})
        End Sub
    End Class

    Public Class Series
        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.Blue
        Public Property LabelForeColor As Color
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Property BackGradientStyle As GradientStyle
        Public Property BorderlineColor As Color = Color.Black
        Public Property BorderlineWidth As Integer = 1
        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        ''' <summary>
        ''' Legends are only held here and OnPaint never draws them, whereas the library's chart
        ''' shows each enabled legend.
        ''' </summary>
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New Collection(Of Series)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            If BackGradientStyle = GradientStyle.DiagonalLeft Then
                Using b As New LinearGradientBrush(ClientRectangle, BackColor, Color.White, LinearGradientMode.ForwardDiagonal)
                    g.FillRectangle(b, ClientRectangle)
                End Using
            End If
            Using p As New Pen(BorderlineColor, BorderlineWidth)
                g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            If ChartAreas.Count = 0 Then Exit Sub

            ' Only the first chart area is drawn, at a fixed inset, while the library's chart lays
            ' out every area.
            Dim area As ChartArea = ChartAreas(0)
            Dim plot As New Rectangle(60, 15, Width - 80, Height - 65)
            Using b As New SolidBrush(area.BackColor)
                g.FillRectangle(b, plot)
            End Using
            Using p As New Pen(area.BorderColor)
                g.DrawRectangle(p, plot)
            End Using
            DrawAxis(g, area.AxisX, plot, True)
            DrawAxis(g, area.AxisY, plot, False)

            For Each s As Series In Series
                If s.Points.Count < 2 Then Continue For
                Dim pts(s.Points.Count - 1) As PointF
                For i As Integer = 0 To s.Points.Count - 1
                    pts(i) = ToPlot(area, plot, s.Points(i).XValue, s.Points(i).YValues(0))
                Next
                Using p As New Pen(s.Color, s.BorderWidth)
                    g.DrawLines(p, pts)
                End Using
            Next
        End Sub

        Private Shared Function Fraction(ByVal a As Axis, ByVal value As Double) As Double
            If a.Maximum <= a.Minimum Then Return 0
            Return (value - a.Minimum) / (a.Maximum - a.Minimum)
        End Function

        Private Shared Function ToPlot(ByVal area As ChartArea, ByVal plot As Rectangle, ByVal x As Double, ByVal y As Double) As PointF
            Return New PointF(CSng(plot.Left + Fraction(area.AxisX, x) * plot.Width), CSng(plot.Bottom - Fraction(area.AxisY, y) * plot.Height))
        End Function

        ' Five steps between Minimum and Maximum, each with its value; the title centred under
        ' (X) or beside (Y) the plot.
        Private Sub DrawAxis(ByVal g As Graphics, ByVal a As Axis, ByVal plot As Rectangle, ByVal horizontal As Boolean)
            Dim fmt As New StringFormat With {.Alignment = a.TitleAlignment}
            For k As Integer = 0 To 5
                Dim value As Double = a.Minimum + (a.Maximum - a.Minimum) * k / 5
                Dim text As String = value.ToString("0.##")
                If horizontal Then
                    Dim x As Single = CSng(plot.Left + plot.Width * k / 5)
                    g.DrawLine(Pens.Gray, x, plot.Bottom, x, plot.Bottom + 4)
                    g.DrawString(text, a.LabelStyle.Font, Brushes.Black, x - 8, plot.Bottom + 5)
                Else
                    Dim y As Single = CSng(plot.Bottom - plot.Height * k / 5)
                    g.DrawLine(Pens.Gray, plot.Left - 4, y, plot.Left, y)
                    g.DrawString(text, a.LabelStyle.Font, Brushes.Black, plot.Left - 30, y - 6)
                End If
            Next
            If horizontal Then
                g.DrawString(a.Title, Font, Brushes.Black, New RectangleF(plot.Left, plot.Bottom + 22, plot.Width, 20), fmt)
            Else
                Dim titleArea As New RectangleF(-plot.Bottom, 2, plot.Height, 20)
                Dim state As GraphicsState = g.Save()
                g.RotateTransform(-90)
                g.DrawString(a.Title, Font, Brushes.Black, titleArea, fmt)
                g.Restore(state)
            End If
        End Sub

    End Class

End Namespace
