''' <summary>
''' Plain data holder: four auto-implemented string properties, with no validation or behaviour.
''' </summary>
Public Class fileList
    Public Property aveBusDeviceName As String
    Public Property aveBusProgramMessage As String
    Public Property aveBusDeviceUid As String
    Public Property aveBusDeviceSubIndex As String
End Class
