Imports System.Security.Cryptography
Imports System.Threading

Imports Org.BouncyCastle.Asn1.X9
Imports Org.BouncyCastle.Crypto
Imports Org.BouncyCastle.Crypto.Agreement
Imports Org.BouncyCastle.Crypto.Generators
Imports Org.BouncyCastle.Crypto.Parameters
Imports Org.BouncyCastle.Security
Imports Org.BouncyCastle.Math.EC

''' <summary>
''' Form that runs the plant key assignment exchange with a device. It sends a start frame and
''' exchanges elliptic-curve public keys in 17-byte chunks. It then derives a shared secret by ECDH,
''' checks an 8+8 byte challenge round trip and finally sends the plant key masked with that secret.
''' plantKeyAssignmentRX moves a state machine held in plantKeyAssignmentActualState. A background
''' thread counts 100 ms ticks in each waiting state and falls back to IDLE on timeout. UI changes
''' are queued through BeginInvoke using the delegate fields declared below.
''' </summary>
Public Class frmPlantKeyAssignment

    ''' <summary>
    ''' plantKeyAssignmentActualState holds one of these values as an Integer. The background loop
    ''' counts ticks in each WAIT_ state and clears the counter while the state is IDLE.
    ''' </summary>
    Private Enum plantKeyAssignmentTypeMessage As Byte
        IDLE = 0
        WAIT_START_OK = 1
        WAIT_PUBLIC_KEY_FROM_DEVICE = 2
        WAIT_CHALLENGE_FROM_DEVICE = 3
        WAIT_PLANT_KEY_RESPONSE = 4
        STOP_ = 5
        STOP_OK = 6
    End Enum

    ''' <summary>
    ''' Values accepted in byte 12 of the device's start reply. Any value other than ELLIPTIC ends
    ''' the exchange with the cryptography error.
    ''' </summary>
    Private Enum plantKeyAssignmentCryptoType As Byte
        NONE = 0
        ELLIPTIC = 1
    End Enum

    ''' <summary>
    ''' Values accepted in byte 13 of the start reply when byte 12 is ELLIPTIC. SECP192R1 and
    ''' SECP256R1 choose the curve name passed to BouncyCastle and a public key length of 49 or 65
    ''' bytes. Anything else ends the exchange.
    ''' </summary>
    Private Enum plantKeyAssignmentCryptoSubType As Byte
        NONE = 0
        SECP192R1 = 1
        SECP256R1 = 2
    End Enum


    '=============State variables=========================
    Private plantKeyAssignmentActualState As Integer = 0
    Private plantKeyAssignmentActualCryptoType As Integer = 0
    Private plantKeyAssignmentActualCryptoSubType As Integer = 0
    ''' <summary>
    ''' Counts 100 ms ticks of the background loop while a WAIT_ state is active. It is set back to
    ''' zero whenever an expected frame arrives, on timeout, and whenever the loop sees IDLE.
    ''' </summary>
    Private plantKeyAssignmentTimerCounter As Integer = 0
    ''' <summary>
    ''' Timeout threshold in ticks. The loop fires once the counter exceeds 80, that is on the 81st
    ''' tick, about 8.1 seconds after the last reset.
    ''' </summary>
    Private plantKeyAssignmentTimeOverflow As Integer = 80
    ''' <summary>
    ''' Seed for FisherYatesPermute, set on each Start click from the device type and the two
    ''' address selectors. The same value permutes the outgoing key and un-permutes the incoming
    ''' one, so both uses must see the same id.
    ''' </summary>
    Private plantKeyAssignmentFisher_Yates_id As Integer = 0
    ''' <summary>
    ''' Set from the start reply to 49 for secp192r1 or 65 for secp256r1. Later code tests "= 49" to
    ''' choose between the two sets of key arrays, so any other value selects the secp256r1 set.
    ''' </summary>
    Private plantKeyAssignmentPublicKeyLenght As Integer = 0
    Private plantKeyAssignmentFrameStart(15) As Byte
    ''' <summary>
    ''' Maximum number of key bytes in one KHP frame, both sent and received. Chunk n covers key
    ''' bytes 17*(n-1) up to 17*n-1.
    ''' </summary>
    Private plantKeyAssignmentKeyPayload = 17
    ''' <summary>
    ''' Number of KHP frames for one key, Ceiling(length / 17). A 49-byte key needs 3 frames
    ''' (17+17+15); a 65-byte key needs 4 frames (17+17+17+14). The same count is used to recognise
    ''' the last device frame.
    ''' </summary>
    Private plantKeyAssignmentTotalNumberOfApplicationPubblicKeyMessage = 0
    ''' <summary>
    ''' Bytes of the application key still to send. The send loop uses it up chunk by chunk.
    ''' </summary>
    Private plantKeyAssignmentApplicationPublicKeybytesRemained = 0
    ''' <summary>
    ''' Bytes of the device key still to receive. Each accepted chunk copies Min(this, 17) bytes and
    ''' subtracts that count.
    ''' </summary>
    Private plantKeyAssignmentDevicePublicKeybytesRemained = 0
    ''' <summary>
    ''' 1-based index that the next device KHP frame must carry in byte 12. Only the background loop
    ''' resets it to 1, while the state is IDLE; it goes up by one after each accepted chunk that is
    ''' not the last.
    ''' </summary>
    Private plantKeyAssignmentDeviceKeyMessageIndexExpected = 0


    '===================MESSAGES====================

    Private plantKeyAssignmentFrameChallengeToDevice(22) As Byte
    Private plantKeyAssignmentFramePlantKeyExchang(22) As Byte


    '================KEY and challenge management==============

    Private plantKeyAssignmentApplicationPublicKeySecp192r1(48) As Byte
    ''' <summary>
    ''' Raw private scalar for secp192r1. plantKeyAssignmentGenerateApplicationKeys replaces it with
    ''' the array it returns, so its length follows BigInteger.ToByteArrayUnsigned rather than this
    ''' declaration.
    ''' </summary>
    Private plantKeyAssignmentApplicationPrivateKeySecp192r1(23) As Byte
    ''' <summary>
    ''' Device public key for secp192r1. It is filled in place chunk by chunk, then un-permuted in
    ''' place before the shared secret is derived. It must end up as a 49-byte uncompressed point
    ''' for DecodePoint.
    ''' </summary>
    Private plantKeyAssignmentDevicePublicKeySecp192r1(48) As Byte
    ''' <summary>
    ''' ECDH shared secret (the x coordinate) for secp192r1. Bytes 0 to 7 mask C1, bytes 8 to 15
    ''' mask C2, and bytes 0 to 15 mask the plant key.
    ''' </summary>
    Private plantKeyAssignmentSimmetricKeySecp192r1(23) As Byte


    ''' <summary>
    ''' secp256r1 counterparts of the four arrays above, used whenever the public key length is not
    ''' 49. Key generation replaces the application public key with a 65-byte uncompressed point.
    ''' </summary>
    Private plantKeyAssignmentApplicationPublicKeySecp256r1(64) As Byte
    Private plantKeyAssignmentApplicationPrivateKeySecp256r1(32) As Byte
    Private plantKeyAssignmentDevicePublicKeySecp256r1(64) As Byte
    Private plantKeyAssignmentSimmetricKeySecp256r1(32) As Byte

    ''' <summary>
    ''' Random challenges created once the device key is complete. They are kept in the clear so
    ''' they can be compared with what the device sends back.
    ''' </summary>
    Private plantKeyAssignmentApplicationChallengeC1(7) As Byte
    Private plantKeyAssignmentApplicationChallengeC2(7) As Byte

    ''' <summary>
    ''' Challenges recovered from the device's KCD reply after unmasking and subtracting one. They
    ''' are compared byte for byte with the application challenges.
    ''' </summary>
    Private plantKeyAssignmenDeviceChallengeC1(7) As Byte
    Private plantKeyAssignmenDeviceChallengeC2(7) As Byte

    ''' <summary>
    ''' Sixteen bytes sent to the device in the KPK frame after being XORed with the first 16 bytes
    ''' of the shared secret.
    ''' </summary>
    Private plantKeyAssignmentPlantKey() As Byte = {
    &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0,
    &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0
    }

    ''' <summary>
    ''' Masked plant key, stored as boxed values and narrowed back with CByte when the KPK frame is
    ''' built. Only the first 16 elements are written or read.
    ''' </summary>
    Private plantKeyAssignmentPlantKeyXored(16) As Object
    ''' <summary>
    ''' Application challenges XORed with the shared secret. They are copied into bytes 12 to 27 of
    ''' the KCA frame.
    ''' </summary>
    Private plantKeyAssignmentApplicationChallengeC1Xored(7) As Byte
    Private plantKeyAssignmentApplicationChallengeC2Xored(7) As Byte

    ''' <summary>
    ''' Permuted copy of the application public key. Cloning first leaves the generated key itself
    ''' unpermuted.
    ''' </summary>
    Private keyToPermute() As Byte

    ''' <summary>
    ''' Timeout thread, created on the first Enter event. It loops forever, and because it is a
    ''' background thread it does not keep the process alive.
    ''' </summary>
    Private plantKeyAssignmentThread As Thread


#Disable Warning BC42105, BC42106, BC42107
    Dim testBuffer() As Byte =
        {&H0, &H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8, &H9,
        &H0, &H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8, &H9,
        &H0, &H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8, &H9,
        &H0, &H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8, &H9,
        &H0, &H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8, &H9,
        &H0, &H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8, &H9}
#Enable Warning BC42105, BC42106, BC42107

    '=============Delagate declaration ================
    Public Delegate Sub SendStartKeyExchange()
    ''' <summary>
    ''' Each delegate field wraps one UI handler so it can be queued onto the form's thread with
    ''' Me.BeginInvoke. The handlers only change button visibility, the status label and console
    ''' output.
    ''' </summary>
    Private plantKeyAssignment_SendStartKeyExchangeDelegate As New SendStartKeyExchange(AddressOf _SendStartKeyExchange)

    Public Delegate Sub StartOkReceived()
    Private plantKeyAssignment_StartOkReceivedDelegate As New StartOkReceived(AddressOf _StartOkReceived)

    Public Delegate Sub PublicKeyExchangeToDevice()
    Private plantKeyAssignment_PublicKeyExchangeToDeviceDelegate As New PublicKeyExchangeToDevice(AddressOf _PublicKeyExchangeToDevice)

    Public Delegate Sub PublicKeyExchangeToApp()
    Private plantKeyAssignment_PublicKeyExchangeToAppDelegate As New PublicKeyExchangeToApp(AddressOf _PublicKeyExchangeToApp)


    Public Delegate Sub ChallengeToDeviceDelegate()
    Private plantKeyAssignment_ChallengeToDeviceDelegate As New ChallengeToDeviceDelegate(AddressOf _ChallengeToDeviceDelegate)

    Public Delegate Sub ChallengeToAppDelegate()
    Private plantKeyAssignment_ChallengeToAppDelegate As New ChallengeToAppDelegate(AddressOf _ChallengeToAppDelegate)


    Public Delegate Sub SendPlantKey()
    Private plantKeyAssignment_SendPlantKey As New SendPlantKey(AddressOf _SendPlantKey)

    Public Delegate Sub Abort()
    Private plantKeyAssignment_Abort As New Abort(AddressOf _Abort)

    Public Delegate Sub plantKeyAssignmentTypeMessageTimeOutError()
    Private plantKeyAssignmentTimeOutDelegateError As New plantKeyAssignmentTypeMessageTimeOutError(AddressOf _plantKeyAssignmentTypeMessageTimeOutError)

    Public Delegate Sub plantKeyAssignmentWrongResponseError()
    Private plantKeyAssignmentWrongResponseDelegateError As New plantKeyAssignmentWrongResponseError(AddressOf _plantKeyAssignmentTypeMessageWrongResponseError)

    Public Delegate Sub plantKeyAssignmentTypeMessageUnrecognizedCryptographyTypeError()
    Private plantKeyAssignmentUnrecognizedCryptographyTypeDelegateError As New plantKeyAssignmentTypeMessageTimeOutError(AddressOf _plantKeyAssignmentTypeMessageWrongCryptografyError)

    Public Delegate Sub plantKeyAssignmentTypeMessageWrongPublicKeyIndex()
    Private plantKeyAssignmentWrongPublicKeyIndex As New plantKeyAssignmentTypeMessageWrongPublicKeyIndex(AddressOf _plantKeyAssignmentTypeMessageWrongPublicKeyIndex)

    Public Delegate Sub plantKeyAssignmentChallengeError()
    Private plantKeyAssignmentDelegateChallengeError As New plantKeyAssignmentChallengeError(AddressOf _plantKeyAssignmentChallengeError)

    Public Delegate Sub plantKeyAssignmentOperationFinish()
    Private plantKeyAssignmentOperationFinished As New plantKeyAssignmentOperationFinish(AddressOf _plantKeyAssignmentOperationFinish)

    ''' <summary> Handles the Enter event of the frmPlantKeyAssignment form. </summary>
    ''' <param name="sender"> The source of the event. </param>
    ''' <param name="e"> The <see cref="EventArgs" /> instance containing the event data. </param>
    Private Sub frmPlantKeyAssignment_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Enter
        ' Every Enter event drops any exchange in progress to IDLE. On its next tick the
        ' background loop then clears the counter and the expected device chunk index.
        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
        lblPlantKeyAssignmentAbortgResult.Text = ""

        ' The thread is started only on the first Enter; later Enter events reuse the running
        ' loop.
        If plantKeyAssignmentThread Is Nothing Then
            plantKeyAssignmentThread = New Thread(AddressOf _threadPlantKeyAssignmentProcess)
            plantKeyAssignmentThread.IsBackground = True
            plantKeyAssignmentThread.Start()
        End If
    End Sub

    ''' <summary> Background loop that counts the time spent in each key exchange state and raises the timeout. </summary>
    Private Sub _threadPlantKeyAssignmentProcess()
        ' The state fields are read and written both here and by plantKeyAssignmentRX and the
        ' button handlers, with no further coordination in this class.
        While (True)

            ' One tick is 100 ms, which is the unit of plantKeyAssignmentTimeOverflow.
            Thread.Sleep(100)

            Select Case plantKeyAssignmentActualState
                Case plantKeyAssignmentTypeMessage.IDLE

                    ' A fresh exchange is prepared here. A new exchange starts at device chunk 1
                    ' only if this branch has run at least once since the previous exchange ended.
                    plantKeyAssignmentTimerCounter = 0
                    plantKeyAssignmentDeviceKeyMessageIndexExpected = 1

                Case plantKeyAssignmentTypeMessage.WAIT_START_OK
                    ' Each waiting state adds one tick and logs its count in its own colour. The
                    ' colour is set back to white after each line.
                    plantKeyAssignmentTimerCounter += 1
                    Console.ForegroundColor = ConsoleColor.Yellow
                    Console.WriteLine("Frm: KEY EXCHANGE TIME OUT " & plantKeyAssignmentTimerCounter)
                    Console.ForegroundColor = ConsoleColor.White

                Case plantKeyAssignmentTypeMessage.WAIT_PUBLIC_KEY_FROM_DEVICE
                    Console.ForegroundColor = ConsoleColor.Green
                    plantKeyAssignmentTimerCounter += 1
                    Console.WriteLine("Frm: WAIT_PUBLIC_KEY_FROM_DEVICE " & plantKeyAssignmentTimerCounter)

                    Console.ForegroundColor = ConsoleColor.White
                Case plantKeyAssignmentTypeMessage.WAIT_CHALLENGE_FROM_DEVICE
                    plantKeyAssignmentTimerCounter += 1
                    Console.ForegroundColor = ConsoleColor.DarkGray
                    Console.WriteLine("Frm: WAIT_CHALLENGE_FROM_DEVICE " & plantKeyAssignmentTimerCounter)
                    Console.ForegroundColor = ConsoleColor.White

                Case plantKeyAssignmentTypeMessage.WAIT_PLANT_KEY_RESPONSE
                    Console.ForegroundColor = ConsoleColor.Red
                    plantKeyAssignmentTimerCounter += 1
                    Console.WriteLine("Frm: WAIT_PLANT_KEY_RESPONSE " & plantKeyAssignmentTimerCounter)
                    Console.ForegroundColor = ConsoleColor.White

            End Select
            ' Checked after every tick. plantKeyAssignmentRX clears the counter whenever it
            ' accepts a frame, so this fires only after 81 consecutive ticks without one.
            If plantKeyAssignmentTimerCounter > plantKeyAssignmentTimeOverflow And plantKeyAssignmentActualState <> plantKeyAssignmentTypeMessage.IDLE Then
                Console.WriteLine("Frm: KEY EXCHANGE TIME OUT ")
                plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE

                ' The error handler touches controls, so it is queued onto the form's thread. The
                ' state is already IDLE, so a device frame arriving late is reported as anomalous.
                Me.BeginInvoke(plantKeyAssignmentTimeOutDelegateError)
                plantKeyAssignmentTimerCounter = 0


            End If

        End While
    End Sub

    ''' <summary>
    ''' Builds the 15-byte KHS frame that starts an exchange. Bytes 0 to 11 hold the fixed header
    ''' and device identity, byte 12 is zero, and bytes 13 and 14 hold the CRC.
    ''' </summary>
    Private Function createPlantKeyAssignmentFrameStart() As Byte()

        ' The array holds 15 bytes (indices 0 to 14). Byte 1 is set to 14, one less than the frame
        ' length, and every builder in this class follows that rule.
        Dim frame(14) As Byte


        frame(0) = &H78
        frame(1) = &HE
        ' Two address values are packed into one byte, the high selector shifted into the upper
        ' nibble. For example, AddH 2 and AddL 5 give &H25. CByte throws if the sum exceeds 255.
        frame(2) = CByte((frmMainMDI.modules.AddHCh1.Value << 4) + frmMainMDI.modules.AddLCh1.Value)
        frame(3) = &H1
        ' The device type text is parsed as hexadecimal and moved into the upper nibble, so the
        ' text "3" gives &H30. Text that does not parse throws out of the builder.
        frame(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4
        frame(5) = Asc("K")
        frame(6) = Asc("H")
        frame(7) = Asc("S")
        ' The hexadecimal UABC value is split high byte first into bytes 8 and 9; for example,
        ' "1A2B" gives &H1A and then &H2B.
        frame(8) = Integer.Parse(frmMainMDI.details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        frame(9) = Integer.Parse(frmMainMDI.details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ' Only the low 16 bits of the hexadecimal UID are sent, high byte first in byte 10.
        Dim uidInt As Integer = Integer.Parse(frmMainMDI.details.txbUid.Text, Globalization.NumberStyles.AllowHexSpecifier)
        frame(10) = (uidInt >> &H8) And &HFF
        frame(11) = uidInt And &HFF
        frame(12) = 0
        Dim crc() As Byte
        ' The CRC is computed while the last two bytes still hold zero, then crc(0) and crc(1) are
        ' written into them in that order.
        crc = SupportFunctionsClass.crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)


        Return frame
    End Function

    ''' <summary>
    ''' Builds one KHP frame carrying chunk idx (1-based) of the already permuted application key,
    ''' copying keySliceLen bytes from offset 17*(idx-1). For secp256r1 chunk 4 that is offset 51,
    ''' 14 bytes, and a 29-byte frame.
    ''' </summary>
    Private Function createPlantKeyAssignmentFramePublicKeyExchange(ByVal idx As Integer, ByVal keySlice() As Byte, keySliceLen As Integer) As Byte()

        ' The frame holds 13 header bytes, the chunk and 2 CRC bytes. A full 17-byte chunk gives a
        ' 32-byte frame, and byte 1 again holds the length minus one.
        Dim frame(15 + keySliceLen - 1) As Byte

        frame(0) = &H78
        frame(1) = (15 + keySliceLen - 1) And &HFF
        frame(2) = CByte((frmMainMDI.modules.AddHCh1.Value << 4) + frmMainMDI.modules.AddLCh1.Value)
        frame(3) = &H1
        frame(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4
        frame(5) = Asc("K")
        frame(6) = Asc("H")
        frame(7) = Asc("P")
        frame(8) = Integer.Parse(frmMainMDI.details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        frame(9) = Integer.Parse(frmMainMDI.details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        Dim uidInt As Integer = Integer.Parse(frmMainMDI.details.txbUid.Text, Globalization.NumberStyles.AllowHexSpecifier)
        frame(10) = (uidInt >> &H8) And &HFF
        frame(11) = uidInt And &HFF
        ' Byte 12 carries the chunk index. The receive side expects the device to use the same
        ' 1-based numbering in its own KHP frames.
        frame(12) = idx

        For i = 0 To keySliceLen - 1
            ' The chunk goes into bytes 13 onward. For secp192r1 idx 2, this reads key bytes 17 to
            ' 33.
            frame(13 + i) = keySlice((i + (plantKeyAssignmentKeyPayload * (idx - 1))))
        Next

        Dim crc() As Byte
        crc = SupportFunctionsClass.crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)

        Return frame
    End Function

    ''' <summary>
    ''' Builds the 30-byte KCA frame: header in bytes 0 to 11, masked C1 in 12 to 19, masked C2 in
    ''' 20 to 27, CRC in 28 and 29. The masked challenge arrays must be filled before this is
    ''' called.
    ''' </summary>
    Private Function createPlantKeyAssignmentFrameSendChallengeToDevice() As Object

        Dim frame(29) As Byte


        frame(0) = &H78
        frame(1) = &H1D
        frame(2) = CByte((frmMainMDI.modules.AddHCh1.Value << 4) + frmMainMDI.modules.AddLCh1.Value)
        frame(3) = &H1
        frame(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4
        frame(5) = Asc("K")
        frame(6) = Asc("C")
        frame(7) = Asc("A")
        frame(8) = Integer.Parse(frmMainMDI.details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        frame(9) = Integer.Parse(frmMainMDI.details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        Dim uidInt As Integer = Integer.Parse(frmMainMDI.details.txbUid.Text, Globalization.NumberStyles.AllowHexSpecifier)
        frame(10) = (uidInt >> &H8) And &HFF
        frame(11) = uidInt And &HFF

        For i = 0 To 7
            frame(12 + i) = plantKeyAssignmentApplicationChallengeC1Xored(i)
        Next

        For i = 0 To 7
            frame(20 + i) = plantKeyAssignmentApplicationChallengeC2Xored(i)
        Next

        Dim crc() As Byte
        crc = SupportFunctionsClass.crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)

        Return frame
    End Function

    ''' <summary>
    ''' Builds the 30-byte KPK frame with the 16 masked plant key bytes at 12 to 27 and the CRC in
    ''' 28 and 29. It is called only after plantKeyAssignmentPlantKeyXored has been filled following
    ''' a matching challenge.
    ''' </summary>
    Private Function createPlantKeyAssignmentFrameSendPlantKeyToDevice() As Object

        Dim frame(29) As Byte


        frame(0) = &H78
        frame(1) = &H1D
        frame(2) = CByte((frmMainMDI.modules.AddHCh1.Value << 4) + frmMainMDI.modules.AddLCh1.Value)
        frame(3) = &H1
        frame(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4
        frame(5) = Asc("K")
        frame(6) = Asc("P")
        frame(7) = Asc("K")
        frame(8) = Integer.Parse(frmMainMDI.details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        frame(9) = Integer.Parse(frmMainMDI.details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        Dim uidInt As Integer = Integer.Parse(frmMainMDI.details.txbUid.Text, Globalization.NumberStyles.AllowHexSpecifier)
        frame(10) = (uidInt >> &H8) And &HFF
        frame(11) = uidInt And &HFF

        For i = 0 To 15
            frame(12 + i) = CByte(plantKeyAssignmentPlantKeyXored(i))
        Next

        Dim crc() As Byte
        crc = SupportFunctionsClass.crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)

        Return frame
    End Function

    ''' <summary>
    ''' Every outgoing frame, CRC included, is inverted bit by bit into a new array before it is
    ''' written, so the caller's frame stays unchanged. For example, &amp;H78 goes out as &amp;H87.
    ''' </summary>
    Private Sub plantKeyAssignmentSendMessage(ByVal buffer() As Byte)
        Dim notBuffer(buffer.Length - 1) As Byte
        For i = 0 To buffer.Length - 1
            notBuffer(i) = Not buffer(i)

        Next
        MyGlobalVariables.globalForm.BRALANOR232_Write(notBuffer, 0, notBuffer.Length, False, True)
    End Sub
    ''' <summary>
    ''' Entry point for received frames and the only place the exchange moves forward. A frame is
    ''' handled only when byte 2 is 1 and the upper nibble of byte 4 is 0. The tag in bytes 5 to 7
    ''' then selects a branch, and each branch accepts the frame only in its matching waiting state.
    ''' Otherwise it logs an anomaly, returns to IDLE and queues the wrong-response error. Frames
    ''' with any other tag are ignored.
    ''' </summary>
    Public Sub plantKeyAssignmentRX(ByVal StructAveMsg As frmMainMDI.StructAveMsg)

        'CONTROLLO CHE SIA IL TIPO DI MESSAGGIO di COMUNICAZIONE

        If (StructAveMsg.dataBytes(2) = &H1) And ((StructAveMsg.dataBytes(4) >> 4) = 0) Then
            ' non Set-cfg
            'CONTROLLO FRAME SET CFG Non Set-cfg plantKeyAssignment message
            If StructAveMsg.dataBytes(5) = Asc("K") And StructAveMsg.dataBytes(6) = Asc("H") And StructAveMsg.dataBytes(7) = Asc("O") Then
                ' faccio serie if sullo stato

                Select Case plantKeyAssignmentActualState
                    ' KHO answers KHS, with the crypto type in byte 12 and the subtype in byte 13.
                    ' Clearing the counter first restarts the timeout from this reply.
                    Case plantKeyAssignmentTypeMessage.WAIT_START_OK
                        'arrivato risposta ok da parte del dispositivo
                        plantKeyAssignmentTimerCounter = 0
                        Me.BeginInvoke(plantKeyAssignment_StartOkReceivedDelegate)
                        ' A rejecting case sets IDLE and shows the cryptography error. The IDLE
                        ' check after this Select then leaves before anything is sent.
                        Select Case StructAveMsg.dataBytes(12)
                            Case plantKeyAssignmentCryptoType.NONE
                                plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                                _plantKeyAssignmentTypeMessageWrongCryptografyError()
                            Case plantKeyAssignmentCryptoType.ELLIPTIC
                                Select Case StructAveMsg.dataBytes(13)
                                    Case plantKeyAssignmentCryptoSubType.NONE
                                        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                                        _plantKeyAssignmentTypeMessageWrongCryptografyError()
                                    Case plantKeyAssignmentCryptoSubType.SECP192R1
                                        ' A new key pair is generated for every exchange.
                                        plantKeyAssignmentGenerateApplicationKeys("secp192r1", plantKeyAssignmentApplicationPublicKeySecp192r1, plantKeyAssignmentApplicationPrivateKeySecp192r1)
                                        ' 1 + 2*24 bytes, the uncompressed point size for
                                        ' secp192r1. The 65 below is 1 + 2*32 for secp256r1.
                                        plantKeyAssignmentPublicKeyLenght = 49
                                    Case plantKeyAssignmentCryptoSubType.SECP256R1
                                        plantKeyAssignmentGenerateApplicationKeys("secp256r1", plantKeyAssignmentApplicationPublicKeySecp256r1, plantKeyAssignmentApplicationPrivateKeySecp256r1)
                                        plantKeyAssignmentPublicKeyLenght = 65
                                    Case Else
                                        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                                        _plantKeyAssignmentTypeMessageWrongCryptografyError()
                                End Select

                            Case Else
                                plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                                _plantKeyAssignmentTypeMessageWrongCryptografyError()
                        End Select

                        ' Execution passes this check only with a supported curve.
                        If plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE Then Exit Sub

                        ' Both remaining counters start at the full key length because the device
                        ' key lies on the same curve as the application key. A length of 49 gives
                        ' 3 messages.
                        plantKeyAssignmentTotalNumberOfApplicationPubblicKeyMessage = CInt(Math.Ceiling(plantKeyAssignmentPublicKeyLenght / plantKeyAssignmentKeyPayload))
                        plantKeyAssignmentApplicationPublicKeybytesRemained = plantKeyAssignmentPublicKeyLenght
                        plantKeyAssignmentDevicePublicKeybytesRemained = plantKeyAssignmentPublicKeyLenght
                        ' The two branches differ only in which curve's arrays they use.
                        If plantKeyAssignmentPublicKeyLenght = 49 Then
                            keyToPermute = plantKeyAssignmentApplicationPublicKeySecp192r1.Clone()
                            ' The clone is permuted forward with the id from the Start click. The
                            ' matching inverse is FisherYatesPermute with forward False and the
                            ' same id, as applied below to the device's key.
                            FisherYatesPermute(keyToPermute, plantKeyAssignmentPublicKeyLenght, plantKeyAssignmentFisher_Yates_id, True)
                            For index As Integer = 0 To plantKeyAssignmentTotalNumberOfApplicationPubblicKeyMessage - 1
                                Dim lenght As Integer
                                lenght = System.Math.Min(plantKeyAssignmentApplicationPublicKeybytesRemained, plantKeyAssignmentKeyPayload)
                                ' Frames are paced 100 ms apart, each carrying Min(remaining, 17)
                                ' bytes with indices 1, 2, 3 and so on. The sleep blocks whichever
                                ' thread called plantKeyAssignmentRX.
                                Thread.Sleep(100)

                                plantKeyAssignmentSendMessage(createPlantKeyAssignmentFramePublicKeyExchange(index + 1, keyToPermute, lenght))
                                plantKeyAssignmentApplicationPublicKeybytesRemained -= lenght
                            Next
                        Else
                            keyToPermute = plantKeyAssignmentApplicationPublicKeySecp256r1.Clone()
                            FisherYatesPermute(keyToPermute, plantKeyAssignmentPublicKeyLenght, plantKeyAssignmentFisher_Yates_id, True)
                            For index As Integer = 0 To plantKeyAssignmentTotalNumberOfApplicationPubblicKeyMessage - 1
                                Dim lenght As Integer
                                lenght = System.Math.Min(plantKeyAssignmentApplicationPublicKeybytesRemained, plantKeyAssignmentKeyPayload)
                                Thread.Sleep(100)

                                plantKeyAssignmentSendMessage(createPlantKeyAssignmentFramePublicKeyExchange(index + 1, keyToPermute, lenght))
                                plantKeyAssignmentApplicationPublicKeybytesRemained -= lenght
                            Next
                        End If

                        ' The state changes only after every chunk has been written, so device KHP
                        ' frames are accepted from this point on.
                        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.WAIT_PUBLIC_KEY_FROM_DEVICE

                        Me.BeginInvoke(plantKeyAssignment_PublicKeyExchangeToDeviceDelegate)
                    ' A KHO arriving in any other state, including IDLE after a timeout or an
                    ' abort, is treated as anomalous.
                    Case Else
                        Console.WriteLine("Frm: PLANT KEY ANOMALOUS MESSAGE ERROR ")
                        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                        Me.BeginInvoke(plantKeyAssignmentWrongResponseDelegateError)
                        plantKeyAssignmentTimerCounter = 0
                End Select

            ElseIf StructAveMsg.dataBytes(5) = Asc("K") And StructAveMsg.dataBytes(6) = Asc("H") And StructAveMsg.dataBytes(7) = Asc("P") Then
                ' arrivo delle chiavi
                Select Case plantKeyAssignmentActualState
                    ' Each device KHP frame restarts the timeout. Byte 12 must equal the expected
                    ' index; any other value ends the exchange with the index error.
                    Case plantKeyAssignmentTypeMessage.WAIT_PUBLIC_KEY_FROM_DEVICE

                        Me.BeginInvoke(plantKeyAssignment_PublicKeyExchangeToAppDelegate)
                        plantKeyAssignmentTimerCounter = 0
                        If plantKeyAssignmentDeviceKeyMessageIndexExpected = StructAveMsg.dataBytes(12) Then
                            Dim index As Integer
                            Dim lenght As Integer
                            ' Here index is the number of bytes taken from this frame and lenght
                            ' is the write offset in the device key. For secp192r1 chunk 3 that is
                            ' 15 bytes written at offsets 34 to 48.
                            index = System.Math.Min(plantKeyAssignmentDevicePublicKeybytesRemained, plantKeyAssignmentKeyPayload)

                            lenght = (plantKeyAssignmentDeviceKeyMessageIndexExpected - 1) * plantKeyAssignmentKeyPayload
                            If plantKeyAssignmentPublicKeyLenght = 49 Then
                                For i = 0 To index - 1
                                    plantKeyAssignmentDevicePublicKeySecp192r1(lenght + i) = StructAveMsg.dataBytes(13 + i)
                                Next
                            Else
                                For i = 0 To index - 1
                                    plantKeyAssignmentDevicePublicKeySecp256r1(lenght + i) = StructAveMsg.dataBytes(13 + i)
                                Next
                            End If
                            plantKeyAssignmentDevicePublicKeybytesRemained -= index


                            ' The last chunk is recognised by the index reaching the message
                            ' count, not by the remaining byte count.
                            If plantKeyAssignmentDeviceKeyMessageIndexExpected = plantKeyAssignmentTotalNumberOfApplicationPubblicKeyMessage Then

                                If plantKeyAssignmentPublicKeyLenght = 49 Then
                                    ' Inverse permutation in place restores the device's point
                                    ' before ECDH. A failed derivation returns Nothing, which the
                                    ' check below catches.
                                    FisherYatesPermute(plantKeyAssignmentDevicePublicKeySecp192r1, plantKeyAssignmentPublicKeyLenght, plantKeyAssignmentFisher_Yates_id, False)

                                    plantKeyAssignmentSimmetricKeySecp192r1 = plantKeyAssignmentCalcSimmetricKey("secp192r1", plantKeyAssignmentApplicationPrivateKeySecp192r1, plantKeyAssignmentDevicePublicKeySecp192r1)
                                Else
                                    FisherYatesPermute(plantKeyAssignmentDevicePublicKeySecp256r1, plantKeyAssignmentPublicKeyLenght, plantKeyAssignmentFisher_Yates_id, False)

                                    plantKeyAssignmentSimmetricKeySecp256r1 = plantKeyAssignmentCalcSimmetricKey("secp256r1", plantKeyAssignmentApplicationPrivateKeySecp256r1, plantKeyAssignmentDevicePublicKeySecp256r1)
                                End If

                                ' A Nothing secret (unknown curve, undecodable point or any
                                ' library exception) ends the exchange with the wrong-response
                                ' error.
                                If (plantKeyAssignmentPublicKeyLenght = 49 AndAlso plantKeyAssignmentSimmetricKeySecp192r1 Is Nothing) OrElse
                                   (plantKeyAssignmentPublicKeyLenght <> 49 AndAlso plantKeyAssignmentSimmetricKeySecp256r1 Is Nothing) Then
                                    plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                                    Me.BeginInvoke(plantKeyAssignmentWrongResponseDelegateError)
                                    plantKeyAssignmentTimerCounter = 0
                                    Exit Sub
                                End If

                                ' Eight cryptographically random bytes are drawn for each
                                ' challenge, anew on every exchange.
                                Using rnd As RandomNumberGenerator = RandomNumberGenerator.Create()
                                    rnd.GetBytes(plantKeyAssignmentApplicationChallengeC1)
                                    rnd.GetBytes(plantKeyAssignmentApplicationChallengeC2)
                                End Using

                                Dim hexC1 = BitConverter.ToString(plantKeyAssignmentApplicationChallengeC1).Replace("-", "")
                                Dim hexC2 = BitConverter.ToString(plantKeyAssignmentApplicationChallengeC2).Replace("-", "")
                                Console.WriteLine("C1: " & hexC1)
                                Console.WriteLine("C2: " & hexC2)

                                ' C1 is masked with secret bytes 0 to 7 and C2 with bytes 8 to 15.
                                ' The KCD reply is unmasked below using the same secret byte
                                ' positions.
                                If plantKeyAssignmentPublicKeyLenght = 49 Then
                                    For i = 0 To 7
                                        plantKeyAssignmentApplicationChallengeC1Xored(i) = plantKeyAssignmentApplicationChallengeC1(i) Xor plantKeyAssignmentSimmetricKeySecp192r1(i)
                                        plantKeyAssignmentApplicationChallengeC2Xored(i) = plantKeyAssignmentApplicationChallengeC2(i) Xor plantKeyAssignmentSimmetricKeySecp192r1(i + 8)
                                    Next
                                Else
                                    For i = 0 To 7
                                        plantKeyAssignmentApplicationChallengeC1Xored(i) = plantKeyAssignmentApplicationChallengeC1(i) Xor plantKeyAssignmentSimmetricKeySecp256r1(i)
                                        plantKeyAssignmentApplicationChallengeC2Xored(i) = plantKeyAssignmentApplicationChallengeC2(i) Xor plantKeyAssignmentSimmetricKeySecp256r1(i + 8)
                                    Next
                                End If


                                ' The state moves to WAIT_CHALLENGE_FROM_DEVICE before the KCA
                                ' frame is written, so the reply is accepted however soon it
                                ' arrives.
                                plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.WAIT_CHALLENGE_FROM_DEVICE
                                plantKeyAssignmentSendMessage(createPlantKeyAssignmentFrameSendChallengeToDevice())
                                Me.BeginInvoke(plantKeyAssignment_ChallengeToDeviceDelegate)

                            Else
                                ' Not the last chunk yet, so the next frame must carry the next
                                ' index. The remaining-bytes counter has already been reduced.
                                plantKeyAssignmentDeviceKeyMessageIndexExpected += 1

                            End If
                        Else
                            'index error
                            plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                            Me.BeginInvoke(plantKeyAssignmentWrongPublicKeyIndex)
                        End If

                    Case Else
                        Console.WriteLine("Frm: PLANT KEY ANOMALOUS MESSAGE ERROR ")
                        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                        Me.BeginInvoke(plantKeyAssignmentWrongResponseDelegateError)
                        plantKeyAssignmentTimerCounter = 0

                End Select


            ElseIf StructAveMsg.dataBytes(5) = Asc("K") And StructAveMsg.dataBytes(6) = Asc("C") And StructAveMsg.dataBytes(7) = Asc("D") Then
                'arrivo dei challenge
                Select Case plantKeyAssignmentActualState
                    ' The KCD reply carries 16 masked bytes. Bytes 12 to 19 are unmasked with
                    ' secret bytes 0 to 7 and stored as C2; bytes 20 to 27 are unmasked with
                    ' secret bytes 8 to 15 and stored as C1. One is subtracted from every byte.
                    Case plantKeyAssignmentTypeMessage.WAIT_CHALLENGE_FROM_DEVICE
                        Me.BeginInvoke(plantKeyAssignment_ChallengeToAppDelegate)
                        plantKeyAssignmentTimerCounter = 0
                        ' The comparison therefore succeeds only if the device returned each
                        ' challenge byte plus one, with C1 and C2 in swapped positions compared to
                        ' the KCA frame.
                        If plantKeyAssignmentPublicKeyLenght = 49 Then
                            For i = 0 To 7
                                Dim lsbIndex As Integer
                                Dim msbIndex As Integer

                                ' Subtraction wraps through And &HFF. An unmasked 0 gives -1,
                                ' which becomes 255, so a challenge byte &HFF must come back as
                                ' &H00 before masking.
                                msbIndex = (StructAveMsg.dataBytes(12 + i) Xor plantKeyAssignmentSimmetricKeySecp192r1(i)) - 1
                                lsbIndex = (StructAveMsg.dataBytes(20 + i) Xor plantKeyAssignmentSimmetricKeySecp192r1(i + 8)) - 1
                                plantKeyAssignmenDeviceChallengeC2(i) = msbIndex And &HFF
                                plantKeyAssignmenDeviceChallengeC1(i) = lsbIndex And &HFF
                            Next
                        Else

                            For i = 0 To 7
                                Dim lsbIndex As Integer
                                Dim msbIndex As Integer

                                msbIndex = (StructAveMsg.dataBytes(12 + i) Xor plantKeyAssignmentSimmetricKeySecp256r1(i)) - 1
                                lsbIndex = (StructAveMsg.dataBytes(20 + i) Xor plantKeyAssignmentSimmetricKeySecp256r1(i + 8)) - 1
                                plantKeyAssignmenDeviceChallengeC2(i) = msbIndex And &HFF
                                plantKeyAssignmenDeviceChallengeC1(i) = lsbIndex And &HFF
                            Next
                        End If
                        Dim hexC2 = BitConverter.ToString(plantKeyAssignmenDeviceChallengeC2).Replace("-", "")
                        Dim hexC1 = BitConverter.ToString(plantKeyAssignmenDeviceChallengeC1).Replace("-", "")
                        Console.WriteLine("C1 RX: " & hexC1)
                        Console.WriteLine("C2 RX: " & hexC2)

                        ' The plant key is sent only when both recovered challenges equal the
                        ' originals. Otherwise the exchange ends with the wrong-response error.
                        If _
                             plantKeyAssignmentApplicationChallengeC1.SequenceEqual(plantKeyAssignmenDeviceChallengeC1) And
                             plantKeyAssignmentApplicationChallengeC2.SequenceEqual(plantKeyAssignmenDeviceChallengeC2) Then

                            ' The plant key is masked with secret bytes 0 to 15, the same bytes
                            ' that masked C1 and C2.
                            If plantKeyAssignmentPublicKeyLenght = 49 Then
                                For i = 0 To 15
                                    plantKeyAssignmentPlantKeyXored(i) = plantKeyAssignmentPlantKey(i) Xor plantKeyAssignmentSimmetricKeySecp192r1(i)
                                Next
                            Else
                                For i = 0 To 15
                                    plantKeyAssignmentPlantKeyXored(i) = plantKeyAssignmentPlantKey(i) Xor plantKeyAssignmentSimmetricKeySecp256r1(i)
                                Next
                            End If

                            ' As with the challenge, the state moves on before the KPK frame is
                            ' written.
                            plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.WAIT_PLANT_KEY_RESPONSE
                            plantKeyAssignmentSendMessage(createPlantKeyAssignmentFrameSendPlantKeyToDevice())
                            Me.BeginInvoke(plantKeyAssignment_SendPlantKey)
                        Else
                            Console.WriteLine("Frm: CHALLENGE FAILED ")
                            plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                            Me.BeginInvoke(plantKeyAssignmentWrongResponseDelegateError)
                            plantKeyAssignmentTimerCounter = 0
                        End If


                    ' A KCD outside WAIT_CHALLENGE_FROM_DEVICE is treated as anomalous.
                    Case Else
                        Console.WriteLine("Frm: PLANT KEY ANOMALOUS MESSAGE ERROR ")
                        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                        Me.BeginInvoke(plantKeyAssignmentWrongResponseDelegateError)
                        plantKeyAssignmentTimerCounter = 0

                End Select

            ElseIf StructAveMsg.dataBytes(5) = Asc("K") And StructAveMsg.dataBytes(6) = Asc("P") And StructAveMsg.dataBytes(7) = Asc("R") Then
                Select Case plantKeyAssignmentActualState
                    ' A KPR in WAIT_PLANT_KEY_RESPONSE completes the exchange; its content is not
                    ' inspected.
                    Case plantKeyAssignmentTypeMessage.WAIT_PLANT_KEY_RESPONSE
                        Console.WriteLine("Frm: PLANT KEY OPRRATION FINISHED ")
                        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                        Me.BeginInvoke(plantKeyAssignmentOperationFinished)
                        plantKeyAssignmentTimerCounter = 0

                    Case Else
                        Console.WriteLine("Frm: PLANT KEY ANOMALOUS MESSAGE ERROR ")
                        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                        Me.BeginInvoke(plantKeyAssignmentWrongResponseDelegateError)
                        plantKeyAssignmentTimerCounter = 0
                End Select

            ElseIf StructAveMsg.dataBytes(5) = Asc("K") And StructAveMsg.dataBytes(6) = Asc("E") And StructAveMsg.dataBytes(7) = Asc("E") Then
                ' A KEE frame ends the exchange in any state, IDLE included, with the
                ' anomalous-message error.
                Console.WriteLine("Frm: PLANT KEY ANOMALOUS MESSAGE ERROR ")
                plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
                Me.BeginInvoke(plantKeyAssignmentWrongResponseDelegateError)
                plantKeyAssignmentTimerCounter = 0


            End If
        End If

    End Sub

    ''' <summary>
    ''' Only hides the form. The background thread keeps running and the state is left unchanged.
    ''' </summary>
    Private Sub btnPlantKeyAssignmentExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlantKeyAssignmentExit.Click
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Starts an exchange: computes the permutation id, builds and writes the KHS frame, then
    ''' enters WAIT_START_OK.
    ''' </summary>
    Private Sub btnPlantKeyAssignmentStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlantKeyAssignmentStart.Click
        btnPlantKeyAssignmentStart.Visible = False
        lblPlantKeyAssignmentAbortgResult.Text = ""
        ' Type in bits 8 and up, the two address selectors below. For example, type "3" with AddH
        ' 2 and AddL 5 gives &H300 + &H20 + 5 = &H325 (805).
        plantKeyAssignmentFisher_Yates_id = (Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 8) + (frmMainMDI.modules.AddHCh1.Value << 4) + frmMainMDI.modules.AddLCh1.Value

        plantKeyAssignmentFrameStart = createPlantKeyAssignmentFrameStart()
        Me.BeginInvoke(plantKeyAssignment_SendStartKeyExchangeDelegate)

        plantKeyAssignmentSendMessage(plantKeyAssignmentFrameStart)

        ' Ticks start counting from here, giving the device about 8 seconds to answer with KHO.
        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.WAIT_START_OK

    End Sub

    ''' <summary>
    ''' Runs on the form's thread through BeginInvoke and shows Abort and hides Exit while an
    ''' exchange is running.
    ''' </summary>
    Private Sub _SendStartKeyExchange()

        btnPlantKeyAssignmentStart.Visible = True
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Yellow
        lblPlantKeyAssignmentAbortgResult.Text = "Send Start key exchange to device"
        btnPlantKeyAssignmentAbort.Visible = True
        btnPlantKeyAssignmentExit.Visible = False
    End Sub

    ''' <summary>
    ''' Queued as soon as KHO arrives, before its crypto type is checked.
    ''' </summary>
    Private Sub _StartOkReceived()

        btnPlantKeyAssignmentStart.Visible = False
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Yellow
        lblPlantKeyAssignmentAbortgResult.Text = " Start Ok key exchange received "
    End Sub

    Private Sub _PublicKeyExchangeToDevice()

        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Yellow
        lblPlantKeyAssignmentAbortgResult.Text = "Public keys exchange to device"
        Console.WriteLine("Public keys exchange to device ")
    End Sub

    Private Sub _PublicKeyExchangeToApp()

        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Yellow
        lblPlantKeyAssignmentAbortgResult.Text = "Public keys exchange to app"
        Console.WriteLine("Public keys exchange to app ")
    End Sub

    Private Sub _ChallengeToDeviceDelegate()

        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Yellow
        lblPlantKeyAssignmentAbortgResult.Text = "Challenge exchange to device"
        Console.WriteLine("Challenge exchange to device ")
    End Sub

    Private Sub _ChallengeToAppDelegate()
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Yellow
        lblPlantKeyAssignmentAbortgResult.Text = "Keys exchange to app"
        Console.WriteLine("Keys exchange to app ")

    End Sub

    Private Sub _SendPlantKey()

        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Yellow
        lblPlantKeyAssignmentAbortgResult.Text = "Send Plant key"

        Console.WriteLine("Send Plant key")
    End Sub

    ''' <summary>
    ''' Restores the idle layout. The Abort click handler itself sets the state to IDLE.
    ''' </summary>
    Private Sub _Abort()


        btnPlantKeyAssignmentStart.Visible = True
        btnPlantKeyAssignmentAbort.Visible = False
        btnPlantKeyAssignmentExit.Visible = True
        lblPlantKeyAssignmentAbortgResult.Text = ""

    End Sub

    ''' <summary>
    ''' The error handlers share one layout: red status text, Start and Exit shown, Abort hidden.
    ''' </summary>
    Private Sub _plantKeyAssignmentTypeMessageTimeOutError()


        btnPlantKeyAssignmentStart.Visible = True
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Red
        lblPlantKeyAssignmentAbortgResult.Text = "Timeout"
        btnPlantKeyAssignmentAbort.Visible = False
        btnPlantKeyAssignmentExit.Visible = True
    End Sub

    Private Sub _plantKeyAssignmentTypeMessageWrongResponseError()
        btnPlantKeyAssignmentStart.Visible = True
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Red
        lblPlantKeyAssignmentAbortgResult.Text = "Anomalous message"
        btnPlantKeyAssignmentAbort.Visible = False
        btnPlantKeyAssignmentExit.Visible = True
    End Sub

    Private Sub _plantKeyAssignmentTypeMessageWrongCryptografyError()
        btnPlantKeyAssignmentStart.Visible = True
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Red
        lblPlantKeyAssignmentAbortgResult.Text = "Unrecognized cryptography type"
        btnPlantKeyAssignmentAbort.Visible = False
        btnPlantKeyAssignmentExit.Visible = True
    End Sub

    Private Sub _plantKeyAssignmentTypeMessageWrongPublicKeyIndex()
        btnPlantKeyAssignmentStart.Visible = True
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Red
        lblPlantKeyAssignmentAbortgResult.Text = "Wrong public Key message index received "
        btnPlantKeyAssignmentAbort.Visible = False
        btnPlantKeyAssignmentExit.Visible = True
    End Sub

    Private Sub _plantKeyAssignmentChallengeError()
        btnPlantKeyAssignmentStart.Visible = True
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Red
        lblPlantKeyAssignmentAbortgResult.Text = "Challenge error "
        btnPlantKeyAssignmentAbort.Visible = False
        btnPlantKeyAssignmentExit.Visible = True
    End Sub

    ''' <summary>
    ''' The only success path, queued on KPR; the status text turns green.
    ''' </summary>
    Private Sub _plantKeyAssignmentOperationFinish()


        btnPlantKeyAssignmentStart.Visible = True
        lblPlantKeyAssignmentAbortgResult.ForeColor = Color.Green
        lblPlantKeyAssignmentAbortgResult.Text = " Operation Finish"
        btnPlantKeyAssignmentAbort.Visible = False
        btnPlantKeyAssignmentExit.Visible = True
    End Sub

    ''' <summary> Generates the key pair with bouncy Castle. </summary>
    Public Function plantKeyAssignmentGenerateApplicationKeys(curveName As String, ByRef publicKey() As Byte, ByRef privateKey() As Byte) As Boolean

        ' publicKey receives the uncompressed SEC1 point (&H04, then X, then Y), 49 or 65 bytes
        ' long. privateKey receives d as unsigned big-endian bytes with leading zeros dropped. Any
        ' exception returns False and leaves both arrays as they were.
        Try
            ' 1. Definisci i parametri per la curva choosen
            ' X9ECParameters contiene Q, G, H e la curva E(a, b)
            Dim x9 As X9ECParameters = ECNamedCurveTable.GetByName(curveName)

            ' ECNamedCurveTable returns Nothing for an unknown curve name.
            If x9 Is Nothing Then
                Return False

            End If

            ' Prepariamo i parametri di dominio (G, N, H, Curve)
            Dim domainParams = New ECDomainParameters(x9.Curve, x9.G, x9.N, x9.H)

            ' 2. Configura il generatore di chiavi
            Dim keyGen As New ECKeyPairGenerator()
            ' SecureRandom supplies the private scalar, so each call produces a different pair.
            Dim keyGenParams As New ECKeyGenerationParameters(domainParams, New SecureRandom())
            keyGen.Init(keyGenParams)

            ' 3. Genera la coppia di chiavi

            Dim keyPair As AsymmetricCipherKeyPair = keyGen.GenerateKeyPair()

            ' 4. Estrazione e formattazione delle chiavi
            ' Chiave Privata (d)
            Dim privateKeyParams As ECPrivateKeyParameters = DirectCast(keyPair.Private, ECPrivateKeyParameters)


            ' Chiave Pubblica (Q)
            Dim publicKeyParams As ECPublicKeyParameters = DirectCast(keyPair.Public, ECPublicKeyParameters)

            ' Otteniamo i punti X e Y affini
            publicKey = publicKeyParams.Q.GetEncoded(False)
            ' Chiave privata come byte grezzi
            privateKey = privateKeyParams.D.ToByteArrayUnsigned()


            Return True


        Catch ex As Exception
            ' Callers in this class do not read this result. A failure shows up later as a Nothing
            ' shared secret or a failed decode.
            Return False
        End Try

    End Function

    ''' <summary>Compute simmetrci key using crypto library SecP256r1, secp192R1</summary>
    Function plantKeyAssignmentCalcSimmetricKey(ByVal curveName As String, ByVal applicationPrivateKey As Byte(), ByVal devicePublicKey As Byte()) As Byte()
        ' Derives the ECDH shared secret from the application's raw private scalar and the
        ' device's encoded point. It returns Nothing on any failure.
        Dim x9 As X9ECParameters

        Try


            x9 = ECNamedCurveTable.GetByName(curveName)

            ' An unknown curve also shows a modal message box before returning Nothing.
            If x9 Is Nothing Then
                MsgBox("Errore: Curva " & curveName & " non trovata!")
                Return Nothing
            End If
            ' The caller passes the same curve name used to generate the private key, so the
            ' scalar and the point share these domain parameters.
            Dim domainParams = New ECDomainParameters(x9.Curve, x9.G, x9.N, x9.H)

            ' 2. Chiave Privata d dell'applicazione come byte grezzi
            Dim appPrivateKeyInt As Org.BouncyCastle.Math.BigInteger = New Org.BouncyCastle.Math.BigInteger(1, applicationPrivateKey)
            ' BigInteger(1, bytes) reads the private key as a positive big-endian number, matching
            ' how plantKeyAssignmentGenerateApplicationKeys exported it.
            Dim myPrivateKeyParams As ECPrivateKeyParameters = New ECPrivateKeyParameters(appPrivateKeyInt, domainParams)

            ' 3. La Chiave Pubblica dell'Altro (Device) W come byte grezzi
            Dim q As Org.BouncyCastle.Math.EC.ECPoint = x9.Curve.DecodePoint(devicePublicKey)
            ' DecodePoint accepts the uncompressed form and throws for an encoding of the wrong
            ' length or form, which ends in the Catch.
            Dim otherPublicKeyParams As ECPublicKeyParameters = New ECPublicKeyParameters(q, domainParams)

            ' 4. Calcolo dello Shared Secret R = d * W
            Dim agreement As ECDHBasicAgreement = New ECDHBasicAgreement()
            agreement.Init(myPrivateKeyParams)
            ' The agreement value is the x coordinate of d times the device point.
            ' ToByteArrayUnsigned returns it big-endian without leading zero bytes, normally 24
            ' bytes for secp192r1 and 32 for secp256r1.
            Dim sharedSecretBigInt As Org.BouncyCastle.Math.BigInteger = agreement.CalculateAgreement(otherPublicKeyParams)

            ' 5. Il tuo Shared Secret (R.x) come byte grezzi, salvato esplicitamente senza trasformazioni
            Return sharedSecretBigInt.ToByteArrayUnsigned()
        Catch ex As Exception

            ' Any exception yields Nothing, which plantKeyAssignmentRX treats as a failed
            ' exchange.
            Return Nothing

        End Try
    End Function

    ''' <summary>Implements the Fisher-Yates algorithm for deterministic shuffle.</summary>
    ''' <remarks> The permutation is driven by a 12-bit identifier (ID).</remarks>
    Public Sub FisherYatesPermute(ByRef data As Byte(), ByVal length As Integer, ByVal id12Bit As Integer, ByVal forward As Boolean)

        ' Both directions use the same swap sequence. j depends only on the id and i, and each
        ' swap undoes itself, so running i upward (forward False) reverses the downward pass.
        ' Example with length 3 and id 0: i = 2 gives j = 34 Mod 3 = 1 and swaps positions 1 and
        ' 2; i = 1 gives j = 17 Mod 2 = 1, so nothing changes. A B C becomes A C B, and the
        ' reverse pass restores A B C.
        If forward = True Then
            For i = length - 1 To 1 Step -1
                ' For a non-negative id, j lies between 0 and i, so only the first length
                ' positions are touched.
                Dim j = (id12Bit + i * 17) Mod (i + 1)
                Dim temp = data(i)
                data(i) = data(j)
                data(j) = temp
            Next
        Else
            For i = 1 To length - 1
                Dim j = (id12Bit + i * 17) Mod (i + 1)
                Dim temp = data(i)
                data(i) = data(j)
                data(j) = temp
            Next
        End If

    End Sub

    ''' <summary>
    ''' The UI reset is queued and the state drops to IDLE at once. Any later KHO, KHP, KCD, KPR or
    ''' KEE frame is then reported as anomalous.
    ''' </summary>
    Private Sub btnPlantKeyAssignmentAbort_Click(sender As Object, e As EventArgs) Handles btnPlantKeyAssignmentAbort.Click
        Me.BeginInvoke(plantKeyAssignment_Abort)
        plantKeyAssignmentActualState = plantKeyAssignmentTypeMessage.IDLE
    End Sub
End Class
