' Stand-in for the .NET Framework chart control (System.Windows.Forms.DataVisualization.Charting.Chart):
' Mono's is an empty shell. Keeps series, areas, legends and titles, and paints bars or pie slices plainly.
Imports System.Collections.ObjectModel
Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Orange, Color.OrangeRed, Color.Teal, Color.Gray, Color.Navy, Color.Gold, Color.DeepSkyBlue}

        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Titles As New ChartNamedElementCollection(Of Title)

        Public Sub New()
            Series = New SeriesCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' All series are painted into one rectangle below the titles, and the first series' type
        ''' decides pie or bars for every series. ChartAreas and each series' ChartArea and Legend
        ''' are ignored, whereas the real control draws each series by its own type in its named
        ''' area.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim area As New RectangleF(5, 5, Width - 10, Height - 10)
            ' Titles are written at the top left, one 20-pixel line each, while the real control
            ' centres them by default.
            For Each t As Title In Titles
                g.DrawString(t.Text, If(t.Font, Font), Brushes.Black, area.X, area.Y)
                area.Y += 20 : area.Height -= 20
            Next
            If Series.Count = 0 OrElse area.Width < 20 OrElse area.Height < 20 Then Return
            Dim legend As New List(Of KeyValuePair(Of Color, String))
            If Series(0).ChartType = SeriesChartType.Pie Then
                Dim s = Series(0)
                Dim total = s.Points.Sum(Function(p) Math.Abs(p.YValues(0)))
                Dim size = Math.Min(area.Height, area.Width / 2)
                Dim angle As Single = -90
                For i = 0 To s.Points.Count - 1
                    Dim p = s.Points(i)
                    Dim c = ColorOf(s, p, i)
                    If total > 0 AndAlso p.YValues(0) <> 0 Then
                        Dim sweep = CSng(Math.Abs(p.YValues(0)) / total * 360)
                        Using b As New SolidBrush(c)
                            g.FillPie(b, area.X, area.Y, size, size, angle, sweep)
                        End Using
                        angle += sweep
                    End If
                    legend.Add(New KeyValuePair(Of Color, String)(c, If(p.LegendText <> "", p.LegendText, p.AxisLabel) & "  " & p.LabelText()))
                Next
                area.X += size + 10 : area.Width -= size + 10
            Else
                Dim horizontal = Series(0).ChartType = SeriesChartType.Bar
                Dim m = Series.Max(Function(x) x.Points.Count)
                If m = 0 Then Return
                Dim values = Series.SelectMany(Function(x) x.Points).Select(Function(p) p.YValues(0))
                Dim top = Math.Max(0, values.Max), bottom = Math.Min(0, values.Min)
                If top = bottom Then top = bottom + 1
                Dim plot = If(horizontal, New RectangleF(area.X + 100, area.Y, area.Width - 150, area.Height), New RectangleF(area.X, area.Y, area.Width - 150, area.Height - 20))
                Dim slot = If(horizontal, plot.Height, plot.Width) / m
                Dim span = If(horizontal, plot.Width, plot.Height)
                Dim thick = slot * 0.8F / Series.Count
                For j = 0 To Series.Count - 1
                    Dim s = Series(j)
                    legend.Add(New KeyValuePair(Of Color, String)(ColorOf(s, Nothing, j), If(s.LegendText <> "", s.LegendText, s.Name)))
                    For i = 0 To s.Points.Count - 1
                        Dim p = s.Points(i)
                        Dim a = CSng((0 - bottom) / (top - bottom) * span), b = CSng((p.YValues(0) - bottom) / (top - bottom) * span)
                        Dim along = slot * If(horizontal, m - 1 - i, i) + slot * 0.1F + j * thick
                        Dim r = If(horizontal, New RectangleF(plot.X + Math.Min(a, b), plot.Y + along, Math.Abs(b - a), thick), New RectangleF(plot.X + along, plot.Bottom - Math.Max(a, b), thick, Math.Abs(b - a)))
                        Using br As New SolidBrush(ColorOf(s, p, j))
                            g.FillRectangle(br, r)
                        End Using
                        g.DrawString(p.LabelText(), Font, Brushes.Black, If(horizontal, r.Right + 2, r.X), If(horizontal, r.Y, r.Y - 14))
                        If p.AxisLabel <> "" Then g.DrawString(p.AxisLabel, Font, Brushes.Black, If(horizontal, area.X, plot.X + slot * i), If(horizontal, plot.Y + slot * (m - 1 - i), plot.Bottom + 2))
                    Next
                Next
                area.X = plot.Right + 10
            End If
            ' Any Legend at all turns on the one list to the right of the plot. The Legend's
            ' Position and BackColor are not read here, though the real control honours them.
            If Legends.Count = 0 Then Return
            For Each item In legend
                Using b As New SolidBrush(item.Key)
                    g.FillRectangle(b, area.X, area.Y + 2, 10, 10)
                End Using
                g.DrawString(item.Value, Font, Brushes.Black, area.X + 14, area.Y)
                area.Y += 16
            Next
        End Sub

        ' The point's colour, else the series' colour, else a palette colour (per point in a pie, per series otherwise).
        Private Function ColorOf(ByVal s As Series, ByVal p As DataPoint, ByVal index As Integer) As Color
            If p IsNot Nothing AndAlso Not p.Color.IsEmpty Then Return p.Color
            If Not s.Color.IsEmpty Then Return s.Color
            Return Palette(index Mod Palette.Length)
        End Function
    End Class

    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                ' An unknown name throws InvalidOperationException from First here, but the real
                ' collection throws ArgumentException.
                Return Me.First(Function(x) x.Name = name)
            End Get
        End Property
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)
        Private ReadOnly Host As Chart

        Friend Sub New(ByVal host As Chart)
            Me.Host = host
        End Sub

        Public Overloads Function Add(ByVal name As String) As Series
            Dim s As New Series(name)
            Add(s)
            Return s
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Host = Host
            MyBase.InsertItem(index, item)
            Host.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Host.Invalidate()
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly Owner As Series

        Friend Sub New(ByVal owner As Series)
            Me.Owner = owner
        End Sub

        ' A string X becomes the point's axis label, as in the real control. Returns the new point's index.
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue As Object()) As Integer
            Dim p As New DataPoint
            p.SetValueXY(xValue, yValue)
            Add(p)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            item.Series = Owner
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class CustomLabelsCollection
        Inherits Collection(Of CustomLabel)
    End Class

End Namespace
