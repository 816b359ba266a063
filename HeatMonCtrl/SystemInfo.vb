''' <summary>
''' What hwinfo.GetSystemInfo reads about the machine; every text is "" when its source is missing.
''' </summary>
Public Class SystemInfo
    Public Property SystemProduct As SystemProductInfo
    Public Property BaseBoard As BaseBoardInfo
    Public Property OperatingSystem As OperatingSystemInfo
    Public Property BIOS As BIOSInfo
    ''' <summary>
    ''' Name, Vendor, Family and Socket come from the first processor entry of proc/cpuinfo.
    ''' </summary>
    Public Property processor As ProcessorInfo
End Class

Public Class SystemProductInfo
    Public Property Vendor As String
    Public Property Name As String
    Public Property IdentifyingNumber As String
    Public Property UUID As String
End Class

Public Class BaseBoardInfo
    Public Property Manufacturer As String
    Public Property Product As String
    Public Property SerialNumber As String
    Public Property Version As String
End Class

Public Class OperatingSystemInfo
    Public Property Name As String
    Public Property Version As String
    Public Property Build As String
    Public Property Architecture As String
    ''' <summary>
    ''' Last write time of etc/machine-id as local text, "" when that file is missing.
    ''' </summary>
    Public Property InstallDate As String
    ''' <summary>
    ''' The btime of proc/stat, in Unix seconds, converted to local time text.
    ''' </summary>
    Public Property LastBootUpTime As String
End Class

Public Class BIOSInfo
    Public Property Manufacturer As String
    Public Property Version As String
    Public Property SMBIOSVersion As String
    Public Property ReleaseDate As String
    ''' <summary>
    ''' Vendor and version joined by one space and trimmed, so "" when both are missing.
    ''' </summary>
    Public Property Caption As String
End Class

Public Class ProcessorInfo
    Public Property Name As String
    Public Property NumberOfCores As Integer
    ''' <summary>
    ''' Counts every "processor" line in proc/cpuinfo, not only the first entry.
    ''' </summary>
    Public Property NumberOfLogicalProcessors As Integer
    Public Property Vendor As String
    Public Property Socket As String
    Public Property Family As String
End Class
