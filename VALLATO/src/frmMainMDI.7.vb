' Builds the parameter payload for one device as a string of uppercase hex digits, with no
' separators, taken from the current state of controls on the modules and details forms and, for
' one pair of codes, the iotTouchShutter form. programChParams picks a layout from AVECode. Most
' fields become two hex digits, some become four-digit 16-bit words, and a few become single
' nibbles that share a byte with a neighbour. Several controls are often packed into one byte with
' shifts, masks, Or and addition. NrChan and NrParam limit how many per-channel entries the
' list-style layouts write, and the chanNFunzVal arguments choose the per-channel bit layout for
' some codes. Nothing is cached, so the forms must already hold the intended settings when the
' function is called.
Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    'parametri AB
    Public Function programChParams(ByVal AVECode As Integer, _
                                    ByVal NrChan As Integer, _
                                    ByVal NrParam As Integer, _
                                    Optional ByVal chan1FunzVal As Integer = 0, _
                                    Optional ByVal chan2FunzVal As Integer = 0, _
                                    Optional ByVal chan3FunzVal As Integer = 0, _
                                    Optional ByVal chan4FunzVal As Integer = 0, _
                                    Optional ByVal chan5FunzVal As Integer = 0, _
                                    Optional ByVal chan6FunzVal As Integer = 0, _
                                    Optional ByVal chan7FunzVal As Integer = 0, _
                                    Optional ByVal chan8FunzVal As Integer = 0) As String
        ' paramValue is the scratch integer in which each packed byte or word is assembled before
        ' it is turned into hex. i is the loop counter for the ECO tables and the 442TCW column
        ' array. Both are Integer locals and start at 0, so a branch that reads paramValue before
        ' assigning it sees 0.
        Dim paramValue As Integer, i As Integer
        ' Result accumulator. Because it starts empty, branches that open with a plain assignment
        ' give the same prefix as branches that open with concatenation. An AVECode or channel
        ' function that matches no branch adds nothing, so the function can return an empty
        ' string.
        Dim allParam = ""
        ' Holds each control taken from the AB_ECOadd and AB_ECOpwr collections in the ECO branch;
        ' only its Value is read. Each item must convert to a NumericUpDown, or the assignment
        ' fails.
        Dim NumUP As NumericUpDown

        ' Only the first Case whose list contains AVECode runs. If a bare number listed in a later
        ' Case equals an AB_CODE member listed earlier, the earlier branch handles it and the
        ' later one never does. Check this whenever a code is added or moved. Some branches use
        ' SelectedValue, which is the bound value of the chosen item. Others use SelectedIndex,
        ' which is the position of the chosen item in its list. Swapping one for the other changes
        ' the bytes sent.
        Select Case AVECode
            ' Six channels follow in order. Each writes at most one byte, and its layout is chosen
            ' by that channel's function number passed in chanNFunzVal. A channel whose function
            ' number has no branch writes nothing. The total length therefore depends on the mix
            ' of functions, and a missing channel shifts every later byte forward.
            Case AB_CODE.UABC_44ABIN06            'sequenze di params strane
                '-------canale 1
                Select Case chan1FunzVal
                    Case 1, 2, 3, 4
                        ' Functions 1 to 4 give a two-bit byte: bit 0 of param 2 moves to bit 1,
                        ' and bit 0 of param 1 stays at bit 0. The masks drop any higher bits the
                        ' list values carry. Example: param 2 at 1 and param 1 at 1 give (1 << 1
                        ' And 2) = 2, Or 1 = 3, written 03.
                        paramValue = CInt(((modules.cmbParam2Ch1.SelectedValue << 1) And 2) Or (modules.cmbParam1Ch1.SelectedValue And 1))
                        ' Right("00" & Hex(x), 2) left-pads to two uppercase hex digits and keeps
                        ' only the lowest byte. For example, 5 becomes 05, and 300 (hex 12C) would
                        ' be written 2C. Every two-digit field in this function depends on its
                        ' value fitting in 0 to 255.
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 5, 9
                        ' Functions 5 and 9 keep the low three bits of param 1 (0 to 7) and move
                        ' bit 0 of param 2 to bit 3, leaving bits 4 to 7 clear. Example: param 2
                        ' at 1 and param 1 at 5 give 8 Or 5 = 13, written 0D.
                        paramValue = CInt(((modules.cmbParam2Ch1.SelectedValue << 3) And 8) Or (modules.cmbParam1Ch1.SelectedValue And 7))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 6, 7, 8
                        ' Functions 6 to 8 send only the low three bits of param 1. Param 2 is not
                        ' read for these functions, even if its control shows a value.
                        paramValue = CInt(modules.cmbParam1Ch1.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 10
                        ' Function 10 keeps a single bit from param 1, so any value it takes is
                        ' reduced to 0 or 1 before it is written.
                        paramValue = CInt(modules.cmbParam1Ch1.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 11, 12, 13, 14, 15 '25ms 40ms 500ms 15min 60min
                        ' Functions 11 to 15 pack three single bits: param 3 at bit 2, param 2 at
                        ' bit 1 and param 1 at bit 0, each masked to one bit first. Example: 1, 0
                        ' and 1 give 4 + 0 + 1 = 5, written 05.
                        paramValue = CInt(((modules.cmbParam3Ch1.SelectedValue << 2) And 4) Or _
                                     ((modules.cmbParam2Ch1.SelectedValue << 1) And 2) Or _
                                     (modules.cmbParam1Ch1.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End Select
                '-------canale 2
                Select Case chan2FunzVal
                    ' Channel 2 uses the channel 1 layouts for functions 1 to 10 with its own Ch2
                    ' controls. It has no branch for 11 to 15, so those function numbers add no
                    ' byte for this channel.
                    Case 1, 2, 3, 4
                        paramValue = CInt(((modules.cmbParam2Ch2.SelectedValue << 1) And 2) Or (modules.cmbParam1Ch2.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 5, 9
                        paramValue = CInt(((modules.cmbParam2Ch2.SelectedValue << 3) And 8) Or (modules.cmbParam1Ch2.SelectedValue And 7))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 6, 7, 8
                        paramValue = CInt(modules.cmbParam1Ch2.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 10
                        paramValue = CInt(modules.cmbParam1Ch2.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End Select
                '-------canale 3
                Select Case chan3FunzVal
                    ' Channel 3 covers the same five function groups as channel 1, including the
                    ' three-bit layout for 11 to 15, and reads only the Ch3 controls.
                    Case 1, 2, 3, 4
                        paramValue = CInt(((modules.cmbParam2Ch3.SelectedValue << 1) And 2) Or (modules.cmbParam1Ch3.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 5, 9
                        paramValue = CInt(((modules.cmbParam2Ch3.SelectedValue << 3) And 8) Or (modules.cmbParam1Ch3.SelectedValue And 7))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 6, 7, 8
                        paramValue = CInt(modules.cmbParam1Ch3.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 10
                        paramValue = CInt(modules.cmbParam1Ch3.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 11, 12, 13, 14, 15 '25ms 40ms 500ms 15min 60min
                        paramValue = CInt(((modules.cmbParam3Ch3.SelectedValue << 2) And 4) Or _
                                     ((modules.cmbParam2Ch3.SelectedValue << 1) And 2) Or _
                                     (modules.cmbParam1Ch3.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End Select
                '-------canale 4
                Select Case chan4FunzVal
                    ' Channel 4 behaves like channel 2. It covers functions 1 to 10, and any other
                    ' function number leaves no byte for this channel.
                    Case 1, 2, 3, 4
                        paramValue = CInt(((modules.cmbParam2Ch4.SelectedValue << 1) And 2) Or (modules.cmbParam1Ch4.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 5, 9
                        paramValue = CInt(((modules.cmbParam2Ch4.SelectedValue << 3) And 8) Or (modules.cmbParam1Ch4.SelectedValue And 7))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 6, 7, 8
                        paramValue = CInt(modules.cmbParam1Ch4.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 10
                        paramValue = CInt(modules.cmbParam1Ch4.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End Select
                '-------canale 5
                Select Case chan5FunzVal
                    ' Channel 5 covers all five groups, like channels 1 and 3, using the Ch5
                    ' controls.
                    Case 1, 2, 3, 4
                        paramValue = CInt(((modules.cmbParam2Ch5.SelectedValue << 1) And 2) Or (modules.cmbParam1Ch5.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 5, 9
                        paramValue = CInt(((modules.cmbParam2Ch5.SelectedValue << 3) And 8) Or (modules.cmbParam1Ch5.SelectedValue And 7))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 6, 7, 8
                        paramValue = CInt(modules.cmbParam1Ch5.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 10
                        paramValue = CInt(modules.cmbParam1Ch5.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 11, 12, 13, 14, 15 '25ms 40ms 500ms 15min 60min
                        paramValue = CInt(((modules.cmbParam3Ch5.SelectedValue << 2) And 4) Or _
                                     ((modules.cmbParam2Ch5.SelectedValue << 1) And 2) Or _
                                     (modules.cmbParam1Ch5.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End Select
                '-------canale 6
                Select Case chan6FunzVal
                    ' Channel 6 puts functions 11 to 15 in the same branch as 1 to 4. For those
                    ' numbers it writes the two-bit param 2 / param 1 layout and never reads a
                    ' param 3 control.
                    Case 1, 2, 3, 4, 11, 12, 13, 14, 15
                        paramValue = CInt(((modules.cmbParam2Ch6.SelectedValue << 1) And 2) Or (modules.cmbParam1Ch6.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 5, 9
                        paramValue = CInt(((modules.cmbParam2Ch6.SelectedValue << 3) And 8) Or (modules.cmbParam1Ch6.SelectedValue And 7))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 6, 7, 8
                        paramValue = CInt(modules.cmbParam1Ch6.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 10
                        paramValue = CInt(modules.cmbParam1Ch6.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End Select
            ' Two-channel layout with narrower encodings. For every function except 11 to 15, only
            ' param 1 is read, cut to one or three bits. Channel 2 has no branch for 11 to 15, so
            ' at most two bytes are written and possibly fewer.
            Case 33801, 1043
                '-------canale 1
                Select Case chan1FunzVal
                    Case 1, 2, 3, 4
                        ' Functions 1 to 4 keep bit 0 of param 1. The later branches keep bits 0
                        ' to 2 for 5 to 9 and bit 0 for 10, so param 2 is ignored for all of them.
                        paramValue = CInt(modules.cmbParam1Ch1.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 5, 9
                        paramValue = CInt(modules.cmbParam1Ch1.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 6, 7, 8
                        paramValue = CInt(modules.cmbParam1Ch1.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 10
                        paramValue = CInt(modules.cmbParam1Ch1.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 11, 12, 13, 14, 15
                        ' Here param 2 goes to bit 2 rather than bit 1, and bit 1 always stays 0.
                        ' Example: param 2 at 1 and param 1 at 1 give 4 Or 1 = 5, written 05.
                        paramValue = CInt(((modules.cmbParam2Ch1.SelectedValue << 2) And 4) Or (modules.cmbParam1Ch1.SelectedValue And 1))
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End Select
                '-------canale 2
                Select Case chan2FunzVal
                    Case 1, 2, 3, 4
                        ' Channel 2 repeats the param-1-only layouts of channel 1 for functions 1
                        ' to 10 and writes nothing for other function numbers.
                        paramValue = CInt(modules.cmbParam1Ch2.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 5, 9
                        paramValue = CInt(modules.cmbParam1Ch2.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 6, 7, 8
                        paramValue = CInt(modules.cmbParam1Ch2.SelectedValue And 7)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                    Case 10
                        paramValue = CInt(modules.cmbParam1Ch2.SelectedValue And 1)
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End Select
            ' Single-channel layout of exactly five bytes: a packed function byte, a packed relay
            ' and LED byte, a byte of two relay times, then param 2 and param 3 as whole bytes.
            ' The fields are joined with addition, not Or, so a value wider than its slot carries
            ' into the field above it.
            Case AB_CODE.UABC_442ABTC_LE, AB_CODE.UABC_44XAB_LE, AB_CODE.UABC_44XAB_LI
                ' The function selected on channel 1 decides how param 1 is used. With function 1,
                ' param 1 is added as a number into the low three bits. With any other function,
                ' param 1 acts as a switch: when it equals 1, all three low bits are set,
                ' otherwise they stay clear. In both cases param 4 sits from bit 3 and param 5
                ' from bit 5.
                If modules.cmbFunzioneCh1.SelectedValue = 1 Then
                    ' Example: param 5 at 2, param 4 at 1 and param 1 at 3 give 64 + 8 + 3 = 75,
                    ' written 4B. Param 1 must stay below 8 and param 4 below 4 for the three
                    ' fields not to overlap.
                    paramValue = CInt((modules.cmbParam5Ch1.SelectedValue << 5) + (modules.cmbParam4Ch1.SelectedValue << 3) + modules.cmbParam1Ch1.SelectedValue)
                Else
                    paramValue = CInt((modules.cmbParam5Ch1.SelectedValue << 5) + (modules.cmbParam4Ch1.SelectedValue << 3))
                    If modules.cmbParam1Ch1.SelectedValue = 1 Then
                        ' Adding 7 sets bits 0 to 2 together. Example: param 5 at 1, param 4 at 0
                        ' and param 1 at 1 give 32 + 7 = 39, written 27.
                        paramValue = paramValue + 7
                    End If
                End If
                ' The function byte opens the string by plain assignment, which matches
                ' concatenation here because allParam is still empty.
                allParam = Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                ' Second byte: the LED touch choice at bit 4, relay 2 type at bit 3, relay 1 type
                ' at bit 2, and param 6 in the lowest bits. Example: 1, 1, 0 and 2 give 16 + 8 + 0
                ' + 2 = 26, written 1A. Param 6 must stay below 4 to keep out of the relay 1 bit.
                paramValue = CInt((details.cmbLedTouchOnOFF.SelectedValue << 4) + (details.cmbRel2Type.SelectedValue << 3) + _
                             (details.cmbRel1Type.SelectedValue << 2) + modules.cmbParam6Ch1.SelectedValue)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                ' Third byte: relay 2 time in the high nibble and relay 1 time in the low nibble,
                ' so both must stay below 16. Example: 3 and 9 give 48 + 9 = 57, written 39.
                paramValue = CInt((details.cmbRel2Time.SelectedValue << 4) + details.cmbRel1Time.SelectedValue)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch1.SelectedValue), 2)
            ' Eight-byte layout: a byte with param 2 in the high nibble and param 1 in the low
            ' nibble, params 3 to 5 as whole bytes, a packed key byte, the key-up and key-down
            ' routine values, and the LED brightness value last.
            Case AB_CODE.UABC_DIMMER_IOT
                ' Example: param 2 at 3 and param 1 at 5 give 48 + 5 = 53, written 35. Param 1
                ' must stay below 16 for the nibbles to stay apart.
                paramValue = CInt((modules.cmbParam2Ch1.SelectedValue << 4) + modules.cmbParam1Ch1.SelectedValue)
                allParam = Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch1.SelectedValue), 2)
                ' Key byte: the key-down value from bit 4, the key-up value from bit 1 and the
                ' control position at bit 0, joined with Or so overlapping bits merge instead of
                ' carrying. Example: 1, 2 and 1 give 16 Or 4 Or 1 = 21, written 15.
                paramValue = CInt((details.cmbDimmerIotKeyDown.SelectedValue << 4) Or (details.cmbDimmerIotKeyUp.SelectedValue << 1) Or _
                             details.cmbDimmerIotControlPosition.SelectedValue)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbDimmerIotKeyUpRoutine.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbDimmerIotKeyDownRoutine.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbDimmerIotLedLum.SelectedValue), 2)
            ' Five bytes. Whole-byte values come in the order param 1 channel 1, param 1 channel
            ' 2, param 2 channel 1, param 2 channel 2, followed by one display byte built from the
            ' radio buttons on details.
            Case 33812, 32788
                allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch2.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch2.SelectedValue), 2)
                ' The display byte puts brightness in the low bits (1 for the first option, 2 for
                ' the second, otherwise 0) and colour in bits 4 to 5 as 16, 32 or 48. Each ElseIf
                ' chain takes only the first checked option. Example: second brightness with
                ' colour 32 gives 2 + 32 = 34, written 22.
                paramValue = 0
                If details.rbBright1.Checked Then
                    paramValue = 1
                ElseIf details.rbBright2.Checked Then
                    paramValue = 2
                End If
                If details.rbColor16.Checked Then
                    paramValue = paramValue + 16
                ElseIf details.rbColor32.Checked Then
                    paramValue = paramValue + 32
                ElseIf details.rbColor48.Checked Then
                    paramValue = paramValue + 48
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
            ' Same four-byte prefix as the case above. Here only one colour option is read, and it
            ' sets bit 2 (value 4) instead of a value in bits 4 to 5. Example: first brightness
            ' with the colour option gives 1 + 4 = 5, written 05.
            Case AB_CODE.UABC_44_ABT21V1
                allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch2.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch2.SelectedValue), 2)
                paramValue = 0
                If details.rbBright1.Checked Then
                    paramValue = 1
                ElseIf details.rbBright2.Checked Then
                    paramValue = 2
                End If
                If details.rbColor16.Checked Then
                    paramValue = paramValue + 4
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
            ' Four-channel form of the layout above: param 1 for channels 1 to 4, then param 2 for
            ' channels 1 to 4, then the brightness byte with colour at bit 2. Nine bytes in all.
            Case AB_CODE.UABC_44_ABT4V1
                allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch2.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch3.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch4.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch2.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch3.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch4.SelectedValue), 2)
                paramValue = 0
                If details.rbBright1.Checked Then
                    paramValue = 1
                ElseIf details.rbBright2.Checked Then
                    paramValue = 2
                End If
                If details.rbColor16.Checked Then
                    paramValue = paramValue + 4
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
            Case AB_CODE.UABC_442002W
                ' Two bytes: param 1, then the brightness byte built as in the cases above. When
                ' the combo has no selected value, 00 is written rather than converting an empty
                ' value with Hex.
                If Not modules.cmbParam1Ch1.SelectedValue = Nothing Then
                    allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                Else
                    allParam = "00"
                End If
                paramValue = 0
                If details.rbBright1.Checked Then
                    paramValue = 1
                ElseIf details.rbBright2.Checked Then
                    paramValue = 2
                End If
                If details.rbColor16.Checked Then
                    paramValue = paramValue + 4
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
            ' Same two-byte layout and empty-selection handling as the previous case, kept as a
            ' separate branch for its own code.
            Case AB_CODE.UABC_44XABRT01V1
                If Not modules.cmbParam1Ch1.SelectedValue = Nothing Then
                    allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                Else
                    allParam = "00"
                End If
                paramValue = 0
                If details.rbBright1.Checked Then
                    paramValue = 1
                ElseIf details.rbBright2.Checked Then
                    paramValue = 2
                End If
                If details.rbColor16.Checked Then
                    paramValue = paramValue + 4
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
            ' Four bytes: param 1 (00 when nothing is selected), the switch-off power and
            ' tolerance time trackbar values unscaled, then a byte with medium or maximum
            ' brightness as 1 or 2 plus 4 when the lum-on option is checked.
            Case AB_CODE.UABC_44074W
                If Not modules.cmbParam1Ch1.SelectedValue = Nothing Then
                    allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                Else
                    allParam = "00"
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbSwitchOffPower.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTolleranceTime.Value), 2)
                paramValue = 0
                If details.rb4407wBrightMed.Checked Then
                    paramValue = 1
                ElseIf details.rb4407wBrightMax.Checked Then
                    paramValue = 2
                End If
                If details.rb4407wLumOn.Checked Then
                    paramValue = paramValue + 4
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
            ' Four bytes: one packed byte, then three trackbar values. The packed byte adds param
            ' 1 at bit 5, param 2 at bit 4 and param 3 in the low nibble. Param 3 must stay below
            ' 16 and param 2 at 0 or 1, or the fields carry into each other.
            Case AB_CODE.UABC_53ABM3S_TRI
                '1. algoritmo codificato (minimo1 + minimo2 + funz)
                paramValue = CInt((modules.cmbParam1Ch1.SelectedValue << 5) + _
                             (modules.cmbParam2Ch1.SelectedValue << 4) + _
                             modules.cmbParam3Ch1.SelectedValue)
                ' Example: param 1 at 1, param 2 at 1 and param 3 at 3 give 32 + 16 + 3 = 51,
                ' written 33.
                allParam = Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '2. potenza switch off impianto Trifase 
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWSwitchOffPower.Value), 2)
                '3. tempo tolleranza Trifase
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWTolleranceTime.Value), 2)
                '4. reload time Trifase
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWReloadTime.Value), 2)
            ' Eleven bytes. The first packed byte is built as in the three-phase case above. The
            ' second holds channels 2 and 3 param 1. The last nine come from stored per-channel
            ' fields on details, not from controls. They are grouped by quantity (switch-off
            ' power, tolerance, reload), and within each group the order is channel 1, 2, 3.
            Case AB_CODE.UABC_53ABM3S_MONO
                '1. algoritmo codificato (minimo1 + minimo2 + funz)
                paramValue = CInt((modules.cmbParam1Ch1.SelectedValue << 5) + _
                             (modules.cmbParam2Ch1.SelectedValue << 4) + _
                             modules.cmbParam3Ch1.SelectedValue)
                allParam = Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                ' Channel 2 param 1 goes in the high nibble and channel 3 param 1 in the low
                ' nibble. Example: 2 and 5 give 32 + 5 = 37, written 25.
                paramValue = CInt((modules.cmbParam1Ch2.SelectedValue << 4) + modules.cmbParam1Ch3.SelectedValue)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '2. potenza switch off impianto mono CANALI 1-2-3
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWSwitchOffPowerAppoValueCh1), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWSwitchOffPowerAppoValueCh2), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWSwitchOffPowerAppoValueCh3), 2)
                '3. tempo tolleranza CANALI 1-2-3
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWTolleranceTimeAppoValueCh1), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWTolleranceTimeAppoValueCh2), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWTolleranceTimeAppoValueCh3), 2)
                '4. reload time  CANALI 1-2-3
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWReloadTimeAppoValueCh1), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWReloadTimeAppoValueCh2), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ECOR16AWReloadTimeAppoValueCh3), 2)
            ' Five bytes built only from list positions (SelectedIndex), so reordering the entries
            ' of any of these lists changes what is sent for the same visible choice. The two
            ' packed bytes come first, then one speed byte per channel.
            Case AB_CODE.UABC_53ABRTM_AFC
                'tempo di picco
                paramValue = (modules.cmbParam2Ch1.SelectedIndex << 4) + (modules.cmbParam1Ch1.SelectedIndex << 0)
                ' Peak-time byte: param 2 position in the high nibble and param 1 position in the
                ' low nibble. Example: positions 2 and 7 give 32 + 7 = 39, written 27.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                'velocità e combinazione LED
                paramValue = (modules.cmbParam4Ch1.SelectedIndex << 6) + (details.cmbSpeed.SelectedIndex << 3) + (modules.cmbParam3Ch1.SelectedIndex << 0)
                ' Speed and LED byte: param 4 position in bits 6 to 7, speed position in bits 3 to
                ' 5, and param 3 position in bits 0 to 2. Example: 1, 2 and 4 give 64 + 16 + 4 =
                ' 84, written 54.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                'velocità canali 1 2 3
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbSpeed1.SelectedIndex), 2)
                ' Each channel speed is its raw list position, one byte per channel. A list with
                ' no selection has SelectedIndex -1, which Hex writes as FFFFFFFF and Right
                ' reduces to FF.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbSpeed2.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbSpeed3.SelectedIndex), 2)

            ' Thirteen bytes, in this order: plant power, overload byte, hysteresis, meter
            ' address, configuration byte, auto-lock value, limited-channel byte, then stored
            ' channel 2 and channel 3 values for switch-off power, tolerance and reload. Channel 1
            ' has no entry in those last three groups.
            Case AB_CODE.UABC_53ABC3S_MONO      'ECOR16AW Mono
                '1. POTENZA DI PIANTO
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbEcoAvebusNetPower.Value), 2)

                '2. SOGLIA overload
                paramValue = (details.cmbEcoOverload.SelectedIndex << 4) + details.tbEcoAvebusImmediateOpen.Value
                ' Overload position in the high nibble, plus the immediate-open trackbar in the
                ' low nibble, which must stay below 16. Example: position 2 and value 5 give 32 +
                ' 5 = 37, written 25. The meter address that follows is sent as list position plus
                ' 1, so the first entry becomes 01 and never 00.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '3. isteresi
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.TrackBar3.Value), 2)
                '4. indirizzo misuratore
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbAddressRemoteMisurator.SelectedIndex + 1), 2)
                '5. CONFIGURAZIONE
                paramValue = (details.cmbEcoTaPosition.SelectedIndex << 6) + (details.cmbEcoVoltage.SelectedIndex << 5) + _
                             (details.cmbEcoFreq.SelectedIndex << 4) + (modules.cmbParam1Ch1.SelectedIndex)
                ' Configuration byte: TA position at bit 6, voltage at bit 5, frequency at bit 4
                ' and param 1 position in the low nibble, all from list positions. Example: 1, 0,
                ' 1 and 2 give 64 + 16 + 2 = 82, written 52.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                'CONFIGURAZIONE - SOGLIA value -
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbEcoAvebusautoLock.Value), 2)
                '6. CANALI LIMITATI
                paramValue = (modules.cmbParam1Ch3.SelectedIndex << 4) + (modules.cmbParam1Ch2.SelectedIndex)
                ' Limited-channel byte: channel 3 position in the high nibble and channel 2
                ' position in the low nibble. In each pair of stored values that follows, channel
                ' 2 comes before channel 3.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '7. potenza switch off impianto mono CANALI 2-3
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ABC3SSwitchOffPowerAppoValueCh2), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ABC3SSwitchOffPowerAppoValueCh3), 2)
                '8. tempo tolleranza CANALI 2-3
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ABC3STolleranceTimeAppoValueCh2), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ABC3STolleranceTimeAppoValueCh3), 2)
                '9. reload time  CANALI 2-3
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ABC3SReloadTimeAppoValueCh2), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details._53ABC3SReloadTimeAppoValueCh3), 2)

            ' Fifteen bytes: plant power, overload byte, hysteresis, three per-phase protection
            ' powers (L1, L2, L3), single-phase overload byte, single-phase hysteresis,
            ' three-phase and single-phase auto-lock, a packed algorithm byte, then four list
            ' positions.
            Case AB_CODE.UABC_53ABC3S_TRIFASE        'PARAMETRI TRIFASE
                '1. POTENZA DI PIANTO TRIFASE
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTriPlantPower.Value), 2)
                '2. SOGLIA OVERLOAD E SWITCH OFF TRIFASE
                paramValue = (modules.cmbParam6Ch1.SelectedIndex << 4) + details.tbTriImmediateSwitchOffTri.Value
                ' Three-phase overload byte: param 6 list position in the high nibble and the
                ' immediate three-phase switch-off trackbar in the low nibble, which must stay
                ' below 16 to keep out of the position bits.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '3. Isteresi e troppa potenza trifase
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTriIsteresisTri.Value), 2)
                '4.Potenza di pianto protezione con animale per fase
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTriPlantPowerProtL1.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTriPlantPowerProtL2.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTriPlantPowerProtL3.Value), 2)
                '5 Troppa potenza monofase e switch off (stesso algoritmo dell'ECOR_16) 
                paramValue = (modules.cmbParam5Ch1.SelectedIndex << 4) + details.tbTriImmediateSwitchOffMono.Value
                ' Same nibble split as the three-phase overload byte, using param 5 position and
                ' the single-phase switch-off trackbar. Example: position 1 and value 3 give 16 +
                ' 3 = 19, written 13.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '6. isteresi monofase
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTriIsteresisMono.Value), 2)
                '7. Lock Tri e Mono
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTriAutoLockTri.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTriAutoLockMono.Value), 2)
                '8.Algoritmo AC/AF, minimo2ch1Function, minimo1ch1Function, minimo3TRIFASE(minimo REAL)
                paramValue = (details.cmbAlgorith.SelectedIndex << 7) + (modules.cmbParam3Ch1.SelectedIndex << 6) + _
                             (modules.cmbParam1Ch1.SelectedIndex << 5) + (modules.cmbParam2Ch1.SelectedIndex << 4) + modules.cmbParam4Ch1.SelectedIndex
                ' Algorithm position at bit 7, param 3 at bit 6, param 1 at bit 5, param 2 at bit
                ' 4 and param 4 in the low nibble, all from list positions. Example: 1, 0, 1, 1
                ' and 3 give 128 + 32 + 16 + 3 = 179, written B3.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '9. Trifase da aggiungere e minimi per fase
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbTriAddTrifase.SelectedIndex), 2)
                ' The last four bytes are raw list positions: the add-three-phase choice, then the
                ' L1, L2 and L3 address lists in that order. An unselected list gives FF, as
                ' described for the speed bytes above.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbTriAddrL1.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbTriAddrL2.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbTriAddrL3.SelectedIndex), 2)
            ' Five bytes. When channel 1's function argument is 1, the first byte is 00 and param
            ' 4 is not read; otherwise param 4 is written. A packed byte follows, then the
            ' switch-off power for the chosen voltage, then the tolerance and rearm trackbars.
            Case AB_CODE.UABC_44XABR1S                   '44-xabr1-s
                If chan1FunzVal = 1 Then
                    allParam = "00"
                Else
                    allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch1.SelectedValue), 2)
                End If
                ' Brightness code: off 0, minimum 4, medium 5. The maximum check below is a
                ' separate If and not part of this chain, so when it is checked it overrides
                ' whatever the chain chose. If no option is checked, paramValue stays at its
                ' initial 0.
                If details.rb44Xabr1BrightOff.Checked Then
                    paramValue = 0
                ElseIf details.rb44Xabr1BrightMin.Checked Then
                    paramValue = 4
                ElseIf details.rb44Xabr1BrightMed.Checked Then
                    paramValue = 5
                End If
                If details.rb44Xabr1BrightMax.Checked Then
                    paramValue = 6
                End If

                ' The brightness code moves to bits 3 to 5 (mask 56), then param 3 goes to bit 2,
                ' param 1 to bit 1 and param 2 to bit 0, each cut to one bit. Example: medium (5)
                ' with 1, 0 and 1 gives 40 + 4 + 0 + 1 = 45, written 2D.
                paramValue = ((paramValue << 3) And 56) Or ((modules.cmbParam3Ch1.SelectedValue << 2) And 4) Or _
                        ((modules.cmbParam1Ch1.SelectedValue << 1) And 2) Or ((modules.cmbParam2Ch1.SelectedValue) And 1)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                'caricamento minima potenza da comandare durante lo switch off
                If modules.cmbParam1Ch1.SelectedValue = 0 Then
                    ' Param 1 at 0 selects the tbSwitchOffPower230v trackbar and any other value
                    ' selects tbSwitchOffPower115v. The same param 1 bit was already packed into
                    ' bit 1 of the previous byte.
                    paramValue = details.tbSwitchOffPower230v.Value
                Else
                    paramValue = details.tbSwitchOffPower115v.Value
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '9. Tempo di tolleranza prima di switch off
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbTolleranceTime44xABR1S.Value), 2)
                '10. tempo di rearm
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbRearmTime44xABR1S.Value), 2)
            ' Per-channel lists: one byte of param 1 for each channel, then param 2 and param 3 as
            ' four hex digits (16 bits) for each channel. NrChan, up to 8, sets how many channels
            ' are written; NrChan of 0 or 1 still writes channel 1. Example: NrChan 3 gives 3 + 6
            ' + 6 = 15 bytes, or 30 hex digits.
            Case 6
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                If NrChan > 1 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch2.SelectedValue), 2)
                End If
                If NrChan > 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch3.SelectedValue), 2)
                End If
                If NrChan > 3 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch4.SelectedValue), 2)
                End If
                If NrChan > 4 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch5.SelectedValue), 2)
                End If
                If NrChan > 5 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch6.SelectedValue), 2)
                End If
                If NrChan > 6 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch7.SelectedValue), 2)
                End If
                If NrChan > 7 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch8.SelectedValue), 2)
                End If
                ' The width changes here from two to four digits. Each param 2 value keeps its low
                ' 16 bits and is padded with zeros, so 300 becomes 012C.
                allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch1.SelectedValue), 4)
                If NrChan > 1 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch2.SelectedValue), 4)
                End If
                If NrChan > 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch3.SelectedValue), 4)
                End If
                If NrChan > 3 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch4.SelectedValue), 4)
                End If
                If NrChan > 4 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch5.SelectedValue), 4)
                End If
                If NrChan > 5 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch6.SelectedValue), 4)
                End If
                If NrChan > 6 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch7.SelectedValue), 4)
                End If
                If NrChan > 7 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch8.SelectedValue), 4)
                End If

                ' Param 3 block, with the same four-digit width and the same channel order and
                ' NrChan limits as param 2.
                allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch1.SelectedValue), 4)
                If NrChan > 1 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch2.SelectedValue), 4)
                End If
                If NrChan > 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch3.SelectedValue), 4)
                End If
                If NrChan > 3 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch4.SelectedValue), 4)
                End If
                If NrChan > 4 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch5.SelectedValue), 4)
                End If
                If NrChan > 5 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch6.SelectedValue), 4)
                End If
                If NrChan > 6 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch7.SelectedValue), 4)
                End If
                If NrChan > 7 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch8.SelectedValue), 4)
                End If


            ' Same layout as the Case 6 lists: byte-wide param 1 per channel, then 16-bit param 2
            ' and 16-bit param 3 per channel, all limited by NrChan.
            Case 18, 1042
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                If NrChan > 1 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch2.SelectedValue), 2)
                End If
                If NrChan > 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch3.SelectedValue), 2)
                End If
                If NrChan > 3 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch4.SelectedValue), 2)
                End If
                If NrChan > 4 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch5.SelectedValue), 2)
                End If
                If NrChan > 5 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch6.SelectedValue), 2)
                End If
                If NrChan > 6 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch7.SelectedValue), 2)
                End If
                If NrChan > 7 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch8.SelectedValue), 2)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch1.SelectedValue), 4)
                If NrChan > 1 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch2.SelectedValue), 4)
                End If
                If NrChan > 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch3.SelectedValue), 4)
                End If
                If NrChan > 3 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch4.SelectedValue), 4)
                End If
                If NrChan > 4 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch5.SelectedValue), 4)
                End If
                If NrChan > 5 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch6.SelectedValue), 4)
                End If
                If NrChan > 6 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch7.SelectedValue), 4)
                End If
                If NrChan > 7 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam2Ch8.SelectedValue), 4)
                End If

                allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch1.SelectedValue), 4)
                If NrChan > 1 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch2.SelectedValue), 4)
                End If
                If NrChan > 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch3.SelectedValue), 4)
                End If
                If NrChan > 3 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch4.SelectedValue), 4)
                End If
                If NrChan > 4 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch5.SelectedValue), 4)
                End If
                If NrChan > 5 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch6.SelectedValue), 4)
                End If
                If NrChan > 6 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch7.SelectedValue), 4)
                End If
                If NrChan > 7 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(modules.cmbParam3Ch8.SelectedValue), 4)
                End If
            ' Eleven-byte thermostat layout shared by three codes. Only the first byte's source
            ' depends on the code; all the later fields read the same details controls. Decimal
            ' settings are scaled to whole tenths, and the signed offset takes two bytes.
            Case AB_CODE.UABC_44xABTM03B, AB_CODE.UABC_THERMO_IOT, AB_CODE.UABC_THERMO_AVEBUS_IOT_LIKE  'termoABT1 + TIOT
                If AVECode = AB_CODE.UABC_44xABTM03B Then
                    ' Settings with one decimal place are multiplied by 10 to become whole counts.
                    ' For example, 0.5 becomes 5, written 05, and 2.5 becomes 25, written 19. A
                    ' scaled value above 255 keeps only its low byte.
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numIsteresi.Value * 10), 2)
                Else
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numIsteresiForThermoIot.Value * 10), 2)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numDeltaVel.Value * 10), 2)
                ' The offset is signed but each byte is unsigned, so the sign chooses which of two
                ' bytes carries the size. A positive offset fills the first byte and 00 follows; a
                ' negative one writes 00 first and then its size; zero writes 0000. Example: -1.5
                ' becomes -15 and then 15, written 000F, while +0.8 becomes 8, written 0800.
                paramValue = details.numOffset.Value * 10
                If paramValue > 0 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2) & "00"
                ElseIf paramValue < 0 Then
                    paramValue = -paramValue
                    allParam = allParam & "00" & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                Else
                    allParam = allParam & "0000"
                End If
                ' The maximum local variation is written as entered, without the scaling by 10
                ' applied to the fields around it.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numMaxVarLocale.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numAntigelo.Value * 10), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numRidNot.Value * 10), 2)
                ' Thermostat type and maximum speed are list positions. The two flag bytes come
                ' from helper functions on details and are written as whole bytes.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbTipoTermo.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbMaxVel.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.get44xABTM03Bflag1()), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.get44xABTM03Bflag2()), 2)
            ' Same fields as the thermostat case above, in another order: type first, then
            ' hysteresis, speed delta, the two-byte signed offset, antifreeze, night reduction,
            ' maximum variation, maximum speed and the two flags from the 03C helpers. Eleven
            ' bytes.
            Case AB_CODE.UABC_44xABTM03C
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbTipoTermo.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numIsteresi.Value * 10), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numDeltaVel.Value * 10), 2)
                paramValue = details.numOffset.Value * 10
                If paramValue > 0 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2) & "00"
                ElseIf paramValue < 0 Then
                    paramValue = -paramValue
                    allParam = allParam & "00" & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                Else
                    allParam = allParam & "0000"
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numAntigelo.Value * 10), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numRidNot.Value * 10), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numMaxVarLocale.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbMaxVel.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.get44xABTM03Cflag1()), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.get44xABTM03Cflag2()), 2)
            ' Four bytes: params 1 and 2 as whole bytes, then bit 0 of param 3 with param 4
            ' shifted to start at bit 1. Example: param 3 at 1 and param 4 at 2 give 1 + 4 = 5,
            ' written 05.
            Case 34, 1058   'motorini movimento rampa
                allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)

                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex((modules.cmbParam3Ch1.SelectedValue And 1) _
                                    + (modules.cmbParam4Ch1.SelectedValue << 1)), 2)

                ' When AVECode equals the UABC_44xABRTM_PV_V2 member, the fourth byte packs bit 0
                ' of param 5 with param 6 from bit 1. For any other code in this branch, only bit
                ' 0 of param 5 is sent.
                If AVECode = AB_CODE.UABC_44xABRTM_PV_V2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex((modules.cmbParam5Ch1.SelectedValue And 1) _
                                    + (modules.cmbParam6Ch1.SelectedValue << 1)), 2)
                Else
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch1.SelectedValue And 1), 2)
                End If

            ' Same first three bytes as the previous case. The fourth always packs param 6 from
            ' bit 1 with param 5 added unmasked, so param 5 must be 0 or 1 to stay out of param
            ' 6's bits.
            Case 35, 2083
                allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex((modules.cmbParam3Ch1.SelectedValue And 1) _
                                    + (modules.cmbParam4Ch1.SelectedValue << 1)), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex((modules.cmbParam6Ch1.SelectedValue << 1) _
                                    + modules.cmbParam5Ch1.SelectedValue), 2)

            ' Four-channel layout: param 1 for channels 1 to 4, param 2 for channels 1 to 4, then
            ' two bytes made of one hex digit per channel, then a closing byte.
            Case 32, 1056
                allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch2.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch3.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch4.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch2.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch3.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch4.SelectedValue), 2)
                ' Right(..., 1) keeps a single hex digit, so each channel's param 3 bit and param
                ' 4 (from bit 1) fill one nibble. The order is channel 2, 1, 4, 3, which puts
                ' channel 2 in the high nibble of the first byte. Example: channel 2 with 1 and 1
                ' gives 3, and channel 1 with 0 and 1 gives 2, written 32. A value above 15 loses
                ' its upper digit.
                allParam = allParam & Microsoft.VisualBasic.Right("0" & Hex((modules.cmbParam3Ch2.SelectedValue And 1) + (modules.cmbParam4Ch2.SelectedValue << 1)), 1)
                allParam = allParam & Microsoft.VisualBasic.Right("0" & Hex((modules.cmbParam3Ch1.SelectedValue And 1) + (modules.cmbParam4Ch1.SelectedValue << 1)), 1)
                allParam = allParam & Microsoft.VisualBasic.Right("0" & Hex((modules.cmbParam3Ch4.SelectedValue And 1) + (modules.cmbParam4Ch4.SelectedValue << 1)), 1)
                allParam = allParam & Microsoft.VisualBasic.Right("0" & Hex((modules.cmbParam3Ch3.SelectedValue And 1) + (modules.cmbParam4Ch3.SelectedValue << 1)), 1)
                ' For the UABC_53ABRTM_PV_V2 member, the closing byte holds four two-bit param 5
                ' fields: channel 4 in bits 6 to 7, channel 3 in bits 4 to 5, channel 2 in bits 2
                ' to 3 and channel 1 in bits 0 to 1. Example: 1, 2, 3 and 0 for channels 1 to 4
                ' give 0 + 48 + 8 + 1 = 57, written 39. Other codes send 01 when chkGlobalParam is
                ' unchecked and 00 when it is checked.
                If AVECode = AB_CODE.UABC_53ABRTM_PV_V2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(((modules.cmbParam5Ch4.SelectedValue << 6) And 192) + _
                                    ((modules.cmbParam5Ch3.SelectedValue << 4) And 48) + _
                                    ((modules.cmbParam5Ch2.SelectedValue << 2) And 12) + _
                                    (modules.cmbParam5Ch1.SelectedValue And 3)), 2)
                ElseIf Not modules.chkGlobalParam.Checked Then
                    allParam = allParam & "01"
                Else
                    allParam = allParam & "00"
                End If

            ' Thermostat layout read from its own set of 44XABTSO controls: type position,
            ' hysteresis and speed delta scaled by 10, the two-byte signed offset, antifreeze
            ' scaled by 10, maximum speed position, then flag bytes.
            Case 49, 50
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbTipoTermo44xABTMSO.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numIsteresi44XABTSO.Value * 10), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numDeltaVel44XABTSO.Value * 10), 2)
                paramValue = details.numOffset44XABTSO.Value * 10
                If paramValue > 0 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2) & "00"
                ElseIf paramValue < 0 Then
                    paramValue = -paramValue
                    allParam = allParam & "00" & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                Else
                    allParam = allParam & "0000"
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numAntigelo44XABTSO.Value * 10), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.cmbMaxVel44xABTMSO.SelectedIndex), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.get44xABTMSOflag1()), 2)
                ' The second flag byte comes from a different helper for each member. A code equal
                ' to neither member writes no second flag, which makes the string one byte
                ' shorter.
                If AVECode = AB_CODE.UABC_44xABTMSO Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.get44xABTMSOflag2()), 2)
                ElseIf AVECode = AB_CODE.UABC_44xABTMSO_V2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.get44xABTMHSOflag2()), 2)
                End If
                ' Only the V2 member appends the four numOnOff...44XABTHSO values, written
                ' unscaled, one byte each.
                If AVECode = AB_CODE.UABC_44xABTMSO_V2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numOnOffPompa44XABTHSO.Value), 2)
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numOnOffPValvola44XABTHSO.Value), 2)
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numOnOffDeum44XABTHSO.Value), 2)
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.numOnOffIsteresi44XABTHSO.Value), 2)
                End If
            ' Sixteen bytes: param 1, eight values from AB_ECOadd (items 1 to 8), six power values
            ' from AB_ECOpwr (items 1 to 6), a byte made of params 4 and 5, and param 6.
            Case AB_CODE.UABC_53ABECO
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                For i = 1 To 8
                    NumUP = AB_ECOadd.Item(i)
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(NumUP.Value), 2)
                Next
                For i = 1 To 6
                    NumUP = AB_ECOpwr.Item(i)
                    ' Power values are scaled by 10 before conversion, so 1.2 becomes 12, written
                    ' 0C. A scaled value above 255 keeps only its low byte.
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(NumUP.Value * 10), 2)
                Next
                ' Params 4 and 5 each add one hex digit, so together they form one byte with param
                ' 4 in the high nibble. For example, 3 and 10 give 3A. Param 6 then closes with a
                ' full byte.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch1.SelectedValue), 1)
                allParam = allParam & Microsoft.VisualBasic.Right("0" & Hex(modules.cmbParam5Ch1.SelectedValue), 1)
                allParam = allParam & Microsoft.VisualBasic.Right("0" & Hex(modules.cmbParam6Ch1.SelectedValue), 2)
            ' Four or five bytes, depending on NrChan: a byte with one bit per channel, a colour
            ' byte, one or two bytes of two-bit levels, and a configuration byte. Each field is
            ' combined by addition, so values must already fit their bit widths.
            Case 32783, 33807
                '----------------------PARAMETRO 1-------------------------------
                paramValue = CInt(modules.cmbParam1Ch1.SelectedValue)
                ' Channel n's param 1 lands on bit n-1, for up to six channels. Values must be 0
                ' or 1 because they are added, not masked. Example: NrChan 3 with 1, 0 and 1 gives
                ' 1 + 0 + 4 = 5, written 05.
                If NrChan > 1 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch2.SelectedValue) << 1)
                End If
                If NrChan > 2 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch3.SelectedValue) << 2)
                End If
                If NrChan > 3 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch4.SelectedValue) << 3)
                End If
                If NrChan > 4 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch5.SelectedValue) << 4)
                End If
                If NrChan > 5 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch6.SelectedValue) << 5)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                ' Colour byte: the enable flags for colours 1 to 3 set bits 0, 2 and 4. A LED
                ' count of 1 sets the bit just above (1, 3 or 5), but only when that colour is
                ' enabled. Example: colour 1 enabled with count 1, and colour 3 enabled with
                ' another count, give 1 + 2 + 16 = 19, written 13.
                paramValue = 0
                If details.bColEn(1) Then
                    paramValue = 1
                End If
                If details.bColEn(2) Then
                    paramValue = paramValue + (1 << 2)
                End If
                If details.bColEn(3) Then
                    paramValue = paramValue + (1 << 4)
                End If
                If ((details.iNumLED(1) = 1) And (details.bColEn(1))) Then
                    paramValue = paramValue + (1 << 1)
                End If
                If ((details.iNumLED(2) = 1) And (details.bColEn(2))) Then
                    paramValue = paramValue + (1 << 3)
                End If
                If ((details.iNumLED(3) = 1) And (details.bColEn(3))) Then
                    paramValue = paramValue + (1 << 5)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '5. LEVEL 2
                paramValue = CInt(modules.cmbParam3Ch1.SelectedValue)
                ' Level byte: two bits per channel, with channel 1 in bits 0 to 1 up to channel 4
                ' in bits 6 to 7. Example: 1, 2, 3 and 0 give 1 + 8 + 48 + 0 = 57, written 39.
                If NrChan > 1 Then
                    paramValue = paramValue + (CInt(modules.cmbParam3Ch2.SelectedValue) << 2)
                End If
                If NrChan > 2 Then
                    paramValue = paramValue + (CInt(modules.cmbParam3Ch3.SelectedValue) << 4)
                End If
                If NrChan > 3 Then
                    paramValue = paramValue + (CInt(modules.cmbParam3Ch4.SelectedValue) << 6)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                ' A second level byte exists only when NrChan is above 4. It restarts with channel
                ' 5 in bits 0 to 1 and adds channel 6 in bits 2 to 3, and it is appended only
                ' under the same NrChan test.
                If NrChan > 4 Then
                    paramValue = CInt(modules.cmbParam3Ch5.SelectedValue)
                End If
                If NrChan > 5 Then
                    paramValue = paramValue + (CInt(modules.cmbParam3Ch6.SelectedValue) << 2)
                End If
                If NrChan > 4 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End If
                'CONFIGURAZIONE DEI 4 CANALI E DELLA SENSIBILITA DEL SENSORE DI MOVIMENTO
                If details.rbSensMed.Checked Then
                    paramValue = 1
                ElseIf details.rbSensMax.Checked Then
                    paramValue = 2
                Else
                    paramValue = 0
                End If

                ' Configuration byte: sensitivity in the low bits (medium 1, maximum 2, otherwise
                ' 0), then conf 2 adds 4, conf 4 adds 8, conf 1 adds 16 and conf 3 adds 32.
                ' Example: maximum with conf 1 and conf 4 checked gives 2 + 16 + 8 = 26, written
                ' 1A.
                If details.chkConf1.Checked Then
                    paramValue = paramValue + 16
                End If
                If details.chkConf2.Checked Then
                    paramValue = paramValue + 4
                End If
                If details.chkConf3.Checked Then
                    paramValue = paramValue + 32
                End If
                If details.chkConf4.Checked Then
                    paramValue = paramValue + 8
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

            ' Same five-part layout as the previous case, bit for bit, handled separately for this
            ' pair of codes.
            Case 32787, 33811
                '----------------------PARAMETRO 1-------------------------------
                paramValue = CInt(modules.cmbParam1Ch1.SelectedValue)
                If NrChan > 1 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch2.SelectedValue) << 1)
                End If
                If NrChan > 2 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch3.SelectedValue) << 2)
                End If
                If NrChan > 3 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch4.SelectedValue) << 3)
                End If
                If NrChan > 4 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch5.SelectedValue) << 4)
                End If
                If NrChan > 5 Then
                    paramValue = paramValue + (CInt(modules.cmbParam1Ch6.SelectedValue) << 5)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                paramValue = 0
                If details.bColEn(1) Then
                    paramValue = 1
                End If
                If details.bColEn(2) Then
                    paramValue = paramValue + (1 << 2)
                End If
                If details.bColEn(3) Then
                    paramValue = paramValue + (1 << 4)
                End If
                If ((details.iNumLED(1) = 1) And (details.bColEn(1))) Then
                    paramValue = paramValue + (1 << 1)
                End If
                If ((details.iNumLED(2) = 1) And (details.bColEn(2))) Then
                    paramValue = paramValue + (1 << 3)
                End If
                If ((details.iNumLED(3) = 1) And (details.bColEn(3))) Then
                    paramValue = paramValue + (1 << 5)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                '5. LEVEL 2
                paramValue = CInt(modules.cmbParam3Ch1.SelectedValue)
                If NrChan > 1 Then
                    paramValue = paramValue + (CInt(modules.cmbParam3Ch2.SelectedValue) << 2)
                End If
                If NrChan > 2 Then
                    paramValue = paramValue + (CInt(modules.cmbParam3Ch3.SelectedValue) << 4)
                End If
                If NrChan > 3 Then
                    paramValue = paramValue + (CInt(modules.cmbParam3Ch4.SelectedValue) << 6)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                If NrChan > 4 Then
                    paramValue = CInt(modules.cmbParam3Ch5.SelectedValue)
                End If
                If NrChan > 5 Then
                    paramValue = paramValue + (CInt(modules.cmbParam3Ch6.SelectedValue) << 2)
                End If
                If NrChan > 4 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                End If
                'CONFIGURAZIONE DEI 4 CANALI E DELLA SENSIBILITA DEL SENSORE DI MOVIMENTO
                If details.rbSensMed.Checked Then
                    paramValue = 1
                ElseIf details.rbSensMax.Checked Then
                    paramValue = 2
                Else
                    paramValue = 0
                End If

                If details.chkConf1.Checked Then
                    paramValue = paramValue + 16
                End If
                If details.chkConf2.Checked Then
                    paramValue = paramValue + 4
                End If
                If details.chkConf3.Checked Then
                    paramValue = paramValue + 32
                End If
                If details.chkConf4.Checked Then
                    paramValue = paramValue + 8
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                '-------------------------------------------------------------
            Case 39, 1063 '53ABRTM_P/V NUOVI PARAMETRI
                ' First byte: the mode in the top two bits (off 0, max 64, last 128, fixed 192)
                ' plus the minimum regulation trackbar in the low six bits, which must stay below
                ' 64. Example: last with 20 gives 148, written 94.
                If details.rbOFF.Checked Then
                    paramValue = 0
                ElseIf details.rbMAX.Checked Then
                    paramValue = 64
                ElseIf details.rbLAST.Checked Then
                    paramValue = 128
                ElseIf details.rbFIX.Checked Then
                    paramValue = 192
                End If
                paramValue = paramValue + details.tbMinReg.Value
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                ' Restart byte: fixed-on sets bit 7 (128) and last-on leaves it clear; the restart
                ' trackbar fills the bits below and must stay under 128.
                If details.rbONlast.Checked Then
                    paramValue = 0
                ElseIf details.rbONfix.Checked Then
                    paramValue = 128
                End If
                paramValue = paramValue + details.tbRestart.Value
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                ' Feedback and ramp share one byte. The feedback choice writes 8 or 0 as the high
                ' digit, which is bit 7, and the ramp trackbar is cut to one hex digit below it.
                ' Example: feedback on with ramp 5 gives 85.
                If details.rbSendFB.Checked Then
                    allParam = allParam & "8"   'valore fisso
                Else
                    allParam = allParam & "0"   'valore fisso
                End If

                allParam = allParam & Microsoft.VisualBasic.Right("0" & Hex(details.tbRamp.Value), 1)

                ' Stair-light and cleaning times are written as whole bytes, unscaled.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbStairslight.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbStairsCleaning.Value), 2)

                ' Last byte: speed times 32 fills bits 5 to 7, master/slave position times 4 fills
                ' bits 2 to 3, and the group position fills bits 0 to 1. Example: speed 2, slave
                ' (position 1) and group 3 give 64 + 4 + 3 = 71, written 47.
                paramValue = details.tbRegSpeed.Value * 32
                paramValue = paramValue + details.cmbMasterSlave.SelectedIndex * 4          '0=> 00 =none,  1*4 => 04 =slave, 2*4 08 => master
                paramValue = paramValue + details.cmbGroupsFam.SelectedIndex
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
            ' Nine trackbar bytes in a fixed order: open time, close time, start delay, two preset
            ' positions, then the four shutter step and return times.
            Case AB_CODE.UABC_ABR8_TAP        'APRI CHIUDI DEL PRESET E DELLO SHUTTER

                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbOpenTime.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbCloseTime.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbStartDelay.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbPresetPosition1.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbPresetPosition2.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbShutterStepOnTime.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbShutterStepOffTime.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbShutterStepInAccompainedMode.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbShutterReturnTimeOnClosing.Value), 2)
            ' Ten bytes: the same five opening values as the case above, then the four shutter
            ' times only when channel 1's function argument is 2. Any other function writes 00 in
            ' each of their places, so the length and byte positions stay fixed. A brightness byte
            ' closes the string.
            Case AB_CODE.UABC_442053STW '442053STW OUTDOOR 1 (2 + terzo param se shutter)  indoor4 (3 param) + shutter (5 param)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbOpenTime.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbCloseTime.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbStartDelay.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbPresetPosition1.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbPresetPosition2.Value), 2)
                If chan1FunzVal = 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbShutterStepOnTime.Value), 2)
                Else
                    allParam = allParam & "00"
                End If
                If chan1FunzVal = 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbShutterStepOffTime.Value), 2)
                Else
                    allParam = allParam & "00"
                End If
                If chan1FunzVal = 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbShutterStepInAccompainedMode.Value), 2)
                Else
                    allParam = allParam & "00"
                End If
                If chan1FunzVal = 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbShutterReturnTimeOnClosing.Value), 2)
                Else
                    allParam = allParam & "00"
                End If
                ' Brightness byte: medium 1, maximum 2, otherwise 0, and the lum-on option adds 4.
                ' Example: maximum with lum on gives 6, written 06.
                paramValue = 0
                If details.shutterBrightMed.Checked Then
                    paramValue = 1
                ElseIf details.shutterBrightMax.Checked Then
                    paramValue = 2
                End If
                If details.shutterLumOn.Checked Then
                    paramValue = paramValue + 4
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
            ' Eight bytes: params 1 to 5 as whole bytes, the self-consumption and boiler set-point
            ' trackbars, then a byte that combines param 6 with the TA position.
            Case AB_CODE.UABC_53ECO11W       'Clever11 Outdoor 
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch1.SelectedValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbIotEcoSelfConsumption.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tbIotEcoBoilerTempSetPoint.Value), 2)
                ' Param 6 fills the low bits and the TA position index sets bit 7 through Or.
                ' Example: param 6 at 5 and position 1 give 5 Or 128 = 133, written 85.
                paramValue = CLng(modules.cmbParam6Ch1.SelectedValue) Or (details.cmbIotEcoTAPosition.SelectedIndex << 7)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

            ' details.params holds two rows, 0 and 1, with the same settings in each. Every group
            ' below writes row 0 and then row 1. Entries guarded by bChk contribute only when the
            ' flag at the same position is set; the unguarded window, switch-off and movement
            ' entries are always sent.
            Case AB_CODE.UABC_ABAN02 'AUTOBOX AN COMFORT 442100
                'soglie di switch off forzato per consumo energetico
                paramValue = 0
                ' Forced switch-off byte: params(r, 0) in the low nibble and params(r, 4) in the
                ' high nibble, each only when enabled. Example: 5 and 3, both enabled, give 5 + 48
                ' = 53, written 35.
                If details.bChk(0, 0) Then
                    paramValue = paramValue + details.params(0, 0)
                End If
                If details.bChk(0, 4) Then
                    paramValue = paramValue + (details.params(0, 4) << 4)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                paramValue = 0
                If details.bChk(1, 0) Then
                    paramValue = paramValue + details.params(1, 0)
                End If
                If details.bChk(1, 4) Then
                    paramValue = paramValue + (details.params(1, 4) << 4)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                'soglie di passaggio dello switch off graduale
                paramValue = 0
                ' Gradual switch-off word, written as four hex digits: params(r, 1) in bits 0 to
                ' 4, params(r, 2) from bit 5 and params(r, 3) from bit 11, each only when enabled.
                ' Example: 10, 3 and 2 give 10 + 96 + 4096 = 4202, written 106A.
                If details.bChk(0, 1) Then
                    paramValue = paramValue + details.params(0, 1)
                End If
                If details.bChk(0, 2) Then
                    paramValue = paramValue + (details.params(0, 2) << 5)
                End If
                If details.bChk(0, 3) Then
                    paramValue = paramValue + (details.params(0, 3) << 11)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(paramValue), 4)

                paramValue = 0
                If details.bChk(1, 1) Then
                    paramValue = paramValue + details.params(1, 1)
                End If
                If details.bChk(1, 2) Then
                    paramValue = paramValue + (details.params(1, 2) << 5)
                End If
                If details.bChk(1, 3) Then
                    paramValue = paramValue + (details.params(1, 3) << 11)
                End If
                allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(paramValue), 4)

                'finestre tempistica ricezione pacchetti
                paramValue = details.params(0, 5)
                ' Reception-window word: params 5 to 8 each take one nibble, starting from the
                ' lowest, with no enable check. Example: 1, 2, 3 and 4 give 1 + 32 + 768 + 16384 =
                ' 17185, written 4321.
                paramValue = paramValue + (details.params(0, 6) << 4)
                paramValue = paramValue + (details.params(0, 7) << 8)
                paramValue = paramValue + (details.params(0, 8) << 12)
                allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(paramValue), 4)


                paramValue = details.params(1, 5)
                paramValue = paramValue + (details.params(1, 6) << 4)
                paramValue = paramValue + (details.params(1, 7) << 8)
                paramValue = paramValue + (details.params(1, 8) << 12)
                allParam = allParam & Microsoft.VisualBasic.Right("0000" & Hex(paramValue), 4)

                'switch off / ReIgnizione
                paramValue = details.params(0, 10)
                ' Switch-off and re-ignition byte: params(r, 10) in bits 0 to 3, params(r, 11) at
                ' bit 4 and params(r, 9) from bit 5. Example: 7, 1 and 2 give 7 + 16 + 64 = 87,
                ' written 57.
                paramValue = paramValue + (details.params(0, 11) << 4)
                paramValue = paramValue + (details.params(0, 9) << 5)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                paramValue = details.params(1, 10)
                paramValue = paramValue + (details.params(1, 11) << 4)
                paramValue = paramValue + (details.params(1, 9) << 5)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                'abilitazione rilevatore di movimento automatico e spegnimento
                paramValue = details.params(0, 12)
                ' Movement byte: params(r, 12) in bits 0 to 2, params(r, 13) from bit 3 and
                ' params(r, 14) from bit 5. Example: 4, 2 and 1 give 4 + 16 + 32 = 52, written 34.
                paramValue = paramValue + (details.params(0, 13) << 3)
                paramValue = paramValue + (details.params(0, 14) << 5)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

                paramValue = details.params(1, 12)
                paramValue = paramValue + (details.params(1, 13) << 3)
                paramValue = paramValue + (details.params(1, 14) << 5)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)

            ' Two codes share this layout, which mixes modules controls with the iotTouchShutter
            ' form. When details.DEBUG_442TCW is set, each of the first nine bytes is also printed
            ' to the console with its number, using the same hex as the value appended.
            Case 53, 54 'PARAMETRI LED IOT
                If details.DEBUG_442TCW Then
                    Console.WriteLine("")
                    Console.WriteLine("-----------------")
                    Console.WriteLine("1-9 PARAMETRI 442TCW")
                    Console.WriteLine("-----------------")
                    Console.WriteLine("")
                End If
                'PARAMETRO1   NR + NRpt + execmode nel far funzionare le persiane
                paramValue = CInt(modules.cmbParam2Ch1.SelectedValue << 6) Or (CInt(modules.cmbParam1Ch1.SelectedValue << 4)) Or (CInt(modules.cmbParam5Ch1.SelectedValue))
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 1: " & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2))
                ' The first byte starts the string: param 2 from bit 6, param 1 from bit 4 and
                ' param 5 in the low nibble, joined with Or. Example: 1, 2 and 3 give 64 Or 32 Or
                ' 3 = 99, written 63.
                allParam = Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                'tempo apertura e chiusura persiane
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbOpenTime442TCW.Value), 2)
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 2: " & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbOpenTime442TCW.Value), 2))
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbCloseTime442TCW.Value), 2)
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 3: " & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbCloseTime442TCW.Value), 2))
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbStartDelay442TCW.Value), 2)
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 4: " & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbStartDelay442TCW.Value), 2))
                'PARAMETRO2 Posiz preset e shutter dimming
                paramValue = CInt(iotTouchShutter.cmb2PresetPos442TCW.SelectedValue << 4) Or CInt(iotTouchShutter.cmb1PresetPos442TCW.SelectedValue)
                ' Preset byte: the second preset position in the high nibble and the first in the
                ' low nibble. Example: 4 and 9 give 64 + 9 = 73, written 49.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 5: " & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2))
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbShutterStepOnTime442TCW.Value), 2)
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 6: " & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbShutterStepOnTime442TCW.Value), 2))
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbShutterStepOffTime442TCW.Value), 2)
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 7: " & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbShutterStepOffTime442TCW.Value), 2))
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbShutterReturnTimeOnClosing442TCW.Value), 2)
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 8: " & Microsoft.VisualBasic.Right("00" & Hex(iotTouchShutter.tbShutterReturnTimeOnClosing442TCW.Value), 2))
                'PARAMETRO3 abil tempoottim per led shutter verso interno
                paramValue = CInt(modules.cmbParam4Ch1.SelectedValue << 6) Or CInt(modules.cmbParam3Ch1.SelectedValue << 5) Or CInt(iotTouchShutter.tbShutterStepInAccompainedMode442TCW.Value)
                ' Ninth byte: param 4 from bit 6, param 3 at bit 5, and the accompanied-mode step
                ' time in bits 0 to 4, joined with Or. Example: 1, 1 and 10 give 64 Or 32 Or 10 =
                ' 106, written 6A.
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                If details.DEBUG_442TCW Then Console.WriteLine("PARAMETRO 9: " & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2))
                'PARAMETRO4 LUM panz  secondo array fatto di 8 elementi 0 o 1
                Dim mtTime() As Byte = {0, 0, 0, 0, 0, 0, 0, 0}
                ' mtTime is an array, so check442TCWColumns receives a reference to it and can
                ' fill its eight entries in place. When it returns True, each entry is appended as
                ' one byte. When it returns False, the whole result is replaced by the single
                ' digit 0, dropping the nine bytes built above.
                If details.check442TCWColumns(mtTime) Then
                    For i = 0 To 7
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(mtTime(i)), 2)
                    Next
                Else
                    allParam = "0"
                End If
            ' Five bytes: param 1, the three 53ECOR16AW trackbars (switch-off power, tolerance,
            ' reload), then param 2.
            Case AB_CODE.UABC_53ECOR16A_W    'AVEBUS
                '1. POTENZA DI PIANTO
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                '2. potenza switch off
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWSwitchOffPower.Value), 2)
                '3. Tempo di tolleranza prima di switch off
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWTolleranceTime.Value), 2)
                '4. tempo per reload
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWReloadTime.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)

            ' Six bytes. The first is 00 when channel 1's function argument is 1, and param 6
            ' otherwise. A packed byte follows, then the three 53ECOR16AW trackbars shared with
            ' the previous case.
            Case AB_CODE.UABC_53ABR1S
                If chan1FunzVal = 1 Then
                    allParam = "00"
                Else
                    allParam = Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch1.SelectedValue), 2)
                End If
                ' Param 5 fills the high nibble (mask 240), param 4 goes to bit 3, param 3 to bit
                ' 2, param 1 to bit 1 and param 2 to bit 0. Example: 3, 1, 0, 1 and 0 give 48 + 8
                ' + 0 + 2 + 0 = 58, written 3A.
                paramValue = ((modules.cmbParam5Ch1.SelectedValue << 4) And 240) Or _
                             ((modules.cmbParam4Ch1.SelectedValue << 3) And 8) Or _
                             ((modules.cmbParam3Ch1.SelectedValue << 2) And 4) Or _
                             ((modules.cmbParam1Ch1.SelectedValue << 1) And 2) Or _
                             ((modules.cmbParam2Ch1.SelectedValue) And 1)

                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(paramValue), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWSwitchOffPower.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWTolleranceTime.Value), 2)
                allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(details.tb53ECOR16AWReloadTime.Value), 2)


            ' Generic layout: for each parameter from 1 to NrParam (at most 6), one byte per
            ' channel from 1 to NrChan (at most 8), grouped by parameter. Example: NrParam 2 and
            ' NrChan 3 give P1C1 P1C2 P1C3 P2C1 P2C2 P2C3, twelve hex digits. NrParam of 0 returns
            ' an empty string.
            Case Else 'parametri generici per canale
                If NrParam > 0 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch1.SelectedValue), 2)
                    If NrChan > 1 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch2.SelectedValue), 2)
                    End If
                    If NrChan > 2 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch3.SelectedValue), 2)
                    End If
                    If NrChan > 3 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch4.SelectedValue), 2)
                    End If
                    If NrChan > 4 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch5.SelectedValue), 2)
                    End If
                    If NrChan > 5 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch6.SelectedValue), 2)
                    End If
                    If NrChan > 6 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch7.SelectedValue), 2)
                    End If
                    If NrChan > 7 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam1Ch8.SelectedValue), 2)
                    End If
                End If
                If NrParam > 1 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch1.SelectedValue), 2)
                    If NrChan > 1 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch2.SelectedValue), 2)
                    End If
                    If NrChan > 2 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch3.SelectedValue), 2)
                    End If
                    If NrChan > 3 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch4.SelectedValue), 2)
                    End If
                    If NrChan > 4 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch5.SelectedValue), 2)
                    End If
                    If NrChan > 5 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch6.SelectedValue), 2)
                    End If
                    If NrChan > 6 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch7.SelectedValue), 2)
                    End If
                    If NrChan > 7 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam2Ch8.SelectedValue), 2)
                    End If
                End If
                If NrParam > 2 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch1.SelectedValue), 2)
                    If NrChan > 1 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch2.SelectedValue), 2)
                    End If
                    If NrChan > 2 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch3.SelectedValue), 2)
                    End If
                    If NrChan > 3 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch4.SelectedValue), 2)
                    End If
                    If NrChan > 4 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch5.SelectedValue), 2)
                    End If
                    If NrChan > 5 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch6.SelectedValue), 2)
                    End If
                    If NrChan > 6 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch7.SelectedValue), 2)
                    End If
                    If NrChan > 7 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam3Ch8.SelectedValue), 2)
                    End If
                End If
                If NrParam > 3 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch1.SelectedValue), 2)
                    If NrChan > 1 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch2.SelectedValue), 2)
                    End If
                    If NrChan > 2 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch3.SelectedValue), 2)
                    End If
                    If NrChan > 3 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch4.SelectedValue), 2)
                    End If
                    If NrChan > 4 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch5.SelectedValue), 2)
                    End If
                    If NrChan > 5 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch6.SelectedValue), 2)
                    End If
                    If NrChan > 6 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch7.SelectedValue), 2)
                    End If
                    If NrChan > 7 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam4Ch8.SelectedValue), 2)
                    End If
                End If
                If NrParam > 4 Then
                    ' For the UABC_ABLIGHT2 member, parameter 5 is the constant 10, written once
                    ' as 0A whatever NrChan is, and the param 5 controls are not read.
                    If AVECode = AB_CODE.UABC_ABLIGHT2 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(10), 2)
                    Else
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch1.SelectedValue), 2)
                        If NrChan > 1 Then
                            allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch2.SelectedValue), 2)
                        End If
                        If NrChan > 2 Then
                            allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch3.SelectedValue), 2)
                        End If
                        If NrChan > 3 Then
                            allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch4.SelectedValue), 2)
                        End If
                        If NrChan > 4 Then
                            allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch5.SelectedValue), 2)
                        End If
                        If NrChan > 5 Then
                            allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch6.SelectedValue), 2)
                        End If
                        If NrChan > 6 Then
                            allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch7.SelectedValue), 2)
                        End If
                        If NrChan > 7 Then
                            allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam5Ch8.SelectedValue), 2)
                        End If
                    End If
                End If
                If NrParam > 5 Then
                    allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch1.SelectedValue), 2)
                    If NrChan > 1 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch2.SelectedValue), 2)
                    End If
                    If NrChan > 2 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch3.SelectedValue), 2)
                    End If
                    If NrChan > 3 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch4.SelectedValue), 2)
                    End If
                    If NrChan > 4 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch5.SelectedValue), 2)
                    End If
                    If NrChan > 5 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch6.SelectedValue), 2)
                    End If
                    If NrChan > 6 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch7.SelectedValue), 2)
                    End If
                    If NrChan > 7 Then
                        allParam = allParam & Microsoft.VisualBasic.Right("00" & Hex(modules.cmbParam6Ch8.SelectedValue), 2)
                    End If
                End If
        End Select
        ' The string has no separators, prefix or length field. Its length depends on AVECode,
        ' NrChan, NrParam and the channel function arguments, so a caller cannot assume a fixed
        ' size.
        Return allParam
    End Function
End Class
