' Sends a go-program command for one device uid and reports whether a valid reply arrived.
' callGoProgram records the uid, the sub index and a single caller window, then starts a worker
' thread; the worker sends the complemented frame and polls every 100 ms for about four seconds,
' stopping early once newResultFrameFromBus has accepted a frame whose CRC matches. The outcome,
' RISPOSTA_RICEVUTA or ATTESA_RISPOSTA on timeout, goes to whichever caller was stored. All state
' is held in instance fields, so one instance serves one operation at a time.
Imports System.Threading
Public Class UidGoProgram

    Private Enum uidGoProgramResult
        ATTESA_RISPOSTA 'rispota non ancora ricevuta
        RISPOSTA_RICEVUTA
    End Enum

    Private utility As New SupportFunctionsClass

    Dim uidGoProgramFrameDim As Integer = 12
    Private frameReceived As Boolean
    ''' <summary>
    ''' Holds a uidGoProgramResult value as an Integer and is passed to the caller window when the
    ''' wait ends.
    ''' </summary>
    Public uidGoProgramOperationResult As Integer
    Private tmr As New Stopwatch
    Dim resultUidGoProgram As Boolean = False
    Public MessageWaitingFlag As Boolean
    Public Const MAX_PROG_WAIT As Integer = 5000
    ''' <summary>
    ''' The wait gives up once timeoutCounter passes 40, after 41 polls of 100 ms, about four
    ''' seconds.
    ''' </summary>
    Dim timerOverflow As Integer = 40
    Dim timeoutCounter As Integer

    Dim myUid As Integer
    Dim mySubIdx As Integer
    Dim myCallerAdv As frmAdvancedFunctions
    Dim myCallerModules As frmModules
    Dim myCallerDetails As frmDetails

    ''' <summary>
    ''' Only one caller is kept: with no modules or details window the advanced window is used, with
    ''' only a modules window that one, and any other mix keeps only callerDetails, which may be
    ''' Nothing; e.g. advanced plus details reports to details alone.
    ''' </summary>
    Public Sub callGoProgram(ByVal uid As Integer, Optional ByVal callerAdv As frmAdvancedFunctions = Nothing, Optional callerModules As frmModules = Nothing, Optional ByVal callerDetails As frmDetails = Nothing, Optional ByVal subIdx As Integer = 0)
        myUid = uid
        If callerModules Is Nothing And callerDetails Is Nothing Then
            myCallerAdv = callerAdv
            myCallerModules = Nothing
            myCallerDetails = Nothing
        ElseIf callerAdv Is Nothing And callerDetails Is Nothing Then
            myCallerModules = callerModules
            myCallerAdv = Nothing
            myCallerDetails = Nothing
        Else
            myCallerModules = Nothing
            myCallerAdv = Nothing
            myCallerDetails = callerDetails
        End If
        ' Read by buildGoProgramFrame, so it must be stored before the thread starts.
        mySubIdx = subIdx
        Dim th As New Thread(AddressOf _threadGoProgram)
        th.Start()
    End Sub

    ''' <summary>
    ''' Sends the frame, then polls every 100 ms; the timeout test runs before the frameReceived
    ''' test, and either exit resets timeoutCounter for the next call.
    ''' </summary>
    Private Sub _threadGoProgram()
        MessageWaitingFlag = True
        uidGoProgramOperationResult = uidGoProgramResult.ATTESA_RISPOSTA
        startGoProgram(myUid)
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

        MessageWaitingFlag = False
        If myCallerAdv IsNot Nothing Then
            ' A timeout reports ATTESA_RISPOSTA (0) and an accepted reply RISPOSTA_RICEVUTA (1); a
            ' modules window gets the multidevice variant of the callback.
            myCallerAdv.returnUidGoProgramStatus(uidGoProgramOperationResult)
        Else
            If myCallerModules IsNot Nothing Then
                myCallerModules.returnUidGoProgramStatusForMultidevice(uidGoProgramOperationResult)
            Else
                If myCallerDetails IsNot Nothing Then
                    myCallerDetails.returnUidGoProgramStatus(uidGoProgramOperationResult)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every byte, CRC included, is inverted before the write.
    ''' </summary>
    Private Sub startGoProgram(ByVal uid As Integer)
        'prepara il frame e chiama la funzione raw write
        Dim buffer(0 To uidGoProgramFrameDim - 1) As Byte
        buffer = buildGoProgramFrame(uid)
        For i As Integer = 0 To buffer.Length - 1
            buffer(i) = Not buffer(i)
        Next
        ' architettura modificata - new comm protocol
        MyGlobalVariables.globalForm.BRALANOR232_Write(buffer, 0, buffer.Length,, True)
    End Sub

    ''' <summary>
    ''' Layout: 0x68, length 0x0B (size minus one), address 0xFF, 0x01, 0xF0, 0x43, sub index, uid
    ''' high then low byte, a zero byte, then the CRC computed while its two slots still hold zero.
    ''' Example: uid 0x1A2B puts 0x1A in byte 7 and 0x2B in byte 8.
    ''' </summary>
    Public Function buildGoProgramFrame(ByVal fileUid As Integer) As Byte()
        Dim frameToSend(0 To 11) As Byte
        frameToSend(0) = &H68 'DLE
        frameToSend(1) = &HB 'lenght
        frameToSend(2) = &HFF ' DEVICE ADDR
        frameToSend(3) = &H1
        frameToSend(4) = &HF0
        frameToSend(5) = &H43
        frameToSend(6) = mySubIdx
        ' No mask is applied here, so the uid must fit in 16 bits and mySubIdx in 8 for the byte
        ' stores.
        frameToSend(7) = (fileUid >> 8)
        frameToSend(8) = (fileUid And 255)
        frameToSend(9) = 0
        Dim crc() As Byte = SupportFunctionsClass.crcCalc(frameToSend, 0)
        frameToSend(frameToSend.Length - 2) = crc(0)
        frameToSend(frameToSend.Length - 1) = crc(1)
        Return frameToSend
    End Function

    ''' <summary>
    ''' Any frame whose CRC matches marks the reply as received, whatever it contains; the size
    ''' comes from the low five bits of byte 1 plus one.
    ''' </summary>
    Public Sub newResultFrameFromBus(ByVal resultFrame() As Byte, ByVal resultFrameAscii As String)
        Dim resultChecksumCalculated As Integer
        'esempio della funzione del control panel per sapere da qui di quanti byte tenere conto per il crc quando invio messaggio
        Dim totalByteNumberFromBusResultFrame = (resultFrame(1) And &H1F) + 1
        'byte,2,3 (from 0) CRC
        Dim resultChecksumByte0FromFrameFromBus As Byte = resultFrame(totalByteNumberFromBusResultFrame - 2)
        Dim resultChecksumByte1FromFrameFromBus As Byte = resultFrame(totalByteNumberFromBusResultFrame - 1)
        Dim reversedCheckSumByteFromFrameFromBus(0 To 1) As Byte
        reversedCheckSumByteFromFrameFromBus(0) = resultChecksumByte0FromFrameFromBus
        reversedCheckSumByteFromFrameFromBus(1) = resultChecksumByte1FromFrameFromBus
        Dim checksumFromFrameFromBus As Integer = (CType(resultChecksumByte0FromFrameFromBus, Integer) * 256) + CType(resultChecksumByte1FromFrameFromBus, Integer)
        'CRC calculated
        Dim checksumFromFrameReceivedCalculated() As Byte
        checksumFromFrameReceivedCalculated = SupportFunctionsClass.crcCalc(resultFrame, Int(totalByteNumberFromBusResultFrame))
        resultChecksumCalculated = (CType(checksumFromFrameReceivedCalculated(0), Integer) * 256) + CType(checksumFromFrameReceivedCalculated(1), Integer)
        If resultChecksumCalculated = checksumFromFrameFromBus Then 'end if sul crc ricevuto
            frameReceived = True
            uidGoProgramOperationResult = uidGoProgramResult.RISPOSTA_RICEVUTA
        End If
    End Sub

End Class
