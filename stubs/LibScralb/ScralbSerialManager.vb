' STAND-IN for LibScralb, the maker's library for its USB card reader/programmer (not served by any
' registry), together with the reader and a card on it. Only the types and members the program calls.
' The reader sits on the port named by the environment variable LIBSCRALB_PORT (default COM5); the
' card's memory of 32 words is the text file named by LIBSCRALB_CARD_FILE (default LibScralbCard.txt
' in the temp folder), one word per line as 8 hex digits, word 0 first; missing lines read as 0. A
' card is on the reader while that file exists. Words 0-2 are the card's read-only header (word 0 its
' serial number): a write changes words 3-31 only.
Imports System.IO
Imports System.Threading

''' <summary>
''' The stand-in's settings, read from the environment.
''' </summary>
Public Class ScralbStandInSettings
    Public Shared ReadOnly Property portName As String
        Get
            Dim value As String = Environment.GetEnvironmentVariable("LIBSCRALB_PORT")
            Return If(String.IsNullOrEmpty(value), "COM5", value)
        End Get
    End Property

    Public Shared ReadOnly Property cardFile As String
        Get
            Dim value As String = Environment.GetEnvironmentVariable("LIBSCRALB_CARD_FILE")
            Return If(String.IsNullOrEmpty(value), Path.Combine(Path.GetTempPath(), "LibScralbCard.txt"), value)
        End Get
    End Property
End Class

Public Enum ScralbCommandType
    CMD_TYPE_STATUS
    CMD_TYPE_READ_CARD
    CMD_TYPE_WRITE_CARD
    CMD_TYPE_GET_CARD_VERSION
End Enum

''' <summary>
''' operationResult is a boxed Integer: 1 done, 0 failed. dataResult is the ScralbCardData of a read.
''' </summary>
Public Delegate Sub ScralbCommandResultEventHandler(commandType As ScralbCommandType, operationResult As Object, dataResult As Object, message As String)

''' <summary>
''' The serial link to the reader. The reader's answers come back on the manager's own thread
''' through the handlers given to addEventHandler.
''' </summary>
Public Class ScralbSerialManager
    Const WORDS_NUMBER As Integer = 32
    Const READ_ONLY_WORDS As Integer = 3

    Dim portName As String
    Dim handlers As ScralbCommandResultEventHandler
    Dim debug As Boolean
    Dim readerThread As Thread
    Dim running As Boolean
    Dim readRequest As Boolean
    Dim wordsToWrite As UInt32()

    Public Sub New(portName As String, baudRate As Integer, dataBits As Integer, parity As Char, stopBits As Integer)
        Me.portName = portName
    End Sub

    Public Shared Function getVersion() As String
        Return GetType(ScralbSerialManager).Assembly.GetName().Version.ToString()
    End Function

    Public Sub addEventHandler(handler As ScralbCommandResultEventHandler)
        handlers = CType([Delegate].Combine(handlers, handler), ScralbCommandResultEventHandler)
    End Sub

    Public Sub setDebug(debug As Boolean)
        Me.debug = debug
    End Sub

    ''' <summary>
    ''' Opens the port: only the reader's own port opens.
    ''' </summary>
    Public Sub start()
        If running Then Exit Sub
        If Not String.Equals(portName, ScralbStandInSettings.portName, StringComparison.OrdinalIgnoreCase) Then
            raiseResult(ScralbCommandType.CMD_TYPE_STATUS, 0, Nothing, "PORT OPEN ERROR")
            Exit Sub
        End If
        running = True
        readerThread = New Thread(AddressOf readerLoop)
        readerThread.IsBackground = True
        readerThread.Start()
    End Sub

    Public Sub [stop]()
        If Not running Then Exit Sub
        running = False
        readerThread.Join()
    End Sub

    Public Function isCardPresent() As Boolean
        Return File.Exists(ScralbStandInSettings.cardFile)
    End Function

    ''' <summary>
    ''' The card is read on the manager's thread; the result comes through the handlers.
    ''' </summary>
    Public Sub readEntireCard()
        readRequest = True
    End Sub

    Public Sub writeWholeCardRowMap(rawMap As ScralbRawMap)
        wordsToWrite = CType(rawMap.words.Clone(), UInt32())
    End Sub

    Private Sub readerLoop()
        Dim cardPresent As Boolean = False
        raiseResult(ScralbCommandType.CMD_TYPE_STATUS, 1, Nothing, "PORT OPENED")
        Do While running
            If isCardPresent() <> cardPresent Then
                cardPresent = Not cardPresent
                raiseResult(ScralbCommandType.CMD_TYPE_STATUS, 1, Nothing, If(cardPresent, "CARD PRESENT", "CARD REMOVED"))
            End If
            If readRequest Then
                readRequest = False
                Try
                    Dim rawMap As New ScralbRawMap()
                    rawMap.words = readCardWords()
                    raiseResult(ScralbCommandType.CMD_TYPE_READ_CARD, 1, New ScralbCardData(rawMap), "READ ENTIRE CARD EXECUTED")
                Catch ex As Exception
                    raiseResult(ScralbCommandType.CMD_TYPE_READ_CARD, 0, Nothing, "READ ENTIRE CARD ERROR")
                End Try
            End If
            If wordsToWrite IsNot Nothing Then
                Dim words As UInt32() = wordsToWrite
                wordsToWrite = Nothing
                Try
                    Dim cardWords As UInt32() = readCardWords()
                    Array.Copy(words, READ_ONLY_WORDS, cardWords, READ_ONLY_WORDS, WORDS_NUMBER - READ_ONLY_WORDS)
                    File.WriteAllLines(ScralbStandInSettings.cardFile, Array.ConvertAll(cardWords, Function(word) word.ToString("X8")))
                    raiseResult(ScralbCommandType.CMD_TYPE_WRITE_CARD, 1, Nothing, "WRITE WORD WHOLE CARD EXECUTED")
                Catch ex As Exception
                    raiseResult(ScralbCommandType.CMD_TYPE_WRITE_CARD, 0, Nothing, "WRITE WORD WHOLE CARD ERROR")
                End Try
            End If
            Thread.Sleep(100)
        Loop
        raiseResult(ScralbCommandType.CMD_TYPE_STATUS, 1, Nothing, "PORT CLOSED")
    End Sub

    ''' <summary>
    ''' Throws when no card is on the reader or a line is no hex word.
    ''' </summary>
    Private Function readCardWords() As UInt32()
        Dim lines As String() = File.ReadAllLines(ScralbStandInSettings.cardFile)
        Dim words(WORDS_NUMBER - 1) As UInt32
        For i As Integer = 0 To Math.Min(lines.Length, WORDS_NUMBER) - 1
            words(i) = Convert.ToUInt32(lines(i).Trim(), 16)
        Next
        Return words
    End Function

    Private Sub raiseResult(commandType As ScralbCommandType, operationResult As Integer, dataResult As Object, message As String)
        If debug Then Console.WriteLine("[LibScralb " & portName & "] " & commandType.ToString() & " " & message)
        If handlers IsNot Nothing Then handlers.Invoke(commandType, operationResult, dataResult, message)
    End Sub
End Class

''' <summary>
''' The reader's keys. The stand-in reader has none, so start has nothing to listen to.
''' </summary>
Public Class ScralbKeyboardManager
    Dim serialManager As ScralbSerialManager

    Public Sub New(serialManager As ScralbSerialManager)
        Me.serialManager = serialManager
    End Sub

    Public Sub start()
    End Sub
End Class
