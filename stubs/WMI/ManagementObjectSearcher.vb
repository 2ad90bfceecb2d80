' STAND-IN for WMI (System.Management), compiled into VALLATO from this source: Mono's
' ManagementObjectSearcher.Get throws NotImplementedException. Only what frmSerial.searchSerialPorts
' calls. It answers the query's class: Win32_PnpEntity with one FTDI USB adapter, "USB Serial Port
' (COMn)", standing for the LibScralb stand-in's card reader (n from its setting LIBSCRALB_PORT);
' Win32_SerialPort with the machine's own serial ports. The WHERE clause is not evaluated: the one
' adapter is what frmSerial's clause keeps.
Imports System.Collections.ObjectModel
Imports System.IO.Ports
Imports System.Text.RegularExpressions

Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Dim queryString As String

        Public Sub New(queryString As String)
            Me.queryString = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim objects As New List(Of ManagementObject)
            Select Case Regex.Match(queryString, "\bFROM\s+(\w+)", RegexOptions.IgnoreCase).Groups(1).Value.ToUpperInvariant()
                Case "WIN32_PNPENTITY"
                    objects.Add(New ManagementObject("USB Serial Port (" & LibScralb.ScralbStandInSettings.portName & ")", "FTDI"))
                Case "WIN32_SERIALPORT"
                    For Each portName As String In SerialPort.GetPortNames()
                        objects.Add(New ManagementObject("Communications Port (" & portName & ")", "(Standard port types)"))
                    Next
            End Select
            Return New ManagementObjectCollection(objects)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits ReadOnlyCollection(Of ManagementObject)

        Public Sub New(objects As IList(Of ManagementObject))
            MyBase.New(objects)
        End Sub
    End Class

    Public Class ManagementObject
        Dim properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(name As String, manufacturer As String)
            properties("Name") = name
            properties("Manufacturer") = manufacturer
        End Sub

        Public Function GetPropertyValue(propertyName As String) As Object
            Return properties(propertyName)
        End Function
    End Class

End Namespace
