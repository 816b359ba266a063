' Stand-in for the Chart control of System.Windows.Forms.DataVisualization, which Mono lacks. It
' draws plainly what HeatMon's graph sets: the chart and area backgrounds, each series as a line
' scaled to the area's axes, and the legend texts in the series' colours.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Series As New ChartNamedElementCollection(Of Series)
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public ReadOnly Property Printing As PrintingManager
        Public Property Palette As ChartColorPalette
        Public Property BorderlineColor As Color
        Public Property BorderlineDashStyle As ChartDashStyle
        Public Property BorderlineWidth As Integer
        Public Property AntiAliasing As AntiAliasingStyles
        Public Property TextAntiAliasingQuality As TextAntiAliasingQuality

        Public Sub New()
            Printing = New PrintingManager(Me)
            DoubleBuffered = True
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>
        ''' The real control redraws when its data change; this one redraws twice a second.
        ''' </summary>
        Private WithEvents redraw As New Timer With {.Interval = 500, .Enabled = True}

        Private Sub redraw_Tick(sender As Object, e As EventArgs) Handles redraw.Tick
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then redraw.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub SaveImage(imageFileName As String, format As ChartImageFormat)
            Dim formats As ImageFormat() = {ImageFormat.Png, ImageFormat.Jpeg, ImageFormat.Bmp}
            Using picture As New Bitmap(Width, Height)
                Using g As Graphics = Graphics.FromImage(picture)
                    Draw(g, New Rectangle(Point.Empty, Size))
                End Using
                picture.Save(imageFileName, formats(format))
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Draw(e.Graphics, ClientRectangle)
            MyBase.OnPaint(e)
        End Sub

        Friend Sub Draw(g As Graphics, bounds As Rectangle)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using back As New SolidBrush(BackColor)
                g.FillRectangle(back, bounds)
            End Using
            If BorderlineWidth > 0 Then
                Using border As New Pen(BorderlineColor, BorderlineWidth)
                    g.DrawRectangle(border, bounds.X, bounds.Y, bounds.Width - 1, bounds.Height - 1)
                End Using
            End If

            Dim legendHeight As Integer = If(Legends.Count > 0, Font.Height + 8, 0)
            Dim plot As New Rectangle(bounds.X + 10, bounds.Y + 10, bounds.Width - 20, bounds.Height - 20 - legendHeight)
            ' Only the first chart area is drawn, in the bounds left above the legend; the real
            ' Chart lays out and draws every area in ChartAreas.
            If ChartAreas.Count > 0 AndAlso plot.Width > 0 AndAlso plot.Height > 0 Then DrawArea(g, ChartAreas(0), plot)
            ' Only the first legend is drawn, as a strip of series names in their colours with no
            ' markers, unlike the real Chart's legend.
            If Legends.Count > 0 Then DrawLegend(g, Legends(0), New Rectangle(plot.X, plot.Bottom + 4, plot.Width, legendHeight - 4))
        End Sub

        Private Sub DrawArea(g As Graphics, area As ChartArea, plot As Rectangle)
            Using back As Brush = If(area.BackGradientStyle = GradientStyle.TopBottom,
                New LinearGradientBrush(plot, area.BackColor, area.BackSecondaryColor, LinearGradientMode.Vertical),
                New SolidBrush(area.BackColor))
                g.FillRectangle(back, plot)
            End Using
            Using border As New Pen(area.BorderColor, area.BorderWidth)
                g.DrawRectangle(border, plot)
            End Using

            Dim x As Axis = area.AxisX, y As Axis = area.AxisY
            ' Axis limits are not computed from the data here: nothing is drawn unless Maximum is
            ' above Minimum, whereas the real Chart scales unset axes automatically.
            If x.Maximum <= x.Minimum OrElse y.Maximum <= y.Minimum Then Return
            g.SetClip(plot)
            ' Every series is drawn as a line in the first area, unlike the real Chart, which
            ' draws each series by its ChartType in its own ChartArea.
            For Each line As Series In Series
                Dim points As PointF() = line.Points.Select(Function(p) New PointF(
                    ToPixel(p.XValue, x, plot.Left, plot.Width),
                    ToPixel(p.YValues(0), y, plot.Bottom, -plot.Height))).ToArray()
                If points.Length > 1 Then
                    Using pen As New Pen(line.Color, line.BorderWidth)
                        g.DrawLines(pen, points)
                    End Using
                End If
            Next
            g.ResetClip()
        End Sub

        ''' <summary>
        ''' Where a value falls along an axis that starts at origin and is length long.
        ''' </summary>
        Private Shared Function ToPixel(value As Double, axis As Axis, origin As Integer, length As Integer) As Single
            Dim share As Double = (value - axis.Minimum) / (axis.Maximum - axis.Minimum)
            If axis.IsReversed Then share = 1 - share
            Return CSng(origin + share * length)
        End Function

        Private Sub DrawLegend(g As Graphics, legend As Legend, box As Rectangle)
            Using back As New SolidBrush(legend.BackColor), border As New Pen(legend.BorderColor, legend.BorderWidth)
                g.FillRectangle(back, box)
                g.DrawRectangle(border, box)
            End Using
            Dim legendFont As Font = If(legend.Font, Font)
            Dim left As Single = box.X + 4
            For Each line As Series In Series.Where(Function(s) s.IsVisibleInLegend)
                Dim text As String = If(line.LegendText, line.Name)
                Using brush As New SolidBrush(line.Color)
                    g.DrawString(text, legendFont, brush, left, box.Y + 2)
                End Using
                left += g.MeasureString(text, legendFont).Width + 10
            Next
        End Sub
    End Class

    Public Class PrintingManager
        ''' <summary>
        ''' Prints the chart as it is drawn on screen, at the page's top left margin.
        ''' </summary>
        Public ReadOnly Property PrintDocument As New PrintDocument

        Public Sub New(chart As Chart)
            AddHandler PrintDocument.PrintPage, Sub(sender, e) chart.Draw(e.Graphics, New Rectangle(e.MarginBounds.Location, chart.Size))
        End Sub
    End Class
End Namespace
