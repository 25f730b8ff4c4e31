' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono assembly is an empty
' shell that throws. It holds only the types and members that Grafico_Diametro, Grafico_Bomba and
' their designers use, keeps what they are given and draws it plainly: the axes from Minimum to
' Maximum with their titles and grid, each series as a line or as markers, the legend and the
' vertical line annotations. No interaction, zoom or 3D.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point
        Spline
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        Dot
        Solid
    End Enum

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Annotations As New Collection(Of VerticalLineAnnotation)

        Private Shared ReadOnly Paleta() As Color = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Purple, Color.Brown, Color.Teal, Color.Olive}

        Public Sub New()
            Series = New SeriesCollection(Me)
            BackColor = Color.White
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim marco As New Rectangle(80, 15, Width - 100, Height - 65)
            If ChartAreas.Count = 0 Or marco.Width < 10 Or marco.Height < 10 Then Return
            Dim g As Graphics = e.Graphics
            Dim area As ChartArea = ChartAreas(0)

            ' An axis without Minimum or Maximum takes them from the points; Y also reaches down to 0.
            ' A point whose value is not a finite number (NaN at zero flow) is left out, as empty.
            Dim xs As New List(Of Double), ys As New List(Of Double)
            For Each s As Series In Series
                For Each p As DataPoint In s.Points.Where(AddressOf Dibujable)
                    xs.Add(p.XValue)
                    ys.Add(p.YValues(0))
                Next
            Next
            ys.Add(0)
            Dim x0 As Double = Extremo(area.AxisX.Minimum, xs, False), x1 As Double = Extremo(area.AxisX.Maximum, xs, True)
            Dim y0 As Double = Extremo(area.AxisY.Minimum, ys, False), y1 As Double = Extremo(area.AxisY.Maximum, ys, True)
            If Not x1 > x0 Then x1 = x0 + 1
            If Not y1 > y0 Then y1 = y0 + 1
            Dim aX = Function(x As Double) CSng(marco.Left + (x - x0) / (x1 - x0) * marco.Width)
            Dim aY = Function(y As Double) CSng(marco.Bottom - (y - y0) / (y1 - y0) * marco.Height)

            Using lapiz As New Pen(Color.LightGray), texto As New SolidBrush(ForeColor)
                Dim paso As Double = Paso_Eje(area.AxisX.Interval, x1 - x0)
                For i = 0 To CInt(Math.Floor((x1 - x0) / paso + 0.000001))
                    Dim px As Single = aX(x0 + i * paso)
                    g.DrawLine(lapiz, px, marco.Top, px, marco.Bottom)
                    g.DrawString((x0 + i * paso).ToString("G4"), Font, texto, px - 12, marco.Bottom + 3)
                Next
                paso = Paso_Eje(area.AxisY.Interval, y1 - y0)
                For i = 0 To CInt(Math.Floor((y1 - y0) / paso + 0.000001))
                    Dim py As Single = aY(y0 + i * paso)
                    g.DrawLine(lapiz, marco.Left, py, marco.Right, py)
                    g.DrawString((y0 + i * paso).ToString("G4"), Font, texto, 25, py - 7)
                Next
                g.DrawRectangle(Pens.Black, marco)
                g.DrawString(area.AxisX.Title, Font, texto, marco.Left + marco.Width \ 2 - 60, marco.Bottom + 22)
                g.TranslateTransform(3, marco.Top + marco.Height \ 2 + 60)
                g.RotateTransform(-90)
                g.DrawString(area.AxisY.Title, Font, texto, 0, 0)
                g.ResetTransform()
            End Using

            g.SetClip(marco)
            For n = 0 To Series.Count - 1
                Dim s As Series = Series(n)
                If s.Color.IsEmpty Then s.Color = Paleta(n Mod Paleta.Length)
                Dim puntos() As PointF = s.Points.Where(AddressOf Dibujable).Select(Function(p) New PointF(aX(p.XValue), aY(p.YValues(0)))).ToArray()
                If s.ChartType = SeriesChartType.Point Then
                    Dim r As Single = Math.Max(s.MarkerSize, 5)
                    Using pincel As New SolidBrush(s.Color)
                        For Each p As PointF In puntos
                            g.FillEllipse(pincel, p.X - r / 2, p.Y - r / 2, r, r)
                        Next
                    End Using
                ElseIf puntos.Length > 1 Then
                    Using lapiz As New Pen(s.Color, s.BorderWidth)
                        lapiz.DashStyle = Trazo(s.BorderDashStyle)
                        g.DrawLines(lapiz, puntos)
                    End Using
                End If
            Next
            For Each a As VerticalLineAnnotation In Annotations
                Using lapiz As New Pen(a.LineColor, a.LineWidth)
                    lapiz.DashStyle = Trazo(a.LineDashStyle)
                    g.DrawLine(lapiz, aX(a.AnchorX), marco.Top, aX(a.AnchorX), marco.Bottom)
                End Using
            Next

            ' Legend: one entry for each series whose IsVisibleInLegend is set, top right.
            Dim fila As Integer = marco.Top + 5
            For Each s As Series In Series
                If s.IsVisibleInLegend Then
                    Dim rotulo As String = If(s.LegendText = "", s.Name, s.LegendText)
                    Dim ancho As Single = g.MeasureString(rotulo, Font).Width
                    g.FillRectangle(Brushes.White, marco.Right - ancho - 40, fila, ancho + 35, 16)
                    Using pincel As New SolidBrush(s.Color)
                        g.FillRectangle(pincel, marco.Right - ancho - 35, fila + 5, 20, 6)
                    End Using
                    g.DrawString(rotulo, Font, Brushes.Black, marco.Right - ancho - 10, fila + 1)
                    fila += 17
                End If
            Next
        End Sub

        Private Shared Function Dibujable(ByVal p As DataPoint) As Boolean
            Return Not (Double.IsNaN(p.YValues(0)) Or Double.IsInfinity(p.YValues(0)))
        End Function

        Private Shared Function Extremo(ByVal fijado As Double, ByVal valores As List(Of Double), ByVal maximo As Boolean) As Double
            If Not Double.IsNaN(fijado) Or valores.Count = 0 Then Return fijado
            Return If(maximo, valores.Max(), valores.Min())
        End Function

        ' The axis interval when it gives a readable number of lines, else a round step of 1, 2 or
        ' 5 times a power of ten that gives about ten.
        Private Shared Function Paso_Eje(ByVal intervalo As Double, ByVal rango As Double) As Double
            If intervalo > 0 And rango / intervalo <= 40 Then Return intervalo
            Dim potencia As Double = 10 ^ Math.Floor(Math.Log10(rango / 10))
            Return potencia * {1, 2, 5, 10}.First(Function(m) rango / (m * potencia) <= 12)
        End Function

        Private Shared Function Trazo(ByVal estilo As ChartDashStyle) As DashStyle
            Select Case estilo
                Case ChartDashStyle.Dash
                    Return DashStyle.Dash
                Case ChartDashStyle.Dot
                    Return DashStyle.Dot
            End Select
            Return DashStyle.Solid
        End Function
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ChartArea
            Get
                Return Me.First(Function(a) a.Name = name)
            End Get
        End Property
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Friend ReadOnly Chart As Chart

        Friend Sub New(ByVal chart As Chart)
            Me.Chart = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Points.Chart = Chart
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property BackSecondaryColor As Color
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property Title As String = ""
        Public Property Crossing As Double
        Public Property InterlacedColor As Color
        Public Property IntervalAutoMode As IntervalAutoMode
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property ScaleView As New AxisScaleView
    End Class

    Public Class Grid
        Public Property Enabled As Boolean
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property IntervalType As DateTimeIntervalType
        Public Property LineColor As Color
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class AxisScaleView
        Public Property MinSize As Double
        Public Property MinSizeType As DateTimeIntervalType
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property BorderColor As Color
        Public Property DockedToChartArea As String
        Public Property Font As Font
        Public Property IsTextAutoFit As Boolean
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property LegendText As String = ""
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle
        Public Property MarkerSize As Integer = 5
        Public Property MarkerBorderColor As Color
        Public Property Font As Font
        Public Property IsVisibleInLegend As Boolean = True
        Public Property IsValueShownAsLabel As Boolean
        Public Property Label As String
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    ''' <summary>
    ''' Every change repaints the chart that holds the series.
    ''' </summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Chart As Chart

        Public Sub AddXY(ByVal xValue As Double, ByVal yValue As Double)
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    Public Class VerticalLineAnnotation
        Public Property AxisX As Axis
        Public Property AxisY As Axis
        Public Property ClipToChartArea As String
        Public Property IsInfinitive As Boolean
        Public Property AnchorX As Double
        Public Property LineWidth As Integer = 1
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle
    End Class

End Namespace
