' Stand-in del controllo Chart di System.Windows.Forms.DataVisualization: quello di Mono lancia
' NotImplementedException in Chart.BeginInit. Ha solo i membri che il programma usa e disegna ogni
' serie come una linea semplice dentro gli assi. Su Windows il progetto usa l'assembly del framework.
Namespace Global.System.Windows.Forms.DataVisualization.Charting
    Public Enum SeriesChartType
        Line = 3
        FastLine = 6
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class DataPointCollection
        Inherits List(Of PointF)
        Private ReadOnly Serie As Series

        Friend Sub New(ByVal serie As Series)
            Me.Serie = serie
        End Sub

        ''' <summary>
        ''' Only the first Y value is kept, converted with Val to a single-precision point, and
        ''' nothing is returned; the library's AddXY stores every Y value in a DataPoint and returns
        ''' its index.
        ''' </summary>
        Public Sub AddXY(ByVal x As Object, ByVal ParamArray y As Object())
            Add(New PointF(CSng(Val(x)), CSng(Val(y(0)))))
            If Serie.Grafico IsNot Nothing Then Serie.Grafico.Invalidate()
        End Sub
    End Class

    Public Class Series
        Friend Grafico As Chart
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        ''' <summary>
        ''' The default type here is Line, whereas the library's Series defaults to Column.
        ''' </summary>
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property Color As Color = Color.Blue
        Public Property MarkerColor As Color
        Public Property BorderWidth As Integer = 1
        Public Property MarkerSize As Integer
        Public Property IsVisibleInLegend As Boolean = True
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Private ReadOnly Grafico As Chart

        Friend Sub New(ByVal grafico As Chart)
            Me.Grafico = grafico
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Grafico = Grafico
            MyBase.InsertItem(index, item)
            Grafico.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Grafico.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        Public Property BorderlineColor As Color = Color.Black
        Public Property BorderlineDashStyle As ChartDashStyle
        Public Property BorderlineWidth As Integer = 1

        Public Sub New()
            Series = New SeriesCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Every series is drawn as a plain polyline whatever its ChartType, with no markers,
        ''' legend or grid, unlike the library control.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Area As New Rectangle(40, 10, Math.Max(Width - 50, 1), Math.Max(Height - 40, 1))
            If BorderlineDashStyle <> ChartDashStyle.NotSet Then
                e.Graphics.DrawRectangle(New Pen(BorderlineColor, BorderlineWidth), 0, 0, Width - 1, Height - 1)
            End If
            e.Graphics.DrawLines(Pens.Black, {New Point(Area.Left, Area.Top), New Point(Area.Left, Area.Bottom), New Point(Area.Right, Area.Bottom)})
            Dim Punti = Series.SelectMany(Function(s) s.Points).ToList()
            If Punti.Count = 0 Then Return
            Dim MinX = Math.Min(0, Punti.Min(Function(p) p.X)), MaxX = Math.Max(MinX + 1, Punti.Max(Function(p) p.X))
            Dim MinY = Math.Min(0, Punti.Min(Function(p) p.Y)), MaxY = Math.Max(MinY + 1, Punti.Max(Function(p) p.Y))
            e.Graphics.DrawString(MaxY.ToString(), Font, Brushes.Black, 2, Area.Top)
            e.Graphics.DrawString(MaxX.ToString(), Font, Brushes.Black, Area.Right - 30, Area.Bottom + 4)
            For Each Serie In Series.Where(Function(s) s.Points.Count > 1)
                Dim Linea = Serie.Points.Select(Function(p) New PointF(Area.Left + (p.X - MinX) / (MaxX - MinX) * Area.Width,
                                                                       Area.Bottom - (p.Y - MinY) / (MaxY - MinY) * Area.Height)).ToArray()
                e.Graphics.DrawLines(New Pen(Serie.Color, Math.Max(Serie.BorderWidth, 1)), Linea)
            Next
        End Sub
    End Class
End Namespace
