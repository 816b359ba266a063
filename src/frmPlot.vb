''' <summary>
''' Shows live temperature readings as a scrolling line chart with one line series per core name,
''' over a sliding five-minute window. Load builds the single "Default" chart area and legend and
''' records the start time. Callers then call EnsureSeries once per core name before feeding
''' readings through AddData, which ignores names that have no series. seriesDict maps each name to
''' its chart series and is how AddData and RemoveSeries find them. A right-click menu saves, prints
''' or closes the chart and switches between three themes, and closing the form calls
''' Form1.closeplot.
''' </summary>
Public Class frmPlot
    ''' <summary>
    ''' Start time in minutes taken from Environment.TickCount, set in Load; every X value is the
    ''' minutes elapsed since it.
    ''' </summary>
    Private startTime As Double
    ''' <summary>
    ''' Keyed by core name; a name is only ever added once, so it keeps its first series.
    ''' </summary>
    Private seriesDict As New Dictionary(Of String, DataVisualization.Charting.Series)

    Private Sub frmPlot_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, whether it comes from the menu item (which calls Me.Close) or from
        ' the window's close box.
        Form1.closeplot()
    End Sub

    Private Sub frmPlot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clear existing series and chart areas
        Chart1.Series.Clear()
        Chart1.ChartAreas.Clear()

        ' Create a new chart area with professional styling
        Dim area As New DataVisualization.Charting.ChartArea("Default")

        ' Set chart area background (clean white background)
        area.BackColor = Color.White
        area.BorderColor = Color.LightGray
        area.BorderWidth = 1
        area.BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid

        ' X-Axis configuration
        area.AxisX.Title = "Time (minutes)"
        area.AxisX.TitleForeColor = Color.DimGray
        area.AxisX.TitleFont = New Font("Segoe UI", 9, FontStyle.Bold)
        area.AxisX.LabelStyle.ForeColor = Color.DimGray
        area.AxisX.LabelStyle.Font = New Font("Segoe UI", 8)
        area.AxisX.LineColor = Color.LightGray
        area.AxisX.MajorGrid.LineColor = Color.FromArgb(240, 240, 240)
        area.AxisX.MajorGrid.LineWidth = 1
        area.AxisX.LabelStyle.Format = "0.0"
        ' Use the fixed 5-minute window
        area.AxisX.IsReversed = False
        ' Initial window of 0 to 5 minutes; AddData slides it once more than five minutes have
        ' passed.
        area.AxisX.Minimum = 0
        area.AxisX.Maximum = 5

        ' Y-Axis configuration
        area.AxisY.Title = "Temperature (°C)"
        area.AxisY.TitleForeColor = Color.DimGray
        area.AxisY.TitleFont = New Font("Segoe UI", 9, FontStyle.Bold)
        area.AxisY.LabelStyle.ForeColor = Color.DimGray
        area.AxisY.LabelStyle.Font = New Font("Segoe UI", 8)
        area.AxisY.LineColor = Color.LightGray
        area.AxisY.MajorGrid.LineColor = Color.FromArgb(240, 240, 240)
        area.AxisY.MajorGrid.LineWidth = 1
        ' Starting Y range only; AddData recomputes it from the data on each reading.
        area.AxisY.Minimum = 0
        area.AxisY.Maximum = 100

        Chart1.ChartAreas.Add(area)

        ' Configure legend with professional styling
        Chart1.Legends.Clear()
        ' EnsureSeries attaches every new series to this legend by the name "Default".
        Dim legend As New DataVisualization.Charting.Legend("Default")
        legend.Docking = DataVisualization.Charting.Docking.Bottom
        legend.Alignment = StringAlignment.Center
        legend.BackColor = Color.White
        legend.ForeColor = Color.DimGray
        legend.Font = New Font("Segoe UI", 9, FontStyle.Regular)
        legend.BorderColor = Color.LightGray
        legend.BorderWidth = 1
        Chart1.Legends.Add(legend)

        ' Set chart background
        Chart1.BackColor = Color.White
        Chart1.BorderlineColor = Color.LightGray
        Chart1.BorderlineDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
        Chart1.BorderlineWidth = 1

        ' Enable anti-aliasing for smoother lines
        Chart1.AntiAliasing = DataVisualization.Charting.AntiAliasingStyles.All
        Chart1.TextAntiAliasingQuality = DataVisualization.Charting.TextAntiAliasingQuality.High

        ' Set start time for relative time display
        startTime = Environment.TickCount / 60000.0
    End Sub

    ''' <summary>
    ''' Creates a series only on the first call for a name; later calls with that name do nothing,
    ''' even with a different coreIndex, which only picks the colour.
    ''' </summary>
    Public Sub EnsureSeries(coreIndex As Integer, coreName As String)
        If Not seriesDict.ContainsKey(coreName) Then
            Dim newSeries As New DataVisualization.Charting.Series(coreName)
            newSeries.ChartType = DataVisualization.Charting.SeriesChartType.Line
            newSeries.BorderWidth = 2
            newSeries.Color = GetProfessionalColor(coreIndex)
            ' With no marker style, the marker size and colours below have no visible effect until
            ' MarkerStyle is changed.
            newSeries.MarkerStyle = DataVisualization.Charting.MarkerStyle.None
            newSeries.MarkerSize = 7
            newSeries.MarkerColor = newSeries.Color
            newSeries.MarkerBorderColor = Color.White
            newSeries.MarkerBorderWidth = 1
            newSeries.IsVisibleInLegend = True
            newSeries.Legend = "Default"
            newSeries.LegendText = coreName
            newSeries.ShadowOffset = 0

            Chart1.Series.Add(newSeries)
            seriesDict(coreName) = newSeries
        End If
    End Sub

    ''' <summary>
    ''' Needs Load to have run, since it looks up the "Default" area and measures time from
    ''' startTime. Readings for names without a series are dropped silently.
    ''' </summary>
    Public Sub AddData(coreName As String, value As Single)
        If seriesDict.ContainsKey(coreName) Then
            ' Calculate time in minutes since start
            Dim timeInMinutes As Double = (Environment.TickCount / 60000.0) - startTime

            Dim s As DataVisualization.Charting.Series = seriesDict(coreName)

            ' Add new data point
            s.Points.AddXY(timeInMinutes, value)

            ' Implement data eviction: remove points older than 5 minutes
            While s.Points.Count > 0 AndAlso (timeInMinutes - s.Points(0).XValue > 5)
                s.Points.RemoveAt(0)
            End While

            ' Update chart area
            Dim area As DataVisualization.Charting.ChartArea = Chart1.ChartAreas("Default")

            ' Shift the window to cover the last 5 minutes; never display negative time.
            area.AxisX.Minimum = Math.Max(0, timeInMinutes - 5)
            area.AxisX.Maximum = area.AxisX.Minimum + 5

            ' Smooth Y-axis scaling
            Dim minY As Double = Double.MaxValue
            Dim maxY As Double = Double.MinValue

            ' Find min and max values from all series
            For Each series As DataVisualization.Charting.Series In seriesDict.Values
                For Each point As DataVisualization.Charting.DataPoint In series.Points
                    If point.YValues(0) < minY Then minY = point.YValues(0)
                    If point.YValues(0) > maxY Then maxY = point.YValues(0)
                Next
            Next

            ' If we have values, set reasonable bounds with some padding
            If minY <> Double.MaxValue AndAlso maxY <> Double.MinValue Then
                Dim range As Double = maxY - minY
                ' With readings from 40 to 60, the range is 20 and the padding is 1, giving 39 to
                ' 61. With 2 to 42, the padding is 2 and the lower bound 0 is clamped at 0.
                If range > 0 Then

                    area.AxisY.Minimum = Math.Max(0, minY - (range * 0.05)) ' 5% padding
                    area.AxisY.Maximum = maxY + (range * 0.05) ' 5% padding
                Else
                    ' If all values are the same, show a bit of range around
                    area.AxisY.Minimum = Math.Max(0, minY - 5)
                    area.AxisY.Maximum = maxY + 5
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unknown names are ignored. After removal, AddData drops readings for that name until
    ''' EnsureSeries is called again.
    ''' </summary>
    Public Sub RemoveSeries(coreName As String)
        If seriesDict.ContainsKey(coreName) Then
            Chart1.Series.Remove(seriesDict(coreName))
            seriesDict.Remove(coreName)
        End If
    End Sub

    ''' <summary>
    ''' Colours repeat every 12 indices; index 13 gives the same dark red as index 1.
    ''' </summary>
    Private Function GetProfessionalColor(index As Integer) As Color
        ' Professional color palette using hex values for consistency
        Dim colors() As Color = {
            ColorTranslator.FromHtml("#2C7BB6"), ' Blue
            ColorTranslator.FromHtml("#D7191C"), ' Dark red
            ColorTranslator.FromHtml("#4DAF4A"), ' Green
            ColorTranslator.FromHtml("#FFC000"), ' Yellow/gold
            ColorTranslator.FromHtml("#984EA3"), ' Purple
            ColorTranslator.FromHtml("#FF7F00"), ' Orange
            ColorTranslator.FromHtml("#377EB8"), ' Blue
            ColorTranslator.FromHtml("#E41A1C"), ' Red
            ColorTranslator.FromHtml("#4DAF4A"), ' Green
            ColorTranslator.FromHtml("#F781BF"), ' Pink
            ColorTranslator.FromHtml("#A65628"), ' Brown
            ColorTranslator.FromHtml("#999999")  ' Gray
        }
        Return colors(index Mod colors.Length)
    End Function

    Private Sub SaveAsImageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsImageToolStripMenuItem.Click
        ' FilterIndex counts from 1, so index 1 keeps the PNG default set below.
        Using dlg As New SaveFileDialog()
            dlg.Filter = "PNG Image|*.png|JPEG Image|*.jpg|Bitmap|*.bmp"
            If dlg.ShowDialog() = DialogResult.OK Then
                Dim format As DataVisualization.Charting.ChartImageFormat = DataVisualization.Charting.ChartImageFormat.Png
                If dlg.FilterIndex = 2 Then format = DataVisualization.Charting.ChartImageFormat.Jpeg
                If dlg.FilterIndex = 3 Then format = DataVisualization.Charting.ChartImageFormat.Bmp

                Chart1.SaveImage(dlg.FileName, format)
            End If
        End Using
    End Sub

    Private Sub Chart1_Click(sender As Object, e As EventArgs) Handles Chart1.Click
    End Sub

    Private Sub Chart1_MouseDown(sender As Object, e As MouseEventArgs) Handles Chart1.MouseDown
        ' Show context menu on right-click
        If e.Button = MouseButtons.Right Then
            ' e.Location is relative to the chart, so the menu opens at the click point.
            ContextMenuStrip1.Show(Chart1, e.Location)
        End If
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        ' Sends the chart straight to printing without showing a print dialog first.
        Chart1.Printing.PrintDocument.Print()
    End Sub

    Private Sub CloseGraphToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseGraphToolStripMenuItem.Click
        Me.Close()
    End Sub

#Region "Theme Management"
    ''' <summary>
    ''' Any property a case does not set keeps whatever the previous theme or Load left there.
    ''' Expects Load to have created the "Default" area and at least one legend.
    ''' </summary>
    Private Sub ApplyTheme(theme As String)
        ' Apply theme settings to the chart
        Dim area As DataVisualization.Charting.ChartArea = Chart1.ChartAreas("Default")

        ' Lower-casing makes the match case-insensitive; a name that matches no case changes
        ' nothing, and the chart is only redrawn.
        Select Case theme.ToLower()
            Case "light"
                Chart1.BackColor = Color.White
                Chart1.BorderlineColor = Color.LightGray
                Chart1.BorderlineDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
                Chart1.BorderlineWidth = 1
                area.BackColor = Color.White
                area.BackSecondaryColor = Color.Empty
                area.BackGradientStyle = DataVisualization.Charting.GradientStyle.None
                area.AxisX.TitleForeColor = Color.DimGray
                area.AxisX.LabelStyle.ForeColor = Color.DimGray
                area.AxisX.LineColor = Color.LightGray
                area.AxisX.MajorGrid.LineColor = Color.FromArgb(240, 240, 240)
                area.AxisY.TitleForeColor = Color.DimGray
                area.AxisY.LabelStyle.ForeColor = Color.DimGray
                area.AxisY.LineColor = Color.LightGray
                area.AxisY.MajorGrid.LineColor = Color.FromArgb(240, 240, 240)
                Chart1.Legends(0).BackColor = Color.White
                Chart1.Legends(0).ForeColor = Color.DimGray
                Chart1.Legends(0).BorderColor = Color.LightGray

            ' Dark and gradient do not set the axis title colours or the legend border, so those
            ' keep their earlier values; choosing light resets them.
            Case "dark"
                Chart1.BackColor = Color.FromArgb(40, 40, 40)
                area.BackColor = Color.FromArgb(30, 30, 30)
                area.BackSecondaryColor = Color.Empty
                area.BackGradientStyle = DataVisualization.Charting.GradientStyle.None
                area.AxisX.LabelStyle.ForeColor = Color.White
                area.AxisY.LabelStyle.ForeColor = Color.White
                area.AxisX.LineColor = Color.Gray
                area.AxisY.LineColor = Color.Gray
                area.AxisX.MajorGrid.LineColor = Color.FromArgb(70, 70, 70)
                area.AxisY.MajorGrid.LineColor = Color.FromArgb(70, 70, 70)
                Chart1.Legends(0).BackColor = Color.FromArgb(40, 40, 40)
                Chart1.Legends(0).ForeColor = Color.White

            ' Grid line colours are not set here, so they stay as the last theme left them,
            ' including dark's grey lines.
            Case "gradient"
                Chart1.BackColor = Color.WhiteSmoke
                area.BackColor = Color.White
                area.BackSecondaryColor = Color.LightBlue
                area.BackGradientStyle = DataVisualization.Charting.GradientStyle.TopBottom
                area.AxisX.LabelStyle.ForeColor = Color.Black
                area.AxisY.LabelStyle.ForeColor = Color.Black
                area.AxisX.LineColor = Color.SteelBlue
                area.AxisY.LineColor = Color.SteelBlue
                Chart1.Legends(0).BackColor = Color.WhiteSmoke
                Chart1.Legends(0).ForeColor = Color.Black
        End Select

        ' Apply changes
        Chart1.Invalidate()
    End Sub

    ''' <summary>
    ''' The three handlers set all three check marks themselves, so exactly one theme item is
    ''' checked after any click.
    ''' </summary>
    Private Sub LightToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LightToolStripMenuItem.Click
        ApplyTheme("light")
        LightToolStripMenuItem.Checked = True
        DarkToolStripMenuItem.Checked = False
        GradientToolStripMenuItem.Checked = False
    End Sub

    Private Sub DarkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DarkToolStripMenuItem.Click
        ApplyTheme("dark")
        LightToolStripMenuItem.Checked = False
        DarkToolStripMenuItem.Checked = True
        GradientToolStripMenuItem.Checked = False
    End Sub

    Private Sub GradientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GradientToolStripMenuItem.Click
        ApplyTheme("gradient")
        LightToolStripMenuItem.Checked = False
        DarkToolStripMenuItem.Checked = False
        GradientToolStripMenuItem.Checked = True
    End Sub
#End Region

End Class
