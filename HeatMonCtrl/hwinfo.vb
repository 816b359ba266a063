''' <summary>
''' Reads the machine's hardware from the files Linux offers below the folder named by the
''' environment variable HEATMON_ROOT (default "/"). A missing or unreadable file reads as ""
''' (0 for a count).
''' </summary>
Public Class hwinfo
    Implements IDisposable

    Private ReadOnly root As String
    ''' <summary>
    ''' Lowest and highest reading seen since this hwinfo was made, keyed by the sensor's
    ''' temp*_input file.
    ''' </summary>
    Private ReadOnly minima As New Dictionary(Of String, Single)
    Private ReadOnly maxima As New Dictionary(Of String, Single)

    Public Sub New()
        root = Environment.GetEnvironmentVariable("HEATMON_ROOT")
        If String.IsNullOrEmpty(root) Then root = "/"
        root = Path.GetFullPath(root)
    End Sub

    Public Function GetSystemInfo() As SystemInfo
        Dim os = ReadFields("etc/os-release", "="c)
        Dim cpu = ReadFields("proc/cpuinfo", ":"c)
        Dim btime As String = Field(ReadFields("proc/stat", " "c), "btime")
        Dim machineId As String = Path.Combine(root, "etc/machine-id")

        Return New SystemInfo With {
            .SystemProduct = New SystemProductInfo With {
                .Vendor = Dmi("sys_vendor"), .Name = Dmi("product_name"),
                .IdentifyingNumber = Dmi("product_serial"), .UUID = Dmi("product_uuid")},
            .BaseBoard = New BaseBoardInfo With {
                .Manufacturer = Dmi("board_vendor"), .Product = Dmi("board_name"),
                .SerialNumber = Dmi("board_serial"), .Version = Dmi("board_version")},
            .OperatingSystem = New OperatingSystemInfo With {
                .Name = Field(os, "PRETTY_NAME"), .Version = Field(os, "VERSION_ID"),
                .Build = ReadText("proc/sys/kernel/osrelease"),
                .Architecture = If(Environment.Is64BitOperatingSystem, "64-bit", "32-bit"),
                .InstallDate = If(File.Exists(machineId), File.GetLastWriteTime(machineId).ToString(), ""),
                .LastBootUpTime = If(btime = "", "", DateTimeOffset.FromUnixTimeSeconds(CLng(btime)).LocalDateTime.ToString())},
            .BIOS = New BIOSInfo With {
                .Manufacturer = Dmi("bios_vendor"), .Version = Dmi("bios_version"),
                .SMBIOSVersion = Dmi("bios_release"), .ReleaseDate = Dmi("bios_date"),
                .Caption = (Dmi("bios_vendor") & " " & Dmi("bios_version")).Trim()},
            .processor = New ProcessorInfo With {
                .Name = Field(cpu, "model name"), .Vendor = Field(cpu, "vendor_id"),
                .Family = Field(cpu, "cpu family"), .Socket = Field(cpu, "physical id"),
                .NumberOfCores = CInt(Val(Field(cpu, "cpu cores"))),
                .NumberOfLogicalProcessors = ReadText("proc/cpuinfo").Split(ControlChars.Lf).Count(Function(line) line.Split(":"c)(0).Trim() = "processor")}
        }
    End Function

    ''' <summary>
    ''' One entry per sys/class/hwmon/hwmon*/temp*_input, in numeric order. Coretemp's labels
    ''' "Package id N" and "Core N" become "CPU Package" and "CPU Core #(N+1)".
    ''' </summary>
    Public Function GetTemperatures() As List(Of TemperatureInfo)
        Dim sensors As New List(Of TemperatureInfo)
        Dim hwmon As String = Path.Combine(root, "sys/class/hwmon")
        If Not Directory.Exists(hwmon) Then Return sensors

        For Each device As String In Numbered(Directory.GetDirectories(hwmon, "hwmon*"), "hwmon")
            For Each input As String In Numbered(Directory.GetFiles(device, "temp*_input"), "temp")
                ' The kernel gives millidegrees: 45500 is 45.5 °C.
                Dim current As Single = CSng(Val(ReadText(input)) / 1000)
                Dim name As String = ReadText(input.Substring(0, input.Length - "input".Length) & "label")
                If name = "" Then name = ReadText(Path.Combine(device, "name"))
                If name.StartsWith("Package id ") Then
                    name = "CPU Package"
                ElseIf name.StartsWith("Core ") Then
                    name = "CPU Core #" & (CInt(Val(name.Substring(5))) + 1)
                End If

                If Not minima.ContainsKey(input) OrElse current < minima(input) Then minima(input) = current
                If Not maxima.ContainsKey(input) OrElse current > maxima(input) Then maxima(input) = current
                sensors.Add(New TemperatureInfo With {.Name = name, .Current = current, .Min = minima(input), .Max = maxima(input)})
            Next
        Next
        Return sensors
    End Function

    ''' <summary>
    ''' The first processor's "cpu MHz", rounded, e.g. "2445 MHz".
    ''' </summary>
    Public Function GetCurrentClockSpeed() As String
        Dim mhz As String = Field(ReadFields("proc/cpuinfo", ":"c), "cpu MHz")
        If mhz = "" Then Return ""
        Return CInt(Val(mhz)) & " MHz"
    End Function

    ''' <summary>
    ''' Forgets the kept minima and maxima.
    ''' </summary>
    Public Sub Close()
        minima.Clear()
        maxima.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
    End Sub

    Private Function Dmi(name As String) As String
        Return ReadText("sys/class/dmi/id/" & name)
    End Function

    Private Function ReadText(file As String) As String
        Try
            Return IO.File.ReadAllText(Path.Combine(root, file)).Trim()
        Catch ex As IOException
            Return ""
        Catch ex As UnauthorizedAccessException
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The "key=value" or "key : value" lines of a file up to its first blank line, which in
    ''' proc/cpuinfo ends the first processor's entry. Quotes around a value are dropped.
    ''' </summary>
    Private Function ReadFields(file As String, separator As Char) As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each line As String In ReadText(file).Split(ControlChars.Lf)
            If line.Trim() = "" Then Exit For
            Dim at As Integer = line.IndexOf(separator)
            If at > 0 AndAlso Not fields.ContainsKey(line.Substring(0, at).Trim()) Then
                fields(line.Substring(0, at).Trim()) = line.Substring(at + 1).Trim().Trim(""""c)
            End If
        Next
        Return fields
    End Function

    Private Shared Function Field(fields As Dictionary(Of String, String), key As String) As String
        Dim value As String = Nothing
        fields.TryGetValue(key, value)
        Return If(value, "")
    End Function

    ''' <summary>
    ''' Orders hwmon folders or temp files by the number after their prefix, so hwmon10 follows
    ''' hwmon9.
    ''' </summary>
    Private Shared Function Numbered(paths As String(), prefix As String) As IEnumerable(Of String)
        Return paths.OrderBy(Function(p) Val(Path.GetFileName(p).Substring(prefix.Length)))
    End Function
End Class
