Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Each test opens the graph from Form1's link, as a user does.
''' </summary>
Public Class frmPlotTests
    Implements IDisposable

    ''' <summary>
    ''' Field initialisers run in order, so the root and HEATMON_ROOT exist before StartForm1 shows
    ''' Form1 and waits for its first reading.
    ''' </summary>
    Private ReadOnly machine As New TestMachine
    Private ReadOnly main As Form1 = StartForm1()
    Private ReadOnly plot As frmPlot

    Public Sub New()
        ' Runs after the initialisers; the link opens the graph, whose default instance is then
        ' taken as plot.
        Click(main.LinkLabel1)
        plot = My.Forms.frmPlot
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The test may already have closed the graph, so it is closed only when still open, and
        ' then Form1 is shut down.
        If Not plot.IsDisposed Then plot.Close()
        Shutdown(main)
    End Sub

    <Fact>
    Public Sub GraphPlotsCheckedSensorsUntilClosed()
        Assert.True(plot.Visible)
        ' Opening the graph shows a checkbox per sensor, three here, and disables the system info
        ' link.
        Assert.True(main.CheckBox3.Visible)
        Assert.False(main.CheckBox4.Visible)
        Assert.False(main.LinkLabel2.Enabled)
        WaitFor(Function() plot.Chart1.Series.Count = 3 AndAlso plot.Chart1.Series.All(Function(s) s.Points.Count >= 2))

        ' CheckBox2 is the second sensor, Core #1, so unchecking it drops that series.
        main.CheckBox2.Checked = False
        WaitFor(Function() plot.Chart1.Series.Count = 2)
        Assert.DoesNotContain("Core #1", plot.Chart1.Series.Select(Function(s) s.Name))

        ' Closing from the menu disposes the graph at once, hides the checkboxes and re-enables
        ' the link.
        plot.CloseGraphToolStripMenuItem.PerformClick()
        Assert.True(plot.IsDisposed)
        Assert.False(main.CheckBox1.Visible)
        Assert.True(main.LinkLabel2.Enabled)
    End Sub

    <Fact>
    Public Sub OldPointsAreEvictedAndTheYAxisIsFitted()
        Using other As New frmPlot
            other.Show()
            other.EnsureSeries(0, "A")
            other.AddData("A", 40)
            other.AddData("A", 60)
            Dim area As ChartArea = other.Chart1.ChartAreas("Default")
            ' The axis is fitted one below the lowest reading and one above the highest: 40 and 60
            ' give 39 and 61.
            Assert.Equal({39.0, 61.0}, {area.AxisY.Minimum, area.AxisY.Maximum})
            ' Time runs left to right, so the newest reading is at the right.
            Assert.False(area.AxisX.IsReversed)

            ' Six minutes on, the first two readings are older than five minutes.
            Dim startTime As Reflection.FieldInfo = GetType(frmPlot).GetField("startTime", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            ' startTime is a Double counted in minutes, so lowering it by 6 ages both readings
            ' past the five-minute window, and the next AddData evicts them.
            startTime.SetValue(other, CDbl(startTime.GetValue(other)) - 6)
            other.AddData("A", 3)

            Assert.Equal(1, other.Chart1.Series("A").Points.Count)
            ' With only the 3 left, the axis spans 0 to 8 rather than the 2 to 4 that one either
            ' side would give.
            Assert.Equal({0.0, 8.0}, {area.AxisY.Minimum, area.AxisY.Maximum})
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsImageWritesEachFormat()
        ' Index is the 1-based filter position; Magic is the first two bytes as BitConverter
        ' writes them, the standard PNG, JPEG and BMP signatures.
        Dim formats As (Index As Integer, Name As String, Magic As String)() = {(1, "graph.png", "89-50"), (2, "graph.jpg", "FF-D8"), (3, "graph.bmp", "42-4D")}
        For Each saved In formats
            Dim file As String = Path.Combine(machine.Root, saved.Name)
            OnModal(Sub() plot.SaveAsImageToolStripMenuItem.PerformClick(),
                    Sub(dialog)
                        ' Of the plain ComboBoxes, the one with three items is the file-type
                        ' filter, set 0-based, and the other takes the file name.
                        Dim boxes As List(Of ComboBox) = dialog.Controls.OfType(Of ComboBox).Where(Function(c) c.GetType() Is GetType(ComboBox)).ToList()
                        boxes.First(Function(c) c.Items.Count = 3).SelectedIndex = saved.Index - 1
                        boxes.First(Function(c) c.Items.Count <> 3).Text = file
                        dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Save").PerformClick()
                    End Sub)

            Assert.Equal(saved.Magic, BitConverter.ToString(IO.File.ReadAllBytes(file), 0, 2))
        Next
    End Sub

    <Fact>
    Public Sub ThemesRecolourTheGraph()
        Dim area As ChartArea = plot.Chart1.ChartAreas("Default")

        plot.DarkToolStripMenuItem.PerformClick()
        Assert.Equal(Color.FromArgb(40, 40, 40), plot.Chart1.BackColor)
        Assert.Equal(Color.FromArgb(30, 30, 30), area.BackColor)
        ' Each theme checks its own menu item and unchecks the other two.
        Assert.Equal({False, True, False}, {plot.LightToolStripMenuItem.Checked, plot.DarkToolStripMenuItem.Checked, plot.GradientToolStripMenuItem.Checked})

        plot.GradientToolStripMenuItem.PerformClick()
        Assert.Equal(GradientStyle.TopBottom, area.BackGradientStyle)
        Assert.Equal(Color.LightBlue, area.BackSecondaryColor)
        Assert.Equal(Color.Black, plot.Chart1.Legends(0).ForeColor)
        Assert.Equal({False, False, True}, {plot.LightToolStripMenuItem.Checked, plot.DarkToolStripMenuItem.Checked, plot.GradientToolStripMenuItem.Checked})
    End Sub

    <Fact>
    Public Sub PrintSendsTheChartToThePrinter()
        Dim started As Boolean = False
        ' Cancelled as it begins, so that no printer is needed.
        AddHandler plot.Chart1.Printing.PrintDocument.BeginPrint, Sub(sender, e)
                                                                      started = True
                                                                      e.Cancel = True
                                                                  End Sub

        plot.PrintToolStripMenuItem.PerformClick()

        Assert.True(started)
    End Sub
End Class
