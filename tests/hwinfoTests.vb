Imports HeatMonCtrl

Public Class hwinfoTests
    ''' <summary>
    ''' A new root per test, since xUnit constructs the class again for each test.
    ''' </summary>
    Private ReadOnly machine As New TestMachine

    <Fact>
    Public Sub TemperaturesAreConvertedNamedAndKeepTheirExtremes()
        ' nvme's 38850 is expected back as 38.85 in the fifth place.
        machine.Write("sys/class/hwmon/hwmon10/name", "nvme")
        machine.Write("sys/class/hwmon/hwmon10/temp1_input", "38850")
        machine.Write("sys/class/hwmon/hwmon2/name", "acpitz")
        machine.Write("sys/class/hwmon/hwmon2/temp1_input", "27800")

        Using monitor As New hwinfo
            monitor.GetTemperatures()
            ' The first call records Core #1 at 45.5; raising it to 60 shows the minimum kept and
            ' the maximum moved.
            machine.Write("sys/class/hwmon/hwmon0/temp2_input", "60000")
            Dim sensors As List(Of TemperatureInfo) = monitor.GetTemperatures()

            Assert.Equal({"CPU Package", "CPU Core #1", "CPU Core #2", "acpitz", "nvme"}, sensors.Select(Function(s) s.Name))
            Assert.Equal(38.85F, sensors(4).Current)
            Assert.Equal({60.0F, 45.5F, 60.0F}, {sensors(1).Current, sensors(1).Min, sensors(1).Max})
        End Using
    End Sub

    <Fact>
    Public Sub MissingFilesReadAsEmpty()
        Using monitor As New hwinfo
            ' TestMachine writes no serial, BIOS date or boot time files, so these come back
            ' empty.
            Dim info As SystemInfo = monitor.GetSystemInfo()

            Assert.Equal("", info.SystemProduct.IdentifyingNumber)
            Assert.Equal("", info.BIOS.ReleaseDate)
            Assert.Equal("", info.OperatingSystem.LastBootUpTime)
        End Using
    End Sub
End Class
