''' <summary>
''' One temperature sensor as hwinfo last read it, in °C.
''' </summary>
Public Class TemperatureInfo
    Public Property Name As String
    Public Property Current As Single
    Public Property Min As Single
    Public Property Max As Single
End Class
