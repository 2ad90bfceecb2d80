' Handles the replies an economizer module sends back over the Avebus link, plus the page's
' device-info texts and the switch between its two load panels. Each reply is routed by its bytes
' 5 and 6 to one pending operation: address or nominal-power programming, an info request for
' addresses, nominal powers or self-consumption, or self-consumption programming. A branch runs
' only while its waiting flag is set. It checks the reply against the frame that was sent, clears
' the flag, and then either reports the result or copies the returned values. The address-info
' reply only fills the staging buffers myIotEconomizerAdrBufferAppo and
' myIotEconomizerTypeBufferAppo, and the nominal-power reply later copies them into the
' comboboxes, so the address request has to be answered before the power request. Results reach
' the label through iotEconomizerProgDrawResult, which moves itself onto the window thread, and
' outgoing frames go through iotEconomizerSendMessage, which inverts every byte.
Option Explicit On

Imports VALLATO.frmMainMDI
Imports System.Threading

Partial Public Class frm53ECO11W
    Inherits System.Windows.Forms.Form


#Region "Class Enumeraitor"
    ''' <summary>
    ''' Outcome codes given to iotEconomizerProgDrawResult; WAIT matches a Case there that draws
    ''' nothing, so it leaves the label as it was.
    ''' </summary>
    Enum economizerResult As Byte
        PRG_OK = 0
        PRG_TIMEOUT = 1
        WAIT = 2
        REQ_OK = 3
        REQ_TIMEOUT = 4
    End Enum



#End Region


#Region "Function"

    ''' <summary>
    ''' Every accepted reply passes the same gate: its waiting flag must be set, and emetA, emet and
    ''' bytes 9-10 must match the frame that was sent. Programming acks must also echo that frame's
    ''' payload from byte 11. On the first mismatch the routine logs and leaves, and the flag stays
    ''' set so the operation is still seen as pending. A reply whose byte pair fits no branch, or
    ''' whose flag is clear, is dropped without a message.
    ''' </summary>
    Public Sub iotEconomizzerReceivedCheckAndParse(ByVal StructAveMsg As frmMainMDI.StructAveMsg)
        '--------------------------------------------
        'CONTROLLA RISPOSTE DI AVEBUS
        '--------------------------------------------
        Dim localComparBuffer1() As Byte
        Dim localComparBuffer2() As Byte
        Dim localComparBuffer3() As Byte
        Dim localComparBuffer4() As Byte
        Dim localComparBuffer5() As Byte
        Dim localComparBuffer6() As Byte
        Dim localComparBuffer7() As Byte
        Dim localComparBuffer8() As Byte
        Dim localComparBuffer9() As Byte
        Dim localComparBuffer10() As Byte

        Dim j As Integer
        Dim j1 As Integer
        Dim k As Integer

        Dim localComparBuffer11() As Byte
        Dim localComparBuffer12() As Byte
        Dim j2 As Integer

        Dim localComparBuffer13() As Byte
        Dim localComparBuffer14() As Byte
        Dim localComparBuffer15() As Byte
        Dim localComparBuffer16() As Byte
        Dim l As Integer
        Dim m As Integer
        Dim p As Integer

        ' The byte pair (&H4C, &H41) at indices 5 and 6 selects the address-programming
        ' acknowledgement.
        If (StructAveMsg.dataBytes(5) = &H4C) And (StructAveMsg.dataBytes(6) = &H41) Then

            ' The sender address in the reply (emetA) must equal byte 2 of the frame that was
            ' sent.
            If iotEconomizerAdrProgramAckWaitingFlag = True Then
                'Programmazione indirizzo Economizer.
                'Controllo che sia venuto il riconoscimeto corretto.
                If iotEconomizerAdrProgramFrame(2) <> StructAveMsg.emetA Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another addres")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                ' The sender type is the high nibble of byte 4 of the sent frame; for example, a
                ' byte 4 of &H5A must come back with emet = 5.
                If ((iotEconomizerAdrProgramFrame(4) And &HF0) >> 4) <> StructAveMsg.emet Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another type")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                'Controllo Uabc
                ReDim localComparBuffer3(1)
                ' Bytes 9 and 10 are compared as a two-byte pair, so the reply must carry the same
                ' UABC as the request.
                ReDim localComparBuffer4(1)
                localComparBuffer3(0) = StructAveMsg.dataBytes(9)
                localComparBuffer3(1) = StructAveMsg.dataBytes(10)
                localComparBuffer4(0) = iotEconomizerAdrProgramFrame(9)
                localComparBuffer4(1) = iotEconomizerAdrProgramFrame(10)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer3, localComparBuffer4) = False Then
                    Console.WriteLine("FrmEconomizer: UABC error   ")
                    'Messaggio ricevuto non corretto.
                    Exit Sub
                End If
                ' ReDim(13) gives 14 elements, so bytes 11 to 24 of both frames are compared and
                ' the module must echo the whole programmed payload.
                ReDim localComparBuffer9(13)
                ReDim localComparBuffer10(13)
                Array.Copy(iotEconomizerAdrProgramFrame, 11, localComparBuffer10, 0, 14)
                Array.Copy(StructAveMsg.dataBytes, 11, localComparBuffer9, 0, 14)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer10, localComparBuffer9) = False Then
                    Console.WriteLine("FrmRoutine: Payload coerence error")
                    Exit Sub
                End If
                'Riconoscimento corretto
                ' Resetto flag di interrogazione db.
                iotEconomizerAdrProgramAckWaitingFlag = False
            End If

        ElseIf (StructAveMsg.dataBytes(5) = &H50) And (StructAveMsg.dataBytes(6) = &H41) Then

            ' Nominal-power programming acknowledgement, with the pair (&H50, &H41); its checks
            ' are the same as the address branch except for the payload length.
            If iotEconomizerNominalPowerAckWaitingFlag = True Then
                'Programmazione Potenza nominale
                'Controllo che sia venuto il riconoscimeto corretto.
                If iotEconomizerNominalPowerProgramFrame(2) <> StructAveMsg.emetA Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another addres")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                ' Same sender-type rule: the high nibble of byte 4 of the sent power frame must
                ' equal emet.
                If ((iotEconomizerNominalPowerProgramFrame(4) And &HF0) >> 4) <> StructAveMsg.emet Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another type")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                'Controllo Uabc
                ReDim localComparBuffer5(1)
                ' UABC pair from bytes 9-10, reply against sent frame.
                ReDim localComparBuffer6(1)
                localComparBuffer5(0) = StructAveMsg.dataBytes(9)
                localComparBuffer5(1) = StructAveMsg.dataBytes(10)
                localComparBuffer6(0) = iotEconomizerNominalPowerProgramFrame(9)
                localComparBuffer6(1) = iotEconomizerNominalPowerProgramFrame(10)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer5, localComparBuffer6) = False Then
                    Console.WriteLine("FrmEconomizer: UABC error   ")
                    'Messaggio ricevuto non corretto.
                    Exit Sub
                End If
                ' Here the echoed payload is 12 bytes, indices 11 to 22, matching ReDim(11).
                ReDim localComparBuffer7(11)
                ReDim localComparBuffer8(11)
                Array.Copy(iotEconomizerNominalPowerProgramFrame, 11, localComparBuffer8, 0, 12)
                Array.Copy(StructAveMsg.dataBytes, 11, localComparBuffer7, 0, 12)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer8, localComparBuffer7) = False Then
                    Console.WriteLine("FrmRoutine: Payload coerence error")
                    Exit Sub
                End If
                'Riconoscimento corretto
                ' Resetto flag di interrogazione db.
                iotEconomizerNominalPowerAckWaitingFlag = False
                ' PRG_OK shows the green label and closes the page, so this ack ends the
                ' programming sequence.
                iotEconomizerProgDrawResult(economizerResult.PRG_OK)

            End If

        ElseIf (StructAveMsg.dataBytes(5) = &H4C) And (StructAveMsg.dataBytes(6) = &H44) Then
            ' Reply to the address-info request, with the pair (&H4C, &H44); it has no payload
            ' echo because it carries data. Nothing is shown on screen here: values are only
            ' staged for the later power reply.
            If iotEconomizerAdrInfoDataResponsWaitingFlag = True Then
                'interrogazine dello Stauts.
                'Controllo che sia venuto il riconoscimeto corretto.
                If iotEconomizerAdrInfoDataRequestFrame(2) <> StructAveMsg.emetA Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another addres")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                If ((iotEconomizerAdrInfoDataRequestFrame(4) And &HF0) >> 4) <> StructAveMsg.emet Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another type")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                'Controllo Uabc
                ReDim localComparBuffer1(1)
                ReDim localComparBuffer2(1)
                localComparBuffer1(0) = StructAveMsg.dataBytes(9)
                localComparBuffer1(1) = StructAveMsg.dataBytes(10)
                localComparBuffer2(0) = iotEconomizerAdrInfoDataRequestFrame(9)
                localComparBuffer2(1) = iotEconomizerAdrInfoDataRequestFrame(10)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer1, localComparBuffer2) = False Then
                    Console.WriteLine("FrmEconomizer: UABC error   ")
                    'Messaggio ricevuto non corretto.
                    Exit Sub
                End If
                'Riconoscimento corretto
                '  Resetto flag di interrogazione db.
                iotEconomizerAdrInfoDataResponsWaitingFlag = False
                ' The layout is chosen by the UABC of the sent request: 00 40 or 00 33 uses one
                ' bit per output, and 00 41 uses two bits per output.
                If (iotEconomizerAdrInfoDataRequestFrame(9) = &H0) And ((iotEconomizerAdrInfoDataRequestFrame(10) = &H40) Or (iotEconomizerAdrInfoDataRequestFrame(10) = &H33)) Then
                    ' The upper bound Count - 4 copies Count - 3 addresses from byte 11 on; with 9
                    ' comboboxes, j runs 0 to 5 and reads bytes 11 to 16.
                    For j = 0 To myIotEconomizerAdrComboboxCollection.Count - 4
                        ' indirizzi.
                        myIotEconomizerAdrBufferAppo(j) = Math.Abs(CDec(StructAveMsg.dataBytes(11 + j)))
                    Next
                    ' Byte 23 is expanded most significant bit first into entries 0-7; for
                    ' example, &HA0 gives 1,0,1,0,0,0,0,0.
                    For j1 = 0 To 7
                        'tiplica 7 bit
                        If (Math.Abs(CDec(StructAveMsg.dataBytes(23))) And (1 << (7 - j1))) > 0 Then
                            myIotEconomizerTypeBufferAppo(j1) = 1
                        Else
                            myIotEconomizerTypeBufferAppo(j1) = 0
                        End If
                    Next
                    ' Only the top four bits of byte 24 are used, and they fill entries 8 to 11 in
                    ' the same bit order.
                    For k = 0 To 3
                        'tiplica 7 bit
                        If (Math.Abs(CDec(StructAveMsg.dataBytes(24))) And (1 << (7 - k))) > 0 Then
                            myIotEconomizerTypeBufferAppo(8 + k) = 1
                        Else
                            myIotEconomizerTypeBufferAppo(8 + k) = 0
                        End If
                    Next

                ElseIf (iotEconomizerAdrInfoDataRequestFrame(9) = &H0) And (iotEconomizerAdrInfoDataRequestFrame(10) = &H41) Then
                    ' In the 00 41 layout, every address combobox gets a staged byte, from index
                    ' 11 upward.
                    For j2 = 0 To myIotEconomizerAdrComboboxCollection.Count - 1
                        ' indirizzi.
                        myIotEconomizerAdrBufferAppo(j2) = Math.Abs(CDec(StructAveMsg.dataBytes(11 + j2)))
                    Next
                    ' Tipologia UID.
                    'PHASE L1 PRESENCE
                    myIotEconomizerTypeBufferAppo(0) = (StructAveMsg.dataBytes(26) And &HC0) >> 6
                    'PHASE L2 PRESENCE
                    myIotEconomizerTypeBufferAppo(1) = (StructAveMsg.dataBytes(26) And &H30) >> 4
                    'PHASE L3 PRESENCE
                    myIotEconomizerTypeBufferAppo(2) = (StructAveMsg.dataBytes(26) And &HC) >> 2
                    ' Bytes 26 to 29 each hold four 2-bit fields, high pair first, which gives 16
                    ' entries; for example, byte 27 = &H9C sets entries 4 to 7 to 2,1,3,0.
                    myIotEconomizerTypeBufferAppo(3) = (StructAveMsg.dataBytes(26) And &H3)
                    myIotEconomizerTypeBufferAppo(4) = (StructAveMsg.dataBytes(27) And &HC0) >> 6
                    myIotEconomizerTypeBufferAppo(5) = (StructAveMsg.dataBytes(27) And &H30) >> 4
                    myIotEconomizerTypeBufferAppo(6) = (StructAveMsg.dataBytes(27) And &HC) >> 2
                    myIotEconomizerTypeBufferAppo(7) = (StructAveMsg.dataBytes(27) And &H3)
                    myIotEconomizerTypeBufferAppo(8) = (StructAveMsg.dataBytes(28) And &HC0) >> 6
                    myIotEconomizerTypeBufferAppo(9) = (StructAveMsg.dataBytes(28) And &H30) >> 4
                    myIotEconomizerTypeBufferAppo(10) = (StructAveMsg.dataBytes(28) And &HC) >> 2
                    myIotEconomizerTypeBufferAppo(11) = (StructAveMsg.dataBytes(28) And &H3)
                    myIotEconomizerTypeBufferAppo(12) = (StructAveMsg.dataBytes(29) And &HC0) >> 6
                    myIotEconomizerTypeBufferAppo(13) = (StructAveMsg.dataBytes(29) And &H30) >> 4
                    myIotEconomizerTypeBufferAppo(14) = (StructAveMsg.dataBytes(29) And &HC) >> 2
                    myIotEconomizerTypeBufferAppo(15) = (StructAveMsg.dataBytes(29) And &H3)

                End If
            End If

        ElseIf (StructAveMsg.dataBytes(5) = &H50) And (StructAveMsg.dataBytes(6) = &H44) Then

            ' Reply to the nominal-power info request, with the pair (&H50, &H44); it shows the
            ' staged addresses and types together with the powers in this message.
            If iotEconomizerNominalPowerDataResponsWaitingFlag = True Then
                'interrogazine dello Stauts.
                'Controllo che sia venuto il riconoscimeto corretto.
                If iotEconomizerNominalPowerInfoDataRequestFrame(2) <> StructAveMsg.emetA Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another addres")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                If ((iotEconomizerNominalPowerInfoDataRequestFrame(4) And &HF0) >> 4) <> StructAveMsg.emet Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another type")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                'Controllo Uabc
                ReDim localComparBuffer13(1)
                ReDim localComparBuffer14(1)
                localComparBuffer13(0) = StructAveMsg.dataBytes(9)
                localComparBuffer13(1) = StructAveMsg.dataBytes(10)
                localComparBuffer14(0) = iotEconomizerNominalPowerInfoDataRequestFrame(9)
                localComparBuffer14(1) = iotEconomizerNominalPowerInfoDataRequestFrame(10)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer13, localComparBuffer14) = False Then
                    Console.WriteLine("FrmEconomizer: UABC error   ")
                    'Messaggio ricevuto non corretto.
                    Exit Sub
                End If
                'Riconoscimento corretto
                ' Resetto flag di intzrrogazione db.
                iotEconomizerNominalPowerDataResponsWaitingFlag = False
                ' REQ_OK clears the label text, so the operator sees that the request completed.
                iotEconomizerProgDrawResult(economizerResult.REQ_OK)

                ' After the UABC check, localComparBuffer13 and localComparBuffer14 hold the same
                ' two bytes, so mixing them picks the same layout as the sent request.
                If (localComparBuffer13(0) = &H0) And ((localComparBuffer14(1) = &H40) Or (localComparBuffer14(1) = &H33)) Then
                    ' Single layout: Count - 3 rows are filled, and each row takes address and
                    ' type from the staging buffers and power from byte 11 + p. If the address
                    ' reply never arrived, the buffers still hold earlier values.
                    For p = 0 To myIotEconomizerAdrComboboxCollection.Count - 4
                        ' Indirizzi.
                        myIotEconomizerAdrComboboxCollection(p).SelectedValue = myIotEconomizerAdrBufferAppo(p)
                        ' Potenza nominale.
                        myIotEconomizzerNominalPowerComboboxCollection(p).SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(11 + p)))

                        ' Tipologia UID.
                        myIotEconomizzerTypeComboboxCollection(p).SelectedValue = myIotEconomizerTypeBufferAppo(p)

                    Next

                ElseIf (localComparBuffer14(0) = &H0) And (localComparBuffer14(1) = &H41) Then
                    ' Indirizzi.
                    For l = 0 To myIotEconomizerAdrComboboxCollection.Count - 1
                        ' Indirizzi.
                        myIotEconomizerAdrComboboxCollection(l).SelectedValue = myIotEconomizerAdrBufferAppo(l)
                        ' Potenza nominale.
                        myIotEconomizzerNominalPowerTriComboboxCollection(l).SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(11 + l)))

                        ' Tipologia UID.
                        myIotEconomizzerTypeTriComboboxCollection(l).SelectedValue = myIotEconomizerTypeBufferAppo(l)

                    Next

                End If
            End If


        ElseIf (StructAveMsg.dataBytes(5) = &H41) And (StructAveMsg.dataBytes(6) = &H44) Then
            ' Reply to the self-consumption info request, with the pair (&H41, &H44); unlike the
            ' controlled-loads view, this single message carries addresses, powers, times and
            ' types.
            If iotEconomizerAutoconsumoInfoDataResponsWaitingFlag = True Then
                'interrogazine dello Stauts.
                'Controllo che sia venuto il riconoscimeto corretto.
                If iotEconomizerAutoconsumoInfoDataRequestFrame(2) <> StructAveMsg.emetA Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another addres")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                If ((iotEconomizerAutoconsumoInfoDataRequestFrame(4) And &HF0) >> 4) <> StructAveMsg.emet Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another type")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                'Controllo Uabc
                ReDim localComparBuffer15(1)
                ReDim localComparBuffer16(1)
                localComparBuffer15(0) = StructAveMsg.dataBytes(9)
                localComparBuffer15(1) = StructAveMsg.dataBytes(10)
                localComparBuffer16(0) = iotEconomizerAutoconsumoInfoDataRequestFrame(9)
                localComparBuffer16(1) = iotEconomizerAutoconsumoInfoDataRequestFrame(10)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer15, localComparBuffer16) = False Then
                    Console.WriteLine("FrmEconomizer: UABC error   ")
                    'Messaggio ricevuto non corretto.
                    Exit Sub
                End If
                'Riconoscimento corretto
                '  Resetto flag di interrogazione db.
                iotEconomizerAutoconsumoInfoDataResponsWaitingFlag = False

                iotEconomizerProgDrawResult(economizerResult.REQ_OK)
                ' Addresses start at byte 11 and powers at byte 17, six bytes further on; the loop
                ' is bounded by the self-consumption address collection.
                For m = 0 To myIotEconomizerAdrAutoconsumoComboboxCollection.Count - 1
                    ' Indirizzi.
                    myIotEconomizerAdrAutoconsumoComboboxCollection(m).SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(11 + m)))
                    ' Potenza nominale.
                    myIotEconomizzerNominalPowerAutoconsumoComboboxCollection(m).SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(17 + m)))
                Next
                ' Bytes 23 to 25 each pack two 4-bit minimum times, high nibble first; for
                ' example, &H3A gives 3 for the first box and 10 for the second.
                cmb53ECO11WMinTime1Autoconsumo.SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(23) >> 4))
                cmb53ECO11WMinTime2Autoconsumo.SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(23) And &HF))

                cmb53ECO11WMinTime3Autoconsumo.SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(24) >> 4))
                cmb53ECO11WMinTime4Autoconsumo.SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(24) And &HF))

                cmb53ECO11WMinTime5Autoconsumo.SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(25) >> 4))
                cmb53ECO11WMinTime6Autoconsumo.SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(25) And &HF))

                ' Single layout: one bit per output, taken from bits 7 down to 2 of byte 26; for
                ' example, &HA4 gives 1,0,1,0,0,1. The 00 41 layout instead reads 2-bit fields
                ' from byte 26 and the top half of byte 27.
                If (localComparBuffer16(0) = &H0) And ((localComparBuffer16(1) = &H40) Or (localComparBuffer16(1) = &H33)) Then

                    ' Tipologia UID.
                    cmb53ECO11WType1Autoconsumo.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &H80) >> 7)

                    cmb53ECO11WType2Autoconsumo.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &H40) >> 6)

                    cmb53ECO11WType3Autoconsumo.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &H20) >> 5)

                    cmb53ECO11WType4Autoconsumo.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &H10) >> 4)

                    cmb53ECO11WType5Autoconsumo.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &H8) >> 3)

                    cmb53ECO11WType6Autoconsumo.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &H4) >> 2)


                ElseIf (localComparBuffer16(0) = &H0) And (localComparBuffer16(1) = &H41) Then

                    ' Tipologia UID.
                    cmb53ECO11WType1AutoconsumoTri.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &HC0) >> 6)
                    ' Each 2-bit field is masked and then shifted down, so it yields a value from
                    ' 0 to 3.
                    cmb53ECO11WType2AutoconsumoTri.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &H30) >> 4)
                    cmb53ECO11WType3AutoconsumoTri.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(26) And &HC) >> 2)
                    cmb53ECO11WType4AutoconsumoTri.SelectedValue = Math.Abs(CDec(StructAveMsg.dataBytes(26) And &H3))

                    ' Only the two upper pairs of byte 27 are read; its low four bits are not used
                    ' for the six outputs.
                    cmb53ECO11WType5AutoconsumoTri.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(27) And &HC0) >> 6)

                    cmb53ECO11WType6AutoconsumoTri.SelectedValue = Math.Abs(CLng(StructAveMsg.dataBytes(27) And &H30) >> 4)

                End If

            End If


        ElseIf (StructAveMsg.dataBytes(5) = &H41) And (StructAveMsg.dataBytes(6) = &H41) Then
            ' Self-consumption programming acknowledgement, with the pair (&H41, &H41); same
            ' address, type and UABC gate as the other programming branches.
            If iotEconomizerAutoconsumoProgramAckWaitingFlag = True Then
                'Programmazione autoconsumo Economizer.
                'Controllo che sia venuto il riconoscimeto corretto.
                If iotEconomizerAutoconsumoProgramFrame(2) <> StructAveMsg.emetA Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another addres")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                ' Sender type again comes from the high nibble of byte 4 of the sent
                ' self-consumption frame.
                If ((iotEconomizerAutoconsumoProgramFrame(4) And &HF0) >> 4) <> StructAveMsg.emet Then
                    Console.WriteLine("FrmEconomizer: Avebus Address incoerence.Message received from another type")
                    'Messaggio ricevuto non corretto
                    Exit Sub
                End If
                'Controllo Uabc
                ReDim localComparBuffer11(1)
                ' UABC pair check, reply bytes 9-10 against sent frame bytes 9-10.
                ReDim localComparBuffer12(1)
                localComparBuffer11(0) = StructAveMsg.dataBytes(9)
                localComparBuffer11(1) = StructAveMsg.dataBytes(10)
                localComparBuffer12(0) = iotEconomizerAutoconsumoProgramFrame(9)
                localComparBuffer12(1) = iotEconomizerAutoconsumoProgramFrame(10)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer11, localComparBuffer12) = False Then
                    Console.WriteLine("FrmEconomizer: UABC error   ")
                    'Messaggio ricevuto non corretto.
                    Exit Sub
                End If
                ' ReDim(15) gives 16 elements but only 15 bytes (indices 11 to 25) are copied into
                ' each buffer, so the last element is 0 in both and does not affect the
                ' comparison.
                ReDim localComparBuffer10(15)
                ReDim localComparBuffer9(15)
                Array.Copy(iotEconomizerAutoconsumoProgramFrame, 11, localComparBuffer9, 0, 15)
                Array.Copy(StructAveMsg.dataBytes, 11, localComparBuffer10, 0, 15)
                If SupportFunctionsClass.byteArrayEqualCheck(localComparBuffer9, localComparBuffer10) = False Then
                    Console.WriteLine("FrmRoutine: Payload coerence error")
                    Exit Sub
                End If
                'Riconoscimento corretto
                ' Resetto flag di interrogazione db.
                iotEconomizerAutoconsumoProgramAckWaitingFlag = False
                ' On success the green PRG OK is shown and the page closes, as in the
                ' nominal-power ack.
                iotEconomizerProgDrawResult(economizerResult.PRG_OK)
            End If
        End If


    End Sub

    ''' <summary>
    ''' The result arrives as an Integer and is matched against the economizerResult values; a value
    ''' outside them falls through every Case and changes nothing.
    ''' </summary>
    Private Sub iotEconomizerProgDrawResult(ByVal result As Integer)
        ' A waiting thread hands its result to the window's thread.
        If InvokeRequired Then
            ' BeginInvoke queues the same call on the window thread and returns at once, so the
            ' receiving thread does not wait for the drawing.
            BeginInvoke(New Action(Of Integer)(AddressOf iotEconomizerProgDrawResult), result)
            Exit Sub
        End If
        ' Success turns the label green and closes the page, timeouts turn it red with a message,
        ' and REQ_OK empties it; the label is made visible in every case that draws something.
        Select Case result

            Case economizerResult.PRG_OK
                lblEconomizerProgResult.ForeColor = Color.LimeGreen
                lblEconomizerProgResult.Text = "< PRG OK >"
                lblEconomizerProgResult.Visible = True

                ' Only a successful programming result closes the page; timeouts and request
                ' results leave it open so the operator can retry.
                Call closeIotEconomizerPage()

            Case economizerResult.PRG_TIMEOUT
                ' Timeout and request results are drawn through IndirectRefreshLabel with text,
                ' colour and visibility, rather than by setting the properties directly as PRG_OK
                ' does.
                SupportFunctionsClass.IndirectRefreshLabel(lblEconomizerProgResult, "< PRG TIMEOUT >", Color.Red, True)

            Case economizerResult.WAIT

            Case economizerResult.REQ_OK
                SupportFunctionsClass.IndirectRefreshLabel(lblEconomizerProgResult, "", Color.White, True)

            Case economizerResult.REQ_TIMEOUT
                SupportFunctionsClass.IndirectRefreshLabel(lblEconomizerProgResult, "< REQ TIMEOUT >", Color.Red, True)

        End Select

    End Sub

    ''' <summary>
    ''' A new frame of the same length is built with each byte bitwise inverted, so the caller's
    ''' buffer is not changed; for example, &amp;H4C is sent as &amp;HB3.
    ''' </summary>
    Private Sub iotEconomizerSendMessage(ByVal buffer() As Byte)
        Dim frameToSend(buffer.Length - 1) As Byte
        For i As Integer = 0 To buffer.Length - 1
            frameToSend(i) = Not (buffer(i))
        Next
        ' The whole inverted frame is written from offset 0 through the main form's
        ' BRALANOR232_Write.
        Call MyGlobalVariables.globalForm.BRALANOR232_Write(frameToSend, 0, frameToSend.Length, False, True)
    End Sub

    ''' <summary>
    ''' Fills the group, titles and buttons with language texts chosen by numeric id, and copies the
    ''' UABC, address and UID values shown on the main form's detail and module panels.
    ''' </summary>
    Public Sub fill53ECO11PageDeviceInfo()

        grp53ECO11WDevInfo.Text = frmMainMDI.getLanguageText(571, 255)
        lbl53ECO11WUabcValue.Text = frmMainMDI.details.lblUABC.Text
        lbl53ECO11WAveAddressTitle.Text = frmMainMDI.getLanguageText(572, 255)
        lblCarichiControllati.Text = frmMainMDI.getLanguageText(851, 255)
        lblAutoconssumo.Text = frmMainMDI.getLanguageText(852, 255)
        lbl53ecoDevMinTimeTitle1Autoconsumo.Text = frmMainMDI.getLanguageText(853, 255)
        ' The address text joins the hex forms of the high and low values without padding; for
        ' example, 1 and 10 give "1A".
        lbl53ECO11WAveAddressValue.Text = Hex(frmMainMDI.modules.AddHCh1.Value.ToString) & Hex(frmMainMDI.modules.AddLCh1.Value.ToString)
        lbl53ECO11WUidValue.Text = frmMainMDI.details.txbUid.Text

        ' A UABC of "0041" uses text 901 for the routine group title, and any other value uses
        ' 618; rdbCarichiControllati_Click applies the same rule when the panel is switched back.
        If frmMainMDI.details.lblUABC.Text = "0041" Then
            grpRoutineMap.Text = frmMainMDI.getLanguageText(901, 255)
        Else
            grpRoutineMap.Text = frmMainMDI.getLanguageText(618, 255)
        End If

        ' The same address, power and type titles are shared by both load panels and the
        ' self-consumption panel.
        lbl53ecoDevAdrTitle1.Text = frmMainMDI.getLanguageText(619, 255)
        lbl53ecoDevAdrTitle1Autoconsumo.Text = frmMainMDI.getLanguageText(619, 255)
        lbl53ecoDevAdrTitle2.Text = frmMainMDI.getLanguageText(619, 255)

        lbl53ecoDevPowTitle1.Text = frmMainMDI.getLanguageText(620, 255)
        lbl53ecoDevPowTitle2.Text = frmMainMDI.getLanguageText(620, 255)
        lbl53ecoDevPowTitle1Autoconsumo.Text = frmMainMDI.getLanguageText(620, 255)
        lbl53ecoDevPowTitle1Bis.Text = frmMainMDI.getLanguageText(622, 255)
        lbl53ecoDevPowTitle2Bis.Text = frmMainMDI.getLanguageText(622, 255)
        lbl53ecoDevPowTitle1BisAutoconsumo.Text = frmMainMDI.getLanguageText(622, 255)
        btn53ECO11WInfoDataReq.Text = frmMainMDI.getLanguageText(621, 255)

        lbl53ecoDevTypeTitle1.Text = frmMainMDI.getLanguageText(623, 255)
        lbl53ecoDevTypeTitle1Autoconsumo.Text = frmMainMDI.getLanguageText(623, 255)
        lbl53ecoDevTypeTitle2.Text = frmMainMDI.getLanguageText(623, 255)


        ' The duplicate-address error label starts empty each time the page is filled.
        lblErrorIndirizziDoppi.Text = ""
        lblErrorIndirizziDoppi.Text = ""


    End Sub

#End Region

    ''' <summary>
    ''' Switching to self-consumption shows its panel and hides the controlled-loads one, then
    ''' recolours the program button and group and sets the self-consumption title (text 854).
    ''' </summary>
    Private Sub rdbAutoconsumo_Click(sender As Object, e As EventArgs) Handles rdbAutoconsumo.Click
        pnlCarichiAutoconsumo.Visible = True
        pnlCarichiControllati.Visible = False

        btn53ECO11WCommand.ForeColor = Color.MediumTurquoise
        grpRoutineMap.ForeColor = Color.MediumTurquoise
        btn53ECO11WCommand.Image = My.Resources.Program2
        grpRoutineMap.Text = frmMainMDI.getLanguageText(854, 255)

    End Sub

    ''' <summary>
    ''' Switching back restores the controlled-loads panel, the green colours and the original
    ''' button image, and picks the group title again from the UABC.
    ''' </summary>
    Private Sub rdbCarichiControllati_Click(sender As Object, e As EventArgs) Handles rdbCarichiControllati.Click
        pnlCarichiAutoconsumo.Visible = False
        pnlCarichiControllati.Visible = True
        btn53ECO11WCommand.ForeColor = Color.LimeGreen
        grpRoutineMap.ForeColor = Color.LimeGreen
        grpRoutineMap.ForeColor = Color.LimeGreen
        btn53ECO11WCommand.Image = My.Resources.Program
        If frmMainMDI.details.lblUABC.Text = "0041" Then
            grpRoutineMap.Text = frmMainMDI.getLanguageText(901, 255)
        Else
            grpRoutineMap.Text = frmMainMDI.getLanguageText(618, 255)
        End If
    End Sub
End Class
