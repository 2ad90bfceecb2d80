' Connects to a card reader over a serial port through LibScralb's serial and keyboard managers
' and passes reader events to callbacks supplied by a form. initScalbInterface stores the
' callbacks, and connectToScralb builds the managers and routes every device result to
' commandResultEventHandler. A whole-card read sets a shared flag, sends the request and starts a
' polling thread. The handler clears that flag when card data arrives, which the poller reports as
' OK; if the poller's counter passes its limit first, it reports KO. The connection must exist
' before reads, writes or disconnect, because serialManager starts as Nothing.
Imports System.Threading
Imports System.IO.Ports
Imports LibScralb
Public Class USBReaderInterface

    'Oggetti utilizzati per la connessione con il dispositivo
    Dim comPort As SerialPort
    ''' <summary>
    ''' Stays Nothing until connectToScralb runs, so readAllcardMemory, disconnectFromScralb and
    ''' scralbWriteRowMap throw NullReferenceException if called first.
    ''' </summary>
    Dim serialManager As ScralbSerialManager = Nothing
    Dim keyboardManager As ScralbKeyboardManager = Nothing
    ''' <summary>
    ''' Set True by readAllcardMemory, polled by the wait thread and cleared by the event handler,
    ''' so it is touched from more than one thread.
    ''' </summary>
    Dim readAllcardMemoryFlagRequest As Boolean = False
    ''' <summary>
    ''' Counts the wait thread's 100 ms polls and is reset to 0 on both of the wait's exits.
    ''' </summary>
    Dim timeoutCounter As Integer
    ''' <summary>
    ''' With 100 ms polls, the check 22 &gt; 20 fails only on the 21st poll, so the timeout fires
    ''' about 2.1 seconds after the request.
    ''' </summary>
    Dim timerOverflow As Integer = 20


    ''' <summary>
    ''' One buffer reused by every scralbWriteRowMap call, which overwrites its words 0 to 31 each
    ''' time.
    ''' </summary>
    Dim rowMap As New ScralbRawMap()

    ''' <summary>
    ''' Each stored callback is invoked only after an IsNot Nothing check, so any of them may be
    ''' left as Nothing.
    ''' </summary>
    Dim onOpenEventHandler As frmSerial.CallbackWithNoParameters
    Dim onCloseEventHandler As frmSerial.CallbackWithNoParameters
    Dim onDataReadyEventHandler As frmSerial.CallbackWithParameters
    Dim onDataWriteKoEventHandler As frmSerial.CallbackWithNoParameters
    Dim onDataReadKoEventHandler As frmSerial.CallbackWithNoParameters
    Dim onCardPresentEventHandler As frmSerial.CallbackWithNoParameters
    Dim onCardNotPresentEventHandler As frmSerial.CallbackWithNoParameters
    Dim onDataWriteOkEventHandler As frmSerial.CallbackWithNoParameters
    Dim onDataReadOkEventHandler As frmSerial.CallbackWithNoParameters

#Region "GENERAL"
    ''' <summary>
    ''' The parameter order differs from the field order: read KO comes before write KO, and
    ''' card-not-present comes before card-present, so callers must match positions exactly.
    ''' </summary>
    Public Sub initScralbInterface(openCallback As frmSerial.CallbackWithNoParameters, closeCallback As frmSerial.CallbackWithNoParameters, dataReadyCallback As frmSerial.CallbackWithParameters, scralbOnDataReadKoCallBack As frmSerial.CallbackWithNoParameters, scralbOnDataWriteKoCallBack As frmSerial.CallbackWithNoParameters,
            cardNotPresentCallback As frmSerial.CallbackWithNoParameters,
            cardPresentCallback As frmSerial.CallbackWithNoParameters,
            scralbOnDataWriteOkCallBack As frmSerial.CallbackWithNoParameters,
            scralbOnDataReadOkCallBack As frmSerial.CallbackWithNoParameters)

        onOpenEventHandler = openCallback
        onCloseEventHandler = closeCallback
        onDataReadyEventHandler = dataReadyCallback
        onDataReadKoEventHandler = scralbOnDataReadKoCallBack
        onDataWriteKoEventHandler = scralbOnDataWriteKoCallBack
        onCardNotPresentEventHandler = cardNotPresentCallback
        onCardPresentEventHandler = cardPresentCallback
        onDataWriteOkEventHandler = scralbOnDataWriteOkCallBack
        onDataReadOkEventHandler = scralbOnDataReadOkCallBack

    End Sub

    Public Sub write(what As String, Val1 As Object, Optional Val2 As Object = 0)

    End Sub


    ''' <summary>
    ''' connect to scralb device over serial connection
    ''' </summary>
    ''' <param name="strPortName"></param>
    ''' <remarks></remarks>
    Public Sub connectToScralb(strPortName As String)

        Console.ForegroundColor = ConsoleColor.Blue
        Console.WriteLine(" ***********************************************")
        Console.WriteLine(" *       SCRALB MANAGER ON " & strPortName & " 115200 bps     *")
        Console.WriteLine(" *       LibScralb Version: " & ScralbSerialManager.getVersion())
        Console.WriteLine(" ***********************************************")
        Console.ForegroundColor = ConsoleColor.White

        ' The frame is 115200 bps, 8 data bits, no parity and 1 stop bit. The banner above prints
        ' only the speed.
        serialManager = New ScralbSerialManager(strPortName, 115200, 8, "N"c, 1)
        keyboardManager = New ScralbKeyboardManager(serialManager)

        keyboardManager.start()

        ' The handler is added before start, so events raised once the serial manager runs go
        ' through commandResultEventHandler.
        serialManager.addEventHandler(AddressOf commandResultEventHandler)

        serialManager.setDebug(True)
        serialManager.start()

    End Sub

    ''' <summary>
    ''' Disconnect from Scralb device
    ''' </summary>
    ''' <remarks></remarks>
    Sub disconnectFromScralb()
        serialManager.stop()
    End Sub
#End Region

#Region "READ CARD"

    ''' <summary>
    ''' Read all card memoty
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub readAllcardMemory()
        'Lettura di tutta la rowmap

        Dim waitThread As Thread

        ' These addresses only feed the log line: 32 - 1 + 1 = 32 words, shown as 0x01 to 0x20.
        ' readEntireCard itself is given no range.
        Dim addrStart As Integer = 1
        Dim addrStop As Integer = 32
        Console.WriteLine("[" & DateTime.Now & "] READ MEM OF " & addrStop - addrStart + 1 & " WORDS FROM 0x" & addrStart.ToString("X2") & " TO  0x" & addrStop.ToString("X2"))
        ' Without a card, no request is sent and no thread starts, so neither read OK nor read KO
        ' fires, only the console message.
        If serialManager.isCardPresent() Then
            ' The flag must be True before the request is sent and the wait thread starts, or the
            ' first poll would report OK at once.
            readAllcardMemoryFlagRequest = True
            serialManager.readEntireCard()

            ' The wait runs on its own thread so this method returns at once. The read OK or KO
            ' callback is then invoked on that thread, not on the caller's.
            waitThread = New Thread(New ThreadStart(AddressOf _waitreadAllcardMemoryResponse))
            waitThread.Start()

        Else
            Console.WriteLine("[" & DateTime.Now & "] CARD NOT PRESENT")
            readAllcardMemoryFlagRequest = False
        End If

    End Sub


#End Region


#Region "WRITE CARD"

    Public Sub writeAllcardMemory(rawMap() As UInt32)

    End Sub

    ''' <summary>
    ''' Each pass sleeps 100 ms and then tests the timeout before the flag. If data arrives during
    ''' the poll that pushes the counter to 21, KO is reported even though the flag was already
    ''' cleared.
    ''' </summary>
    Private Sub _waitreadAllcardMemoryResponse()
        Do While True
            Thread.Sleep(100)

            timeoutCounter = timeoutCounter + 1
            If timeoutCounter > timerOverflow Then
                timeoutCounter = 0
                ' Clearing the flag here does not stop late card data: the handler can still print
                ' it and invoke data-ready after KO has been reported.
                readAllcardMemoryFlagRequest = False
                Dim backupColorCode As ConsoleColor = Console.ForegroundColor
                Console.ForegroundColor = ConsoleColor.Red
                ' The message speaks of programming cards, but this loop waits only for the read.
                Console.WriteLine(vbCrLf & vbCrLf & vbCrLf & "ERRORE NELLA PROGRAMMAZIONE DELLE CARD")
                Console.ForegroundColor = backupColorCode
                If onDataReadKoEventHandler IsNot Nothing Then
                    onDataReadKoEventHandler.Invoke()
                End If
                Exit Sub
            End If

            If readAllcardMemoryFlagRequest = False Then
                timeoutCounter = 0
                Dim backupColorCode As ConsoleColor = Console.ForegroundColor
                Console.ForegroundColor = ConsoleColor.DarkGreen
                Console.WriteLine(vbCrLf & vbCrLf & vbCrLf & "OK NELLA PROGRAMMAZIONE DELLE CARD")
                Console.ForegroundColor = backupColorCode
                If onDataReadOkEventHandler IsNot Nothing Then
                    onDataReadOkEventHandler.Invoke()
                End If
                Exit Sub
            End If
        Loop
    End Sub


#End Region

#Region "READ_WRITE_CARD_CALLBACKS"
    ''' <summary>
    ''' Eventhandler on read and write
    ''' </summary>
    ''' <param name="commandType"></param>
    ''' <param name="operationResult"></param>
    ''' <param name="dataResult"></param>
    ''' <remarks></remarks>
    Sub commandResultEventHandler(commandType As CommandType, operationResult As Object, dataResult As Object, message As String)

        ' DirectCast needs operationResult to be a boxed Integer. The value 0 only selects red
        ' instead of cyan and changes no other path.
        Dim result As Integer = DirectCast(operationResult, Integer)
        Dim backupColorCode As ConsoleColor
        backupColorCode = Console.ForegroundColor
        If result = 0 Then
            Console.ForegroundColor = ConsoleColor.Red
        Else
            Console.ForegroundColor = ConsoleColor.Cyan
        End If

        If commandType = ScralbCommandType.CMD_TYPE_READ_CARD Then
            ' A read result with Nothing data leaves the flag set, so that wait can end only by
            ' timeout.
            If dataResult IsNot Nothing Then
                Dim cardData As ScralbCardData = TryCast(dataResult, ScralbCardData)
                ' X4 prints four hex digits: 26 becomes 001A.
                Console.WriteLine("[" & DateTime.Now & "]         PLANT      : " & cardData.plantCode.ToString("X4"))
                Console.WriteLine("[" & DateTime.Now & "]         SUBPLANT   : " & cardData.subPlantCode.ToString("X4"))
                Console.WriteLine("[" & DateTime.Now & "]         FLOOR      : " & cardData.floorNumber.ToString("X4"))
                Console.WriteLine("[" & DateTime.Now & "]         ROOM       : " & cardData.roomNumber.ToString("X4"))
                Console.WriteLine("[" & DateTime.Now & "]         GUEST      : " & cardData.guestNumber.ToString("X4"))
                Console.WriteLine("[" & DateTime.Now & "]         CARD NUMBER: " & cardData.cardSerialNumber.ToString("X4"))
                Console.WriteLine("[" & DateTime.Now & "]         VALID FROM : " & cardData.cardValidityFrom)
                Console.WriteLine("[" & DateTime.Now & "]         VALID TO   : " & cardData.cardValidityTo)

                ' Clearing the flag is what ends the wait loop with OK. It happens whether or not a
                ' data-ready callback is registered.
                readAllcardMemoryFlagRequest = False
                If (onDataReadyEventHandler IsNot Nothing) Then
                    onDataReadyEventHandler.Invoke(cardData)
                End If

            End If

        ElseIf commandType = ScralbCommandType.CMD_TYPE_GET_CARD_VERSION Then
            ' Card version text is printed as it arrives, with no timestamp.
            Console.WriteLine(message)
        Else
            Console.WriteLine("[" & DateTime.Now & "]         " & message)


            ' Other events are told apart only by exact, case-sensitive message text. An unmatched
            ' message is logged and triggers no callback.
            Select Case message
                Case "PORT OPENED"
                    If onOpenEventHandler IsNot Nothing Then
                        onOpenEventHandler.Invoke()
                    End If
                Case "PORT CLOSED"
                    If onCloseEventHandler IsNot Nothing Then
                        onCloseEventHandler.Invoke()
                    End If
                Case "CARD PRESENT"
                    If onCardPresentEventHandler IsNot Nothing Then
                        onCardPresentEventHandler.Invoke()
                    End If
                Case "CARD REMOVED"
                    If onCardNotPresentEventHandler IsNot Nothing Then
                        onCardNotPresentEventHandler.Invoke()
                    End If
                Case "WRITE WORD WHOLE CARD EXECUTED"
                    If onDataWriteOkEventHandler IsNot Nothing Then
                        onDataWriteOkEventHandler.Invoke()
                    End If
                Case "WRITE WORD WHOLE CARD ERROR"
                    If onDataWriteKoEventHandler IsNot Nothing Then
                        onDataWriteKoEventHandler.Invoke()
                    End If
            End Select
        End If
        ' The colour saved at entry is restored after every branch, so the red or cyan choice
        ' affects only this call's output.
        Console.ForegroundColor = backupColorCode
    End Sub


    ''' <summary>
    ''' Copies exactly elements 0 to 31, so a shorter array throws IndexOutOfRangeException and
    ''' extra elements are ignored. The outcome arrives later as the write executed or write error
    ''' messages handled above, with no wait thread or timeout.
    ''' </summary>
    Sub scralbWriteRowMap(rowMapUint32() As UInt32)

        Dim i As Integer

        For i = 0 To 31
            rowMap.words(i) = rowMapUint32(i)
        Next
        serialManager.writeWholeCardRowMap(rowMap)

    End Sub


#End Region

End Class
