''' <summary>
''' Drives the main window against the fake Linux root from TestMachine, either by running the
''' program or by showing the default Form1, and then waits for its first temperature reading. The
''' tests check the labels filled from that root, the dialogs a click opens, and the poll thread
''' when the window closes. Dispose closes whichever form a test kept in main and waits for that
''' thread.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets a fresh root, with HEATMON_ROOT
    ''' set before any form starts.
    ''' </summary>
    Private ReadOnly machine As New TestMachine
    Private main As Form1

    Public Sub Dispose() Implements IDisposable.Dispose
        If main IsNot Nothing Then Shutdown(main)
    End Sub

    <Fact>
    Public Sub StartShowsTheCpu()
        ' The Forms timer ticks inside Main's message loop and closes the default Form1 once
        ' lbcore1 leaves "<None>", which ends Main.
        Using check As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler check.Tick, Sub()
                                       main = My.Forms.Form1
                                       If main.lbcore1.Text <> "<None>" Then main.Close()
                                   End Sub
            My.MyApplication.Main({})
        End Using

        Assert.Equal("HeatMon", main.Text)
        Assert.Equal("Test CPU @ 3.00GHz", main.cpuname.Text)
        ' Four comes from cpu cores, and eight from the eight processor blocks in the test
        ' cpuinfo.
        Assert.Equal("#4 Core (Logic(8+))", main.cpucore.Text)
        Assert.Equal("Intel Corp.", main.cpuvendor.Text)
        Assert.NotNull(main.cpuvendor.Image)
        Assert.Equal("0", main.cpusocket.Text)
    End Sub

    <Theory>
    <InlineData("AuthenticAMD", "AMD, Inc.")>
    <InlineData("CentaurHauls VIA", "VIA")>
    <InlineData("ACME CHIPS", "Acme Chips")>
    <InlineData("", "Unknown")>
    Public Sub VendorIsNormalised(raw As String, shown As String)
        Using form As New Form1
            ' The private method is reached by reflection; "ACME CHIPS" shows an unknown vendor
            ' recased, and empty input gives Unknown.
            Assert.Equal(shown, GetType(Form1).GetMethod("NormalizeCpuVendor", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, {raw}))
        End Using
    End Sub

    <Fact>
    Public Sub LiveTemperaturesFillARowPerSensor()
        main = StartForm1()

        ' The hwmon labels Package id 0, Core 0 and Core 1 appear as Package, Core #1 and Core #2,
        ' and 45500 appears as 45.5 °C.
        Assert.Equal({"Package", "Core #1", "Core #2"}, {main.lbcore1.Text, main.lbcore2.Text, main.lbcore3.Text})
        Assert.Equal("45.5 °C", main.temp2.Text)
        Assert.True(main.lbcore3.Enabled)
        Assert.False(main.lbcore4.Enabled)
        Assert.False(main.ProgressBar16.Enabled)
        ' cpuinfo says 2999.6 MHz and 3.00GHz, and the maximum is shown as 3000 MHz.
        Assert.Equal("3000 MHz", main.cpumaxclock.Text)

        ' Core #2 goes from 47000 to 81000: the minimum keeps 47.0, while the maximum and the bar
        ' follow the new reading.
        machine.Write("sys/class/hwmon/hwmon0/temp3_input", "81000")
        WaitFor(Function() main.temp3.Text = "81.0 °C")
        Assert.Equal("47.0 °C", main.tempmin3.Text)
        Assert.Equal("81.0 °C", main.tempmax3.Text)
        Assert.Equal(81, main.ProgressBar17.Value)
    End Sub

    <Fact>
    Public Sub PollingErrorShowsItsMessageAndGoesOn()
        main = StartForm1()
        machine.Write("sys/class/hwmon/hwmon0/temp1_input", "-5000")
        Dim message As String = Nothing

        Dim box As Form = OnModal(Sub() WaitFor(Function() main.temp1.Text = "60.0 °C"),
                                  Sub(dialog)
                                      ' Writing a valid 60000 before closing the box means the
                                      ' wait for 60.0 °C passes only if polling went on after the
                                      ' error.
                                      message = CStr(Field(dialog, "msgbox_text"))
                                      machine.Write("sys/class/hwmon/hwmon0/temp1_input", "60000")
                                      dialog.Close()
                                  End Sub)

        Assert.NotNull(box)
        Assert.NotEmpty(message)
    End Sub

    <Fact>
    Public Sub SystemInfoLinkTogglesThePanel()
        main = StartForm1()

        Click(main.LinkLabel2)
        Assert.True(main.Panel2.Visible)
        Assert.False(main.Panel1.Visible)
        Assert.Equal("Test Desktop", main.ProductString.Text)
        ' board_version holds Base Board Version, which is shown as "-".
        Assert.Equal("-", main.boardversion.Text)
        Assert.Equal("Test OS 12", main.osname.Text)
        Assert.Equal("1.23", main.biosversion.Text)

        Click(main.LinkLabel2)
        Assert.True(main.Panel1.Visible)
        Assert.Equal("Display System Info", main.LinkLabel2.Text)
    End Sub

    <Fact>
    Public Sub ClickingAValueCopiesIt()
        main = StartForm1()

        Dim box As Form = OnModal(Sub() Raise(main.ProductVendor, "OnClick", EventArgs.Empty), Sub(dialog) dialog.Close())
        Assert.Equal("Copied!", box.Text)
        Assert.Equal("Test Vendor", Clipboard.GetText())

        ' Once emptied, the value opens no dialog, so OnModal returns Nothing.
        main.ProductUUID.Text = ""
        Assert.Null(OnModal(Sub() Raise(main.ProductUUID, "OnClick", EventArgs.Empty), Sub(dialog) dialog.Close()))
    End Sub

    <Fact>
    Public Sub HelpLinkOpensTheHelpDialog()
        main = StartForm1()

        ' OK is pressed from inside the modal loop, after which the form is hidden.
        Dim help As Form = OnModal(Sub() Click(main.LinkLabel3), Sub(dialog) CType(dialog, frmHelp).btnOK.PerformClick())

        Assert.IsType(Of frmHelp)(help)
        Assert.Equal("HeatMon Help", help.Text)
        Assert.False(help.Visible)
    End Sub

    <Fact>
    Public Sub WebLinkFailureIsIgnored()
        main = StartForm1()

        ' This machine has no browser, so opening the page fails; the link swallows that.
        Assert.Null(OnModal(Sub() Click(main.LinkLabel5), Sub(dialog) dialog.Close()))
    End Sub

    <Fact>
    Public Sub ClosingStopsPollingAndClosesTheMonitor()
        main = StartForm1()
        ' Taken before Close so that the thread can still be checked afterwards.
        Dim poll As Threading.Thread = CType(Field(main, "_pollThread"), Threading.Thread)

        main.Close()

        ' Closed right after a reading, the join gives up while the thread sleeps; the runtime
        ' aborts it at exit, and its Catch must then not Invoke on the closed form.
        Assert.True(poll.IsAlive)
        poll.Abort()
        WaitFor(Function() Not poll.IsAlive)
        Assert.Null(Field(main, "monitor"))
    End Sub

    <Fact>
    Public Sub ClosingWhileAReadingWaitsForTheWindowDropsIt()
        main = StartForm1()
        Dim poll As Threading.Thread = CType(Field(main, "_pollThread"), Threading.Thread)
        ' Nothing is pumped for 1.5 s, so the next reading waits in Invoke when the close begins.
        Threading.Thread.Sleep(1500)

        main.Close()
        Dim closed As Date = Date.Now
        WaitFor(Function() Not poll.IsAlive)

        ' Dropped, the reading lets the loop end after its 1000 ms sleep; had it met the closed
        ' monitor, the Catch would have slept 2000 ms.
        Assert.InRange((Date.Now - closed).TotalMilliseconds, 0, 1500)
    End Sub
End Class
