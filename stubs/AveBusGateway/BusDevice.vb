' One emulated device of the stand-in (see Program.vb): what the device file says about it, and the
' state it keeps while the stand-in runs. A line of the device file describes one device as
' key=value words separated by blanks; "#" starts a comment. Numbers are hexadecimal, byte strings
' are hexadecimal digits (blanks inside a value are not allowed).
'   name=TEXT     label in the printout and name in the IoT device list
'   addr=HH       bus address (devices without one are IoT devices only)
'   family=H      type nibble of the bus header
'   uabc=HHHH     device code (CodAVEBusDec of the catalogue)
'   uid=HHHH      UID (a device without one takes no part in the UID operations)
'   sub=H sub-index; fw=HH firmware version; hw=H hardware revision
'   prog=1        the device is in programming mode
'   fcw=N         it answers its first N firmware upgrade starts with a wrong frame (FCW)
'   fwabort=N     it aborts a firmware upgrade at its Nth chunk: a partition answer with result 5
'   body=HEX      what follows the UABC in its parameter frame 0x91: NrChan NrFunct NrParamBytes,
'                 one address and one function per channel, then the parameter bytes
'   d18=HEX d20=HEX  the bytes 5.. it answers to a probe 0x18 / 0x20 of its family
'   page.X=HEX    a private-mail page (X = U R L P A HI HA S M): the bytes the page carries
'   eco=P1,P2,E1,E2,E3,C1,C2,C3,C4,T1,T2  53AB-ECO values (decimal)
'   an1=HEX an2=HEX  53ABAN02 measures of channel 1 / 2 (bytes 7-27 of its answer)
'   dali=SS:GGGG,...  53AB-LIGHT: the DALI lamps on its line, short address and group mask (their
'                 scenes, levels and fade start as DaliLamp sets them)
'   mac=HEX mesh=N devtype=TEXT status=TEXT  IoT gateway record (mesh 0 node, 1 root node, 3 AP)
Imports System.Collections.Generic
Imports System.Globalization

Public Class BusDevice
    Public name As String = "device"
    Public onBus As Boolean
    Public address As Integer
    Public family As Integer
    Public uabc As Integer
    Public uid As Integer
    Public hasUid As Boolean
    Public subIdx As Integer
    Public fw As Integer
    Public hwRev As Integer = 1
    Public inProgMode As Boolean
    Public blinking As Boolean
    Public body As Byte() = New Byte() {}
    Public probeAnswers As New Dictionary(Of Integer, Byte())
    Public pages As New Dictionary(Of String, Byte())
    Public eco As Integer() = New Integer(10) {}
    Public analog As Byte()() = {New Byte(20) {}, New Byte(20) {}}
    Public irKeys As New Dictionary(Of Integer, Byte())
    Public dimmerGroups As Integer() = New Integer(1) {}
    Public daliLamps As New SortedDictionary(Of Integer, DaliLamp)
    Public daliRgbw As ULong
    Public daliFadeRates As Byte() = New Byte(15) {}
    Public daliOperation As Byte()
    Public channelState As New Dictionary(Of Integer, Integer)
    Public framesReceived As Integer
    Public framesSent As Integer

    ' Firmware: two partitions, the CRC-32 and the version of the image in each (CRC 0 = empty),
    ' the active one, and the upgrade in progress (the running CRC-32 as the program computes it,
    ' the chunks, the version its start announced).
    Public partitionCrc As UInteger() = {0UI, 0UI}
    Public activePartition As Integer = 1
    Public upgradeRunning As Boolean
    Public upgradeCrc As UInteger
    Public upgradeImage As New List(Of Byte)
    Public upgradeChunks As Integer
    Public partitionFw As Integer() = {0, 0}
    Public upgradeVersion As Integer
    Public startsRefused As Integer
    Public abortAtChunk As Integer
    Public image As Byte() = New Byte() {}

    ' IoT gateway record.
    Public mac As String = ""
    Public mesh As Integer
    Public devType As String = ""
    Public devStatus As String = "0"
    Public ota As OtaSession

    Private ReadOnly line As String

    Public Sub New(ByVal text As String)
        line = text
        Load()
    End Sub

    ''' <summary>
    ''' Sets every value from the device file line; used at start and by a reset (0x44 with the
    ''' reset flag), which keeps only the UID given by the reset frame.
    ''' </summary>
    Public Sub Load()
        For Each word As String In line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            Dim eq As Integer = word.IndexOf("="c)
            If eq < 1 Then Throw New FormatException("not key=value: " & word)
            Dim key As String = word.Substring(0, eq).ToLowerInvariant()
            Dim value As String = word.Substring(eq + 1)
            Select Case key
                Case "name" : name = value
                Case "addr" : address = ParseHex(value) : onBus = True
                Case "family" : family = ParseHex(value)
                Case "uabc" : uabc = ParseHex(value)
                Case "uid" : uid = ParseHex(value) : hasUid = True
                Case "sub" : subIdx = ParseHex(value)
                Case "fw" : fw = ParseHex(value)
                Case "hw" : hwRev = ParseHex(value)
                Case "prog" : inProgMode = (value = "1")
                Case "fcw" : startsRefused = ParseHex(value)
                Case "fwabort" : abortAtChunk = ParseHex(value)
                Case "body" : body = Bytes(value)
                Case "d18" : probeAnswers(&H18) = Bytes(value)
                Case "d20" : probeAnswers(&H20) = Bytes(value)
                Case "eco" : eco = Array.ConvertAll(value.Split(","c), Function(v) Integer.Parse(v, CultureInfo.InvariantCulture))
                Case "an1" : analog(0) = Bytes(value)
                Case "an2" : analog(1) = Bytes(value)
                Case "dali"
                    daliLamps.Clear()
                    For Each lamp As String In value.Split(","c)
                        daliLamps(Integer.Parse(lamp.Split(":"c)(0), CultureInfo.InvariantCulture)) = New DaliLamp With {.groups = ParseHex(lamp.Split(":"c)(1))}
                    Next
                Case "mac" : mac = value.ToUpperInvariant()
                Case "mesh" : mesh = Integer.Parse(value, CultureInfo.InvariantCulture)
                Case "devtype" : devType = value
                Case "status" : devStatus = value
                Case Else
                    If key.StartsWith("page.") Then
                        pages(key.Substring(5).ToUpperInvariant()) = Bytes(value)
                    Else
                        Throw New FormatException("unknown key: " & key)
                    End If
            End Select
        Next
        If partitionCrc(0) = 0UI And partitionCrc(1) = 0UI Then
            ' The running image of a device read from the file: its CRC-32 is the one of its
            ' identity, so that a partition index request shows a used partition 1.
            partitionCrc(0) = Crc32Chunk(&HFFFFFFFFUI, New Byte() {CByte(uabc >> 8), CByte(uabc And 255), CByte(uid >> 8), CByte(uid And 255), CByte(fw)})
            partitionFw(0) = fw
        End If
        irKeys.Clear()
        channelState.Clear()
        dimmerGroups = New Integer(1) {}
        daliRgbw = 0UL
        daliFadeRates = New Byte(15) {}
    End Sub

    ''' <summary>
    ''' Channel count, addresses and functions as the parameter body holds them.
    ''' </summary>
    Public ReadOnly Property channelCount As Integer
        Get
            If body.Length < 3 Then Return 0
            Return body(0)
        End Get
    End Property

    Public Function ChannelAddress(ByVal channel As Integer) As Integer
        Return body(3 + 2 * channel)
    End Function

    Public Function ChannelFunction(ByVal channel As Integer) As Integer
        Return body(4 + 2 * channel)
    End Function

    ''' <summary>
    ''' Index of the channel with that address, or -1.
    ''' </summary>
    Public Function ChannelWithAddress(ByVal wanted As Integer) As Integer
        For channel As Integer = 0 To channelCount - 1
            If 3 + 2 * channel < body.Length AndAlso ChannelAddress(channel) = wanted Then Return channel
        Next
        Return -1
    End Function

    ''' <summary>
    ''' The CRC-32 step of the firmware upgrade, as frmFwUpgrade.crc32Calc computes it for each
    ''' chunk: reflected polynomial EDB88320, the register inverted at the end of every chunk.
    ''' </summary>
    Public Shared Function Crc32Chunk(ByVal crc As UInteger, ByVal data As IEnumerable(Of Byte)) As UInteger
        For Each b As Byte In data
            Dim value As Integer = b
            For bit As Integer = 0 To 7
                Dim low As UInteger = (crc Xor CUInt(value)) And 1UI
                crc >>= 1
                If low <> 0UI Then crc = crc Xor &HEDB88320UI
                value >>= 1
            Next
        Next
        Return Not crc
    End Function

    Public Shared Function ParseHex(ByVal text As String) As Integer
        Return Integer.Parse(text, NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture)
    End Function

    Public Shared Function Bytes(ByVal text As String) As Byte()
        If text.Length Mod 2 <> 0 Then Throw New FormatException("odd number of hex digits: " & text)
        Dim result(text.Length \ 2 - 1) As Byte
        For i As Integer = 0 To result.Length - 1
            result(i) = CByte(ParseHex(text.Substring(2 * i, 2)))
        Next
        Return result
    End Function

    Public Shared Function HexText(ByVal data As IEnumerable(Of Byte)) As String
        Dim text As New System.Text.StringBuilder
        For Each b As Byte In data
            text.Append(b.ToString("X2"))
        Next
        Return text.ToString()
    End Function

    Public Overrides Function ToString() As String
        If onBus Then Return String.Format("{0} [addr {1:X2} family {2:X} UABC {3:X4}{4}]", name, address, family, uabc, If(hasUid, " UID " & uid.ToString("X4"), ""))
        Return String.Format("{0} [IoT {1} UABC {2:X4}]", name, mac, uabc)
    End Function
End Class

''' <summary>
''' A DALI lamp on the line of a 53AB-LIGHT: its groups (bit g = group g), the levels of its 16 scenes
''' (255 = not in the scene), its DALI device type (4, 6, 7), curve (linear or exponential) and levels,
''' its fade time (high nibble) and fade rate (low nibble); a new lamp as it leaves the factory.
''' </summary>
Public Class DaliLamp
    Public groups As Integer
    Public scenes As Byte() = {255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255}
    Public daliType As Integer = 6
    Public linear As Boolean
    Public powerOnLevel As Integer = 254
    Public actualLevel As Integer
    Public minLevel As Integer = 170
    Public maxLevel As Integer = 254
    Public failLevel As Integer = 254
    Public fade As Integer = 7
End Class

''' <summary>
''' An OTA transfer to an IoT device: the size announced by OTA_START and the bytes received.
''' </summary>
Public Class OtaSession
    Public size As Integer
    Public data As New List(Of Byte)
    Public faulty As Boolean
End Class
