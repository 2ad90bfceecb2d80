' The devices on the bus of the stand-in (see Program.vb): what each one puts on the bus in answer to
' a frame, from its state. Frames are logical bytes (not inverted), the last two the checksum
' 0xFFFF - sum(0xFF - byte) of the bytes before it. A frame no device serves gets no answer.
Imports System.Collections.Generic
Imports System.Linq

Public Class Bus
    Private ReadOnly devices As List(Of BusDevice)
    Private ReadOnly later As Action(Of Integer, Func(Of List(Of Byte())))

    ''' <summary>
    ''' later(ms, work) puts on the bus, ms milliseconds later, the frames the work returns then (a
    ''' device that speaks again when it has finished something).
    ''' </summary>
    Public Sub New(ByVal devices As List(Of BusDevice), Optional ByVal later As Action(Of Integer, Func(Of List(Of Byte()))) = Nothing)
        Me.devices = devices
        Me.later = later
    End Sub

    ''' <summary>
    ''' The frames the devices send in answer to one frame seen on the bus.
    ''' </summary>
    Public Function Answer(ByVal frame As Byte()) As List(Of Byte())
        Dim answers As New List(Of Byte())
        If frame.Length < 6 OrElse frame.Length <> (frame(1) And &H1F) + 1 OrElse Checksum(frame, frame.Length - 2) <> frame(frame.Length - 2) * 256 + frame(frame.Length - 1) Then
            Console.WriteLine("    (length or checksum wrong: no device takes it)")
            Return answers
        End If
        For Each dev As BusDevice In OnBus()
            If dev.address = frame(2) Then dev.framesReceived += 1
        Next
        Select Case frame(0) And &HF8
            Case &H68 : ParameterFrame(frame, answers)
            Case &H78 : PrivateMail(frame, answers)
            Case &H18, &H20 : DiagnosticFrame(frame, answers)
            Case &H40, &H48 : ChannelCommand(frame) : DaliLampCommand(frame)
            Case &HC0, &H10 : DimmerGroups(frame, answers)
            Case &HE8, &H98 : DaliLine(frame, answers)
        End Select
        Return answers
    End Function

    ''' <summary>
    ''' The program button of a device pressed: it alone is in programming mode and sends, to every
    ''' device (address FF, type F), what it sends to a read: its UID information and its parameters.
    ''' </summary>
    Public Function Press(ByVal name As String) As List(Of Byte())
        Dim frames As New List(Of Byte())
        Dim dev As BusDevice = OnBus().FirstOrDefault(Function(d) d.name = name)
        If dev Is Nothing Then Return frames
        For Each other As BusDevice In OnBus()
            other.inProgMode = other Is dev
        Next
        Dim everyone As Byte() = {&H68, 0, 0, &HFF, &HF}
        If dev.hasUid Then frames.Add(UidInformationOf(dev, everyone))
        frames.Add(ParametersOf(dev, everyone))
        Return frames
    End Function

#Region "Frames"
    Public Shared Function Checksum(ByVal data As IList(Of Byte), ByVal count As Integer) As Integer
        Dim sum As Integer = 0
        For i As Integer = 0 To count - 1
            sum += 255 - data(i)
        Next
        Return (&HFFFF - sum) And &HFFFF
    End Function

    ''' <summary>
    ''' Sets the length byte, then appends the checksum.
    ''' </summary>
    Public Shared Function Finish(ByVal data As List(Of Byte)) As Byte()
        data(1) = CByte((data(1) And &HE0) Or (data.Count + 1))
        Dim crc As Integer = Checksum(data, data.Count)
        data.Add(CByte(crc >> 8))
        data.Add(CByte(crc And 255))
        Return data.ToArray()
    End Function

    ''' <summary>
    ''' A frame from the device to the sender of the request: header, length, the sender's address,
    ''' the device's address, the sender's type and the device's family, then the payload.
    ''' </summary>
    Private Function Reply(ByVal dev As BusDevice, ByVal request As Byte(), ByVal header As Integer, ByVal payload As IEnumerable(Of Byte)) As Byte()
        Dim data As New List(Of Byte) From {CByte(header), 0, request(3), CByte(dev.address), CByte(((request(4) And &HF) << 4) Or dev.family)}
        data.AddRange(payload)
        dev.framesSent += 1
        Return Finish(data)
    End Function

    Private Function OnBus() As IEnumerable(Of BusDevice)
        Return devices.Where(Function(d) d.onBus)
    End Function

    Private Function WithUid() As IEnumerable(Of BusDevice)
        Return devices.Where(Function(d) d.onBus And d.hasUid)
    End Function

    ''' <summary>
    ''' The device a frame is addressed to: its address in byte 2 and its family in the high nibble
    ''' of byte 4.
    ''' </summary>
    Private Function Addressed(ByVal frame As Byte()) As BusDevice
        Return OnBus().FirstOrDefault(Function(d) d.address = frame(2) And d.family = frame(4) >> 4)
    End Function

    ''' <summary>
    ''' Byte 2 is the device's address, the group F0-FE of its address' high digit, or FF.
    ''' </summary>
    Private Shared Function AddressMatches(ByVal dev As BusDevice, ByVal destination As Integer) As Boolean
        Return destination = &HFF Or destination = dev.address Or ((destination >> 4) = &HF And (destination And &HF) = dev.address >> 4)
    End Function

    Private Shared Function Word(ByVal frame As Byte(), ByVal index As Integer) As Integer
        Return frame(index) * 256 + frame(index + 1)
    End Function

    Private Shared Function Split16(ByVal value As Integer) As Byte()
        Return New Byte() {CByte((value >> 8) And 255), CByte(value And 255)}
    End Function

    Private Shared Function Split32(ByVal value As UInteger) As Byte()
        Return New Byte() {CByte(value >> 24), CByte((value >> 16) And 255UI), CByte((value >> 8) And 255UI), CByte(value And 255UI)}
    End Function

    Private Shared Function Part(ByVal frame As Byte(), ByVal first As Integer, ByVal lastBeforeChecksum As Integer) As Byte()
        Return frame.Skip(first).Take(frame.Length - lastBeforeChecksum - first).ToArray()
    End Function
#End Region

#Region "0x68 parameters, UID"
    Private Sub ParameterFrame(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        If frame(5) = &H89 And frame.Length = 9 And frame(6) = &H11 Then
            DaliLine(frame, answers)
            Return
        End If
        Select Case frame(5)
            Case &H89
                ' Read: the device in programming mode sends its UID information (when it has a
                ' UID, as to a UID search) and its parameters.
                For Each dev As BusDevice In OnBus().Where(Function(d) d.inProgMode)
                    If dev.hasUid Then answers.Add(UidInformationOf(dev, frame))
                    answers.Add(ParametersOf(dev, frame))
                Next
            Case &H99
                ' Program: the addressed device of that UABC keeps the parameters and echoes the
                ' frame as 0xA9.
                Dim dev As BusDevice = Addressed(frame)
                If dev Is Nothing OrElse dev.uabc <> Word(frame, 6) Then Return
                Dim ack As New List(Of Byte)(frame.Take(frame.Length - 2))
                ack(2) = frame(3)
                ack(3) = CByte(dev.address)
                ack(4) = CByte(((frame(4) And &HF) << 4) Or dev.family)
                ack(5) = &HA9
                dev.body = Part(frame, 8, 2)
                dev.framesSent += 1
                answers.Add(Finish(ack))
                Console.WriteLine("    {0} programmed: {1}", dev, BusDevice.HexText(dev.body))
            Case &H41
                ' UID write: the addressed device in programming mode (its program button pressed)
                ' takes the new UID in 6-7 and answers the result (0x20): its UID, its UABC, 0 in
                ' byte 11 for done.
                Dim dev As BusDevice = Addressed(frame)
                If dev Is Nothing OrElse Not dev.hasUid OrElse Not dev.inProgMode Then Return
                dev.uid = Word(frame, 6)
                Console.WriteLine("    {0} new UID", dev)
                answers.Add(Reply(dev, frame, &H68, {&H20, CByte(dev.uid >> 8), CByte(dev.uid And 255), CByte(dev.uabc >> 8), CByte(dev.uabc And 255), 0, 0, 0}))
            Case &H40
                ' UID search: byte 8 is the command, bit 0 info, bit 1 blink (0 = blink off). The short
                ' search "40 58" (the UID discovery of EasyConfig) asks every device for its info.
                Dim discovery As Boolean = frame.Length = 9 AndAlso frame(6) = &H58
                Dim command As Integer = If(discovery, 1, frame(8))
                Dim family As Integer = frame(4) >> 4
                For Each dev As BusDevice In WithUid()
                    If (family = &HF Or family = dev.family) And (discovery OrElse Word(frame, 6) = &HFFFF Or Word(frame, 6) = dev.uid) And AddressMatches(dev, frame(2)) Then
                        If command <> 1 AndAlso dev.blinking <> ((command And 2) <> 0) Then
                            dev.blinking = Not dev.blinking
                            Console.WriteLine("    {0} blinking {1}", dev, If(dev.blinking, "on", "off"))
                        End If
                        If (command And 1) <> 0 Then answers.Add(UidInformationOf(dev, frame))
                    End If
                Next
            Case &H43
                ' Go-program by UID: that device enters programming mode and sends its parameters.
                Dim dev As BusDevice = WithUid().FirstOrDefault(Function(d) d.uid = Word(frame, 7) And d.subIdx = frame(6))
                If dev Is Nothing Then Return
                For Each other As BusDevice In OnBus()
                    other.inProgMode = other Is dev
                Next
                answers.Add(ParametersOf(dev, frame))
            Case &H44
                ' UID modify: new UID in 6-7, old in 8-9, UABC in 10-11, reset flag in 12.
                Dim dev As BusDevice = WithUid().FirstOrDefault(Function(d) d.uid = Word(frame, 8) And d.uabc = Word(frame, 10))
                If dev Is Nothing Then Return
                If frame(12) <> 0 Then
                    Dim firmware As Integer = dev.fw
                    dev.Load()
                    dev.fw = firmware
                    Console.WriteLine("    {0} reset", dev)
                End If
                dev.uid = Word(frame, 6)
                answers.Add(Reply(dev, frame, &H68, {&H20, frame(6), frame(7), frame(10), frame(11), 0, 0, frame(12)}))
        End Select
    End Sub

    Private Function UidInformationOf(ByVal dev As BusDevice, ByVal request As Byte()) As Byte()
        Return Reply(dev, request, &H68, {&H42, CByte(dev.uid >> 8), CByte(dev.uid And 255), CByte(dev.uabc >> 8), CByte(dev.uabc And 255), CByte(dev.fw), CByte(dev.subIdx)})
    End Function

    Private Function ParametersOf(ByVal dev As BusDevice, ByVal request As Byte()) As Byte()
        Return Reply(dev, request, &H68, New Byte() {&H91, CByte(dev.uabc >> 8), CByte(dev.uabc And 255)}.Concat(dev.body))
    End Function
#End Region

#Region "0x18 / 0x20 diagnostic and status"
    Private Sub DiagnosticFrame(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        If frame(0) = &H18 And frame.Length = 12 Then
            ' Statistics: UID 5-6, UABC 7-8, byte 9 non-zero resets the counters after the answer.
            Dim dev As BusDevice = Addressed(frame)
            If dev Is Nothing OrElse dev.uid <> Word(frame, 5) OrElse dev.uabc <> Word(frame, 7) Then Return
            Dim payload As New List(Of Byte)
            payload.AddRange(frame.Skip(5).Take(4))
            payload.Add(0)
            payload.AddRange(Split16(dev.framesReceived))
            payload.AddRange(Split16(dev.framesSent))
            payload.AddRange(New Byte(12) {})
            answers.Add(Reply(dev, frame, &H18, payload))
            If frame(9) <> 0 Then
                dev.framesReceived = 0
                dev.framesSent = 0
            End If
            Return
        End If
        ' A probe of a family: the devices of that family that answer this kind of probe.
        Dim header As Integer = frame(0) And &HF8
        For Each dev As BusDevice In OnBus()
            If dev.family = frame(4) >> 4 AndAlso dev.probeAnswers.ContainsKey(header) AndAlso AddressMatches(dev, frame(2)) Then
                answers.Add(Reply(dev, frame, header, dev.probeAnswers(header)))
            End If
        Next
    End Sub
#End Region

#Region "0x40 / 0x48 channel commands, 53AB-DIM groups"
    Private Sub ChannelCommand(ByVal frame As Byte())
        For Each dev As BusDevice In OnBus()
            Dim channel As Integer = dev.ChannelWithAddress(frame(2))
            If channel < 0 Then Continue For
            dev.channelState(channel) = frame(5)
            Dim state As String
            If (frame(0) And &HF8) = &H40 Then
                state = If(frame(5) = 1, "ON", If(frame(5) = 3, "OFF", "command " & frame(5).ToString("X2")))
            Else
                state = If((frame(5) And &H80) = 0, "up/on", "down/off") & " (command " & frame(5).ToString("X2") & ")"
            End If
            Console.WriteLine("    {0} channel {1}: {2}", dev, channel + 1, state)
        Next
    End Sub

    Private Sub DimmerGroups(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        ' Read "C0 07 AA AA 70 m2", write "10 09 AA AA 70 5m hi lo" (m = 0 master, 1 slave).
        For Each dev As BusDevice In OnBus()
            If dev.family <> 7 Or frame(4) >> 4 <> 7 Then Continue For
            If dev.address <> frame(2) And dev.ChannelWithAddress(frame(2)) < 0 Then Continue For
            If frame(0) = &HC0 And frame.Length = 8 Then
                Dim groups As Integer = dev.dimmerGroups((frame(5) >> 4) And 1)
                dev.framesSent += 1
                answers.Add(Finish(New List(Of Byte) From {&HB8, 0, frame(2), frame(3), CByte(dev.family), frame(5), CByte(groups >> 8), CByte(groups And 255)}))
            ElseIf frame(0) = &H10 And frame.Length = 10 Then
                dev.dimmerGroups(frame(5) And 1) = Word(frame, 6)
                Console.WriteLine("    {0} groups {1:X4}", dev, Word(frame, 6))
            End If
        Next
    End Sub
#End Region

#Region "53AB-LIGHT DALI line"
    ''' <summary>
    ''' The DALI line behind a 53AB-LIGHT (family 3) and its lamps, as its pages read and set them
    ''' (requests "hh ll AA 01 30 ...", answers "hh ll 01 AA 03 ..."):
    '''   68 08 89 11          its parameters: "68 13 F9" with the parameter frame's bytes (13: the
    '''                        first AVE address of its lamps, 14: how many lamps have one)
    '''   E8 07 11             the lamps found: "F0 17 11", configured and detected masks
    '''   98 08 10 b           the groups of lamps 8b-8b+7: "98 19 11", block, present mask, group mask
    '''                        low and high byte of each lamp
    '''   98 0A 20 g l 60|70   lamp l joins / leaves group g
    '''   98 08 40 l           the scenes of lamp l: "98 18 41", l, the 16 levels
    '''   98 0A 80 l s v       level v of scene s of lamp l (l = FF: every lamp)
    '''   98 09 C0 l n         lamp l takes address n: "98 0A C1", l, n, result (0 done, 1 n is no
    '''                        DALI address, 2 n in use, 3 no lamp l)
    '''   98 08 DA op          operation 0 initialisation (the lamps take the addresses 0, 1, ... in
    '''                        their order), 1 search, 2 status, 3 lamp check, FF group check:
    '''                        "98 08 DB" 2op (FE for FF) at once, 2op+1 (FF) when it ends two seconds
    '''                        later; "DA FE" ends the running one at once
    '''   98 07 D0, 98 0F D2   the RGBW lamps, bit a of the 8 bytes for DALI address a: "98 0F D1"
    '''   98 07 D3, 98 17 D5   the fade rates of the 16 groups: "98 17 D4"
    '''   98 09 D6 t a         the lamp at DALI address a (t = 3) or AVE address a (t = 1): "98 12 D7" t
    '''                        a, flags (1 present, 2 linear, 4 RGBW), device type, power-on, actual,
    '''                        minimum, maximum and failure level, fade, 0
    '''   98 12 D8 t a ...     sets them, same layout: "98 0A D9" t a result (0 done, 8 no lamp)
    ''' </summary>
    Private Sub DaliLine(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        Dim dev As BusDevice = Addressed(frame)
        If dev Is Nothing OrElse dev.family <> 3 Then Return
        Dim present(7) As Byte
        For Each address As Integer In dev.daliLamps.Keys
            present(address \ 8) = CByte(present(address \ 8) Or (1 << (address Mod 8)))
        Next
        Dim lamp As DaliLamp = Nothing
        If frame(0) = &H68 Then
            Dim payload As New List(Of Byte) From {&HF9, CByte(dev.uabc >> 8), CByte(dev.uabc And 255)}
            payload.AddRange(dev.body)
            While payload.Count < 13
                payload.Add(0)
            End While
            answers.Add(Reply(dev, frame, &H68, payload.Take(13)))
        ElseIf frame(0) = &HE8 And frame.Length = 8 And frame(5) = &H11 Then
            answers.Add(Reply(dev, frame, &HF0, New Byte() {&H11}.Concat(present).Concat(present)))
        ElseIf frame(0) = &H98 And frame.Length = 9 And frame(5) = &H10 And frame(6) < 8 Then
            Dim block As Integer = frame(6)
            Dim payload As New List(Of Byte) From {&H11, CByte(block), present(block)}
            For address As Integer = block * 8 To block * 8 + 7
                Dim groups As Integer = If(dev.daliLamps.TryGetValue(address, lamp), lamp.groups, 0)
                payload.AddRange({CByte(groups And 255), CByte(groups >> 8)})
            Next
            answers.Add(Reply(dev, frame, &H98, payload))
        ElseIf frame(0) = &H98 And frame.Length = 11 And frame(5) = &H20 Then
            If Not dev.daliLamps.TryGetValue(frame(7), lamp) Then Return
            If frame(8) = &H60 Then lamp.groups = lamp.groups Or (1 << frame(6))
            If frame(8) = &H70 Then lamp.groups = lamp.groups And Not (1 << frame(6))
            Console.WriteLine("    {0} DALI lamp {1} groups {2:X4}", dev, frame(7), lamp.groups)
        ElseIf frame(0) = &H98 And frame.Length = 9 And frame(5) = &H40 Then
            If dev.daliLamps.TryGetValue(frame(6), lamp) Then answers.Add(Reply(dev, frame, &H98, New Byte() {&H41, frame(6)}.Concat(lamp.scenes)))
        ElseIf frame(0) = &H98 And frame.Length = 11 And frame(5) = &H80 And frame(7) < 16 Then
            For Each pair As KeyValuePair(Of Integer, DaliLamp) In dev.daliLamps.Where(Function(p) frame(6) = &HFF Or p.Key = frame(6))
                pair.Value.scenes(frame(7)) = frame(8)
                Console.WriteLine("    {0} DALI lamp {1} scene {2}: {3}", dev, pair.Key, frame(7), frame(8))
            Next
        ElseIf frame(0) = &H98 And frame.Length = 10 And frame(5) = &HC0 Then
            Dim result As Integer = If(frame(7) > 63, 1, If(dev.daliLamps.ContainsKey(frame(7)), 2, If(dev.daliLamps.ContainsKey(frame(6)), 0, 3)))
            If result = 0 Then
                dev.daliLamps(frame(7)) = dev.daliLamps(frame(6))
                dev.daliLamps.Remove(frame(6))
                Console.WriteLine("    {0} DALI lamp {1} now {2}", dev, frame(6), frame(7))
            End If
            answers.Add(Reply(dev, frame, &H98, {&HC1, frame(6), frame(7), CByte(result)}))
        ElseIf frame(0) = &H98 And frame.Length = 9 And frame(5) = &HDA Then
            DaliOperation(dev, frame, answers)
        ElseIf frame(0) = &H98 And frame.Length = 8 And frame(5) = &HD0 Then
            answers.Add(Reply(dev, frame, &H98, New Byte() {&HD1}.Concat(BitConverter.GetBytes(dev.daliRgbw))))
        ElseIf frame(0) = &H98 And frame.Length = 16 And frame(5) = &HD2 Then
            dev.daliRgbw = BitConverter.ToUInt64(frame, 6)
            Console.WriteLine("    {0} DALI RGBW lamps {1:X16}", dev, dev.daliRgbw)
        ElseIf frame(0) = &H98 And frame.Length = 8 And frame(5) = &HD3 Then
            answers.Add(Reply(dev, frame, &H98, New Byte() {&HD4}.Concat(dev.daliFadeRates)))
        ElseIf frame(0) = &H98 And frame.Length = 24 And frame(5) = &HD5 Then
            dev.daliFadeRates = Part(frame, 6, 2)
            Console.WriteLine("    {0} DALI group fade rates {1}", dev, BusDevice.HexText(dev.daliFadeRates))
        ElseIf frame(0) = &H98 And frame.Length = 10 And frame(5) = &HD6 Then
            Dim address As Integer = DaliAddress(dev, frame(6), frame(7))
            Dim data As Byte() = New Byte(8) {}
            If dev.daliLamps.TryGetValue(address, lamp) Then
                Dim flags As Integer = 1 Or If(lamp.linear, 2, 0) Or If(((dev.daliRgbw >> address) And 1UL) <> 0UL, 4, 0)
                data = {CByte(flags), CByte(lamp.daliType), CByte(lamp.powerOnLevel), CByte(lamp.actualLevel), CByte(lamp.minLevel), CByte(lamp.maxLevel), CByte(lamp.failLevel), CByte(lamp.fade), 0}
            End If
            answers.Add(Reply(dev, frame, &H98, New Byte() {&HD7, frame(6), frame(7)}.Concat(data)))
        ElseIf frame(0) = &H98 And frame.Length = 19 And frame(5) = &HD8 Then
            Dim address As Integer = DaliAddress(dev, frame(6), frame(7))
            Dim result As Integer = 8
            If dev.daliLamps.TryGetValue(address, lamp) Then
                result = 0
                lamp.linear = (frame(8) And 2) <> 0
                dev.daliRgbw = (dev.daliRgbw And Not (1UL << address)) Or (CULng((frame(8) >> 2) And 1) << address)
                lamp.powerOnLevel = frame(10)
                lamp.minLevel = frame(12)
                lamp.maxLevel = frame(13)
                lamp.failLevel = frame(14)
                lamp.fade = frame(15)
                Console.WriteLine("    {0} DALI lamp {1}: {2}", dev, address, BusDevice.HexText(Part(frame, 8, 2)))
            End If
            answers.Add(Reply(dev, frame, &H98, {&HD9, frame(6), frame(7), CByte(result)}))
        End If
    End Sub

    ''' <summary>
    ''' The DALI address of a lamp given by its DALI address (kind 3) or its AVE address (kind 1: its
    ''' first AVE address and the number of lamps that have one are the parameter bytes 5 and 6).
    ''' </summary>
    Private Shared Function DaliAddress(ByVal dev As BusDevice, ByVal kind As Integer, ByVal address As Integer) As Integer
        If kind <> 1 Then Return address
        If dev.body.Length < 7 OrElse address < dev.body(5) OrElse address >= dev.body(5) + dev.body(6) Then Return -1
        Return address - dev.body(5)
    End Function

    ''' <summary>
    ''' "DA op" starts an operation, "DA FE" ends the running one. The request of the running
    ''' operation is kept, so that the end two seconds later belongs to it alone.
    ''' </summary>
    Private Sub DaliOperation(ByVal dev As BusDevice, ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        If frame(6) = &HFE Then
            If dev.daliOperation IsNot Nothing Then answers.Add(DaliOperationEnd(dev, False))
        ElseIf frame(6) <= 3 Or frame(6) = &HFF Then
            dev.daliOperation = frame
            Console.WriteLine("    {0} DALI operation {1:X2} started", dev, frame(6))
            answers.Add(Reply(dev, frame, &H98, {&HDB, CByte(If(frame(6) = &HFF, &HFE, 2 * frame(6)))}))
            If later IsNot Nothing Then later(2000, Function() If(dev.daliOperation Is frame, New List(Of Byte()) From {DaliOperationEnd(dev, True)}, New List(Of Byte())))
        End If
    End Sub

    Private Function DaliOperationEnd(ByVal dev As BusDevice, ByVal done As Boolean) As Byte()
        Dim request As Byte() = dev.daliOperation
        dev.daliOperation = Nothing
        If done And request(6) = 0 Then
            Dim lamps As New List(Of DaliLamp)(dev.daliLamps.Values)
            dev.daliLamps.Clear()
            For address As Integer = 0 To lamps.Count - 1
                dev.daliLamps(address) = lamps(address)
            Next
        End If
        Console.WriteLine("    {0} DALI operation {1:X2} {2}", dev, request(6), If(done, "done", "stopped"))
        Return Reply(dev, request, &H98, {&HDB, CByte(If(request(6) = &HFF, &HFF, 2 * request(6) + 1))})
    End Function

    ''' <summary>
    ''' A command to the AVE address of a lamp of a 53AB-LIGHT (its lamp check): the lamp shows it.
    ''' </summary>
    Private Sub DaliLampCommand(ByVal frame As Byte())
        For Each dev As BusDevice In OnBus().Where(Function(d) d.family = 3 And d.daliLamps.Count > 0)
            Dim address As Integer = DaliAddress(dev, 1, frame(2))
            If dev.daliLamps.ContainsKey(address) Then Console.WriteLine("    {0} DALI lamp {1}: command {2:X2} {3:X2}", dev, address, frame(4), frame(5))
        Next
    End Sub
#End Region

#Region "0x78 private mail"
    Private Sub PrivateMail(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        Dim family As Integer = frame(4) >> 4
        Dim letter As Char = ChrW(frame(5))
        If letter = "F"c Then
            Firmware(frame, answers)
        ElseIf letter = "H"c And frame.Length >= 14 Then
            HotelPages(frame, answers)
        ElseIf letter = "S"c Or (letter = "C"c And frame.Length >= 14) Then
            PresenceSensor(frame, answers)
        ElseIf family = 8 And frame(5) = 2 Then
            Economizer(frame, answers)
        ElseIf family = &HA And (frame(5) = &H1C Or frame(5) = &H1D) Then
            InfraredKeys(frame, answers)
        ElseIf family = 6 And frame(5) = &HD0 Then
            AnalogInputs(frame, answers)
        ElseIf "URLPA".Contains(letter) And frame.Length >= 13 Then
            ' A page of letter P: "P R" asks for it ("P D" answers), "P C" writes it ("P A"
            ' acknowledges with the bytes written). UABC in 9-10, the page from byte 11.
            Dim dev As BusDevice = Addressed(frame)
            Dim key As String = letter.ToString()
            If dev Is Nothing OrElse dev.uabc <> Word(frame, 9) OrElse Not dev.pages.ContainsKey(key) Then Return
            If frame(6) = AscW("C"c) Then dev.pages(key) = Part(frame, 11, 2)
            If frame(6) = AscW("R"c) Or frame(6) = AscW("C"c) Then
                Dim answerLetter As Byte = CByte(If(frame(6) = AscW("R"c), AscW("D"c), AscW("A"c)))
                answers.Add(Reply(dev, frame, &H78, New Byte() {frame(5), answerLetter, 0, 0, frame(9), frame(10)}.Concat(dev.pages(key))))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Card reader options "H I N" (answer "H I O") and "H I P" (answer "H I Q"), UABC in 10-11;
    ''' access data "H A R" (answer "H A A" with plant code, sub-plant/zone, room, common area, pay
    ''' area, client code, supervision, permissions), written by "H A P" and "H C K" (no answer),
    ''' also to all readers of an address group with UID and UABC FFFF.
    ''' </summary>
    Private Sub HotelPages(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        Dim kind As String = ChrW(frame(6)) & ChrW(frame(7))
        If kind = "IN" Or kind = "IP" Then
            Dim dev As BusDevice = Addressed(frame)
            If dev Is Nothing OrElse dev.uabc <> Word(frame, 10) OrElse Not dev.pages.ContainsKey("HI") Then Return
            If kind = "IP" Then dev.pages("HI") = Part(frame, 12, 2)
            answers.Add(Reply(dev, frame, &H78, New Byte() {&H48, &H49, CByte(If(kind = "IN", &H4F, &H51)), 0, 0, frame(10), frame(11)}.Concat(dev.pages("HI"))))
            Return
        End If
        For Each dev As BusDevice In OnBus()
            If dev.family <> frame(4) >> 4 OrElse Not dev.pages.ContainsKey("HA") OrElse Not AddressMatches(dev, frame(2)) Then Continue For
            Dim allOfGroup As Boolean = Word(frame, 8) = &HFFFF And Word(frame, 10) = &HFFFF
            If Not allOfGroup And (dev.uid <> Word(frame, 8) Or dev.uabc <> Word(frame, 10)) Then Continue For
            Dim data As Byte() = dev.pages("HA")
            Select Case kind
                Case "AR"
                    If dev.address = frame(2) Then answers.Add(Reply(dev, frame, &H78, New Byte() {&H48, &H41, &H41, frame(8), frame(9), frame(10), frame(11)}.Concat(data)))
                Case "AP"
                    Array.Copy(frame, 13, data, 0, 6)
                    Console.WriteLine("    {0} access data {1}", dev, BusDevice.HexText(data))
                Case "CK"
                    If frame(12) = 1 Then Array.Copy(frame, 13, data, 6, 2)
                    If frame(12) = 4 Then Array.Copy(frame, 13, data, 8, 2)
                    Console.WriteLine("    {0} reader command {1}: {2}", dev, frame(12), BusDevice.HexText(data))
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Presence sensor: "S R" / "S C" with UID in 7-8 and UABC in 9-10 (answers "S D" / "S A"
    ''' with the page), calibration "C S T", "C M N", "C A X", "C O P" (answers "C x A"; until the
    ''' stop, also its measures: 22 and the bytes of page M, brightness values and states).
    ''' </summary>
    Private Sub PresenceSensor(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        Dim dev As BusDevice = Addressed(frame)
        If dev Is Nothing OrElse Not dev.pages.ContainsKey("S") Then Return
        If frame(5) = AscW("S"c) Then
            If dev.uid <> Word(frame, 7) Or dev.uabc <> Word(frame, 9) Then Return
            If frame(6) = AscW("C"c) Then dev.pages("S") = Part(frame, 11, 2)
            If frame(6) = AscW("R"c) Or frame(6) = AscW("C"c) Then
                answers.Add(Reply(dev, frame, &H78, New Byte() {&H53, CByte(If(frame(6) = AscW("R"c), AscW("D"c), AscW("A"c))), frame(7), frame(8), frame(9), frame(10)}.Concat(dev.pages("S"))))
            End If
        ElseIf dev.uid = Word(frame, 8) And dev.uabc = Word(frame, 10) And {"ST", "MN", "AX", "OP"}.Contains(ChrW(frame(6)) & ChrW(frame(7))) Then
            answers.Add(Reply(dev, frame, &H78, {&H43, frame(6), &H41, frame(8), frame(9), frame(10), frame(11)}))
            If frame(6) <> AscW("O"c) AndAlso dev.pages.ContainsKey("M") Then answers.Add(Reply(dev, frame, &H78, New Byte() {&H22}.Concat(dev.pages("M"))))
        End If
    End Sub

    ''' <summary>
    ''' 53AB-ECO "78 0C AA 01 80 02 e c1 c2 c3 c4": e = 04 energy table, 03 energy reset; ci = 04
    ''' counter table, 03 reset counter i; all FF: temperatures.
    ''' </summary>
    Private Sub Economizer(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        Dim dev As BusDevice = Addressed(frame)
        If dev Is Nothing Or frame.Length < 13 Then Return
        Dim eco As Integer() = dev.eco
        If frame(6) = 4 Then
            answers.Add(Reply(dev, frame, &H88, New Byte() {&HA2}.Concat(eco.Take(5).SelectMany(Function(v) Split16(v)))))
        ElseIf frame(6) = 3 Then
            eco(2) = 0 : eco(3) = 0 : eco(4) = 0
        End If
        If Enumerable.Range(7, 4).Any(Function(i) frame(i) = 4) Then
            answers.Add(Reply(dev, frame, &HB8, New Byte() {&H22}.Concat(eco.Skip(5).Take(4).SelectMany(Function(v) Split16(v)))))
        End If
        For i As Integer = 0 To 3
            If frame(7 + i) = 3 Then eco(5 + i) = 0
        Next
        If Enumerable.Range(6, 5).All(Function(i) frame(i) = &HFF) Then
            answers.Add(Reply(dev, frame, &HB8, New Byte() {&H83}.Concat(eco.Skip(9).Take(2).SelectMany(Function(v) Split16(v)))))
        End If
    End Sub

    ''' <summary>
    ''' IR receiver key table: "78 08 AA 01 A0 1C k" reads key k (answer 3C: mode and key, code,
    ''' message; an unset key has code FF), "78 .. AA 01 A0 1D mk code message" writes it
    ''' (answer 3D with what was written).
    ''' </summary>
    Private Sub InfraredKeys(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        Dim dev As BusDevice = Addressed(frame)
        If dev Is Nothing Or frame.Length < 9 Then Return
        Dim key As Integer = frame(6) And &H1F
        If frame(5) = &H1D Then dev.irKeys(key) = Part(frame, 6, 2)
        Dim entry As Byte() = Nothing
        If Not dev.irKeys.TryGetValue(key, entry) Then entry = {CByte(key), &HFF}
        answers.Add(Reply(dev, frame, &H78, New Byte() {CByte(frame(5) + &H20)}.Concat(entry)))
    End Sub

    ''' <summary>
    ''' 53ABAN02 poll "78 07 AA AA 60 D0" of the channel with address AA: the answer repeats the
    ''' address twice, then the channel's function and its measures.
    ''' </summary>
    Private Sub AnalogInputs(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        For Each dev As BusDevice In OnBus().Where(Function(d) d.family = 6)
            Dim channel As Integer = dev.ChannelWithAddress(frame(2))
            If channel < 0 Or channel > 1 Then Continue For
            Dim data As New List(Of Byte) From {&H78, 0, frame(2), frame(2), CByte(dev.family), &HD0, CByte(dev.ChannelFunction(channel))}
            data.AddRange(dev.analog(channel).Take(21))
            data.AddRange(New Byte(21 - dev.analog(channel).Take(21).Count()) {})
            dev.framesSent += 1
            answers.Add(Finish(data))
        Next
    End Sub
#End Region

#Region "0x78 F firmware upgrade"
    ''' <summary>
    ''' FPA partition index (answer FPR, 30 bytes, only to the request with UID and hardware
    ''' revision: the devices speak protocol 3, one answer for one device), FST start (FSO), FCK
    ''' chunk (FCO, or FCW without a start), FNA chunk counter (FNR), FOP stop (FOO with the CRC-32
    ''' of the image received), FCP change partition (FPR with result 0, or 6 when the partition
    ''' does not hold that CRC), FKO abort. UABC in 8-9, UID in 10-11 in the longer forms. A device
    ''' may refuse its first starts (FCW) or abort at a chunk (FPR with result 5): keys fcw, fwabort.
    ''' </summary>
    Private Sub Firmware(ByVal frame As Byte(), ByVal answers As List(Of Byte()))
        Dim kind As String = ChrW(frame(6)) & ChrW(frame(7))
        Dim withUid As Boolean = frame.Length >= 14
        If kind <> "CK" And frame.Length < 12 Then Return
        Dim dev As BusDevice = OnBus().FirstOrDefault(Function(d) d.family = frame(4) >> 4 And (d.address = frame(2) Or frame(2) = &HFF) And
                                                          (kind = "CK" OrElse (d.uabc = Word(frame, 8) And (Not withUid OrElse d.uid = Word(frame, 10)))))
        If dev Is Nothing Then Return
        Dim ids As Byte() = {CByte(dev.uabc >> 8), CByte(dev.uabc And 255), CByte(dev.uid >> 8), CByte(dev.uid And 255)}
        Select Case kind
            Case "PA"
                If withUid Then answers.Add(PartitionAnswer(dev, frame, 4))
            Case "ST"
                If dev.startsRefused > 0 Then
                    dev.startsRefused -= 1
                    answers.Add(Reply(dev, frame, &H78, New Byte() {&H46, &H43, &H57}.Concat(ids)))
                    Return
                End If
                dev.upgradeRunning = True
                dev.upgradeCrc = &HFFFFFFFFUI
                dev.upgradeImage.Clear()
                dev.upgradeChunks = 0
                ' The protocol 3 start carries the image's major and minor version (12-13); the
                ' minor one is the device's firmware version once it runs the image.
                dev.upgradeVersion = If(frame.Length >= 17, frame(13), dev.fw + 1)
                answers.Add(Reply(dev, frame, &H78, New Byte() {&H46, &H53, &H4F}.Concat(ids)))
            Case "CK"
                If Not dev.upgradeRunning Then
                    answers.Add(Reply(dev, frame, &H78, New Byte() {&H46, &H43, &H57}.Concat(ids)))
                    Return
                End If
                If dev.upgradeChunks + 1 = dev.abortAtChunk Then
                    dev.upgradeRunning = False
                    answers.Add(PartitionAnswer(dev, frame, 5))
                    Return
                End If
                Dim chunk As Byte() = Part(frame, 8, 2)
                dev.upgradeCrc = BusDevice.Crc32Chunk(dev.upgradeCrc, chunk)
                dev.upgradeImage.AddRange(chunk)
                dev.upgradeChunks += 1
                answers.Add(Reply(dev, frame, &H78, New Byte() {&H46, &H43, &H4F}.Concat(ids)))
            Case "NA"
                If withUid Then
                    answers.Add(Reply(dev, frame, &H78, New Byte() {&H46, &H4E, &H52}.Concat(ids).Concat(Split16(dev.upgradeChunks))))
                Else
                    answers.Add(Reply(dev, frame, &H78, New Byte() {&H46, &H4E, &H52}.Concat(ids.Take(2)).Concat(Split16(dev.upgradeChunks))))
                End If
            Case "OP"
                If Not dev.upgradeRunning Then Return
                dev.upgradeRunning = False
                Dim target As Integer = 3 - dev.activePartition
                dev.partitionCrc(target - 1) = dev.upgradeCrc
                dev.image = dev.upgradeImage.ToArray()
                dev.partitionFw(target - 1) = dev.upgradeVersion
                Console.WriteLine("    {0} image of {1} bytes in partition {2}, CRC-32 {3:X8}", dev, dev.image.Length, target, dev.upgradeCrc)
                If withUid Then
                    answers.Add(Reply(dev, frame, &H78, New Byte() {&H46, &H4F, &H4F}.Concat(ids).Concat(Split32(dev.upgradeCrc))))
                Else
                    answers.Add(Reply(dev, frame, &H78, New Byte() {&H46, &H4F, &H4F}.Concat(Split32(dev.upgradeCrc)).Concat(ids.Take(2))))
                End If
            Case "CP"
                Dim target As Integer = 3 - dev.activePartition
                Dim crc As UInteger = dev.partitionCrc(target - 1)
                Dim holds As Boolean = crc <> 0UI And crc <> &HFFFFFFFFUI
                If frame.Length >= 18 Then holds = holds And (CUInt(Word(frame, 12)) << 16 Or CUInt(Word(frame, 14))) = crc
                If holds Then
                    dev.activePartition = target
                    dev.fw = dev.partitionFw(target - 1)
                    Console.WriteLine("    {0} runs partition {1}, firmware {2:X2}", dev, target, dev.fw)
                End If
                If frame.Length >= 18 Then answers.Add(PartitionAnswer(dev, frame, If(holds, 0, 6)))
            Case "KO"
                dev.upgradeRunning = False
        End Select
    End Sub

    Private Function PartitionAnswer(ByVal dev As BusDevice, ByVal request As Byte(), ByVal result As Integer) As Byte()
        Dim payload As New List(Of Byte) From {&H46, &H50, &H52, CByte(dev.uabc >> 8), CByte(dev.uabc And 255), CByte(dev.uid >> 8), CByte(dev.uid And 255), CByte(result)}
        payload.AddRange(Split32(dev.partitionCrc(0)))
        payload.AddRange(Split32(dev.partitionCrc(1)))
        payload.AddRange({CByte(dev.activePartition), CByte(dev.fw), 0, 0, 0, CByte(dev.hwRev), 0})
        Return Reply(dev, request, &H78, payload)
    End Function
#End Region
End Class
