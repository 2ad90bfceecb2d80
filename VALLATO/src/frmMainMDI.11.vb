' Builds an offline programming frame for one device from the values shown on the details and
' modules forms, and appends it as a text row to the progOffline list instead of sending it. The
' device code read from details picks the parameter count and the two count bytes msg(1) and
' msg(10). Per-channel address and function pairs follow, then parameter bytes decoded from the
' hex string returned by programChParams. Each byte is inverted in place and summed into a
' two-byte checksum, while the list row shows hex that is the bitwise complement of what msg ends
' up holding. askDummyProg is reset on both outcomes.
Imports System
Imports System.IO.Ports
Imports System.Globalization
Imports WebSocketSharp


Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form


#Region "Sub Forms"


    'lista codici UABC
    Public Const UABC_444ABT2XXV0 As Integer = 32788


#End Region

    ''' <summary>
    ''' Returns True once a row has been added and btnProgOff enabled, or False when a two- or
    ''' three-module TCW device gets "0" from programChParams.
    ''' </summary>
    Public Function dummyProgram() As Boolean
        Dim uabc As Integer
        Dim result As Boolean
        Dim idx As Integer
        Dim i As Integer
        Dim nibble As Byte
        Dim checksum As Integer
        Dim nrParams As Integer
        Dim nrChan As Integer
        Dim nrFunz As Integer
        Dim extra As Integer
        ' Holds indices 0 to 31, so the header, channel pairs, parameter bytes and the two
        ' checksum bytes must all fit in 32 bytes.
        Dim msg(31) As Byte
        Dim sHex As String
        Dim sItem As String
        Dim sParams As String

        msg(0) = 104
        ' The label holds the code as hex digits, so "8014" parses to 32788.
        uabc = Integer.Parse(details.lblUABC.Text, NumberStyles.AllowHexSpecifier)
        nrChan = Integer.Parse(details.lblCanali.Text)
        nrFunz = Integer.Parse(details.lblFunzioni.Text)

        ' These fixed counts override lblParametri for the listed codes.
        If uabc = UABC_44xABTM03B Or uabc = UABC_THERMO_IOT Or uabc = UABC_44xABTM03C Or uabc = UABC_THERMO_AVEBUS_IOT_LIKE Then
            nrParams = 11
        ElseIf uabc = UABC_ABAN02 Then
            nrParams = 7
        ElseIf uabc = UABC_44xABRTM_PV Or uabc = UABC_44xABRTM_PV_V2 Or uabc = UABC_ABRTM_PV Or uabc = UABC_ABRTM_PV_V2 Then
            nrParams = 4
        ElseIf uabc = 6 Or uabc = UABC_44_ABDI Or uabc = UABC_44_ABDI_V1 Then
            nrParams = 5
        Else
            nrParams = Integer.Parse(details.lblParametri.Text)
        End If

        If uabc = UABC_442ABTC6 Or uabc = UABC_44_ABT6S Or uabc = UABC_442ABTC6V1 Or uabc = UABC_44_ABT6SV1 Then
            ' For these models the channel count comes from lblChannels, replacing the value read
            ' from lblCanali.
            nrChan = Integer.Parse(details.lblChannels.Text)
            ' A True comparison converts to -1 and Abs turns it into 1, so extra is 1 above four
            ' channels. With 6 channels msg(1) is 16+12+1=29 and msg(10) is 5.
            extra = CInt(nrChan > 4)
            extra = Math.Abs(extra)
            msg(1) = CByte(16 + 2 * nrChan + extra)
            msg(10) = CByte(4 + extra)
            AvePrgMsg.NrChan = CByte(nrChan)
            AvePrgMsg.NrByteParam = CByte(4 + extra)
        ElseIf uabc = UABC_442ABT4R2_4TX Or uabc = UABC_442ABT4R2_4TXV1 Then
            ' One parameter per channel is dropped, and the +1 in both counts covers the extra
            ' byte that idx skips over before the checksum.
            nrParams = nrParams - 1
            msg(1) = CByte(12 + 2 * nrChan + nrParams * nrChan + 1)
            msg(10) = CByte(nrChan * nrParams + 1)
            msg(27) = Convert.ToByte(Strings.Right("00" & Hex(modules.cmbParam3Ch1.SelectedValue), 2), 16)
        ElseIf uabc = UABC_53ABRTM_PV Or uabc = UABC_53ABRTM_PV_V2 Then
            msg(1) = 31
            msg(10) = 11
        ElseIf uabc = UABC_444ABT2XXV1 Or uabc = UABC_444ABT2XXV0 Or uabc = UABC_44_ABT21V1 Then
            msg(1) = CByte(12 + 2 * nrChan + 5)
            msg(10) = 5
        ElseIf uabc = UABC_44_ABT4V1 Then
            msg(1) = CByte(12 + 2 * nrChan + 9)
            msg(10) = 9
        ElseIf uabc = UABC_44ABIN06 Then
            msg(1) = 30
            msg(10) = 6
        ElseIf uabc = UABC_442002W Then
            msg(1) = 16
            msg(10) = 2
        ElseIf uabc = UABC_44074W Then
            msg(1) = 18
            msg(10) = 4
        ElseIf uabc = UABC_44XABR1S Then
            msg(1) = 19
            msg(10) = 5
        ElseIf uabc = UABC_53ABM3S_TRI Then
            msg(1) = 18
            msg(10) = 4
        ElseIf uabc = UABC_53ABC3S_MONO Then
            msg(1) = 31
            msg(10) = 13
        ElseIf uabc = UABC_53ABC3S_TRIFASE Then
            msg(1) = 29
            msg(10) = 15
        ElseIf uabc = UABC_53ABM3S_MONO Then
            msg(1) = 29
            msg(10) = 11
        ElseIf uabc = UABC_44xABTMSO Then
            msg(1) = 23
            msg(10) = 9
        ElseIf uabc = UABC_44xABTMSO_V2 Then
            msg(1) = 27
            msg(10) = 13
        ElseIf uabc = UABC_44XAB_LE Or uabc = UABC_442ABTC_LE Or uabc = UABC_44XAB_LI Then
            msg(1) = 19
            msg(10) = 5
        ElseIf uabc = UABC_442TCW3MODULI Or uabc = UABC_442TCW2MODULI Then
            msg(1) = 31
            msg(10) = 17
        ElseIf uabc = UABC_53ECOR16A_W Or uabc = UABC_53ABR1S Then
            msg(1) = 19
            msg(10) = 5
        ElseIf uabc = UABC_DIMMER_IOT Then
            msg(1) = 22
            msg(10) = 8
        ElseIf uabc = UABC_53ABRTM_AFC Then
            msg(1) = 19
            msg(10) = 5
        Else
            ' Generic sizing: 2 channels with 3 parameters each give msg(1)=12+4+6=22 and
            ' msg(10)=6.
            msg(1) = CByte(12 + 2 * nrChan + nrParams * nrChan)
            msg(10) = CByte(nrChan * nrParams)
        End If

        ' Packs the high and low address nibbles into one byte, so 2 and 5 give 37 (hex 25).
        msg(2) = CByte(modules.AddHCh1.Value * 16 + modules.AddLCh1.Value)
        msg(3) = 1
        msg(4) = CByte(Integer.Parse(details.lblTypeVal.Text, NumberStyles.AllowHexSpecifier) * 16)
        msg(5) = 153
        ' Splits the device code big-endian: 32788 gives 128 and 20.
        msg(6) = CByte(uabc \ 256)
        msg(7) = CByte(uabc Mod 256)
        msg(8) = CByte(nrChan)
        msg(9) = CByte(nrFunz)
        msg(11) = CByte(modules.AddHCh1.Value * 16 + modules.AddLCh1.Value)
        msg(12) = CByte(modules.cmbFunzioneCh1.SelectedValue)
        idx = 13

        ' Each channel after the first adds an address and function pair, so with 8 channels idx
        ' reaches 27.
        If nrChan > 1 Then
            msg(idx) = CByte(modules.AddHCh2.Value * 16 + modules.AddLCh2.Value)
            msg(idx + 1) = CByte(modules.cmbFunzioneCh2.SelectedValue)
            idx = idx + 2
        End If
        If nrChan > 2 Then
            msg(idx) = CByte(modules.AddHCh3.Value * 16 + modules.AddLCh3.Value)
            msg(idx + 1) = CByte(modules.cmbFunzioneCh3.SelectedValue)
            idx = idx + 2
        End If
        If nrChan > 3 Then
            msg(idx) = CByte(modules.AddHCh4.Value * 16 + modules.AddLCh4.Value)
            msg(idx + 1) = CByte(modules.cmbFunzioneCh4.SelectedValue)
            idx = idx + 2
        End If
        If nrChan > 4 Then
            msg(idx) = CByte(modules.AddHCh5.Value * 16 + modules.AddLCh5.Value)
            msg(idx + 1) = CByte(modules.cmbFunzioneCh5.SelectedValue)
            idx = idx + 2
        End If
        If nrChan > 5 Then
            msg(idx) = CByte(modules.AddHCh6.Value * 16 + modules.AddLCh6.Value)
            msg(idx + 1) = CByte(modules.cmbFunzioneCh6.SelectedValue)
            idx = idx + 2
        End If
        If nrChan > 6 Then
            msg(idx) = CByte(modules.AddHCh7.Value * 16 + modules.AddLCh7.Value)
            msg(idx + 1) = CByte(modules.cmbFunzioneCh7.SelectedValue)
            idx = idx + 2
        End If
        If nrChan > 7 Then
            msg(idx) = CByte(modules.AddHCh8.Value * 16 + modules.AddLCh8.Value)
            msg(idx + 1) = CByte(modules.cmbFunzioneCh8.SelectedValue)
            idx = idx + 2
        End If

        sParams = programChParams(uabc, nrChan, nrParams, CInt(modules.cmbFunzioneCh1.SelectedValue), CInt(modules.cmbFunzioneCh2.SelectedValue), CInt(modules.cmbFunzioneCh3.SelectedValue), CInt(modules.cmbFunzioneCh4.SelectedValue), CInt(modules.cmbFunzioneCh5.SelectedValue), CInt(modules.cmbFunzioneCh6.SelectedValue), CInt(modules.cmbFunzioneCh7.SelectedValue), CInt(modules.cmbFunzioneCh8.SelectedValue))

        ' A "0" reply for the TCW module devices means there are no parameters to program, so no
        ' row is added.
        If sParams = "0" And (uabc = UABC_442TCW3MODULI Or uabc = UABC_442TCW2MODULI) Then
            askDummyProg = 0
            result = False
        Else
            ' Decodes the string two characters at a time: a digit minus 48 is 0 to 9, and an
            ' uppercase A to F minus 55 is 10 to 15, so "3C" becomes 60. A trailing odd character
            ' is ignored.
            For i = 1 To Len(sParams) - 1 Step 2
                nibble = CByte(Asc(Mid(sParams, i, 1)) - 48)
                If nibble > 9 Then nibble = CByte(nibble - 7)
                nibble = CByte(nibble * 16)
                msg(idx) = nibble
                nibble = CByte(Asc(Mid(sParams, i + 1, 1)) - 48)
                If nibble > 9 Then nibble = CByte(nibble - 7)
                msg(idx) += nibble
                idx = idx + 1
            Next

            ' The test uses AvePrgMsg.AVECode, not uabc, to decide whether the extra byte is
            ' counted.
            If AvePrgMsg.AVECode = UABC_442ABT4R2_4TX Or AvePrgMsg.AVECode = UABC_442ABT4R2_4TXV1 Then idx = idx + 1

            checksum = 0
            sHex = ""
            ' The checksum adds the complement of each byte, so msg(0)=104 contributes 151. sHex
            ' records each byte before it is inverted in place.
            For i = 1 To idx
                checksum = checksum + (Not msg(i - 1))
                sHex &= Strings.Right("00" & Hex(msg(i - 1)), 2)
                msg(i - 1) = Not msg(i - 1)
            Next

            ' The checksum bytes are stored without inversion, so their complements go into sHex
            ' to keep the whole row the complement of msg.
            msg(idx) = CByte(checksum \ 256)
            msg(idx + 1) = CByte(checksum Mod 256)
            idx = idx + 2
            sHex &= Strings.Right("00" & Hex(Not msg(idx - 2)), 2)
            sHex &= Strings.Right("00" & Hex(Not msg(idx - 1)), 2)
            ' Padding and then truncating forces the hex column to exactly 64 characters.
            sHex &= Space(64)
            sHex = Strings.Left(sHex, 64)

            ' The item name is padded or cut to 16 characters so the table columns line up.
            sItem = progOffline.lblItem.Text & Space(16)
            sItem = Strings.Left(sItem, 16)

            progOffline.lstProgMsg.Items.Insert(progOffline.lstProgMsg.Items.Count, "| [ ] | " & sItem & " | " & progOffline.sDescr(0) & " | " & progOffline.sDescr(1) & " | " & progOffline.sDescr(2) & " | " & progOffline.sDescr(3) & " | " & progOffline.sDescr(4) & " | " & progOffline.sDescr(5) & " | " & sHex & " |")
            progOffline.lstProgMsg.Items(progOffline.lstProgMsg.Items.Count - 1).ForeColor = Color.Beige

            result = True
            ' Offline programming becomes available only after at least one row has been queued.
            modules.btnProgOff.Enabled = True
            askDummyProg = 0
        End If

        Return result
    End Function


End Class
