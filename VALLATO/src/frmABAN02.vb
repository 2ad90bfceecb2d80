''' <summary>
''' Polls a two-channel device over the main window's serial link and shows each channel's readings
''' as labels and a gauge. tmrPoll_Tick alternates between channel 1 and 2 and sends a checked
''' channel a request built from its addH/addL up-downs, with a checksum from calcoloCRC.
''' parseMessage takes a reply, picks the channel by the repeated address bytes and decodes its
''' fixed byte positions. The function code in the reply selects which labels setEnabledLabel
''' enables and how the gauge is driven. Load fills function names and translated captions through
''' loadFunctions, then clears the fields.
''' </summary>
Public Class frmABAN02
    ''' <summary>
    ''' Channel whose turn it is in tmrPoll_Tick; set to 1 on Load and flipped between 1 and 2 after
    ''' every poll attempt, even when that channel is unchecked and nothing is sent.
    ''' </summary>
    Private channel As Integer
    ''' <summary>
    ''' Function names indexed directly by the device's function code, filled by loadFunctions;
    ''' parseMessage uses the code byte from the reply as the index, so valid codes are 0 to 22.
    ''' </summary>
    Dim FunctionName(22) As String
    ''' <summary>
    ''' Texts for the two contact states: index 1 when bit 1 of the status byte is set, index 2 when
    ''' it is clear; index 0 is not used.
    ''' </summary>
    Dim contactValue(2) As String
    ''' <summary>
    ''' Last function code per channel, 0 meaning none; loadFunctions shows a blank function label
    ''' for 0 and otherwise uses it as an index into FunctionName.
    ''' </summary>
    Dim UsedFunction(2) As Integer
    ''' <summary>
    ''' Holds 1 or 2 to index contactValue, or 0 for an empty contact label; both are set to 0 on
    ''' Load.
    ''' </summary>
    Dim contactStatus(2) As Integer
    ''' <summary>
    ''' Min, max and unit per entry, filled at indexes 0 and 1 by loadAnalogParams from the
    ''' parameter file.
    ''' </summary>
    Dim ABAN02min(2) As Single
    Dim ABAN02max(2) As Single
    Dim ABAN02um(2) As String
    ''' <summary>
    ''' Unchecking both channels makes tmrPoll_Tick send nothing and parseMessage ignore replies;
    ''' the form is only hidden, so its address and scaling settings remain when it is shown again.
    ''' </summary>
    Private Sub btnCloseW_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseW.Click
        chkCH1.Checked = False
        chkCH2.Checked = False
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Enables only the readout labels that carry meaning for function code fun on frame 1 or 2;
    ''' any other frame value changes nothing. For example fun = 7 enables raw, analog, temperature,
    ''' resistance and percent, and disables voltage, current, contact, pulse and frequency. The
    ''' user-value label follows the channel's checkbox rather than the code.
    ''' </summary>
    Sub setEnabledLabel(fun As Integer, frame As Integer)
        If frame = 1 Then
            lblrawIn1.Enabled = fun < 11 Or fun = 21 Or fun = 22
            lblaInput1.Enabled = fun < 11 Or fun = 21 Or fun = 22
            ' Voltage applies to codes below 5 and current to 5 and 6; temperature to 7, 8, 21 and
            ' 22; resistance to 7 through 10, 21 and 22.
            lblvInput1.Enabled = fun < 5
            lbliInput1.Enabled = fun = 5 Or fun = 6
            lbltInput1.Enabled = fun = 7 Or fun = 8 Or fun = 21 Or fun = 22
            lblrInput1.Enabled = (fun >= 7 And fun <= 10) Or fun = 21 Or fun = 22
            ' Codes 15 to 20 are the contact functions that parseMessage drives from bit 1 of the
            ' status byte, and code 11 is the only pulse-count function.
            lbldInput1.Enabled = fun >= 15 And fun <= 20
            lblpInput1.Enabled = fun = 11
            lblfInput1.Enabled = fun >= 12 And fun <= 14
            ' Percent applies to exactly the codes 0 to 22 other than 11 and 15-20, which are also
            ' the codes whose gauge parseMessage sets from the multiplier value.
            lblpercentIn1.Enabled = fun < 11 Or fun = 21 Or fun = 22 Or (fun >= 12 And fun <= 14)
            lblUser1.Enabled = chkCH1.Checked
        ElseIf frame = 2 Then
            ' Frame 2 applies the same code rules to the channel 2 labels.
            lblrawIn2.Enabled = fun < 11 Or fun = 21 Or fun = 22
            lblaInput2.Enabled = fun < 11 Or fun = 21 Or fun = 22
            lblvInput2.Enabled = fun < 5
            lbliInput2.Enabled = fun = 5 Or fun = 6
            lbltInput2.Enabled = fun = 7 Or fun = 8 Or fun = 21 Or fun = 22
            lblrInput2.Enabled = (fun >= 7 And fun <= 10) Or fun = 21 Or fun = 22
            lbldInput2.Enabled = fun >= 15 And fun <= 20
            lblpInput2.Enabled = fun = 11
            lblfInput2.Enabled = fun >= 12 And fun <= 14
            lblpercentIn2.Enabled = fun < 11 Or fun = 21 Or fun = 22 Or (fun >= 12 And fun <= 14)
            lblUser2.Enabled = chkCH2.Checked
        End If
    End Sub
    ''' <summary>
    ''' Decodes one reply held as text of two-digit hex bytes separated by single spaces, so byte k,
    ''' counting from 0, starts at character 3k+1. Fields by byte: 6 function code, 7-8 raw, 9-10
    ''' analog, 11-12 current, 13-14 voltage, 15-16 temperature, 17-18 multiplier, 19 status, 20-21
    ''' pulses, 22-23 frequency, 24-27 resistance. The text must therefore reach character 84.
    ''' </summary>
    Sub parseMessage(msg As String)
        Dim cmd(2) As String
        Dim Value As Integer
        Dim ValueCalc As Integer
        Dim ValueH As Integer
        Dim ValueL As Integer

        ' Hex of each up-down value is joined without padding, so values 3 and 10 give "3A"; the
        ' pair must come to two characters to compare with the five-character slice taken at
        ' character 7.
        cmd(1) = Hex(addH1.Value) & Hex(addL1.Value)
        cmd(2) = Hex(addH2.Value) & Hex(addL2.Value)
        ' The address appears twice, as in the request built by tmrPoll_Tick, e.g. "3A 3A" for
        ' bytes 2 and 3.
        cmd(1) = cmd(1) & " " & cmd(1)
        cmd(2) = cmd(2) & " " & cmd(2)


        ' Channel 1 is tested first; a reply is used only if its address pair matches a checked
        ' channel, and a reply matching neither is ignored.
        If Mid(msg, 7, 5) = cmd(1) And chkCH1.Checked Then

            'Ripristino
            pboxCH1.Visible = True
            ' Shows the channel LED and starts a 250 ms timer whose tick hides it again; DoEvents
            ' lets the LED repaint before the rest of the decoding runs.
            tmrLed.Interval = 250
            tmrLed.Enabled = True
            My.Application.DoEvents()

            'dalla posizione 17
            'FUNZIONE 
            Dim fun As Integer = Integer.Parse(Mid(msg, 19, 2), Globalization.NumberStyles.AllowHexSpecifier)
            'FUNZIONI
            lblfunc1.Text = FunctionName(fun)
            ' Enables labels for the new code before the values are written, so the fields that do
            ' not apply to this function are greyed.
            setEnabledLabel(fun, 1)
            ' The raw value stays as hex text ("01 F4" shows "01F4"), while the analog value next
            ' is converted to decimal ("01F4" shows 500).
            lblrawIn1.Text = Mid(msg, 22, 2) & Mid(msg, 25, 2)
            lblaInput1.Text = Integer.Parse(Mid(msg, 28, 2) & Mid(msg, 31, 2), Globalization.NumberStyles.AllowHexSpecifier)

            'ANALOG INPUT (mode current) fino a 0xFFFF 
            Value = Integer.Parse(Mid(msg, 34, 2) & Mid(msg, 37, 2), Globalization.NumberStyles.AllowHexSpecifier)
            ' 0xFFFF (65535) marks a current error; any other value is shown as a whole number.
            If Value = &HFFFF Then
                lbliInput1.Text = "ERR"
            Else
                lbliInput1.Text = Value
            End If

            ' INPUT MODE Voltage in mV
            Value = Integer.Parse(Mid(msg, 40, 2) & Mid(msg, 43, 2), Globalization.NumberStyles.AllowHexSpecifier)
            ' Voltage in mV uses the same 0xFFFF error marker.
            If Value = &HFFFF Then
                lblvInput1.Text = "ERR"
            Else
                lblvInput1.Text = Value
            End If

            'INPUT MODE Temperature (con segno). 0x09C4 - 02F7
            Value = Integer.Parse(Mid(msg, 46, 2) & Mid(msg, 49, 2), Globalization.NumberStyles.AllowHexSpecifier)
            ' Temperature is a signed 16-bit value in tenths: 0xFF38 = 65336 becomes -200, while
            ' 0x8000 becomes -32768, the error marker.
            If Value > Short.MaxValue Then
                Value = Value - 65536
            End If
            If Value = Short.MinValue Then
                lbltInput1.Text = "ERR"
            Else
                ' Division by 10 gives one decimal place: -200 shows -20 and 253 shows 25.3.
                lbltInput1.Text = Value / 10
            End If

            'Impulsi totali
            lblpInput1.Text = Integer.Parse(Mid(msg, 61, 2) & Mid(msg, 64, 2), Globalization.NumberStyles.AllowHexSpecifier)
            ' Gauge range comes from the text boxes: min is offset C and max is step × 100 + min,
            ' so offset 10 and step 2 give 10 to 210. Single.Parse uses the current culture and
            ' throws on text that is not a number.
            gaugeCh1.MinValue = Single.Parse(txtOffsetC1.Text)
            gaugeCh1.MaxValue = Single.Parse(txtStep1.Text) * 100 + gaugeCh1.MinValue
            gaugeCh1.Threshold1Start = gaugeCh1.MinValue
            ' The two threshold bands cover the lowest and highest quarter of the range, e.g.
            ' 10-60 and 160-210 for the range above.
            gaugeCh1.Threshold1Stop = gaugeCh1.MinValue + (gaugeCh1.MaxValue - gaugeCh1.MinValue) / 4
            gaugeCh1.Threshold2Start = gaugeCh1.MaxValue - (gaugeCh1.MaxValue - gaugeCh1.MinValue) / 4
            gaugeCh1.Threshold2Stop = gaugeCh1.MaxValue
            gaugeCh1.Cursor = Cursors.Arrow

            ' Dial text for measurement functions is the matching label text plus a unit; codes 11
            ' and 15-20 are handled by the next Select, and codes outside 1-22 leave the dial text
            ' unchanged.
            Select Case fun
                Case 1
                    gaugeCh1.DialText = lblvInput1.Text & "mV"
                Case 2
                    gaugeCh1.DialText = lblvInput1.Text & "mV"
                Case 3
                    gaugeCh1.DialText = lblvInput1.Text & "mV"
                Case 4
                    gaugeCh1.DialText = lblvInput1.Text & "mV"
                Case 5
                    gaugeCh1.DialText = lbliInput1.Text & "µA"
                Case 6
                    gaugeCh1.DialText = lbliInput1.Text & "µA"
                Case 7
                    gaugeCh1.DialText = lbltInput1.Text & "°C"
                Case 8
                    gaugeCh1.DialText = lbltInput1.Text & "°C"
                Case 9
                    gaugeCh1.DialText = lblrInput1.Text & "Ω"
                Case 10
                    gaugeCh1.DialText = lblrInput1.Text & "Ω"
                Case 12
                    gaugeCh1.DialText = lblfInput1.Text & "Hz"
                Case 13
                    gaugeCh1.DialText = lblfInput1.Text & "Hz"
                Case 14
                    gaugeCh1.DialText = lblfInput1.Text & "Hz"
                Case 21
                    gaugeCh1.DialText = lbltInput1.Text & "°C"
                Case 22
                    gaugeCh1.DialText = lbltInput1.Text & "°C"
            End Select
            Select Case fun
                Case 11
                    gaugeCh1.DialText = lblpInput1.Text
                    ' Pulses are scaled by 1000/65536, rounded into the Integer ValueCalc and
                    ' divided by 10: 32768 pulses give 500 and a gauge value of 50. The multiplier
                    ' step below moves this needle only when the multiplier holds an error marker.
                    ValueCalc = Single.Parse(lblpInput1.Text) * 1000 / 65536
                    gaugeCh1.Value = CStr(ValueCalc / 10)
                Case 15
                    ' Bit 1 (&H2) of status byte 19 selects contact text 1 when set. Odd codes 15,
                    ' 17 and 19 put the needle at max for a set bit, even codes 16, 18 and 20 at
                    ' min, so each pair shows the same contact with opposite needle direction.
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh1.DialText = contactValue(1)
                        gaugeCh1.Value = gaugeCh1.MaxValue
                    Else
                        gaugeCh1.DialText = contactValue(2)
                        gaugeCh1.Value = gaugeCh1.MinValue
                    End If
                Case 16
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh1.DialText = contactValue(1)
                        gaugeCh1.Value = gaugeCh1.MinValue
                    Else
                        gaugeCh1.DialText = contactValue(2)
                        gaugeCh1.Value = gaugeCh1.MaxValue
                    End If
                Case 17
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh1.DialText = contactValue(1)
                        gaugeCh1.Value = gaugeCh1.MaxValue
                    Else
                        gaugeCh1.DialText = contactValue(2)
                        gaugeCh1.Value = gaugeCh1.MinValue
                    End If

                Case 18
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh1.DialText = contactValue(1)
                        gaugeCh1.Value = gaugeCh1.MinValue
                    Else
                        gaugeCh1.DialText = contactValue(2)
                        gaugeCh1.Value = gaugeCh1.MaxValue
                    End If
                Case 19
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh1.DialText = contactValue(1)
                        gaugeCh1.Value = gaugeCh1.MaxValue
                    Else
                        gaugeCh1.DialText = contactValue(2)
                        gaugeCh1.Value = gaugeCh1.MinValue
                    End If
                Case 20
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh1.DialText = contactValue(1)
                        gaugeCh1.Value = gaugeCh1.MinValue
                    Else
                        gaugeCh1.DialText = contactValue(2)
                        gaugeCh1.Value = gaugeCh1.MaxValue
                    End If
            End Select


            'Moltiplicatore (posizione 49) - Misura Step/O.S.(g)/Off.Set(c)
            Value = Integer.Parse(Mid(msg, 52, 2) & Mid(msg, 55, 2), Globalization.NumberStyles.AllowHexSpecifier)
            ' The decimal values 1999 and 1111, not hex, are error markers: 1111 pins the gauge to
            ' its minimum and 1999 to its maximum, overriding the value set above for any
            ' function.
            If Value = 1999 Or Value = 1111 Then
                lblpercentIn1.Text = "ERR"
                lblUser1.Text = "ERR"
                If Value = 1111 Then
                    gaugeCh1.Value = gaugeCh1.MinValue
                Else
                    gaugeCh1.Value = gaugeCh1.MaxValue
                End If
            Else
                lblpercentIn1.Text = Value / 10
                ' User value = (multiplier/10 + offset G) × step + offset C, kept to hundredths by
                ' rounding ×100 into the Integer ValueCalc: multiplier 500, offset G 0, step 2,
                ' offset C 10 give (50 + 0) × 2 + 10 = 110.
                ValueCalc = ((Value / 10 + Single.Parse(txtOffsetG1.Text)) * Single.Parse(txtStep1.Text) + Single.Parse(txtOffsetC1.Text)) * 100
                lblUser1.Text = Single.Parse(ValueCalc / 100)
                ' Same formula worked in tenths, then divided by 10 and rounded to a whole number
                ' in ValueCalc; the values above give (500 × 2 + 100) / 10 = 110.
                ValueCalc = ((Single.Parse(Value) + Single.Parse(txtOffsetG1.Text) * 10) * Single.Parse(txtStep1.Text) + Single.Parse(txtOffsetC1.Text) * 10) / 10
                ' Only functions other than pulses (11) and contacts (15-20) take their needle
                ' from this value, clamped to the gauge range; the in-range branch writes the
                ' unrounded expression rather than the rounded ValueCalc.
                If fun <> 11 And (fun < 15 Or fun > 20) Then
                    If ValueCalc <= gaugeCh1.MinValue Then
                        gaugeCh1.Value = gaugeCh1.MinValue
                    ElseIf ValueCalc >= gaugeCh1.MaxValue Then
                        gaugeCh1.Value = gaugeCh1.MaxValue
                    Else
                        gaugeCh1.Value = ((Single.Parse(Value) + Single.Parse(txtOffsetG1.Text) * 10) * Single.Parse(txtStep1.Text) + Single.Parse(txtOffsetC1.Text) * 10) / 10
                    End If
                End If
            End If


            'Output state
            If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                ' The contact label follows bit 1 of the status byte for every function code,
                ' apart from the code-specific gauge handling above.
                lbldInput1.Text = contactValue(1)
            Else
                lbldInput1.Text = contactValue(2)
            End If

            'Frequency
            Value = CStr(Integer.Parse(Mid(msg, 67, 2) & Mid(msg, 70, 2), Globalization.NumberStyles.AllowHexSpecifier))
            ' Value passes through CStr and back to Integer by implicit conversion; 0xFFFF marks a
            ' frequency error.
            If Value = &HFFFF Then
                lblfInput1.Text = "ERR"
            Else
                lblfInput1.Text = Value
            End If

            'Resistance
            lblrInput1.Text = Integer.Parse(Mid(msg, 73, 2) & Mid(msg, 76, 2) & Mid(msg, 79, 2) & Mid(msg, 82, 2), Globalization.NumberStyles.AllowHexSpecifier) / 10

        ElseIf Mid(msg, 7, 5) = cmd(2) And chkCH2.Checked Then

            'Ripristino
            pBoxCH2.Visible = True
            ' Channel 2 repeats the channel 1 decoding at the same byte positions, using the
            ' second set of labels, the second gauge and the channel 2 text boxes.
            tmrLed.Interval = 250
            tmrLed.Enabled = True
            My.Application.DoEvents()

            'dalla posizione 17
            'FUNZIONE 
            Dim fun As Integer = Integer.Parse(Mid(msg, 19, 2), Globalization.NumberStyles.AllowHexSpecifier)
            lblfunc2.Text = FunctionName(fun)
            setEnabledLabel(fun, 2)
            lblrawIn2.Text = Mid(msg, 22, 2) & Mid(msg, 25, 2)
            lblaInput2.Text = Integer.Parse(Mid(msg, 28, 2) & Mid(msg, 31, 2), Globalization.NumberStyles.AllowHexSpecifier)

            'ANALOG INPUT (mode current) fino a 0xFFFF 
            Value = Integer.Parse(Mid(msg, 34, 2) & Mid(msg, 37, 2), Globalization.NumberStyles.AllowHexSpecifier)
            If Value = &HFFFF Then
                lbliInput2.Text = "ERR"
            Else
                lbliInput2.Text = Value
            End If

            ' INPUT MODE Voltage in mV
            Value = Integer.Parse(Mid(msg, 40, 2) & Mid(msg, 43, 2), Globalization.NumberStyles.AllowHexSpecifier)
            If Value = &HFFFF Then
                lblvInput2.Text = "ERR"
            Else
                lblvInput2.Text = Value
            End If

            'INPUT MODE Temperature (con segno). 0x09C4 - 02F7
            Value = Integer.Parse(Mid(msg, 46, 2) & Mid(msg, 49, 2), Globalization.NumberStyles.AllowHexSpecifier)
            If Value > Short.MaxValue Then
                Value = Value - 65536
            End If
            If Value = Short.MinValue Then
                lbltInput2.Text = "ERR"
            Else
                lbltInput2.Text = Value / 10
            End If

            'Impulsi totali
            lblpInput2.Text = Integer.Parse(Mid(msg, 61, 2) & Mid(msg, 64, 2), Globalization.NumberStyles.AllowHexSpecifier)
            ' Same range rule as channel 1, taken from the channel 2 offset and step boxes; the
            ' cursor of this gauge is not set here.
            gaugeCh2.MinValue = Single.Parse(txtOffsetC2.Text)
            gaugeCh2.MaxValue = Single.Parse(txtStep2.Text) * 100 + gaugeCh2.MinValue
            gaugeCh2.Threshold1Start = gaugeCh2.MinValue
            gaugeCh2.Threshold1Stop = gaugeCh2.MinValue + (gaugeCh2.MaxValue - gaugeCh2.MinValue) / 4
            gaugeCh2.Threshold2Start = gaugeCh2.MaxValue - (gaugeCh2.MaxValue - gaugeCh2.MinValue) / 4
            gaugeCh2.Threshold2Stop = gaugeCh2.MaxValue
            Select Case fun
                Case 1
                    gaugeCh2.DialText = lblvInput2.Text & "mV"
                Case 2
                    gaugeCh2.DialText = lblvInput2.Text & "mV"
                Case 3
                    gaugeCh2.DialText = lblvInput2.Text & "mV"
                Case 4
                    gaugeCh2.DialText = lblvInput2.Text & "mV"
                Case 5
                    gaugeCh2.DialText = lbliInput2.Text & "µA"
                Case 6
                    gaugeCh2.DialText = lbliInput2.Text & "µA"
                Case 7
                    gaugeCh2.DialText = lbltInput2.Text & "°C"
                Case 8
                    gaugeCh2.DialText = lbltInput2.Text & "°C"
                Case 9
                    gaugeCh2.DialText = lblrInput2.Text & "Ω"
                Case 10
                    gaugeCh2.DialText = lblrInput2.Text & "Ω"
                Case 12
                    gaugeCh2.DialText = lblfInput2.Text & "Hz"
                Case 13
                    gaugeCh2.DialText = lblfInput2.Text & "Hz"
                Case 14
                    gaugeCh2.DialText = lblfInput2.Text & "Hz"
                Case 21
                    gaugeCh2.DialText = lbltInput2.Text & "°C"
                Case 22
                    gaugeCh2.DialText = lbltInput2.Text & "°C"
            End Select
            Select Case fun
                Case 11
                    gaugeCh2.DialText = lblpInput2.Text
                    ValueCalc = Single.Parse(lblpInput2.Text) * 1000 / 65536
                    gaugeCh2.Value = CStr(ValueCalc / 10)
                Case 15
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh2.DialText = contactValue(1)
                        gaugeCh2.Value = gaugeCh2.MaxValue
                    Else
                        gaugeCh2.DialText = contactValue(2)
                        gaugeCh2.Value = gaugeCh2.MinValue
                    End If
                Case 16
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh2.DialText = contactValue(1)
                        gaugeCh2.Value = gaugeCh2.MinValue
                    Else
                        gaugeCh2.DialText = contactValue(2)
                        gaugeCh2.Value = gaugeCh2.MaxValue
                    End If
                Case 17
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh2.DialText = contactValue(1)
                        gaugeCh2.Value = gaugeCh2.MaxValue
                    Else
                        gaugeCh2.DialText = contactValue(2)
                        gaugeCh2.Value = gaugeCh2.MinValue
                    End If

                Case 18
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh2.DialText = contactValue(1)
                        gaugeCh2.Value = gaugeCh2.MinValue
                    Else
                        gaugeCh2.DialText = contactValue(2)
                        gaugeCh2.Value = gaugeCh2.MaxValue
                    End If
                Case 19
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh2.DialText = contactValue(1)
                        gaugeCh2.Value = gaugeCh2.MaxValue
                    Else
                        gaugeCh2.DialText = contactValue(2)
                        gaugeCh2.Value = gaugeCh2.MinValue
                    End If
                Case 20
                    If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                        gaugeCh2.DialText = contactValue(1)
                        gaugeCh2.Value = gaugeCh2.MinValue
                    Else
                        gaugeCh2.DialText = contactValue(2)
                        gaugeCh2.Value = gaugeCh2.MaxValue
                    End If
            End Select

            'Moltiplicatore (posizione 49) - Misura Step/O.S.(g)/Off.Set(c)
            Value = Integer.Parse(Mid(msg, 52, 2) & Mid(msg, 55, 2), Globalization.NumberStyles.AllowHexSpecifier)
            If Value = 1999 Or Value = 1111 Then
                lblpercentIn2.Text = "ERR"
                lblUser2.Text = "ERR"
                If Value = 1111 Then
                    gaugeCh2.Value = gaugeCh2.MinValue
                Else
                    gaugeCh2.Value = gaugeCh2.MaxValue
                End If
            Else
                lblpercentIn2.Text = Value / 10
                ValueCalc = ((Value / 10 + Single.Parse(txtOffsetG2.Text)) * Single.Parse(txtStep2.Text) + Single.Parse(txtOffsetC2.Text)) * 100
                lblUser2.Text = Single.Parse(ValueCalc / 100)
                ValueCalc = ((Single.Parse(Value) + Single.Parse(txtOffsetG2.Text) * 10) * Single.Parse(txtStep2.Text) + Single.Parse(txtOffsetC2.Text) * 10) / 10
                If fun <> 11 And (fun < 15 Or fun > 20) Then
                    If ValueCalc <= gaugeCh2.MinValue Then
                        gaugeCh2.Value = gaugeCh2.MinValue
                    ElseIf ValueCalc >= gaugeCh2.MaxValue Then
                        gaugeCh2.Value = gaugeCh2.MaxValue
                    Else
                        gaugeCh2.Value = ((Single.Parse(Value) + Single.Parse(txtOffsetG2.Text) * 10) * Single.Parse(txtStep2.Text) + Single.Parse(txtOffsetC2.Text) * 10) / 10
                    End If
                End If
            End If

            'Output state
            Value = Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier)
            If Integer.Parse(Mid(msg, 58, 2), Globalization.NumberStyles.AllowHexSpecifier) And &H2 Then
                lbldInput2.Text = contactValue(1)
            Else
                lbldInput2.Text = contactValue(2)
            End If

            'Frequency
            Value = CStr(Integer.Parse(Mid(msg, 67, 2) & Mid(msg, 70, 2), Globalization.NumberStyles.AllowHexSpecifier))
            If Value = &HFFFF Then
                lblfInput2.Text = "ERR"
            Else
                lblfInput2.Text = Value
            End If

            'Resistance
            lblrInput2.Text = Integer.Parse(Mid(msg, 73, 2) & Mid(msg, 76, 2) & Mid(msg, 79, 2) & Mid(msg, 82, 2), Globalization.NumberStyles.AllowHexSpecifier) / 10
        End If

    End Sub
    'Load Form
    Private Sub frmABAN02_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Zero states mean no function or contact known yet; loadFunctions, called next, reads
        ' them to blank or fill the labels, so they must be set before it.
        contactStatus(1) = 0
        contactStatus(2) = 0
        UsedFunction(1) = 0
        UsedFunction(2) = 0
        loadFunctions()
        ' clearFields runs after loadFunctions, so the contact labels that loadFunctions filled
        ' are blanked again, while the function-name labels keep their text.
        clearFields()
        ' Polling starts with channel 1.
        channel = 1
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
    ''' <summary>
    ''' Blanks and disables the readouts of both channels and resets step to 1 and offset G to 0, so
    ''' the user value in parseMessage starts as multiplier/10 + offset C; the offset C boxes keep
    ''' their text.
    ''' </summary>
    Sub clearFields()
        lblUser1.Text = ""
        lblrawIn1.Text = ""
        lblaInput1.Text = ""
        lblrInput1.Text = ""
        lblvInput1.Text = ""
        lbliInput1.Text = ""
        lblfInput1.Text = ""
        lbltInput1.Text = ""
        lblpInput1.Text = ""
        lbldInput1.Text = ""
        lblpercentIn1.Text = ""
        txtStep1.Text = "1"
        txtOffsetG1.Text = "0"

        lblUser1.Enabled = False
        lblrawIn1.Enabled = False
        lblaInput1.Enabled = False
        lblrInput1.Enabled = False
        lblvInput1.Enabled = False
        lbliInput1.Enabled = False
        lblfInput1.Enabled = False
        lbltInput1.Enabled = False
        lblpInput1.Enabled = False
        lbldInput1.Enabled = False
        lblpercentIn1.Enabled = False

        txtStep2.Text = "1"
        txtOffsetG2.Text = "0"
        lblUser2.Text = ""
        lblrawIn2.Text = ""
        lblaInput2.Text = ""
        lblrInput2.Text = ""
        lblvInput2.Text = ""
        lbliInput2.Text = ""
        lblfInput2.Text = ""
        lbltInput2.Text = ""
        lblpInput2.Text = ""
        lbldInput2.Text = ""
        lblpercentIn2.Text = ""


        lblUser2.Enabled = False
        lblrawIn2.Enabled = False
        lblaInput2.Enabled = False
        lblrInput2.Enabled = False
        lblvInput2.Enabled = False
        lbliInput2.Enabled = False
        lblfInput2.Enabled = False
        lbltInput2.Enabled = False
        lblpInput2.Enabled = False
        lbldInput2.Enabled = False
        lblpercentIn2.Enabled = False

    End Sub
    ''' <summary>
    ''' Loads min, max and unit for indexes 0 and 1 from 53ABAN02.txt in the program folder: a
    ''' header line, then three lines per index in the order min, max, unit. Both indexes are zeroed
    ''' first, so on an early return or a failure they hold 0 and an empty unit, or whatever was
    ''' read before the failure.
    ''' </summary>
    Public Function loadAnalogParams() As Integer
        Dim progr As Integer = 0
        ABAN02min(0) = 0
        ABAN02max(0) = 0
        ABAN02um(0) = ""
        ABAN02min(1) = 0
        ABAN02max(1) = 0
        ABAN02um(1) = ""
        ' Stays 0 until FreeFile gives a number, which lets the Finally close only a file that was
        ' actually opened.
        Dim rc As Integer = 0                        ' file number
        Try
            Dim section As String                        ' text of line
            Dim i As Integer
            ' Return codes are 1 for no file, 2 when the header line differs, and 3 otherwise,
            ' including after an exception. The Finally closes the file and changes progr, not a
            ' value that has already been returned.
            If Dir$(My.Application.Info.DirectoryPath & "\53ABAN02.txt") = "" Then
                Return 1
            End If
            rc = FreeFile()
            FileOpen(rc, My.Application.Info.DirectoryPath & "\53ABAN02.txt", OpenMode.Input)
            section = LineInput(rc)                        ' read one string from the file
            If section <> "[53ABAN02]" Then
                Return 2
            End If
            i = 0
            Do While i <= 1
                ' Single.Parse uses the current culture, so a line with a mismatched decimal
                ' separator throws, control goes to the empty Catch, and the remaining entries
                ' keep the zeroed values.
                ABAN02min(i) = Single.Parse(LineInput(rc))                 ' read one string from file
                ABAN02max(i) = Single.Parse(LineInput(rc))
                ABAN02um(i) = LineInput(rc)
                i += 1
            Loop
        Catch ex As Exception
        Finally
            If rc <> 0 Then FileClose(rc)
            progr = 3
        End Try
        Return progr
    End Function
    Public Sub loadFunctions()
        ' Jet OLEDB connection string for AVEBus.mdb in the program folder.
        Dim SQL As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
        Dim sqlConn As OleDb.OleDbConnection
        'Impostare nella connectionString la password del database
        SQL = SQL & "Jet OLEDB:Database Password='DB_PASSWORD_PLACEHOLDER';"
        sqlConn = New OleDb.OleDbConnection(SQL)
        Dim sqlCmd As New OleDb.OleDbCommand()
        Dim sqlReader As OleDb.OleDbDataReader
        Dim index As Integer
        Dim codFunction As Integer
        Try
            sqlConn.Open()
            sqlCmd.Connection = sqlConn
            ' Rows for panel 60, sorted by function code.
            sqlCmd.CommandText = "SELECT * FROM FunzPannelli WHERE Pannello = 60 ORDER BY CodFunzione"
            'Activate the reader
            sqlReader = sqlCmd.ExecuteReader()
            ' Exactly 22 rows are read; if fewer exist, reading a column after Read has returned
            ' False throws, the Catch reports it, and the later names stay unset.
            For index = 1 To 22
                sqlReader.Read()
                ' The column is chosen by the language code. Characters 2-3 of the description are
                ' the decimal function code and the text from character 6 on is the name, so a
                ' description whose characters 2-3 are "07" fills FunctionName(7).
                codFunction = Integer.Parse(Mid(sqlReader("DescrFunzioneL" & Trim(frmMainMDI.getLanguage())).ToString, 2, 2))
                FunctionName(codFunction) = Mid(sqlReader("DescrFunzioneL" & Trim(frmMainMDI.getLanguage())).ToString, 6)
            Next index
        Catch ex As Exception
            ' Any failure, from opening to parsing, is reported in a message box, and the method
            ' then carries on with the contact texts and captions below.
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25, &HFF), ex.ToString, My.Resources.iCancel, False, False)
        Finally
            ' Runs after success or failure; closing a connection that never opened has no effect.
            sqlConn.Close()
        End Try
        ' Contact texts come from language entries 299 and 300, and parseMessage indexes them by
        ' bit 1 of the status byte.
        contactValue(1) = frmMainMDI.getLanguageText(299, &HFF)
        contactValue(2) = frmMainMDI.getLanguageText(300, &HFF)

        ' State 0 shows a blank; 1 or 2 picks the matching contact text.
        If contactStatus(1) = 0 Then
            lbldInput1.Text = ""
        Else
            lbldInput1.Text = contactValue(contactStatus(1))
        End If

        If contactStatus(2) = 0 Then
            lbldInput2.Text = ""
        Else
            lbldInput2.Text = contactValue(contactStatus(2))
        End If

        If UsedFunction(1) = 0 Then
            lblfunc1.Text = ""
        Else
            lblfunc1.Text = FunctionName(UsedFunction(1))
        End If
        If UsedFunction(2) = 0 Then
            lblfunc2.Text = ""
        Else
            lblfunc2.Text = FunctionName(UsedFunction(2))
        End If


        'Translation
        Text = frmMainMDI.getLanguageText(286, &HFF)
        Label4.Text = frmMainMDI.getLanguageText(298, &HFF)

        ' Both channel captions use entry 35 followed by the channel number, and each pair of
        ' labels below shows the same text on the channel 1 and channel 2 fields.
        Label1.Text = frmMainMDI.getLanguageText(35, &HFF) & " 1"
        Label3.Text = frmMainMDI.getLanguageText(35, &HFF) & " 2"
        Label2.Text = frmMainMDI.getLanguageText(287, &HFF)
        Label32.Text = frmMainMDI.getLanguageText(287, &HFF)
        Label5.Text = frmMainMDI.getLanguageText(288, &HFF)
        Label30.Text = frmMainMDI.getLanguageText(288, &HFF)
        Label7.Text = frmMainMDI.getLanguageText(289, &HFF)
        Label28.Text = frmMainMDI.getLanguageText(289, &HFF)
        Label13.Text = frmMainMDI.getLanguageText(290, &HFF)
        Label26.Text = frmMainMDI.getLanguageText(290, &HFF)
        Label11.Text = frmMainMDI.getLanguageText(291, &HFF)
        Label24.Text = frmMainMDI.getLanguageText(291, &HFF)
        Label9.Text = frmMainMDI.getLanguageText(292, &HFF)
        Label22.Text = frmMainMDI.getLanguageText(292, &HFF)
        Label12.Text = frmMainMDI.getLanguageText(293, &HFF)
        Label16.Text = frmMainMDI.getLanguageText(293, &HFF)
        Label19.Text = frmMainMDI.getLanguageText(294, &HFF)
        Label18.Text = frmMainMDI.getLanguageText(294, &HFF)
        Label17.Text = frmMainMDI.getLanguageText(295, &HFF)
        Label14.Text = frmMainMDI.getLanguageText(295, &HFF)
        Label15.Text = frmMainMDI.getLanguageText(296, &HFF)
        Label10.Text = frmMainMDI.getLanguageText(296, &HFF)
        Label21.Text = frmMainMDI.getLanguageText(297, &HFF)
        Label6.Text = frmMainMDI.getLanguageText(297, &HFF)

        Label20.Text = frmMainMDI.getLanguageText(330, &HFF)
        Label23.Text = frmMainMDI.getLanguageText(330, &HFF)
    End Sub

    'CRC
    Private Function calcoloCRC(msg As String) As String
        ' Takes the request text as space-separated hex bytes and adds 255 - b for each byte,
        ' which equals the byte after the bitwise Not that tmrPoll_Tick applies before sending;
        ' the sum is then subtracted from 0xFFFF. For "78 07 3A 3A 60 D0 " the terms 135, 248,
        ' 197, 197, 159 and 47 sum to 983, and 65535 - 983 = 64552 = 0xFC28, returned as "FC 28".
        Dim CRC As Integer = 0
        Dim CRCStr As String
        ' Step 3 lands on the first digit of each byte; the trailing space in the request keeps
        ' the last byte at its expected position.
        For i As Integer = 1 To Len(msg) Step 3
            CRC += 255 - Integer.Parse(Mid(msg, i, 2), Globalization.NumberStyles.AllowHexSpecifier)
        Next
        CRC = &HFFFF - CRC
        ' Left-pads to four hex digits; for a negative result, Hex gives eight digits and Right
        ' keeps the low 16 bits.
        CRCStr = Strings.Right("0000" & Hex(CRC), 4)
        calcoloCRC = Strings.Left(CRCStr, 2) & " " & Strings.Right(CRCStr, 2)
    End Function


    'Timer to toggle color of the led ch / Resetting
    Private Sub tmrLed_Tick(sender As System.Object, e As System.EventArgs) Handles tmrLed.Tick
        ' Hides both LEDs and stops the timer, so each start in parseMessage gives a single 250 ms
        ' flash.
        pboxCH1.Visible = False
        pBoxCH2.Visible = False
        tmrLed.Enabled = False
    End Sub

    'Timer to request data
    Private Sub tmrPoll_Tick(sender As System.Object, e As System.EventArgs) Handles tmrPoll.Tick
        Dim bytDataBuffer(32) As Byte
        Dim msgESA As String
        Dim cmd(2) As String
        Dim indx As Integer
        Dim msgLen As Integer
        Dim bHigh As Byte
        Dim bLow As Byte

        ' With connectType 0 no request is sent and channel is not toggled.
        If frmMainMDI.connectType = 0 Then
        Else
            cmd(1) = Hex(addH1.Value) & Hex(addL1.Value) & " "
            cmd(2) = Hex(addH2.Value) & Hex(addL2.Value) & " "
            Try
                ' Only the channel whose turn it is gets polled, so with both checked each channel
                ' is asked every second tick.
                If (channel = 1 And chkCH1.Checked) Or (channel = 2 And chkCH2.Checked) Then

                    ' Request: 78 07, the address twice, 60 D0, then the two checksum bytes, e.g.
                    ' "78 07 3A 3A 60 D0 FC 28".
                    msgESA = "78 07 " & cmd(channel) & cmd(channel) & "60 D0 "
                    msgLen = ((Len(msgESA) + 1) \ 3)    ' Bytes per send
                    'Controllo con CRC
                    msgESA = msgESA & calcoloCRC(msgESA)

                    ' Turns each hex pair into a byte by ASCII arithmetic: digits count from '0',
                    ' and letters A-F take a further 7 off. All bits are then inverted: "3A" gives
                    ' 3 × 16 + 10 = 58, and Not gives 197 (0xC5). indx \ 3 maps characters 1, 4, 7
                    ' to bytes 0, 1, 2.
                    For indx = 1 To Len(msgESA) Step 3
                        bHigh = Asc(Mid$(msgESA, indx, 1)) - 48
                        If bHigh > 9 Then bHigh -= 7
                        bHigh *= 16
                        bLow = Asc(Mid$(msgESA, indx + 1, 1)) - 48
                        If bLow > 9 Then bLow -= 7
                        bHigh += bLow
                        bHigh = Not bHigh      'complemento della word
                        bytDataBuffer(indx \ 3) = bHigh
                    Next indx
                    ' The 23-character request with its checksum gives (23 + 1) / 3 = 8 bytes,
                    ' sent from offset 0 of the buffer.
                    frmMainMDI.BRALANOR232_Write(bytDataBuffer, 0, (Len(msgESA) + 1) / 3, False, True)  'Offset Bytes da spedire Bytes per send
                End If
            Catch ex As Exception
            Finally
                ' The toggle sits in Finally, so it runs after a send, a skipped channel or an
                ' exception, and one failing or unchecked channel never stops the other from being
                ' polled.
                If channel = 1 Then
                    channel = 2
                Else
                    channel = 1
                End If
            End Try
        End If
    End Sub

    'Check Signal to start/stop
    Private Sub chkCH1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCH1.CheckedChanged
        ' A checked channel 1 is shown in lime, while channel 2 uses yellow; unchecked uses the
        ' fixed ARGB color parsed from the hex string.
        Dim col As Color = Color.FromArgb(Convert.ToInt32("80808080", 16))
        If chkCH1.Checked = False Then
            Label1.BackColor = col
            lblfunc1.BackColor = col
            lblfunc1.ForeColor = Color.Black
        Else
            Label1.BackColor = Color.Lime
            lblfunc1.BackColor = Color.Lime
            lblfunc1.ForeColor = Color.Blue
        End If
    End Sub
    Private Sub chkCH2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCH2.CheckedChanged
        Dim col As Color = Color.FromArgb(Convert.ToInt32("80808080", 16))
        If chkCH2.Checked = False Then
            Label3.BackColor = col
            lblfunc2.BackColor = col
            lblfunc2.ForeColor = Color.Black
        Else
            Label3.BackColor = Color.Yellow
            lblfunc2.BackColor = Color.Yellow
            lblfunc2.ForeColor = Color.Blue
        End If
    End Sub
    ''' <summary>
    ''' Shared by all four address boxes. A hex digit key sets the box to that digit's value and is
    ''' marked handled, so 'b' or 'B' gives 11 and replaces the value rather than appending; other
    ''' keys reach the control normally.
    ''' </summary>
    Private Sub addH2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles addL1.KeyPress, addH2.KeyPress, addL2.KeyPress, addH1.KeyPress
        Dim score As NumericUpDown = CType(sender, NumericUpDown)
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F") Then
            ' Integer.Parse with AllowHexSpecifier accepts either letter case, so it agrees with
            ' the UCase check above.
            score.Value = Integer.Parse(e.KeyChar, Globalization.NumberStyles.AllowHexSpecifier)
            e.Handled = True
        End If
    End Sub
End Class
