' Stand-in for the chart control of System.Windows.Forms.DataVisualization. Mono's build of that
' assembly is an unimplemented skeleton (BeginInit throws, Legends is never made, nothing is
' drawn), so under Mono the tool builds against this instead. It holds only the members the tool
' calls and draws each pie series as slices labelled with their X values, with a legend.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Pie
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        Yes
    End Enum

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class SmartLabelStyle
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Event Changed As EventHandler

        ''' <summary>
        ''' This AddXY returns nothing, whereas the library's AddXY returns the index of the new
        ''' point.
        ''' </summary>
        Public Sub AddXY(XValue As Object, YValue As Double)
            Add(New DataPoint With {.AxisLabel = XValue.ToString(), .YValues = {YValue}})
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Legend As String
        Public Property LegendText As String
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed, Color.MediumPurple}

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New Collection(Of Series)

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' The series are complete now: every change of their points redraws the chart.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each Item In Series
                AddHandler Item.Points.Changed, Sub() Invalidate()
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim LegendLine = 0
            ' Only pie series are painted, and always flat; the library's chart draws every chart
            ' type and honours Area3DStyle.Enable3D.
            For Each Item In Series.Where(Function(x) x.ChartType = SeriesChartType.Pie)
                Dim Total = Item.Points.Sum(Function(x) x.YValues(0))
                If Total <= 0 Then Continue For
                Dim Size = Math.Min(ClientSize.Width * 2 \ 3, ClientSize.Height) - 40
                Dim Area As New Rectangle(20, 20, Size, Size)
                Dim StartAngle As Single = -90
                For i = 0 To Item.Points.Count - 1
                    Dim Point = Item.Points(i)
                    Dim Sweep = CSng(360 * Point.YValues(0) / Total)
                    Using Brush As New SolidBrush(Palette(i Mod Palette.Length))
                        e.Graphics.FillPie(Brush, Area, StartAngle, Sweep)
                        If Sweep > 0 Then DrawSliceLabel(e.Graphics, Area, StartAngle + Sweep / 2, Point.AxisLabel)
                        ' Only the #PERCENT keyword is replaced here, with the point's share of
                        ' the total; the library also expands other keywords such as #VALX and
                        ' #VALY.
                        Dim LegendText = If(Item.LegendText, "").Replace("#PERCENT", (Point.YValues(0) / Total).ToString("P2"))
                        Dim Top = 20 + LegendLine * 20
                        e.Graphics.FillRectangle(Brush, Area.Right + 30, Top, 12, 12)
                        e.Graphics.DrawString(LegendText, Font, Brushes.Black, Area.Right + 48, Top)
                    End Using
                    StartAngle += Sweep
                    LegendLine += 1
                Next
            Next
        End Sub

        Private Sub DrawSliceLabel(Graphics As Graphics, Area As Rectangle, Angle As Single, Text As String)
            Dim Radians = Angle * Math.PI / 180
            Dim Radius = Area.Width / 3
            Dim TextSize = Graphics.MeasureString(Text, Font)
            Dim X = Area.Left + Area.Width / 2 + Radius * Math.Cos(Radians) - TextSize.Width / 2
            Dim Y = Area.Top + Area.Height / 2 + Radius * Math.Sin(Radians) - TextSize.Height / 2
            Graphics.DrawString(Text, Font, Brushes.Black, CSng(X), CSng(Y))
        End Sub
    End Class
End Namespace
