' STAND-IN for LibScralb's card map and decoded card (see ScralbSerialManager.vb). The layout is the one
' frmGestioneCard writes (btnWriteCard_Click), so a card reads back as it was written:
'   word 0   serial number
'   word 3   bits 28-31 sub-plant - 1, 24-27 floor - 1, 16-23 room - 1, 0-15 plant code
'   word 4   bits 24-31 card type, 16-23 sub-plant (staff: sub-plant mask), 0-15 guest number
'   word 5   valid to, BCD YY MM DD hh (FFFFFFFF: no date); master cards: bits 24-31 pay areas - 1,
'            0-7 common areas - 1, each number written as its decimal digits read as hex
'   word 6   valid from, as word 5
'   word 13  staff floor (zone) mask
'   word 18  common-area mask (staff: service-room mask in bits 16-31)
'   word 24-31 pay areas 1-8: BCD YY MM DD of the validity end, credits in bits 0-7
Imports System.Globalization

Public Class ScralbRawMap
    Public words As UInt32() = New UInt32(31) {}
End Class

Public Class ScralbCardData
    Public Const CARD_TYPE_UNASSIGNED As Integer = 0
    Public Const CARD_TYPE_GUEST As Integer = 1
    Public Const CARD_TYPE_WAITRESS As Integer = 2
    Public Const CARD_TYPE_MAINTENANCE As Integer = 3
    Public Const CARD_TYPE_PASSE_PARTOUT As Integer = 4
    Public Const CARD_TYPE_SUPER_GUEST As Integer = 5
    Public Const CARD_TYPE_MASTER As Integer = 6
    Public Const CARD_TYPE_SUBMASTER As Integer = 7
    Public Const CARD_TYPE_ERASER As Integer = 8
    ''' <summary>
    ''' A guest card whose number was forced (frmGestioneCard writes type "81" for it).
    ''' </summary>
    Public Const CARD_TYPE_NOT_READ As Integer = &H81

    Public rawMap As ScralbRawMap
    Public cardType As Integer
    Public cardSerialNumber As UInteger
    Public plantCode, subPlantCode, floorNumber, roomNumber, guestNumber As Integer
    Public cardValidityFrom, cardValidityTo As Date
    Public commonAreasAbilBitmap As UInteger
    Public serviceFloorsAbilBitmap, serviceSubPlantsAbilBitmap As Integer
    Public masterCommonAreaConfigured, masterPayAreaConfigured As Integer
    Public payArea1Credits, payArea2Credits, payArea3Credits, payArea4Credits, payArea5Credits, payArea6Credits, payArea7Credits, payArea8Credits As Integer
    Public payArea1ValidityTo, payArea2ValidityTo, payArea3ValidityTo, payArea4ValidityTo, payArea5ValidityTo, payArea6ValidityTo, payArea7ValidityTo, payArea8ValidityTo As Date

    Public Sub New(rawMap As ScralbRawMap)
        Dim words As UInt32() = rawMap.words
        Me.rawMap = rawMap
        cardSerialNumber = words(0)
        plantCode = CInt(words(3) And &HFFFFUI)
        roomNumber = CInt((words(3) >> 16) And &HFFUI) + 1
        floorNumber = CInt((words(3) >> 24) And &HFUI) + 1
        subPlantCode = CInt(words(3) >> 28) + 1
        cardType = CInt(words(4) >> 24)
        serviceSubPlantsAbilBitmap = CInt((words(4) >> 16) And &HFFUI)
        guestNumber = CInt(words(4) And &HFFFFUI)
        cardValidityTo = bcdDate(words(5), "yyMMddHH")
        cardValidityFrom = bcdDate(words(6), "yyMMddHH")
        masterPayAreaConfigured = decimalDigits((words(5) >> 24) + 1UI)
        masterCommonAreaConfigured = decimalDigits((words(5) And &HFFUI) + 1UI)
        serviceFloorsAbilBitmap = CInt(words(13) And &HFFFFUI)
        commonAreasAbilBitmap = words(18)
        payArea1Credits = CInt(words(24) And &HFFUI) : payArea1ValidityTo = bcdDate(words(24) >> 8, "yyMMdd")
        payArea2Credits = CInt(words(25) And &HFFUI) : payArea2ValidityTo = bcdDate(words(25) >> 8, "yyMMdd")
        payArea3Credits = CInt(words(26) And &HFFUI) : payArea3ValidityTo = bcdDate(words(26) >> 8, "yyMMdd")
        payArea4Credits = CInt(words(27) And &HFFUI) : payArea4ValidityTo = bcdDate(words(27) >> 8, "yyMMdd")
        payArea5Credits = CInt(words(28) And &HFFUI) : payArea5ValidityTo = bcdDate(words(28) >> 8, "yyMMdd")
        payArea6Credits = CInt(words(29) And &HFFUI) : payArea6ValidityTo = bcdDate(words(29) >> 8, "yyMMdd")
        payArea7Credits = CInt(words(30) And &HFFUI) : payArea7ValidityTo = bcdDate(words(30) >> 8, "yyMMdd")
        payArea8Credits = CInt(words(31) And &HFFUI) : payArea8ValidityTo = bcdDate(words(31) >> 8, "yyMMdd")
    End Sub

    ''' <summary>
    ''' The BCD digits are the hex digits of the value, the year counted from 2000; no valid date
    ''' (e.g. FFFFFFFF or 0) gives New Date(), the program's "not set".
    ''' </summary>
    Private Shared Function bcdDate(value As UInt32, format As String) As Date
        Dim result As Date
        If Not Date.TryParseExact("20" & value.ToString("X" & format.Length), "yy" & format, CultureInfo.InvariantCulture, DateTimeStyles.None, result) Then
            result = New Date()
        End If
        Return result
    End Function

    ''' <summary>
    ''' The number whose decimal digits are the value's hex digits (&H32 gives 32).
    ''' </summary>
    Private Shared Function decimalDigits(value As UInt32) As Integer
        Return CInt((value >> 4) * 10 + (value And &HFUI))
    End Function
End Class
