' The text side of the stand-in (see Program.vb), the same on TCP and WebSocket: packets
' STX cmd [GS payload] ETX cc EOT, cc = two hex digits of 0xFF - XOR(STX..ETX).
'   ABR GS STM|BSA|SPM|HLT|RUN   start / stop passing bus traffic to this connection (HLT and RUN,
'                                around a plant scan, change nothing here)
'   PONG                         answered with "ping" (link check)
'   ABM|ABP GS hex-frame         a frame for the bus; every frame on the bus goes to the connections
'                                that started, as "abm" GS count GS hex-frame
'   IOT GS DL | DR GS mac        IoT device list ("iot" GS DL GS S / I<n> ... / E), device reset
'   OTA GS mac GS OTA_START|size, OTA_CHUNK|n|base64, OTA_STOP|sha256, OTA_ABORT
'                                answered "ota" GS mac GS command GS OK / ERROR / SB_ERROR
Imports System.Collections.Generic
Imports System.Linq
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading

''' <summary>
''' One TCP or WebSocket client: its name, how to write to it, the text not yet cut into packets.
''' </summary>
Public Class Connection
    Public ReadOnly name As String
    Public monitoring As Boolean
    Private ReadOnly writer As Action(Of Byte())
    Private pending As String = ""

    Public Sub New(ByVal name As String, ByVal writer As Action(Of Byte()))
        Me.name = name
        Me.writer = writer
    End Sub

    Public Sub Send(ByVal packet As String)
        Console.WriteLine("{0} -> {1}", name, Gateway.Printable(packet))
        Try
            writer(Gateway.Latin1.GetBytes(packet))
        Catch ex As Exception
            Console.WriteLine("{0}    (not sent: {1})", name, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds received text and returns the packets now complete (STX to EOT).
    ''' </summary>
    Public Function Take(ByVal text As String) As List(Of String)
        Dim packets As New List(Of String)
        pending &= text
        Do
            Dim start As Integer = pending.IndexOf(ChrW(2))
            If start < 0 Then
                pending = ""
                Exit Do
            End If
            Dim finish As Integer = pending.IndexOf(ChrW(4), start)
            If finish < 0 Then
                pending = pending.Substring(start)
                Exit Do
            End If
            packets.Add(pending.Substring(start, finish - start + 1))
            pending = pending.Substring(finish + 1)
        Loop
        Return packets
    End Function
End Class

Public Class Gateway
    Public Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding("ISO-8859-1")
    Private Const GS As Char = ChrW(&H1D)
    Private ReadOnly gate As New Object
    Private ReadOnly connections As New List(Of Connection)
    Private ReadOnly devices As List(Of BusDevice)
    Private ReadOnly bus As Bus

    Public Sub New(ByVal devices As List(Of BusDevice))
        Me.devices = devices
        bus = New Bus(devices, AddressOf Later)
    End Sub

    Private Sub Later(ByVal milliseconds As Integer, ByVal work As Func(Of List(Of Byte())))
        Tasks.Task.Delay(milliseconds).ContinueWith(Sub(done)
                                                        SyncLock gate
                                                            For Each frame As Byte() In work()
                                                                ToListeners(frame)
                                                            Next
                                                        End SyncLock
                                                    End Sub)
    End Sub

    Public Sub Open(ByVal connection As Connection)
        SyncLock gate
            connections.Add(connection)
            Console.WriteLine("{0} connected", connection.name)
        End SyncLock
    End Sub

    Public Sub Close(ByVal connection As Connection)
        SyncLock gate
            connections.Remove(connection)
            Console.WriteLine("{0} closed", connection.name)
        End SyncLock
    End Sub

    Public Sub Received(ByVal connection As Connection, ByVal data As Byte(), ByVal count As Integer)
        SyncLock gate
            For Each packet As String In connection.Take(Latin1.GetString(data, 0, count))
                Handle(connection, packet)
            Next
        End SyncLock
    End Sub

#Region "Packets"
    Public Shared Function Packet(ByVal folder As String, ByVal payload As String) As String
        Dim text As String = ChrW(2) & folder & GS & payload & ChrW(3)
        Return text & TextChecksum(text).ToString("X2") & ChrW(4)
    End Function

    Private Shared Function TextChecksum(ByVal text As String) As Integer
        Dim x As Integer = 0
        For Each c As Char In text
            x = x Xor (AscW(c) And 255)
        Next
        Return 255 - x
    End Function

    ''' <summary>
    ''' A packet on one line: command and payload with "|" for GS, without framing and checksum.
    ''' </summary>
    Public Shared Function Printable(ByVal text As String) As String
        Dim body As String = text.Trim(ChrW(2), ChrW(4))
        Dim etx As Integer = body.LastIndexOf(ChrW(3))
        If etx >= 0 Then body = body.Substring(0, etx)
        body = body.Replace(GS, "|"c)
        If body.Length > 160 Then body = body.Substring(0, 160) & "... (" & body.Length & " characters)"
        Return body
    End Function

    Private Sub Handle(ByVal connection As Connection, ByVal text As String)
        Console.WriteLine("{0} <- {1}", connection.name, Printable(text))
        Dim etx As Integer = text.LastIndexOf(ChrW(3))
        If etx < 0 OrElse text.Length <> etx + 4 OrElse text.Substring(etx + 1, 2) <> TextChecksum(text.Substring(0, etx + 1)).ToString("X2") Then
            Console.WriteLine("{0}    (checksum wrong: packet dropped)", connection.name)
            Return
        End If
        Dim fields As String() = text.Substring(1, etx - 1).Split(GS)
        Select Case fields(0)
            Case "ABR"
                Dim control As String = If(fields.Length > 1, fields(1), "")
                If control = "STM" Or control = "BSA" Then connection.monitoring = True
                If control = "SPM" Then connection.monitoring = False
            Case "PONG"
                connection.Send(Packet("ping", "OK"))
            Case "ABM", "ABP"
                If fields.Length > 1 Then OnBus(fields(1))
            Case "IOT"
                Iot(connection, fields)
            Case "OTA"
                If fields.Length > 2 Then Ota(connection, fields(1), fields(2))
        End Select
    End Sub
#End Region

#Region "Bus"
    ''' <summary>
    ''' A frame put on the bus: the connections that listen see it (the interface shows its own
    ''' frames too), then the devices' answers.
    ''' </summary>
    Private Sub OnBus(ByVal hexFrame As String)
        Dim frame As Byte()
        Try
            frame = BusDevice.Bytes(hexFrame)
        Catch ex As FormatException
            Console.WriteLine("    (not hexadecimal: dropped)")
            Return
        End Try
        ToListeners(frame)
        For Each answer As Byte() In bus.Answer(frame)
            ToListeners(answer)
        Next
    End Sub

    ''' <summary>A device's program button pressed: what it sends goes on the bus.</summary>
    Public Sub Press(ByVal name As String)
        SyncLock gate
            Console.WriteLine("program button of {0} pressed", name)
            For Each frame As Byte() In bus.Press(name)
                ToListeners(frame)
            Next
        End SyncLock
    End Sub

    Private Sub ToListeners(ByVal frame As Byte())
        Dim text As String = Packet("abm", "1" & GS & BusDevice.HexText(frame))
        For Each connection As Connection In connections.Where(Function(c) c.monitoring)
            connection.Send(text)
        Next
    End Sub
#End Region

#Region "IoT"
    Private Sub Iot(ByVal connection As Connection, ByVal fields As String())
        If fields.Length < 2 Then Return
        Select Case fields(1)
            Case "DL"
                ' The list: started, one record per device, finished; the program reads at most
                ' 5000 bytes at a time, so the records go out one by one.
                connection.Send(Packet("iot", "DL" & GS & "S"))
                Dim index As Integer = 0
                For Each dev As BusDevice In devices.Where(Function(d) d.mac <> "")
                    index += 1
                    Thread.Sleep(50)
                    Dim record As String() = {"DL", "I" & index, dev.mac, dev.mesh.ToString(), dev.name, dev.devType,
                                              dev.address.ToString("X2"), dev.uid.ToString("X4"), dev.uabc.ToString("X4"), "1", dev.fw.ToString("X2"), dev.devStatus}
                    connection.Send(Packet("iot", String.Join(GS, record)))
                Next
                Thread.Sleep(50)
                connection.Send(Packet("iot", "DL" & GS & "E"))
            Case "DR"
                Dim dev As BusDevice = IotDevice(If(fields.Length > 2, fields(2), ""))
                If dev Is Nothing Then Return
                dev.ota = Nothing
                Console.WriteLine("    {0} restarts, firmware {1:X2}", dev, dev.fw)
        End Select
    End Sub

    Private Function IotDevice(ByVal mac As String) As BusDevice
        Return devices.FirstOrDefault(Function(d) d.mac <> "" And String.Equals(d.mac, mac, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' OTA_START|size opens the transfer; each OTA_CHUNK|n|base64 must carry n bytes and stay within
    ''' the size; OTA_STOP|sha256 is OK when all the bytes came and their SHA-256 is the one given
    ''' (the device then runs the new firmware), SB_ERROR otherwise; OTA_ABORT drops the transfer.
    ''' </summary>
    Private Sub Ota(ByVal connection As Connection, ByVal mac As String, ByVal command As String)
        Dim dev As BusDevice = IotDevice(mac)
        If dev Is Nothing Then Return
        Dim parts As String() = command.Split("|"c)
        Dim result As String = "ERROR"
        Select Case parts(0)
            Case "OTA_START"
                Dim size As Integer
                If parts.Length = 2 AndAlso Integer.TryParse(parts(1), size) AndAlso size > 0 Then
                    dev.ota = New OtaSession With {.size = size}
                    result = "OK"
                End If
            Case "OTA_CHUNK"
                Dim count As Integer
                If dev.ota IsNot Nothing AndAlso parts.Length = 3 AndAlso Integer.TryParse(parts(1), count) Then
                    Try
                        Dim chunk As Byte() = Convert.FromBase64String(parts(2))
                        If chunk.Length = count And dev.ota.data.Count + count <= dev.ota.size Then
                            dev.ota.data.AddRange(chunk)
                            result = "OK"
                        End If
                    Catch ex As FormatException
                    End Try
                    If result <> "OK" Then dev.ota.faulty = True
                End If
            Case "OTA_STOP"
                If dev.ota Is Nothing Then
                    result = "ERROR"
                Else
                    Dim digest As String = BitConverter.ToString(SHA256.Create().ComputeHash(dev.ota.data.ToArray())).Replace("-", "")
                    If Not dev.ota.faulty And dev.ota.data.Count = dev.ota.size And parts.Length = 2 AndAlso String.Equals(parts(1), digest, StringComparison.OrdinalIgnoreCase) Then
                        result = "OK"
                        dev.image = dev.ota.data.ToArray()
                        dev.fw += 1
                        Console.WriteLine("    {0} image of {1} bytes, firmware {2:X2}", dev, dev.image.Length, dev.fw)
                    Else
                        result = "SB_ERROR"
                    End If
                    dev.ota = Nothing
                End If
            Case "OTA_ABORT"
                dev.ota = Nothing
                Return
            Case Else
                Return
        End Select
        connection.Send(Packet("ota", mac & GS & parts(0) & GS & result))
    End Sub
#End Region
End Class
