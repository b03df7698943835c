' Stand-in for ChasmCommon.TypeSensorClass, outside code that can't be had here.
' The settings files call none of its members, so it holds none; it is a public
' class with a parameterless constructor so that XmlSerializer can save and read
' MySettings.LoggerSettings.
Namespace ChasmCommon
    Public Class TypeSensorClass
    End Class
End Namespace
