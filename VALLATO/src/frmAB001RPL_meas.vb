' Decodes received module messages and shows their values on forms reached through globalForm.
' Each message goes through two independent address checks. The first compares byte 3 with the
' module selectors on globalForm.modules and feeds only the raw value on the loads form. The
' second compares byte 3 with the addH1/addL1 selectors on globalForm.Ab001rplDebug and fills the
' whole debug panel. Within each check, byte 5 picks the layout: 34 carries 16-bit brightness
' values plus packed status bytes, and 16 carries a presence flag with the same packed status
' moved earlier. Changing an address selector here blanks the debug panel until a message for the
' new address is parsed.
Option Explicit On
''' <summary>
''' Form holding the addH1/addL1 address selectors, two hide buttons and the parser that routes
''' received messages to the loads and debug forms.
''' </summary>
Public Class frmAB001RPL_meas

#Region "Private _globalV log info"
    ''' <summary>
    ''' Holds the 3-bit function code (0 to 7) decoded from the latest matching message. It is
    ''' rewritten before each use, so its value carries no meaning from one call to the next.
    ''' </summary>
    Private functionNumber As Int32 = 0
#End Region

    '''<summary>Closing window button</summary>
    Private Sub btnCloseW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hiding rather than closing keeps this form instance and its address selector values for
        ' the next time it is shown.
        Me.Hide()
        Exit Sub

    End Sub

#Region "Ave receive message checks and parse"
    '-----------------------------------------------------------------------------
    'Procedure     : ABP001RPL_DebugReceivedCheckAndParse
    'Description   : Manage the received ave message
    'Note          : 
    'Arguments     : msg (received ave message on any protocol)
    '-----------------------------------------------------------------------------
    Public Sub ABP001RPL_DebugReceivedCheckAndParse(msg As frmMainMDI.StructAveMsg)
       
        'Test whether the measure changed on the module
        If ((Convert.ToInt32(globalForm.modules.AddHCh1.Value) << 4) Or Convert.ToInt32(globalForm.modules.AddLCh1.Value)) = msg.dataBytes(3) Then

            ' Reached when byte 3 equals the module address. The address puts the high selector in
            ' the upper nibble and the low selector in the lower nibble, so high 2 and low 5 give
            ' (2 << 4) Or 5 = 37. Only command 34 is acted on for this form.
            If msg.dataBytes(5) = 34 Then
                ' The loads form is written only while it is visible.
                If globalForm.Ab001rplLoads.Visible Then
                    ' Bytes 8 and 9 form a big-endian 16-bit value: byte 8 = 1 and byte 9 = 44
                    ' give 1 * 256 + 44 = 300. CInt makes the shift run on an Integer, because on
                    ' a Byte the shift count is masked to 0 to 7 and the high byte would be lost.
                    globalForm.Ab001rplLoads.rowValue.Text = ((CInt(msg.dataBytes(8)) << 8) + msg.dataBytes(9)).ToString()
                End If

            End If
        End If


        'Display debug values only if the correct debug form is opened
        If (Convert.ToInt32(globalForm.Ab001rplDebug.addH1.Value) << 4 Or Convert.ToInt32(globalForm.Ab001rplDebug.addL1.Value)) = msg.dataBytes(3) Then

            ' This check does not depend on the first, so one message can update both forms. The
            ' address is rebuilt the same way from the debug form's selectors, and the debug
            ' labels are written whether or not that form is visible. Command 34 carries the
            ' measurement block.
            If msg.dataBytes(5) = 34 Then

                ' Each brightness reading is a big-endian byte pair: calibrated in bytes 6-7, raw
                ' in 8-9, average in 10-11, minimum in 12-13, maximum in 14-15 and threshold in
                ' 16-17.
                globalForm.Ab001rplDebug.lblBrightnessCalibratedvalueVal.Text = ((CInt(msg.dataBytes(6)) << 8) + msg.dataBytes(7)).ToString()
                globalForm.Ab001rplDebug.lblBrightnessRowValueVal.Text = ((CInt(msg.dataBytes(8)) << 8) + msg.dataBytes(9)).ToString()
                globalForm.Ab001rplDebug.lblBrightnessAverageValueVal.Text = ((CInt(msg.dataBytes(10)) << 8) + msg.dataBytes(11)).ToString()
                globalForm.Ab001rplDebug.lblBrightnessMaxValueVal.Text = ((CInt(msg.dataBytes(14)) << 8) + msg.dataBytes(15)).ToString()
                globalForm.Ab001rplDebug.lblBrightnessMinValueVal.Text = ((CInt(msg.dataBytes(12)) << 8) + msg.dataBytes(13)).ToString()
                globalForm.Ab001rplDebug.lblBrightnessThrValueVal.Text = ((CInt(msg.dataBytes(16)) << 8) + msg.dataBytes(17)).ToString()

                ' Bits 2 to 4 of byte 20 hold the function code, 0 to 7. For example, byte 20 =
                ' &H0C gives (&H0C And &H1C) >> 2 = 3.
                functionNumber = (msg.dataBytes(20) And &H1C) >> 2
                ' Codes 1 to 7 map to text ids 1004 to 1010, so code 3 hits case 2 and shows id
                ' 1006. Code 0 gives -1, matches no case and leaves lblfunc1 with its previous
                ' text.
                Select Case (functionNumber - 1)
                    Case 0 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1004, 255) '"Alarm generator"
                    Case 1 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1005, 255) '"Turn on timer after OFF"
                    Case 2 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1006, 255) '"Turn off timer after OFF"
                    Case 3 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1007, 255) '"Turn ON/OFF timer after OFF"
                    Case 4 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1008, 255) '"Flip-flop function after OFF"
                    Case 5 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1009, 255) '"Turn on timer after ON"
                    Case 6 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1010, 255) '"Turn off timer after ON"
                End Select

                ' Byte 18 packs four 2-bit slave states, with slave 4 in bits 0-1 up to slave 1 in
                ' bits 6-7. Each value 0 to 3 maps to text ids 977 to 980. For example, &HE4
                ' (binary 11100100) gives slave 1 = 3, slave 2 = 2, slave 3 = 1 and slave 4 = 0.
                If (msg.dataBytes(18) And &H3) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf (msg.dataBytes(18) And &H3) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = globalForm.getLanguageText(978, 255) '"Active"
                ElseIf (msg.dataBytes(18) And &H3) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = globalForm.getLanguageText(979, 255) '"Intermittent"
                ElseIf (msg.dataBytes(18) And &H3) = 3 Then '3
                    globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = globalForm.getLanguageText(980, 255) '"Fault"
                End If

                ' The mask isolates bits 2-3 before the shift so the neighbouring fields do not
                ' change the compared value: &HE4 And &HC = 4, and 4 >> 2 = 1, giving text 978.
                If ((msg.dataBytes(18) And &HC) >> 2) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(18) And &HC) >> 2) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = globalForm.getLanguageText(978, 255) '"Active"
                ElseIf ((msg.dataBytes(18) And &HC) >> 2) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = globalForm.getLanguageText(979, 255) '"Intermittent"
                ElseIf ((msg.dataBytes(18) And &HC) >> 2) = 3 Then '3
                    globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = globalForm.getLanguageText(980, 255) '"Fault"
                End If

                If ((msg.dataBytes(18) And &H30) >> 4) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(18) And &H30) >> 4) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = globalForm.getLanguageText(978, 255) '"Active"
                ElseIf ((msg.dataBytes(18) And &H30) >> 4) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = globalForm.getLanguageText(979, 255) '"Intermittent"
                ElseIf ((msg.dataBytes(18) And &H30) >> 4) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = globalForm.getLanguageText(980, 255) '"Fault"
                End If


                ' Slave 1 uses the top two bits: &HE4 And &HC0 = &HC0, and &HC0 >> 6 = 3, giving
                ' text 980.
                If ((msg.dataBytes(18) And &HC0) >> 6) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(18) And &HC0) >> 6) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = globalForm.getLanguageText(978, 255) '"Active"
                ElseIf ((msg.dataBytes(18) And &HC0) >> 6) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = globalForm.getLanguageText(979, 255) '"Intermittent"
                ElseIf ((msg.dataBytes(18) And &HC0) >> 6) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = globalForm.getLanguageText(980, 255) '"Fault"
                End If

                ' Byte 19 packs the actuator states in the same 2-bit layout, with actuator 4
                ' lowest. In this command a field value of 1 leaves the label unchanged, so it
                ' keeps whatever an earlier message or reset wrote. Values 2 and 3 show text ids
                ' 981 and 982.
                If (msg.dataBytes(19) And &H3) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct4StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf (msg.dataBytes(19) And &H3) = 1 Then '1 
                    ' do nothing
                ElseIf (msg.dataBytes(19) And &H3) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct4StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf (msg.dataBytes(19) And &H3) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct4StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                If ((msg.dataBytes(19) And &HC) >> 2) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct3StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(19) And &HC) >> 2) = 1 Then '1 
                    ' do nothing
                ElseIf ((msg.dataBytes(19) And &HC) >> 2) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct3StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf ((msg.dataBytes(19) And &HC) >> 2) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct3StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                If ((msg.dataBytes(19) And &H30) >> 4) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct2StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(19) And &H30) >> 4) = 1 Then '1 
                    ' do nothing
                ElseIf ((msg.dataBytes(19) And &H30) >> 4) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct2StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf ((msg.dataBytes(19) And &H30) >> 4) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct2StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                If ((msg.dataBytes(19) And &HC0) >> 6) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct1StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(19) And &HC0) >> 6) = 1 Then '1 
                    ' do nothing
                ElseIf ((msg.dataBytes(19) And &HC0) >> 6) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct1StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf ((msg.dataBytes(19) And &HC0) >> 6) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct1StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                ' Actuator 5 sits in the top two bits of byte 20. That byte also holds the global
                ' flag in bit 5, the function code in bits 2-4 and the alarm bit in bit 1.
                If ((msg.dataBytes(20) And &HC0) >> 6) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct5StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(20) And &HC0) >> 6) = 1 Then '1 
                    ' do nothing
                ElseIf ((msg.dataBytes(20) And &HC0) >> 6) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct5StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf ((msg.dataBytes(20) And &HC0) >> 6) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct5StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                ' Bit 5 of byte 20 is a single-bit flag: 0 selects text 981 and 1 selects text
                ' 982.
                If ((msg.dataBytes(20) And &H20) >> 5) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblGlobalStatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                Else
                    globalForm.Ab001rplDebug.lblGlobalStatusVal.Text = globalForm.getLanguageText(982, 255) ' "Blocked"
                End If

                ' Bit 1 of byte 20 sets the alarm indicator colour: dark grey (64,64,64) when the
                ' bit is clear, red when it is set. Byte 20 = &H02, for example, turns it red.
                If ((msg.dataBytes(20) And &H2) >> 1) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAlarmPresenceVal.BackColor = Color.FromArgb(64, 64, 64)
                Else
                    globalForm.Ab001rplDebug.lblAlarmPresenceVal.BackColor = Color.Red
                End If


            ElseIf msg.dataBytes(5) = 16 Then  '16 cmd presence
                ' Command 16 uses a shorter layout. Byte 6 is the presence flag, and only the
                ' value 1 lights the indicator lime. Bytes 7, 8 and 9 hold the same packed fields
                ' as bytes 18, 19 and 20 of command 34.
                If msg.dataBytes(6) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblPresenceVal.BackColor = Color.Lime
                Else
                    globalForm.Ab001rplDebug.lblPresenceVal.BackColor = Color.FromArgb(64, 64, 64)
                End If

                ' Here the function code comes from bits 2-4 of byte 9 instead of byte 20. For
                ' example, byte 9 = &H10 gives (&H10 And &H1C) >> 2 = 4.
                functionNumber = (msg.dataBytes(9) And &H1C) >> 2
                ' For codes 1 and 4 the brightness labels are blanked, because this command does
                ' not update them and the readings from the last command 34 would otherwise stay
                ' on screen.
                If functionNumber = 1 Or functionNumber = 4 Then '1:functionNumber=Bit0+Bit1+Bit2

                    'Reinitialize parameters
                    globalForm.Ab001rplDebug.lblBrightnessCalibratedvalueVal.Text = "---"
                    globalForm.Ab001rplDebug.lblBrightnessRowValueVal.Text = "---"
                    globalForm.Ab001rplDebug.lblBrightnessAverageValueVal.Text = "---"
                    globalForm.Ab001rplDebug.lblBrightnessMaxValueVal.Text = "---"
                    globalForm.Ab001rplDebug.lblBrightnessMinValueVal.Text = "---"
                    globalForm.Ab001rplDebug.lblBrightnessThrValueVal.Text = "---"


                End If

                ' Uses the same code-to-text mapping as command 34, so code 0 again leaves
                ' lblfunc1 unchanged.
                Select Case (functionNumber - 1)
                    Case 0 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1004, 255) '"Alarm generator"
                    Case 1 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1005, 255) '"Turn on timer after OFF"
                    Case 2 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1006, 255) '"Turn off timer after OFF"
                    Case 3 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1007, 255) '"Turn ON/OFF timer after OFF"
                    Case 4 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1008, 255) '"Flip-flop function after OFF"
                    Case 5 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1009, 255) '"Turn on timer after ON"
                    Case 6 : globalForm.Ab001rplDebug.lblfunc1.Text = globalForm.getLanguageText(1010, 255) '"Turn off timer after ON"
                End Select


                ' Slave states come from byte 7, with the same bit positions and text ids as byte
                ' 18 of command 34.
                If (msg.dataBytes(7) And &H3) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf (msg.dataBytes(7) And &H3) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = globalForm.getLanguageText(978, 255) '"Active"
                ElseIf (msg.dataBytes(7) And &H3) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = globalForm.getLanguageText(979, 255) '"Intermittent"
                ElseIf (msg.dataBytes(7) And &H3) = 3 Then '3
                    globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = globalForm.getLanguageText(980, 255) '"Fault"
                End If

                If ((msg.dataBytes(7) And &HC) >> 2) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(7) And &HC) >> 2) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = globalForm.getLanguageText(978, 255) '"Active"
                ElseIf ((msg.dataBytes(7) And &HC) >> 2) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = globalForm.getLanguageText(979, 255) '"Intermittent"
                ElseIf ((msg.dataBytes(7) And &HC) >> 2) = 3 Then '3
                    globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = globalForm.getLanguageText(980, 255) '"Fault"
                End If

                If ((msg.dataBytes(7) And &H30) >> 4) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(7) And &H30) >> 4) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = globalForm.getLanguageText(978, 255) '"Active"
                ElseIf ((msg.dataBytes(7) And &H30) >> 4) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = globalForm.getLanguageText(979, 255) '"Intermittent"
                ElseIf ((msg.dataBytes(7) And &H30) >> 4) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = globalForm.getLanguageText(980, 255) '"Fault"
                End If


                If ((msg.dataBytes(7) And &HC0) >> 6) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(7) And &HC0) >> 6) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = globalForm.getLanguageText(978, 255) '"Active"
                ElseIf ((msg.dataBytes(7) And &HC0) >> 6) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = globalForm.getLanguageText(979, 255) '"Intermittent"
                ElseIf ((msg.dataBytes(7) And &HC0) >> 6) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = globalForm.getLanguageText(980, 255) '"Fault"
                End If

                ' Actuator states come from byte 8. Unlike command 34, a field value of 1 here
                ' shows text id 979 instead of leaving the label as it was.
                If (msg.dataBytes(8) And &H3) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct4StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf (msg.dataBytes(8) And &H3) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblAct4StatusVal.Text = globalForm.getLanguageText(979, 255)
                ElseIf (msg.dataBytes(8) And &H3) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct4StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf (msg.dataBytes(8) And &H3) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct4StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                If ((msg.dataBytes(8) And &HC) >> 2) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct3StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(8) And &HC) >> 2) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblAct3StatusVal.Text = globalForm.getLanguageText(979, 255)
                ElseIf ((msg.dataBytes(8) And &HC) >> 2) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct3StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf ((msg.dataBytes(8) And &HC) >> 2) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct3StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                If ((msg.dataBytes(8) And &H30) >> 4) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct2StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(8) And &H30) >> 4) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblAct2StatusVal.Text = globalForm.getLanguageText(979, 255)
                ElseIf ((msg.dataBytes(8) And &H30) >> 4) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct2StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf ((msg.dataBytes(8) And &H30) >> 4) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct2StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                If ((msg.dataBytes(8) And &HC0) >> 6) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct1StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(8) And &HC0) >> 6) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblAct1StatusVal.Text = globalForm.getLanguageText(979, 255)
                ElseIf ((msg.dataBytes(8) And &HC0) >> 6) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct1StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf ((msg.dataBytes(8) And &HC0) >> 6) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct1StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                ' In byte 9, bits 6-7 give actuator 5, bit 5 the global status and bit 1 the
                ' alarm, mirroring byte 20 of command 34.
                If ((msg.dataBytes(9) And &HC0) >> 6) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblAct5StatusVal.Text = globalForm.getLanguageText(977, 255) '"Inactive"
                ElseIf ((msg.dataBytes(9) And &HC0) >> 6) = 1 Then '1 
                    globalForm.Ab001rplDebug.lblAct5StatusVal.Text = globalForm.getLanguageText(979, 255)
                ElseIf ((msg.dataBytes(9) And &HC0) >> 6) = 2 Then '2 
                    globalForm.Ab001rplDebug.lblAct5StatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                ElseIf ((msg.dataBytes(9) And &HC0) >> 6) = 3 Then '3 
                    globalForm.Ab001rplDebug.lblAct5StatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                ' As for command 34, 0 selects text 981 and 1 selects text 982.
                If ((msg.dataBytes(9) And &H20) >> 5) = 0 Then '0 
                    globalForm.Ab001rplDebug.lblGlobalStatusVal.Text = globalForm.getLanguageText(981, 255) '"Timer"
                Else
                    globalForm.Ab001rplDebug.lblGlobalStatusVal.Text = globalForm.getLanguageText(982, 255) '"Blocked"
                End If

                ' The alarm indicator is dark grey when bit 1 of byte 9 is clear and red when it
                ' is set.
                If ((msg.dataBytes(9) And &H2) >> 1) = 0 Then '0 inactive 1 active
                    globalForm.Ab001rplDebug.lblAlarmPresenceVal.BackColor = Color.FromArgb(64, 64, 64)
                Else
                    globalForm.Ab001rplDebug.lblAlarmPresenceVal.BackColor = Color.Red
                End If

            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Runs when either address selector changes. It blanks every value label and greys both
    ''' indicators on the debug form, so readings from the previous address are not shown against
    ''' the new one. lblfunc1 is not reset and keeps its last text until a matching message arrives.
    ''' </summary>
    Private Sub addH1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles addH1.ValueChanged, addL1.ValueChanged
        ' The handle check skips the reset for value changes made before this form's window
        ' exists, such as initial selector values set while the form is being built.
        If Me.IsHandleCreated Then
            ' The brightness labels get the same "---" placeholder that the parser uses for codes
            ' 1 and 4 of command 16.
            globalForm.Ab001rplDebug.lblBrightnessCalibratedvalueVal.Text = "---"
            globalForm.Ab001rplDebug.lblBrightnessRowValueVal.Text = "---"
            globalForm.Ab001rplDebug.lblBrightnessAverageValueVal.Text = "---"
            globalForm.Ab001rplDebug.lblBrightnessMaxValueVal.Text = "---"
            globalForm.Ab001rplDebug.lblBrightnessMinValueVal.Text = "---"
            globalForm.Ab001rplDebug.lblBrightnessThrValueVal.Text = "---"

            ' Actuator and slave labels keep the placeholder until a message for the new address
            ' is parsed.
            globalForm.Ab001rplDebug.lblAct1StatusVal.Text = "---"
            globalForm.Ab001rplDebug.lblAct2StatusVal.Text = "---"
            globalForm.Ab001rplDebug.lblAct3StatusVal.Text = "---"
            globalForm.Ab001rplDebug.lblAct4StatusVal.Text = "---"
            globalForm.Ab001rplDebug.lblAct5StatusVal.Text = "---"

            globalForm.Ab001rplDebug.lblSlave1StatusVal.Text = "---"
            globalForm.Ab001rplDebug.lblSlave2StatusVal.Text = "---"
            globalForm.Ab001rplDebug.lblSlave3StatusVal.Text = "---"
            globalForm.Ab001rplDebug.lblSlave4StatusVal.Text = "---"

            globalForm.Ab001rplDebug.lblGlobalStatusVal.Text = "---"

            ' Both indicators return to the dark grey the parser uses for a clear bit or absent
            ' presence.
            globalForm.Ab001rplDebug.lblAlarmPresenceVal.BackColor = Color.FromArgb(64, 64, 64)

            globalForm.Ab001rplDebug.lblPresenceVal.BackColor = Color.FromArgb(64, 64, 64)

        End If
    End Sub

    Private Sub btnCls_Click(sender As System.Object, e As System.EventArgs) Handles btnCls.Click
        ' Hides rather than closes, like btnCloseW_Click, so this instance and its selector values
        ' remain available.
        Me.Hide()
    End Sub
End Class
