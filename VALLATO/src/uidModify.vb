' Changes a device's uid, or resets its parameters, by sending a 15-byte frame and waiting for the
' device's reply. The request is kept in frameUidModifyStruct: callUidModifyDoLoop waits on the
' calling thread while pumping window messages and returns the result, whereas callUidModifyThread
' waits on a worker thread and hands the result to the advanced-functions window. Both waits poll
' every 100 ms for about four seconds and stop early once newResultFrameFromBus accepts a reply
' carrying the requested uabc and a matching CRC. The reply's uid and status byte decide between
' success and failure, and the reset flag picks which pair of result codes is used.
Imports System.Threading
Public Class UidModify

    Private Enum uidModiftOperationResult
        ATTESA_RISPOSTA 'rispota non ancora ricevuta
        OK_UID_MODIFICATO
        KO_UID_NON_MODIFICATO
        OK_RESET_AVVENUTO
        KO_RESET_NON_AVVENUTO
    End Enum

    Private utility As New SupportFunctionsClass
    Dim uidModifyFrameDim As Integer = 15
    Private lvwInfoFrameFromBusIndex As Integer
    Private frameReceived As Boolean
    Private uidModifyOperationResult As Integer
    Private tmr As New Stopwatch
    Dim resultUidModify As Boolean = False
    Public MessageWaitingFlag As Boolean
    Public Const MAX_PROG_WAIT As Integer = 5000
    ''' <summary>
    ''' Both waits stop once timeoutCounter passes 40, after 41 polls of 100 ms.
    ''' </summary>
    Dim timerOverflow As Integer = 40
    Dim timeoutCounter As Integer
    ''' <summary>
    ''' Request shared by the two entry points, the worker and the reply handler; the send path
    ''' receives a copy by value, while newResultFrameFromBus reads the field itself.
    ''' </summary>
    Private Structure uidModifyStruct
        Dim oldUid As Integer
        Dim newUid As Integer
        Dim deviceUabc As Integer
        Dim resetParam As Boolean
        Dim resetUid As Boolean
        Dim mycaller As frmAdvancedFunctions
    End Structure
    Dim frameUidModifyStruct As New uidModifyStruct


    ''' <summary>
    ''' Blocks the calling thread until a reply or timeout, calling DoEvents each round so the
    ''' window keeps processing messages; returns a uidModiftOperationResult value as an Integer,
    ''' ATTESA_RISPOSTA (0) on timeout.
    ''' </summary>
    Public Function callUidModifyDoLoop(ByVal oldUid As Integer, ByVal newUid As Integer, ByVal deviceUabc As Integer) As Integer
        frameUidModifyStruct.oldUid = oldUid
        frameUidModifyStruct.newUid = newUid
        frameUidModifyStruct.deviceUabc = deviceUabc
        MessageWaitingFlag = True
        uidModifyOperationResult = uidModiftOperationResult.ATTESA_RISPOSTA
        startUidModify(frameUidModifyStruct)
        Do
            My.Application.DoEvents()
            timeoutCounter += 1
            Thread.Sleep(100)
        Loop Until timeoutCounter > timerOverflow Or frameReceived = True
        timeoutCounter = 0
        frameReceived = False
        MessageWaitingFlag = False
        Return uidModifyOperationResult
    End Function

    ''' <summary>
    ''' Returns at once; the result is delivered to caller on the worker thread, or dropped if
    ''' caller is Nothing.
    ''' </summary>
    Public Sub callUidModifyThread(ByVal oldUid As Integer, ByVal newUid As Integer, ByVal deviceUabc As Integer, _
                                   Optional ByVal resetParam As Boolean = False, Optional ByVal resetUid As Boolean = False, _
                                   Optional ByVal caller As frmAdvancedFunctions = Nothing)
        frameUidModifyStruct.oldUid = oldUid
        frameUidModifyStruct.newUid = newUid
        frameUidModifyStruct.deviceUabc = deviceUabc
        frameUidModifyStruct.resetParam = resetParam
        frameUidModifyStruct.resetUid = resetUid
        frameUidModifyStruct.mycaller = caller
        'In caso di resetParam il valore di newUid è irrilevante ai fini della chiamata di modifyUid
        'Il valore di newUid viene invece utilizzato in caso di ResetUidCounter per inizializzare il contatore
        'In pratica solo in questo modo la funzione modifyUid sarà chiamata con newUid=0 e il msg inviato al dispositivo sarà fatto correttamente
        If frameUidModifyStruct.resetParam Then
            If frameUidModifyStruct.resetUid Then
                frameUidModifyStruct.newUid = 0
            Else
                frameUidModifyStruct.newUid = frameUidModifyStruct.oldUid
            End If
        End If
        Dim th As New Thread(AddressOf _threadUidModify)
        th.Start()
    End Sub
    ''' <summary>
    ''' Same wait as the blocking entry point, without DoEvents; the timeout test comes before the
    ''' frameReceived test.
    ''' </summary>
    Private Sub _threadUidModify()
        MessageWaitingFlag = True
        uidModifyOperationResult = uidModiftOperationResult.ATTESA_RISPOSTA
        startUidModify(frameUidModifyStruct)
        While 1 = 1
            'infinite loop until respons or time out
            Thread.Sleep(100)
            timeoutCounter += 1
            If timeoutCounter > timerOverflow Then
                timeoutCounter = 0
                Exit While
            End If
            If frameReceived Then
                frameReceived = False
                timeoutCounter = 0
                Exit While
            End If
        End While
        'ack frame arrived or timeout
        MessageWaitingFlag = False
        If frameUidModifyStruct.mycaller IsNot Nothing Then
            ' Receives ATTESA_RISPOSTA (0) on timeout, otherwise the code set by
            ' newResultFrameFromBus.
            frameUidModifyStruct.mycaller.returnUidModifyResult(uidModifyOperationResult)
        End If
    End Sub
    ''' <summary>
    ''' Inverts every byte, CRC included, before writing through globalForm.
    ''' </summary>
    Private Sub startUidModify(ByVal frameUidStruct As uidModifyStruct)
        'prepara il frame e chiama la funzione raw write
        Dim buffer(0 To uidModifyFrameDim - 1) As Byte
        buffer = buildUidModifyFrame(frameUidStruct)
        For i As Integer = 0 To buffer.Length - 1
            buffer(i) = Not buffer(i)
        Next
        ' architettura modificata - new comm protocol
        MyGlobalVariables.globalForm.BRALANOR232_Write(buffer, 0, buffer.Length,, True)

    End Sub

    ''' <summary>
    ''' Expects a frame of at least 15 bytes with its CRC at positions 13 and 14; there is no Try,
    ''' so a shorter frame raises to the caller. Frames with another uabc or a bad CRC are ignored.
    ''' </summary>
    Public Sub newResultFrameFromBus(ByVal resultFrame() As Byte, ByVal resultFrameAscii As String)
        Dim resultChecksumCalculated As Integer, uabcFromFrameFromBus As Integer,
            uidFromFrameFromBus As Integer
        uabcFromFrameFromBus = (CType(resultFrame(8), Integer) * 256) + CType(resultFrame(9), Integer)
        Dim resultChecksumByte0FromFrameFromBus As Byte = resultFrame(13)
        Dim resultChecksumByte1FromFrameFromBus As Byte = resultFrame(14)
        Dim reversedCheckSumByteFromFrameFromBus(0 To 1) As Byte
        reversedCheckSumByteFromFrameFromBus(0) = resultChecksumByte0FromFrameFromBus
        reversedCheckSumByteFromFrameFromBus(1) = resultChecksumByte1FromFrameFromBus
        Dim checksumFromFrameFromBus As Integer = (CType(resultChecksumByte0FromFrameFromBus, Integer) * 256) + CType(resultChecksumByte1FromFrameFromBus, Integer)
        Dim checksumFromFrameReceivedCalculated() As Byte
        checksumFromFrameReceivedCalculated = SupportFunctionsClass.crcCalc(resultFrame, 15)
        resultChecksumCalculated = (CType(checksumFromFrameReceivedCalculated(0), Integer) * 256) + CType(checksumFromFrameReceivedCalculated(1), Integer)
        Dim uidNewFromFrameFromBus As Integer = (CType(resultFrame(6), Integer) * 256) + CType(resultFrame(7), Integer)
        ' Both checks must pass before the reply counts and ends the wait.
        If uabcFromFrameFromBus = frameUidModifyStruct.deviceUabc And resultChecksumCalculated = checksumFromFrameFromBus Then 'points to result of uidModify operation
            frameReceived = True
            'Controllo la valenza di uidNewFromFrameFromBus e resultFrame(11) per determinare operazione avvenuta 
            If resultFrame(11) = 0 And uidNewFromFrameFromBus = frameUidModifyStruct.newUid Then
                If Not frameUidModifyStruct.resetParam Then
                    uidModifyOperationResult = uidModiftOperationResult.OK_UID_MODIFICATO
                Else
                    uidModifyOperationResult = uidModiftOperationResult.OK_RESET_AVVENUTO
                End If
            Else
                If frameUidModifyStruct.resetParam Then
                    uidModifyOperationResult = uidModiftOperationResult.KO_RESET_NON_AVVENUTO
                Else
                    uidModifyOperationResult = uidModiftOperationResult.KO_UID_NON_MODIFICATO
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Layout: 104, length 14 (size minus one), 0xFF, 0x01, 0xF0, 0x44, then new uid, old uid and
    ''' uabc each high byte first, the reset flag as 1 or 0, and the CRC computed while its two
    ''' slots still hold zero.
    ''' </summary>
    Private Function buildUidModifyFrame(ByVal frameUidStruct As uidModifyStruct) As Byte()
        Dim resynch As Boolean = False
        uidModifyFrameDim = 15
        Dim frameToSend(0 To uidModifyFrameDim - 1) As Byte

        frameToSend(0) = 104
        frameToSend(1) = 14
        frameToSend(2) = &HFF
        frameToSend(3) = &H1
        frameToSend(4) = &HF0
        frameToSend(5) = &H44
        ' Example: newUid 0x0102 puts 0x01 here and 0x02 in byte 7; only the low 16 bits of each
        ' value are sent.
        frameToSend(6) = (frameUidStruct.newUid And &HFF00) >> 8
        frameToSend(7) = (frameUidStruct.newUid And &HFF)
        frameToSend(8) = (frameUidStruct.oldUid And &HFF00) >> 8
        frameToSend(9) = (frameUidStruct.oldUid And &HFF)
        frameToSend(10) = (frameUidStruct.deviceUabc And &HFF00) >> 8
        frameToSend(11) = (frameUidStruct.deviceUabc And &HFF)
        If frameUidStruct.resetParam Then
            frameToSend(12) = &H1
        Else
            frameToSend(12) = &H0
        End If
        Dim crc(0 To 1) As Byte
        crc = SupportFunctionsClass.crcCalc(frameToSend, 0)
        frameToSend(frameToSend.Length - 2) = crc(0)
        frameToSend(frameToSend.Length - 1) = crc(1)
        Return frameToSend
    End Function
End Class
