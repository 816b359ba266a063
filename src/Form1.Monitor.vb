' Reads system details once at load, then polls temperature sensors on a background thread and
' shows them in up to 16 display slots, two summary bars, a fan-speed estimate and an optional
' plot window. Form1_Load must fill the six parallel slot arrays and create monitor before it
' starts the poll thread, because UpdateTemp indexes those arrays and calls monitor. The thread
' loops while running is true and hands each reading to the UI thread with Invoke.
' Form1_FormClosing clears running, waits briefly for the thread, and only then closes and
' releases monitor.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports HeatMonCtrl

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a temperature onto a logistic curve between minRPM and maxRPM, then blends the result
    ''' into lastRPM, so each result depends on earlier calls. At 70 °C the exponent is 0 and the
    ''' target is the midpoint: with 1000 and 4000 that is 2500. At 90 °C, exp(-3) is about 0.0498,
    ''' so the target is 1000 + 3000 / 1.0498, about 3858, before smoothing.
    ''' </summary>
    Private Function CalcFanSpeed(temp As Single, Optional minRPM As Integer = 800, Optional maxRPM As Integer = 4000) As Integer
        Dim Tmid As Double = 70 ' temp°C bei 50% RPM
        Dim Steilheit As Double = 0.15 ' Kurvensteilheit
        ' logistische Funktion
        Dim targetRPM As Double = minRPM + (maxRPM - minRPM) / (1 + Math.Exp(-Steilheit * (temp - Tmid)))

        ' Glättung
        lastRPM = alpha * targetRPM + (1 - alpha) * lastRPM

        ' The value returned is the smoothed lastRPM, not the raw curve target.
        Return CInt(lastRPM)
    End Function

    ''' <summary>
    ''' Integer operands with / give a Double. For example, rpm 2500 with 800 and 4000 gives 1700 /
    ''' 3200 = 0.53125, which returns 53.125.
    ''' </summary>
    Private Function CalcFanPercent(rpm As Integer, minRPM As Integer, maxRPM As Integer) As Double
        Return ((rpm - minRPM) / (maxRPM - minRPM)) * 100
    End Function

    ''' <summary>
    ''' Handles clicks on the system-info labels wired up in Form1_Load. It copies the label text to
    ''' the clipboard and confirms it, and it does nothing for an empty label.
    ''' </summary>
    Private Sub Label_Click(sender As Object, e As EventArgs)
        Dim lbl = CType(sender, Label)
        If Not String.IsNullOrEmpty(lbl.Text) Then
            Clipboard.SetText(lbl.Text)
            MessageBox.Show(lbl.Text, "Copied!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.favicon1
        monitor = New hwinfo

        ' The six arrays are parallel: index i in each one is the same display slot, and
        ' UpdateTemp relies on this.
        coreLabels = New Label() {
        lbcore1, lbcore2, lbcore3, lbcore4,
        lbcore5, lbcore6, lbcore7, lbcore8,
        lbcore9, lbcore10, lbcore11, lbcore12,
        lbcore13, lbcore14, lbcore15, lbcore16
    }

        checkplot = New CheckBox() {
        CheckBox1, CheckBox2, CheckBox3, CheckBox4,
        CheckBox5, CheckBox6, CheckBox7, CheckBox8,
        CheckBox9, CheckBox10, CheckBox11, CheckBox12,
        CheckBox13, CheckBox14, CheckBox15, CheckBox16
    }

        progress = New ProgressBar() {
        ProgressBar1, ProgressBar2, ProgressBar3, ProgressBar4,
        ProgressBar5, ProgressBar6, ProgressBar7, ProgressBar8,
        ProgressBar9, ProgressBar10, ProgressBar11, ProgressBar12,
        ProgressBar13, ProgressBar14, ProgressBar15, ProgressBar16
    }

        tempLabels = New Label() {
        temp1, temp2, temp3, temp4,
        temp5, temp6, temp7, temp8,
        temp9, temp10, temp11, temp12,
        temp13, temp14, temp15, temp16
    }

        minLabels = New Label() {
        tempmin1, tempmin2, tempmin3, tempmin4,
        tempmin5, tempmin6, tempmin7, tempmin8,
        tempmin9, tempmin10, tempmin11, tempmin12,
        tempmin13, tempmin14, tempmin15, tempmin16
    }

        maxLabels = New Label() {
        tempmax1, tempmax2, tempmax3, tempmax4,
        tempmax5, tempmax6, tempmax7, tempmax8,
        tempmax9, tempmax10, tempmax11, tempmax12,
        tempmax13, tempmax14, tempmax15, tempmax16
    }

        ' Initial Layout
        For i As Integer = 0 To 15
            ' Every slot starts visible with a placeholder. Its plot checkbox stays hidden until
            ' LinkLabel1 opens the plot.
            coreLabels(i).Visible = True
            tempLabels(i).Visible = True
            minLabels(i).Visible = True
            maxLabels(i).Visible = True
            progress(i).Visible = True
            checkplot(i).Visible = False
            progress(i).Value = 0
            progress(i).Style = ProgressBarStyle.Continuous
            progress(i).ForeColor = Color.Red
            coreLabels(i).Text = "<None>"
            tempLabels(i).Text = "<None>"
            minLabels(i).Text = "<None>"
            maxLabels(i).Text = "<None>"
        Next



        Dim _sysinfo As SystemInfo = monitor.GetSystemInfo

        ProductVendor.Text = _sysinfo.SystemProduct.Vendor
        ProductString.Text = _sysinfo.SystemProduct.Name
        ProductID.Text = _sysinfo.SystemProduct.IdentifyingNumber
        ProductUUID.Text = _sysinfo.SystemProduct.UUID

        boardvendor.Text = _sysinfo.BaseBoard.Manufacturer
        boardproduct.Text = _sysinfo.BaseBoard.Product
        boardserial.Text = _sysinfo.BaseBoard.SerialNumber
        ' A board that reports the literal text "Base Board Version" shows a dash instead.
        If _sysinfo.BaseBoard.Version = "Base Board Version" Then
            boardversion.Text = "-"
        Else
            boardversion.Text = _sysinfo.BaseBoard.Version
        End If

        osname.Text = _sysinfo.OperatingSystem.Name
        osver.Text = _sysinfo.OperatingSystem.Version
        osbuild.Text = _sysinfo.OperatingSystem.Build
        osarchitecture.Text = _sysinfo.OperatingSystem.Architecture
        osinstalled.Text = _sysinfo.OperatingSystem.InstallDate
        oslastboot.Text = _sysinfo.OperatingSystem.LastBootUpTime

        biosvendor.Text = _sysinfo.BIOS.Manufacturer
        biosversion.Text = _sysinfo.BIOS.Version
        SMBIOS.Text = _sysinfo.BIOS.SMBIOSVersion
        BiosRelease.Text = _sysinfo.BIOS.ReleaseDate
        Bioscaption.Text = _sysinfo.BIOS.Caption

        cpuname.Text = _sysinfo.processor.Name
        ' For example, 8 cores and 16 logical processors give "#8 Core (Logic(16+))".
        cpucore.Text = "#" & _sysinfo.processor.NumberOfCores & " Core (Logic(" & _sysinfo.processor.NumberOfLogicalProcessors & "+))"
        ' Besides returning the display name, NormalizeCpuVendor sets cpuvendor's alignment and,
        ' for two vendors, its image.
        cpuvendor.Text = NormalizeCpuVendor(_sysinfo.processor.Vendor)
        cpusocket.Text = _sysinfo.processor.Socket

        ' The CPU family is not shown as text. It appears only as a balloon tooltip when the
        ' pointer is over cpuname.
        Dim tt = New ToolTip()
        tt.IsBalloon = True
        tt.ToolTipIcon = ToolTipIcon.Info
        tt.ToolTipTitle = "CPU Family"
        tt.AutoPopDelay = 5000
        tt.InitialDelay = 500
        tt.ReshowDelay = 200
        tt.ShowAlways = True

        tt.SetToolTip(cpuname, _sysinfo.processor.Family)

        ' Only these labels copy their text on click.
        AddHandler ProductVendor.Click, AddressOf Label_Click
        AddHandler ProductString.Click, AddressOf Label_Click
        AddHandler ProductID.Click, AddressOf Label_Click
        AddHandler ProductUUID.Click, AddressOf Label_Click
        AddHandler boardvendor.Click, AddressOf Label_Click
        AddHandler boardproduct.Click, AddressOf Label_Click
        AddHandler boardserial.Click, AddressOf Label_Click
        AddHandler boardversion.Click, AddressOf Label_Click
        AddHandler osname.Click, AddressOf Label_Click
        AddHandler osver.Click, AddressOf Label_Click
        AddHandler osbuild.Click, AddressOf Label_Click
        AddHandler osarchitecture.Click, AddressOf Label_Click
        AddHandler osinstalled.Click, AddressOf Label_Click
        AddHandler oslastboot.Click, AddressOf Label_Click
        AddHandler biosvendor.Click, AddressOf Label_Click
        AddHandler biosversion.Click, AddressOf Label_Click
        AddHandler SMBIOS.Click, AddressOf Label_Click
        AddHandler BiosRelease.Click, AddressOf Label_Click
        AddHandler Bioscaption.Click, AddressOf Label_Click

        ' A background thread does not keep the process alive after the form closes.
        _pollThread = New Threading.Thread(AddressOf UpdateTemp)
        _pollThread.IsBackground = True
        _pollThread.Start()

    End Sub

    ''' <summary>
    ''' Matches lower-case substrings in a fixed order, so a string containing both "intel" and
    ''' "amd" is reported as Intel. Only the Intel and AMD branches set an image. Unmatched vendors
    ''' are title-cased by the current culture, so "GENUINE FOO" becomes "Genuine Foo".
    ''' </summary>
    Private Function NormalizeCpuVendor(vendorRaw As String) As String
        If String.IsNullOrEmpty(vendorRaw) Then Return "Unknown"

        Dim v = vendorRaw.ToLower()

        If v.Contains("intel") Then
            cpuvendor.TextAlign = ContentAlignment.MiddleRight
            cpuvendor.Image = My.Resources.icons8_intel_24
            Return "Intel Corp."
        ElseIf v.Contains("amd") OrElse v.Contains("advanced micro devices") Then
            cpuvendor.TextAlign = ContentAlignment.MiddleRight
            cpuvendor.Image = My.Resources.icons8_amd_24
            Return "AMD, Inc."
        ElseIf v.Contains("qualcomm") OrElse v.Contains("snapdragon") Then
            cpuvendor.TextAlign = ContentAlignment.MiddleCenter
            Return "Qualcomm, Inc."
        ElseIf v.Contains("via") Then
            cpuvendor.TextAlign = ContentAlignment.MiddleCenter
            Return "VIA"
        ElseIf v.Contains("transmeta") Then
            cpuvendor.TextAlign = ContentAlignment.MiddleCenter
            Return "Transmeta"
        Else
            Return CultureInfo.CurrentCulture.TextInfo.ToTitleCase(vendorRaw.ToLower())
        End If
    End Function

    ''' <summary>
    ''' GetTemperatures runs on the poll thread, but every control change happens inside Me.Invoke,
    ''' which blocks until the UI thread has applied the reading.
    ''' </summary>
    Private Sub UpdateTemp()
        While running
            Try
                Dim _status = monitor.GetTemperatures
                If Me.InvokeRequired Then
                    Me.Invoke(Sub()
                                  ' A reading that waited here while Form1_FormClosing ran finds
                                  ' the monitor closed, so it is dropped.
                                  If Not running Then Return
                                  For i As Integer = 0 To _status.Count - 1
                                      ' Sensors beyond the 16th have no slot and are skipped.
                                      If i > 15 Then Exit For ' GUI cap

                                      Dim _sensor As TemperatureInfo = _status.Item(i)
                                      Dim _name As String = _sensor.Name

                                      Select Case True
                                          ' Shortens names, so "CPU Core #3" becomes "Core #3" and
                                          ' "CPU Package" becomes "Package". The shortened name is
                                          ' also the plot series key.
                                          Case _name.StartsWith("CPU Core #")
                                              _name = _name.Replace("CPU Core #", "Core #")
                                          Case _name = "CPU Package"
                                              _name = "Package"
                                      End Select

                                      ' The clock is read again for every sensor. Inside the
                                      ' Invoke, cpumaxclock normally needs no marshalling, so the
                                      ' direct assignment runs.
                                      Dim _clock As String = monitor.GetCurrentClockSpeed
                                      If cpumaxclock.InvokeRequired Then
                                          cpumaxclock.Invoke(Sub()
                                                                 cpumaxclock.Text = _clock
                                                             End Sub)
                                      Else
                                          cpumaxclock.Text = _clock
                                      End If

                                      ' Update Labels
                                      coreLabels(i).Text = _name
                                      tempLabels(i).Text = _sensor.Current.ToString("0.0") + " °C"
                                      minLabels(i).Text = _sensor.Min.ToString("0.0") + " °C"
                                      maxLabels(i).Text = _sensor.Max.ToString("0.0") + " °C"
                                      ' The formatted strings are converted implicitly to Integer,
                                      ' so "45.6" becomes 46. Maximum is set before Value so that
                                      ' the new value is checked against the new maximum.
                                      progress(i).Maximum = _sensor.Max.ToString("0.0")
                                      progress(i).Value = _sensor.Current.ToString("0.0")

                                      ' Plot-Daten immer aktualisieren, wenn Checkbox aktiviert ist
                                      If checkplot(i).Checked AndAlso frmPlot.Visible Then
                                          frmPlot.EnsureSeries(i, _name)
                                          frmPlot.AddData(_name, _sensor.Current)
                                      ElseIf frmPlot.Visible Then
                                          frmPlot.RemoveSeries(_name)
                                      End If


                                      coreLabels(i).Visible = True
                                      tempLabels(i).Visible = True
                                      minLabels(i).Visible = True
                                      maxLabels(i).Visible = True
                                      progress(i).Visible = True
                                      Dim _curTemp = _sensor.Current
                                      Dim _curMaxTemp = _sensor.Max
                                      ' The fan estimate and the two summary bars are recomputed
                                      ' for each sensor. After the loop they therefore show the
                                      ' last processed sensor, and the smoothing in CalcFanSpeed
                                      ' advances once per sensor, not once per second.
                                      Dim _activeRPM As Integer = CalcFanSpeed(_curTemp, 1000, 4000)
                                      Dim _minRPM As Integer = 800
                                      Dim _maxRPM As Integer = 4000
                                      Dim _percent As Double = CalcFanPercent(_activeRPM, _minRPM, _maxRPM)

                                      ProgressBar17.Maximum = _curMaxTemp
                                      ProgressBar17.Value = _curTemp
                                      ProgressBar18.Maximum = _maxRPM
                                      ProgressBar18.Value = _activeRPM

                                  Next

                                  ' Unbenutzte Slots deaktivieren
                                  For j As Integer = _status.Count To 15
                                      coreLabels(j).Enabled = False
                                      tempLabels(j).Enabled = False
                                      minLabels(j).Enabled = False
                                      maxLabels(j).Enabled = False
                                      progress(j).Enabled = False
                                      checkplot(j).Enabled = False
                                  Next
                              End Sub)
                End If
                ' Each pass waits one second.
                Threading.Thread.Sleep(1000)
            Catch ex As Exception
                ' The error is shown on the UI thread, and only while the form still has a handle.
                ' The longer two-second wait that follows slows repeated failures.
                If Me.InvokeRequired AndAlso Me.IsHandleCreated Then
                    Me.Invoke(Sub()
                                  MsgBox(ex.Message)
                              End Sub)
                End If
                Threading.Thread.Sleep(2000)
            End Try
        End While
    End Sub


    ''' <summary>
    ''' The order matters. Clearing running stops new loop passes, the Join gives the thread up to
    ''' 500 ms to finish, and only then is monitor closed and set to Nothing.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        running = False
        If _pollThread IsNot Nothing AndAlso _pollThread.IsAlive Then
            _pollThread.Join(500)
        End If
        If monitor IsNot Nothing Then
            monitor.Close()
            monitor.Dispose()
            monitor = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Uses the thresholds 60 and 80, so 59.9 gives LimeGreen, 60 gives Orange and 80 gives Red.
    ''' </summary>
    Private Function GetColorByTemp(temp As Single) As Color
        If temp < 60 Then Return Color.LimeGreen
        If temp < 80 Then Return Color.Orange
        Return Color.Red
    End Function

    Private Sub btnShowPlot_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Undoes what LinkLabel1 does: it hides all plot checkboxes and re-enables the system-info
    ''' toggle.
    ''' </summary>
    Public Sub closeplot()

        For i As Integer = 0 To 15
            checkplot(i).Visible = False
        Next
        LinkLabel2.Enabled = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        For i As Integer = 0 To 15
            ' Every slot is checked, and only the enabled ones, the slots with sensors, are shown.
            checkplot(i).Checked = True
            checkplot(i).Visible = checkplot(i).Enabled
        Next

        ' The system-info toggle stays disabled while the plot is open, until closeplot runs.
        frmPlot.Show()
        LinkLabel2.Enabled = False
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The link's own text holds the toggle state. Changing either caption string breaks the
        ' toggle.
        If LinkLabel2.Text = "Display System Info" Then
            Panel1.Visible = False
            Panel2.Visible = True
            LinkLabel2.Text = "Hide System Info"
        Else
            Panel1.Visible = True
            Panel2.Visible = False
            LinkLabel2.Text = "Display System Info"
        End If

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' ShowDialog blocks input to this form until the help window closes.
        frmHelp.ShowDialog()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ' Opens the address with the system's default handler, and any failure to launch is
        ' ignored.
        Try
            Process.Start("https://monitor-homepage.example/")
        Catch ex As Exception

        End Try
    End Sub

End Class
