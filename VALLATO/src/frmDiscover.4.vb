Imports System.IO.Ports
Imports System.Data.SqlClient

Partial Public Class frmDiscover
    Inherits System.Windows.Forms.Form

    '
    ' Function:     diagnosticReport()
    '
    Public Sub diagnosticReport(ByVal msg As String)
        ' Positions below are 1-based character indexes into msg, as used by Mid. A Mid starting
        ' past the end of msg returns "", so a short reply only fails the string tests. The hex
        ' parses need their chars present.
        Dim nID As Integer
        Dim nType As Byte
        Dim stName As String
        Dim stDevice As String
        Dim nMode As Byte
        Dim stRev As String = "--"

        ' The family is a single hex digit, so nType is 0 to 15 and cases 10 to 14 are the digits
        ' A to E. msg must be at least 10 characters long, because Mid then returns "" and
        ' Byte.Parse throws on it.
        nType = Byte.Parse(Mid(msg, 10, 1), Globalization.NumberStyles.AllowHexSpecifier)
        ' nID keeps the low five bits of chars 3-4 plus one, so it is 1 to 32. For example "2B" =
        ' 43, 43 And 31 = 11, so nID = 12. Cases 4, 12 and 14 test this value, not the raw text.
        nID = (Byte.Parse(Mid(msg, 3, 2), Globalization.NumberStyles.AllowHexSpecifier) And 31) + 1
        ' The address shown in each row is the raw text of chars 7-8, not nID.
        stName = Mid(msg, 7, 2)
        stDevice = ""

        ' Only replies of the family held in dev get past here. Others return without being listed
        ' or counted. dev must already hold a hex string, since Integer.Parse throws on Nothing or
        ' on non-hex text.
        If nType <> Integer.Parse(dev, Globalization.NumberStyles.AllowHexSpecifier) Then
            Return
        End If

        Select Case nType
            Case 3
                ' Chars 11-12 pick the sub-model. For "02" the firmware fields are shown in
                ' decimal without padding. For example chars 15-16 "02" and 17-18 "20" give "FW
                ' AVE 2.32", while a minor byte of "05" gives "2.5", not "2.05".
                If Mid(msg, 11, 2) = "01" Then
                    '/*
                    '/*  MSG  (B)                                                                       <-- B = MSB byte of the ATR device list
                    '/*   |||||        +------------------------- (see note below, also)
                    '/*   |||||        |        +---------------- Program Engine Revision Level
                    '/*   CAA02EC380FF000011084000550100 ff0000 <-- Device list (B,B,L,M)
                    '/*       123456
                    '/*           |
                    '/* DEVICE ID: 53AB-LIGHT
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 53AB-LIGHT REV. " + Mid(msg, 17, 2) + " ]"
                    ' The full reply is appended to every row so fields that are not decoded can
                    ' still be read.
                    stDevice += " [ RAW: " + msg + " ]"
                ElseIf Mid(msg, 11, 2) = "02" Then
                    '/* ------------------------------------------------------------------------------
                    '/*
                    '/*  Address (Just one digit)                                      Notes (see below)
                    '/*    |||||           +------+-------------------------------------+   +----------- There must be another 11 characters if Firmware Rev is 2.31
                    '/*    CA7782BD80FF0004000000020231
                    '/*        1234567890123
                    '/*              |  |     |  +--------- Minor revision number '20'H = .32
                    '/*              |  |     +------------ Major revision number '02'H = 2.
                    '/*              |  +------------------ DALI Firmware. Rev. (01.08H = 1.08)
                    '/*              +--------------------- This is a DALI-LIGHT2 device
                    '/*
                    stDevice = " +-- [ ADD: " & stName & " ] [ 53AB-LIGHT2 ] [ FW AVE " & Convert.ToInt32(Mid(msg, 15, 2), 16) & "." & Convert.ToInt32(Mid(msg, 17, 2), 16) & " - FW DALI " & Convert.ToInt32(Mid(msg, 13, 2), 16) & " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                End If

            Case 4
                ' Family 4 is told apart by the header in chars 1-2. The "20" header also needs
                ' chars 11-12 to be "80", or nothing is listed.
                If Mid(msg, 1, 2) = "18" Then
                    '/*
                    '/*      (B)                                                                         <-- B = MSB byte of the ATR device listing bytes.
                    '/*       |||||        +------------------------- (see below)
                    '/*       |||||        |        +---------------- Program Engine Revision Level
                    '/*       1803B010000001000602 000904 000005 0D  <-- Device listing (BALRT01,L,M,S)
                    '/*         12345
                    '/*             |
                    '/* DEVICE ID: 44xABRV1
                    '/*
                    If nID = 10 Then
                        ' The revision at chars 15-16 is shown only when nID is 10. Any other
                        ' address of this header is still listed, with "--".
                        stDevice = " +-- [ ADD: " + stName + " ] [ 44x/53ABRx REV. " + Mid(msg, 15, 2) + " ]"
                        stDevice += " [ RAW: " + msg + " ]"
                    Else
                        stDevice = " +-- [ ADD: " + stName + " ] [ 44x/53ABRx REV. -- ]"
                        stDevice += " [ RAW: " + msg + " ]"
                    End If
                ElseIf Mid(msg, 1, 2) = "20" AndAlso Mid(msg, 11, 2) = "80" Then
                    '/*
                    '/*            +----------------^ (B)  <-- B = Bit3 and bit4 (see below)
                    '/*            |^^^                       NOTE: 0x04='DALI MASTER'  0x08='DMX-II MASTER'
                    '/*            |||||        +-------------------------------^ (B)  <-- Normally Bit0 = Bit7,
                    '/*            |||||        |        +------------------------^     Mid + 1 = present, = 0x10 = malfunction
                    '/*            2080F040ABAB876053AB0605020316  <-- Device listing (DALIRTR,L,S,M)
                    '/*              123 ||||
                    '/*          ^-------+-----------------------^ (BBIT)
                    '/*            ^-------+---------------------^ (RMID)
                    '/*               ^----+--------------------^ (PMID)
                    '/*
                    nMode = Byte.Parse(Mid(msg, 14, 1), Globalization.NumberStyles.AllowHexSpecifier) And 12
                    ' nMode keeps bits 2 and 3 of char 14, which is parsed as a hex digit. The
                    ' digits map as 0-3 to 0, 4-7 to 4 (DALI), 8-B to 8 (DMX-II) and C-F to 12.
                    ' A 0 or 12 lists nothing.
                    If nMode = 4 Then
                        stDevice = " +-- [ ADD: " + stName + " ] [ DALI Bus   REV. -- ]"
                        stDevice += " [ RAW: " + msg + " ]"
                    ElseIf nMode = 8 Then
                        stDevice = " +-- [ ADD: " + stName + " ] [ DMX-II Bus REV. -- ]"
                        stDevice += " [ RAW: " + msg + " ]"
                    End If
                End If

            Case 5
                ' Family 5 is listed for every reply, with no sub-model test and no revision.
                stDevice = " +-- [ ADD: " + stName + " ] [ 44xABTA    REV. -- ]"
                stDevice += " [ RAW: " + msg + " ]"

            Case 6
                If Mid(msg, 11, 2) = "01" Then
                    '/*
                    '/*      (B)   <-- B = MSB byte of the ATR device listing bytes.
                    '/*       |||||
                    '/*       |||||        <---South Aligator Clip------^NorthAligator
                    '/*       |||||        |        +------------------------^   |
                    '/*       |||||        |        |        +----------------^  |
                    '/*       1883560 1 060000 06 0202 02 02 0003 06  <-- Device listing (AI02,L,P,P,P,N,N,N,N)
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 53ABAN02   REV. " + Mid(msg, 17, 2) + " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                End If

            Case 7
                ' Family 7 is split first on the header in chars 1-2, then on chars 3-4 or char
                ' 12. A "18" header with other chars 3-4 lists nothing.
                If Mid(msg, 1, 2) = "18" Then
                    If Mid(msg, 3, 2) = "0B" Then
                        If Mid(msg, 12, 1) = "1" Then
                            '/*
                            '/*      (B)                                                                   <-- B = MSB byte of the ATR device list
                            '/*       |||||        +------------------------- (see below)
                            '/*       |||||        |        +---------------- Program Engine Revision Level
                            '/*       1803B010000001000602 000904 000005 0D  <-- Device listing (BALRT01,L,M,S)
                            '/*         12345
                            '/*             |
                            '/* DEVICE ID: 53AB-DIM
                            '/*
                            stDevice = " +-- [ ADD: " + stName + " ] [ 53AB-DIM   REV. " + Mid(msg, 17, 2) + " ]"
                            stDevice += " [ RAW: " + msg + " ]"
                        End If
                    ElseIf Mid(msg, 3, 2) = "0A" Then
                        If Mid(msg, 12, 1) = "1" Then
                            '/*
                            '/*                (B)
                            '/*                 |
                            '/*                 +-----------------------  <-- Program Engine Revision Level
                            '/*       1823B0A0B7834007000000 120802 0C  <-- Digital Indication and Control
                            '/*                   123456
                            '/*                       |||||        +----^
                            '/*                       |||||        +----^
                            '/*                       4xRVTOC2x11x11D0D10   <-- Digital Indication and Control
                            '/*                       XXXXX2X123   1         <-- 44xABDI   REV. 32
                            '/*                       |||||            |
                            '/*                       |||||            +-------<-- Program Engine Revision Level
                            '/*                       |||||                +-<- A/D #1
                            '/*                       |||||                 +<- A/D #2
                            '/*                       |||||                  +<- NOT USED
                            '/*                       |||||                   +<- NOT USED
                            '/*                 DEVICE ID: 44xABDI
                            '/*
                            stDevice = " +-- [ ADD: " + stName + " ] [ 44xABDI    REV. " + Mid(msg, 17, 2) + " ]"
                            stDevice += " [ RAW: " + msg + " ]"
                        ElseIf Mid(msg, 12, 1) = "5" Then
                            '/*
                            '/*                (B)
                            '/*                 |
                            '/*                 +-----------------------  <-- Program Engine Revision Level
                            '/*       1823B4A14001000F00000129D108 1A0016  <-- Digital Control Relay Dimming
                            '/*             123456
                            '/*                 |||||        +-------------------------------^ <-- A/D Automan test byte.
                            '/*                 |||||        +------------------------------^
                            '/*       4xRVTOC3x11x11D0D10  <-- Digital Control Relay Dimming
                            '/*       XXXXX35123    5
                            '/*                 |      |
                            '/*                 | [ A/D TESTS ]
                            '/*                 +------------------------- <-- Program Engine Revision Level
                            '/*                         +--------------- <-- DEVICE ID: 44xABRV1
                            '/*
                            stDevice = " +-- [ ADD: " + stName + " ] [ 44xABRV1   REV. " + Mid(msg, 17, 2) + " ]"
                            ' A char 12 of "5" is labelled 44xABRV1 here with a revision. Under
                            ' the "20" header below, the same char gives 44xABRV1 without one.
                            stDevice += " [ RAW: " + msg + " ]"
                        End If
                    End If
                ElseIf Mid(msg, 1, 2) = "20" Then
                    ' Within the "20" header, a char 12 of "0" needs chars 15-16 to be "11" (DALI)
                    ' or "21" (DMX-II). Any other value falls to the tests below, which all need
                    ' char 12 to be "2" to "5", so nothing is listed.
                    If (Mid(msg, 12, 1) = "0") And ((Mid(msg, 15, 2) = "11") Or (Mid(msg, 15, 2) = "21")) Then
                        '/*
                        '/*       |||||      <-- Note in BAS Devices, Bit 6 + Bit 7 = "10" for REV 30+
                        '/*       |||||+--<-- Bit 5 - 1 = MODULES PRESENT
                        '/*       |||||    +- Bit 3 - 1 = MODULES MALFUNCTIONING
                        '/*       200002 11 001000 120802 0201 02 0A 04  <-- Device listing (DMXR02,S,M)
                        '/*             12 |
                        '/*
                        If Mid(msg, 15, 2) = "11" Then '/* 0x11
                            stDevice = " +-- [ ADD: " + stName + " ] [ DALI Bus   REV. -- ]"
                            stDevice += " [ RAW: " + msg + " ]"
                        ElseIf Mid(msg, 15, 2) = "21" Then '/* 0x21
                            stDevice = " +-- [ ADD: " + stName + " ] [ DMX-II Bus REV. -- ]"
                            stDevice += " [ RAW: " + msg + " ]"
                        End If
                    ElseIf Mid(msg, 12, 1) = "2" Then
                        stDevice = " +-- [ ADD: " + stName + " ] [ 44xABRT01  REV. -- ]"
                        stDevice += " [ RAW: " + msg + " ]"
                    ElseIf Mid(msg, 12, 1) = "3" Then
                        stDevice = " +-- [ ADD: " + stName + " ] [ 44xABRS1/2 REV. -- ]"
                        stDevice += " [ RAW: " + msg + " ]"
                    ElseIf Mid(msg, 12, 1) = "4" Then
                        stDevice = " +-- [ ADD: " + stName + " ] [ 44xABRF1   REV. -- ]"
                        stDevice += " [ RAW: " + msg + " ]"
                    ElseIf Mid(msg, 12, 1) = "5" Then
                        stDevice = " +-- [ ADD: " + stName + " ] [ 44xABRV1   REV. -- ]"
                        stDevice += " [ RAW: " + msg + " ]"
                    End If
                End If

            Case 8
                ' Family 8 is likewise always listed, without a revision.
                stDevice = " +-- [ ADD: " + stName + " ] [ 53AB-ECO       REV. -- ]"
                stDevice += " [ RAW: " + msg + " ]"

            Case 10
                ' Chars 11-12 pick the IR or IRT model. Any other value lists nothing.
                If Mid(msg, 11, 2) = "01" Then
                    '/*
                    '/*                (B)
                    '/*                 |
                    '/*                 +-----------------------  <-- Program Engine Revision Level
                    '/*       1876EC9980FF00D3F6810700 F8E031 17  <-- Device listing (BALAIR,L,M,S)
                    '/*             123456
                    '/*                 |
                    '/*          DEVICE ID: 44xAB-IR
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 44xAB-IR   REV. " + Mid(msg, 17, 2) + " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                ElseIf Mid(msg, 11, 2) = "02" Then
                    '/*
                    '/*                (B)
                    '/*                 |
                    '/*                 +-----------------------  <-- Program Engine Revision Level
                    '/*       18727C9D80FF00045C27010288 81C107 11  <-- Device listing (BALAIR,L,M,S)
                    '/*            123456
                    '/*                 |
                    '/*         DEVICE ID: 44xAB-IRT
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 44xAB-IRT  REV. " + Mid(msg, 17, 2) + " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                End If

            Case 11
                If Mid(msg, 12, 1) = "0" Then
                    '/*
                    '/*            (B)     <-- B = MSB byte of ATR bytes.
                    '/*             |||||        +------------------------- (see below)
                    '/*             |||||        |        +---------------- Revision (42H = REV. 2.0A)
                    '/*             1876EC9980FF00D3F6810700 F8E031 17  <-- Device listing (BALAIR,L,M,S)
                    '/*           123
                    '/*             |
                    '/*          DEVICE ID: 44XAB-LE
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 44XAB-LE REV. " + Mid(msg, 19, 2) + "." + Mid(msg, 17, 2) + " ]"
                    ' The revision is printed with chars 19-20 first and chars 17-18 second, both
                    ' as raw hex text. For example 17-18 "0A" and 19-20 "02" show "02.0A".
                    stDevice += " [ RAW: " + msg + " ]"
                ElseIf Mid(msg, 12, 1) = "1" Then
                    '/*
                    '/*             (B)
                    '/*              |||||        +-----------------------^      <-- MAJOR REV (Bit 7 + 1 = 2, so 2.X)
                    '/*              |||||        +---------------------^        <-- MINOR REV (Bit 6 + 1 = 0xAH 0110.1010 = 0xD + 1 = A
                    '/*             1886F6B480FF0031D7254002020900 662136 11  <-- Device listing (BALRT01,L,M,S)
                    '/*           123
                    '/*             |
                    '/*          DEVICE ID: 442ABTC-LE
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 442ABTC-LE REV. " + Mid(msg, 19, 2) + "." + Mid(msg, 17, 2) + " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                ElseIf Mid(msg, 12, 1) = "2" Then
                    '/*
                    '/*             (B)
                    '/*              |||||        +-----------------------^      <-- MAJOR REV (Bit 7 + 1 = 4, so 4.X)
                    '/*              |||||        +---------------------^        <-- MINOR REV (Bit 6 + 1 = 0xEA
                    '/*                          1886D4EA80FF0074787A3801013F00 EC7A01 1B  <-- Device listing (BALRT01,L,M,S)
                    '/*           123
                    '/*             |
                    '/*          DEVICE ID: 44XAB-LI
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 44XAB-LI REV. " + Mid(msg, 19, 2) + "." + Mid(msg, 17, 2) + " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                End If

            Case 12
                ' Only addresses 10 and 12 are recognised. Other addresses of this family are not
                ' listed.
                If nID = 10 Then
                    '/*
                    '/*              (B)
                    '/*               |||||        +------------------------- (see below)
                    '/*               |||||        |        +---------------- Revision (33H = REV. 3.03)
                    '/*                           1883BD7E800FF002530300615007 133015 1E    <-- Device listing (BALMT03B,L,M,S)
                    '/*             123456
                    '/*                   |
                    '/*         DEVICE ID: 44xABTM03Bx
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 44xABTM03Bx REV. " + Mid(msg, 16, 1) + " ]"
                    ' For this sub-model only the single char 16 is shown as the revision.
                    stDevice += " [ RAW: " + msg + " ]"
                ElseIf nID = 12 Then
                    '/*
                    '/*              (B)
                    '/*               |||||        +------------------------- (see below)
                    '/*               |||||        |        +---------------- Revision (00AH = REV. 0.10)
                    '/*                           1883BD7E800FF002530300615007 133015 1E    <-- Device listing (BALMT03B,L,M,S)
                    '/*             123456
                    '/*                   |
                    '/*         DEVICE ID: 442xABCRTC
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 442xABCRTC REV. " + Mid(msg, 17, 2) + Mid(msg, 19, 2) + " ]"
                    ' The two revision fields are joined with no separator. For example "00" and
                    ' "0A" show "000A".
                    stDevice += " [ RAW: " + msg + " ]"
                End If

            Case 13
                If Mid(msg, 12, 1) = "1" Then
                    '/*
                    '/*      (B) - MSB of the ATR bytes containing device listing.
                    '/*       |||||     +------------------------------------------- from ASCII "0" to "2"
                    '/*       |||||     |                +--------------------------- (see below)
                    '/*       |||||     |                |       +------------------- Revision level (0x11 = REV. 1.1)
                    '/*       1843B31B5007BC00001101120701 121411 12  <-- Devide ID (L,P,M,S)
                    '/*             123
                    '/*               |
                    '/*          DEVICE ID: 53ABRTM-PV
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 53ABRTM-PV REV. " + Mid(msg, 17, 2) + " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                ElseIf Mid(msg, 12, 1) = "2" Then
                    '/*
                    '/*      (B) - MSB of the ATR bytes containing device listing.
                    '/*       |||||     +------------------------------------------- from ASCII "0" to "2"
                    '/*       |||||     |                +--------------------------- (see below)
                    '/*       |||||     |                |       +------------------- Revision level (0x11 = REV. 1.1)
                    '/*       1843B31B50072819001101120701 111311 11  <-- Device ID (L,P,M,S)
                    '/*             123
                    '/*               |
                    '/*          DEVICE ID: 53ABRTM-FC
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 53ABRTM-FC REV. " + Mid(msg, 17, 2) + " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                End If

            Case 14
                ' Only address 10 is listed for this family. Other addresses return with nothing
                ' added.
                If nID = 10 Then
                    '/*
                    '/*              (B)
                    '/*               |||||        +------------------------- (see below)
                    '/*               |||||        |        +---------------- Revision (11H = REV. 1.1)
                    '/*                           1883C06D30C0E4000D1125110D00 041329 0F    <-- Device listing (BALRTZST01,L,M,S)
                    '/*             123456
                    '/*                   |
                    '/*         DEVICE ID: 44xABTx
                    '/*
                    stDevice = " +-- [ ADD: " + stName + " ] [ 44xABTx    REV. " + Mid(msg, 15, 2) + " ]"
                    stDevice += " [ RAW: " + msg + " ]"
                End If

            End Select

        ' stDevice is still "" when a family has no case or none of its sub-tests match. Such a
        ' reply adds no row, does not move rowIdx and is not counted. Every built entry is far
        ' longer than one character.
        If stDevice.Length > 1 Then
            lstPlantDevices.Items.Add(stDevice)

            iDiscovered += 1
            ' Items.Add appends, so Count - 1 is the row just added.
            rowIdx = lstPlantDevices.Items.Count - 1
        End If
    End Sub

End Class
