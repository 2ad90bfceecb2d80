' Maps one configuration record onto a grid of combo boxes and check boxes and runs the page's
' send-and-result cycle. readerOptionsPageFillPage unpacks bytes 12 to 25 of a
' frmMainMDI.StructAveMsg into six event rows (card presence, bell or card extracted, message on,
' message off, input 1, input 2), each with Rel1, Rel2, RemCom1 and RemCom2 choices plus extended
' Ospite, delay and ignore flags. readerOptionsPageSendMessage disables the page and writes a
' bitwise-inverted copy of a buffer through frmMainMDI. readerOptionsPageProgDrawResult later
' shows the outcome on the form's thread and enables the page again. Event handlers keep each
' delay check box cleared and disabled while its combo is at index 0, enable a shared delay combo
' while any of its four boxes is ticked, and lock some controls on frmMainMDI.details while this
' page is visible.
Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decodes the record by fixed bit positions. Bytes 12 to 23 form six pairs, one per event row.
    ''' In the even byte, bits 0-1 are the Rel1 value, bits 2-3 the Rel2 value, and bits 7, 6, 5 and
    ''' 4 the delay flags for Rel1, Rel2, AveCom1 and AveCom2. In the odd byte, bit 0 is the Ospite
    ''' flag, bit 1 the high bit of the delay index, bits 2-4 RemCom1 and bits 5-7 RemCom2.
    ''' dataBytes must therefore hold at least 26 entries.
    ''' </summary>
    Private Sub readerOptionsPageFillPage(ByVal StructAveMsg As frmMainMDI.StructAveMsg)
        ' Example: dataBytes(12) = &HC6 (binary 11000110) gives Rel1 = &HC6 And 3 = 2 and Rel2 =
        ' (&HC6 >> 2) And 3 = 1. Further down, bits 7 and 6 of the same byte check the Rel1 and
        ' Rel2 delay boxes, while bits 5 and 4 leave the AveCom boxes clear.
        cmbCardPresenceRel1.SelectedValue = StructAveMsg.dataBytes(12) And 3 'MSG_CARD_PRECENSE_REL1
        cmbCardPresenceRel2.SelectedValue = (StructAveMsg.dataBytes(12) >> 2) And 3 'MSG_CARD_PRECENSE_REL2
        ' The RemCom fields are three bits wide, so their values run 0 to 7, against 0 to 3 for
        ' the Rel fields. Bits 0 and 1 of this odd byte are skipped here and read further down.
        cmbCardPresenceRemCom1.SelectedValue = (StructAveMsg.dataBytes(13) >> 2) And 7 'MSG_CARD_PRESENCE_AVEBUS_COM1
        cmbCardPresenceRemCom2.SelectedValue = (StructAveMsg.dataBytes(13) >> 5) And 7 'MSG_CARD_PRESENCE_AVEBUS_COM2

        ' Each later row uses the next byte pair with the same layout: 14-15, 16-17, 18-19, 20-21
        ' and 22-23.
        cmbBellOrCardExtractedRel1.SelectedValue = StructAveMsg.dataBytes(14) And 3
        cmbBellOrCardExtractedRel2.SelectedValue = (StructAveMsg.dataBytes(14) >> 2) And 3
        cmbBellOrCardExtractedRemCom1.SelectedValue = (StructAveMsg.dataBytes(15) >> 2) And 7
        cmbBellOrCardExtractedRemCom2.SelectedValue = (StructAveMsg.dataBytes(15) >> 5) And 7

        cmbMsgOnRel1.SelectedValue = StructAveMsg.dataBytes(16) And 3
        cmbMsgOnRel2.SelectedValue = (StructAveMsg.dataBytes(16) >> 2) And 3
        cmbMsgOnRemCom1.SelectedValue = (StructAveMsg.dataBytes(17) >> 2) And 7
        cmbMsgOnRemCom2.SelectedValue = (StructAveMsg.dataBytes(17) >> 5) And 7

        cmbMsgOffRel1.SelectedValue = StructAveMsg.dataBytes(18) And 3
        cmbMsgOffRel2.SelectedValue = (StructAveMsg.dataBytes(18) >> 2) And 3
        cmbMsgOffRemCom1.SelectedValue = (StructAveMsg.dataBytes(19) >> 2) And 7
        cmbMsgOffRemCom2.SelectedValue = (StructAveMsg.dataBytes(19) >> 5) And 7

        cmbInput1Rel1.SelectedValue = StructAveMsg.dataBytes(20) And 3
        cmbInput1Rel2.SelectedValue = (StructAveMsg.dataBytes(20) >> 2) And 3
        cmbInput1RemCom1.SelectedValue = (StructAveMsg.dataBytes(21) >> 2) And 7
        cmbInput1RemCom2.SelectedValue = (StructAveMsg.dataBytes(21) >> 5) And 7

        cmbInput2Rel1.SelectedValue = StructAveMsg.dataBytes(22) And 3
        cmbInput2Rel2.SelectedValue = (StructAveMsg.dataBytes(22) >> 2) And 3
        cmbInput2RemCom1.SelectedValue = (StructAveMsg.dataBytes(23) >> 2) And 7
        cmbInput2RemCom2.SelectedValue = (StructAveMsg.dataBytes(23) >> 5) And 7


        ' Bit 0 of each row's odd byte. The Integer result of And is converted implicitly to
        ' Boolean, so 1 becomes True and 0 becomes False.
        ckbOspitePresCartaPresente.Checked = (StructAveMsg.dataBytes(13) And 1)
        ckbOspitePresCampanello.Checked = (StructAveMsg.dataBytes(15) And 1)
        ckbOspitePresAveOn.Checked = (StructAveMsg.dataBytes(17) And 1)
        ckbOspitePresAveOff.Checked = (StructAveMsg.dataBytes(19) And 1)
        ckbOspitePresIn1.Checked = (StructAveMsg.dataBytes(21) And 1)
        ckbOspitePresIn2.Checked = (StructAveMsg.dataBytes(23) And 1)

        ' The delay index is three bits split across two bytes. Bit 1 of the row's odd byte,
        ' shifted left once, supplies 4, and a two-bit field from byte 24 or 25 supplies 0 to 3.
        ' Example: dataBytes(13) = &H02 and dataBytes(24) = &H80 give (2 << 1) + (128 >> 6) = 4 +
        ' 2 = 6, so indexes run from 0 to 7.
        cmbCartaPresenteDelay.SelectedIndex = ((StructAveMsg.dataBytes(13) And 2) << 1) + ((StructAveMsg.dataBytes(24) And 192) >> 6)
        ' Byte 24 holds the low fields for CartaPresente in bits 7-6, Campanello in 5-4, AveOn in
        ' 3-2 and AveOff in 1-0, so all eight of its bits are used by these four rows.
        cmbCampanelloDelay.SelectedIndex = ((StructAveMsg.dataBytes(15) And 2) << 1) + ((StructAveMsg.dataBytes(24) And 48) >> 4)
        cmbOspitePresAveOnDelay.SelectedIndex = ((StructAveMsg.dataBytes(17) And 2) << 1) + ((StructAveMsg.dataBytes(24) And 12) >> 2)
        ' The AveOff field already sits in the lowest two bits of byte 24, so it needs a mask but
        ' no shift.
        cmbOspitePresAveOffDelay.SelectedIndex = ((StructAveMsg.dataBytes(19) And 2) << 1) + (StructAveMsg.dataBytes(24) And 3)
        ' Byte 25 carries only two delay fields, In1 in bits 7-6 and In2 in bits 5-4. Its low four
        ' bits are read below as ignore flags.
        cmbOspitePresIn1Delay.SelectedIndex = ((StructAveMsg.dataBytes(21) And 2) << 1) + ((StructAveMsg.dataBytes(25) And 192) >> 6)
        cmbOspitePresIn2Delay.SelectedIndex = ((StructAveMsg.dataBytes(23) And 2) << 1) + ((StructAveMsg.dataBytes(25) And 48) >> 4)

        ' Bits 3 down to 0 of byte 25 map to the IgnoraOspite boxes for Rel1, Rel2, AveCom1 and
        ' AveCom2. Each bit is shifted down to 0 or 1 and then converted implicitly to Boolean.
        ckbIgnoraOspiteRel1.Checked = (StructAveMsg.dataBytes(25) And 8) >> 3
        ckbIgnoraOspiteRel2.Checked = (StructAveMsg.dataBytes(25) And 4) >> 2
        ckbIgnoraOspiteAveCom1.Checked = (StructAveMsg.dataBytes(25) And 2) >> 1
        ckbIgnoraOspiteAveCom2.Checked = StructAveMsg.dataBytes(25) And 1

        ' These assignments come after the combos. Any clearing done by the combos'
        ' SelectedIndexChanged handlers has therefore already happened, and the decoded bit is
        ' what remains. Each change here also fires CheckedChanged, which for the CartaPresente
        ' and Campanello groups re-evaluates their shared delay combo.
        ckbDelayCartaPresenteRel1.Checked = (StructAveMsg.dataBytes(12) And 128) >> 7
        ckbDelayCampanelloRel1.Checked = (StructAveMsg.dataBytes(14) And 128) >> 7
        ckbDelayAveOnRel1.Checked = (StructAveMsg.dataBytes(16) And 128) >> 7
        ckbDelayAveOffRel1.Checked = (StructAveMsg.dataBytes(18) And 128) >> 7
        ckbDelayIn1Rel1.Checked = (StructAveMsg.dataBytes(20) And 128) >> 7
        ckbDelayIn2Rel1.Checked = (StructAveMsg.dataBytes(22) And 128) >> 7

        ' Bit 6 of each row's even byte. For example, an even byte of &H40 checks this box and
        ' leaves both the Rel1 and Rel2 values at 0.
        ckbDelayCartaPresenteRel2.Checked = (StructAveMsg.dataBytes(12) And 64) >> 6
        ckbDelayCampanelloRel2.Checked = (StructAveMsg.dataBytes(14) And 64) >> 6
        ckbDelayAveOnRel2.Checked = (StructAveMsg.dataBytes(16) And 64) >> 6
        ckbDelayAveOffRel2.Checked = (StructAveMsg.dataBytes(18) And 64) >> 6
        ckbDelayIn1Rel2.Checked = (StructAveMsg.dataBytes(20) And 64) >> 6
        ckbDelayIn2Rel2.Checked = (StructAveMsg.dataBytes(22) And 64) >> 6


        ' Bit 5 of each row's even byte. These are the boxes that the RemCom1 SelectedIndexChanged
        ' handlers enable and clear.
        ckbDelayCartaPresenteAveCom1.Checked = (StructAveMsg.dataBytes(12) And 32) >> 5
        ckbDelayCampanelloAvebusCom1.Checked = (StructAveMsg.dataBytes(14) And 32) >> 5
        ckbDelayAveOnAvebusCom1.Checked = (StructAveMsg.dataBytes(16) And 32) >> 5
        ckbDelayAveOffAvebusCom1.Checked = (StructAveMsg.dataBytes(18) And 32) >> 5
        ckbDelayIn1AvebusCom1.Checked = (StructAveMsg.dataBytes(20) And 32) >> 5
        ckbDelayIn2AvebusCom1.Checked = (StructAveMsg.dataBytes(22) And 32) >> 5

        ' Bit 4 of each row's even byte, the lowest delay flag, just above the Rel1 and Rel2
        ' fields in bits 0 to 3.
        ckbDelayCartaPresenteAveCom2.Checked = (StructAveMsg.dataBytes(12) And 16) >> 4
        ckbDelayCampanelloAvebusCom2.Checked = (StructAveMsg.dataBytes(14) And 16) >> 4
        ckbDelayAveOnAvebusCom2.Checked = (StructAveMsg.dataBytes(16) And 16) >> 4
        ckbDelayOffAvebusCom2.Checked = (StructAveMsg.dataBytes(18) And 16) >> 4
        ckbDelayIn1AvebusCom2.Checked = (StructAveMsg.dataBytes(20) And 16) >> 4
        ckDelayIn2AvebusCom2.Checked = (StructAveMsg.dataBytes(22) And 16) >> 4

    End Sub

    ''' <summary>
    ''' Result codes: 0 shows a green OK and hides the page, 1 and 4 show red timeout texts, 3
    ''' blanks the label, and 5 shows a time-set confirmation. Code 2, or any other code, leaves the
    ''' label unchanged. Every code that reaches the Select, known or not, ends in
    ''' enablePageElements, which undoes the disablePageElements call made in
    ''' readerOptionsPageSendMessage.
    ''' </summary>
    Private Sub readerOptionsPageProgDrawResult(ByVal result As Integer)
        ' A waiting thread hands its result to the window's thread.
        If InvokeRequired Then
            ' BeginInvoke returns without waiting, so the calling thread is not blocked. Exit Sub
            ' keeps this off-thread call from touching any control. The re-queued call finds
            ' InvokeRequired False and runs the body.
            BeginInvoke(New Action(Of Integer)(AddressOf readerOptionsPageProgDrawResult), result)
            Exit Sub
        End If
        Select Case result
            Case 0
                ' Code 0 sets the label's colour, text and visibility directly rather than through
                ' IndirectRefreshLabel, then hides the page. enablePageElements still runs
                ' afterwards on the hidden form.
                lblRaederOptionsPageProgResult.ForeColor = Color.LimeGreen
                lblRaederOptionsPageProgResult.Text = "< PRG OK >"
                lblRaederOptionsPageProgResult.Visible = True
                closeReaderPage()
            Case 1
                Call SupportFunctionsClass.IndirectRefreshLabel(lblRaederOptionsPageProgResult, "< PRG TIMEOUT >", Color.Red, True)
            Case 2  ' Not used today
            Case 3
                ' Code 3 writes an empty white text, which clears any earlier result message from
                ' the label.
                Call SupportFunctionsClass.IndirectRefreshLabel(lblRaederOptionsPageProgResult, "", Color.White, True)
            Case 4
                Call SupportFunctionsClass.IndirectRefreshLabel(lblRaederOptionsPageProgResult, "< REQ TIMEOUT >", Color.Red, True)
            Case 5
                Call SupportFunctionsClass.IndirectRefreshLabel(lblRaederOptionsPageProgResult, "< TIME SET OK >", Color.Lime, True)

        End Select
        enablePageElements()
    End Sub

    ''' <summary>
    ''' Disables the page before writing, so it cannot be edited while a reply is pending.
    ''' readerOptionsPageProgDrawResult calls enablePageElements to undo this.
    ''' </summary>
    Private Sub readerOptionsPageSendMessage(ByVal buffer As Byte())
        disablePageElements()
        ' The copy has the same length as buffer, and the caller's array is left unchanged. An
        ' empty buffer gives an empty copy, because an upper bound of -1 declares a zero-length
        ' array.
        Dim reverseBuff(buffer.Length - 1) As Byte
        ' Invert each byte

        For ii As Integer = 0 To buffer.Length - 1
            ' Not on a Byte complements all eight bits. For example, &H3C becomes &HC3 and &H00
            ' becomes &HFF.
            reverseBuff(ii) = Not (buffer(ii))
        Next

        ' send message
        frmMainMDI.BRALANOR232_Write(reverseBuff, 0, reverseBuff.Length, False, True)
    End Sub

    Private Sub btnReaderOptionsPagePageExit_Click(sender As Object, e As EventArgs) Handles btnReaderOptionsPagePageExit.Click
        ' The exit button only hides the form. Nothing is sent and the control values stay as they
        ' are.
        closeReaderPage()
    End Sub
    ''' <summary>
    ''' Hide, unlike Close, keeps the form instance and the values in its controls, so the form can
    ''' be shown again. Hiding raises VisibleChanged, which re-enables the controls on
    ''' frmMainMDI.details.
    ''' </summary>
    Public Sub closeReaderPage()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Resets only the on-screen matrix. Every target combo goes to value 0, every Ospite, ignore
    ''' and delay box is unchecked, and each delay combo returns to index 0. This matches a record
    ''' whose fields are all zero. Nothing is written out here.
    ''' </summary>
    Private Sub btnReaderOptionsPageResetMatrix_Click(sender As Object, e As EventArgs) Handles btnReaderOptionsPageResetMatrix.Click
        cmbCardPresenceRel1.SelectedValue = 0 'MSG_CARD_PRECENSE_REL1
        cmbCardPresenceRel2.SelectedValue = 0 'MSG_CARD_PRECENSE_REL2
        cmbCardPresenceRemCom1.SelectedValue = 0 'MSG_CARD_PRESENCE_AVEBUS_COM1
        cmbCardPresenceRemCom2.SelectedValue = 0 'MSG_CARD_PRESENCE_AVEBUS_COM2

        cmbBellOrCardExtractedRel1.SelectedValue = 0
        cmbBellOrCardExtractedRel2.SelectedValue = 0
        cmbBellOrCardExtractedRemCom1.SelectedValue = 0
        cmbBellOrCardExtractedRemCom2.SelectedValue = 0

        cmbInput1Rel1.SelectedValue = 0
        cmbInput1Rel2.SelectedValue = 0
        cmbInput1RemCom1.SelectedValue = 0
        cmbInput1RemCom2.SelectedValue = 0

        cmbMsgOnRel1.SelectedValue = 0
        cmbMsgOnRel2.SelectedValue = 0
        cmbMsgOnRemCom1.SelectedValue = 0
        cmbMsgOnRemCom2.SelectedValue = 0

        cmbMsgOffRel1.SelectedValue = 0
        cmbMsgOffRel2.SelectedValue = 0
        cmbMsgOffRemCom1.SelectedValue = 0
        cmbMsgOffRemCom2.SelectedValue = 0

        cmbInput2Rel1.SelectedValue = 0
        cmbInput2Rel2.SelectedValue = 0
        cmbInput2RemCom1.SelectedValue = 0
        cmbInput2RemCom2.SelectedValue = 0

        ckbOspitePresCartaPresente.Checked = False
        ckbOspitePresCampanello.Checked = False
        ckbOspitePresAveOn.Checked = False
        ckbOspitePresAveOff.Checked = False
        ckbOspitePresIn1.Checked = False
        ckbOspitePresIn2.Checked = False

        ckbIgnoraOspiteRel1.Checked = False
        ' The boxes are unchecked explicitly, so they end clear whatever the combos'
        ' SelectedIndexChanged handlers did. Each box that changes also fires CheckedChanged,
        ' which disables cmbCartaPresenteDelay or cmbCampanelloDelay once all four boxes in that
        ' group are clear.
        ckbDelayCartaPresenteRel1.Checked = False
        ckbDelayCampanelloRel1.Checked = False
        ckbDelayAveOnRel1.Checked = False
        ckbDelayAveOffRel1.Checked = False
        ckbDelayIn1Rel1.Checked = False
        ckbDelayIn2Rel1.Checked = False
        ckbDelayCartaPresenteRel2.Checked = False
        ckbDelayCampanelloRel2.Checked = False
        ckbDelayAveOnRel2.Checked = False
        ckbDelayAveOffRel2.Checked = False
        ckbDelayIn1Rel2.Checked = False
        ckbDelayIn2Rel2.Checked = False

        ckbIgnoraOspiteRel2.Checked = False
        ckbIgnoraOspiteAveCom1.Checked = False
        ckbDelayCartaPresenteAveCom1.Checked = False
        ckbDelayCampanelloAvebusCom1.Checked = False
        ckbDelayAveOnAvebusCom1.Checked = False
        ckbDelayAveOffAvebusCom1.Checked = False
        ckbDelayIn1AvebusCom1.Checked = False
        ckbDelayIn2AvebusCom1.Checked = False
        ckbIgnoraOspiteAveCom2.Checked = False
        ckbDelayCartaPresenteAveCom2.Checked = False
        ckbDelayCampanelloAvebusCom2.Checked = False
        ckbDelayAveOnAvebusCom2.Checked = False
        ckbDelayOffAvebusCom2.Checked = False
        ckbDelayIn1AvebusCom2.Checked = False
        ckDelayIn2AvebusCom2.Checked = False

        ' Index 0 is what readerOptionsPageFillPage produces when both bit 1 of the odd byte and
        ' the two-bit field in byte 24 or 25 are zero.
        cmbCartaPresenteDelay.SelectedIndex = 0
        cmbCampanelloDelay.SelectedIndex = 0
        cmbOspitePresAveOnDelay.SelectedIndex = 0
        cmbOspitePresAveOffDelay.SelectedIndex = 0
        cmbOspitePresIn1Delay.SelectedIndex = 0
        cmbOspitePresIn2Delay.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Raised on both show and hide. Tying Enabled to Not Me.Visible makes these five controls on
    ''' frmMainMDI.details editable only while this page is hidden, and their state follows each
    ''' show and each call to closeReaderPage.
    ''' </summary>
    Private Sub frmReaderOptionsPage_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged

        'Disable Menu When Page is Visible
        frmMainMDI.details.cmbRel1Type.Enabled = Not Me.Visible
        frmMainMDI.details.cmbRel2Type.Enabled = Not Me.Visible

        frmMainMDI.details.cmbRel1Time.Enabled = Not Me.Visible
        frmMainMDI.details.cmbRel2Time.Enabled = Not Me.Visible

        frmMainMDI.details.cmbLedTouchOnOFF.Enabled = Not Me.Visible
    End Sub

    ''' <summary>
    ''' Shows every extended control: the Ospite row, the delay index combos, the ignore boxes and
    ''' the four apply-delay rows. It changes visibility only and leaves checked states, selections
    ''' and the tbInput tables untouched.
    ''' </summary>
    Public Sub _extendedMatrixVisible()
        lblOspitePresente.Visible = True
        ckbOspitePresCartaPresente.Visible = True
        ckbOspitePresCampanello.Visible = True
        ckbOspitePresAveOn.Visible = True
        ckbOspitePresAveOff.Visible = True
        ckbOspitePresIn1.Visible = True
        ckbOspitePresIn2.Visible = True

        lblRitardo.Visible = True
        cmbCartaPresenteDelay.Visible = True
        cmbCampanelloDelay.Visible = True
        cmbOspitePresAveOnDelay.Visible = True
        cmbOspitePresAveOffDelay.Visible = True
        cmbOspitePresIn1Delay.Visible = True
        cmbOspitePresIn2Delay.Visible = True

        lblIgnoraOspiteRel1.Visible = True
        ckbIgnoraOspiteRel1.Visible = True
        lblIgnoraOspiteRel2.Visible = True
        ckbIgnoraOspiteRel2.Visible = True

        lblApplicaRitardoRel1.Visible = True
        ckbDelayCartaPresenteRel1.Visible = True
        ckbDelayCampanelloRel1.Visible = True
        ckbDelayAveOnRel1.Visible = True
        ckbDelayAveOffRel1.Visible = True
        ckbDelayIn1Rel1.Visible = True
        ckbDelayIn2Rel1.Visible = True

        lblApplicaRitardoRel2.Visible = True
        ckbDelayCartaPresenteRel2.Visible = True
        ckbDelayCampanelloRel2.Visible = True
        ckbDelayAveOnRel2.Visible = True
        ckbDelayAveOffRel2.Visible = True
        ckbDelayIn1Rel2.Visible = True
        ckbDelayIn2Rel2.Visible = True

        lblApplicaRitardoAveCom1.Visible = True
        ckbDelayCartaPresenteAveCom1.Visible = True
        ckbDelayCampanelloAvebusCom1.Visible = True
        ckbDelayAveOnAvebusCom1.Visible = True
        ckbDelayAveOffAvebusCom1.Visible = True
        ckbDelayIn1AvebusCom1.Visible = True
        ckbDelayIn2AvebusCom1.Visible = True

        Label6.Visible = True
        ckbIgnoraOspiteAveCom2.Visible = True
        lblApplicaRitardoAveCom2.Visible = True
        ckbDelayCartaPresenteAveCom2.Visible = True
        ckbDelayCampanelloAvebusCom2.Visible = True
        ckbDelayAveOnAvebusCom2.Visible = True
        ckbDelayOffAvebusCom2.Visible = True
        ckbDelayIn1AvebusCom2.Visible = True
        ckDelayIn2AvebusCom2.Visible = True
        lblIgnoraOspiteAveCom1.Visible = True
        ckbIgnoraOspiteAveCom1.Visible = True
    End Sub
    ''' <summary>
    ''' Hides the same controls that _extendedMatrixVisible shows and keeps their values, then may
    ''' trim the input tables.
    ''' </summary>
    Public Sub _extendedMatrixInvisible()
        lblOspitePresente.Visible = False
        ckbOspitePresCartaPresente.Visible = False
        ckbOspitePresCampanello.Visible = False
        ckbOspitePresAveOn.Visible = False
        ckbOspitePresAveOff.Visible = False
        ckbOspitePresIn1.Visible = False
        ckbOspitePresIn2.Visible = False

        lblRitardo.Visible = False
        cmbCartaPresenteDelay.Visible = False
        cmbCampanelloDelay.Visible = False
        cmbOspitePresAveOnDelay.Visible = False
        cmbOspitePresAveOffDelay.Visible = False
        cmbOspitePresIn1Delay.Visible = False
        cmbOspitePresIn2Delay.Visible = False

        lblIgnoraOspiteRel1.Visible = False
        ckbIgnoraOspiteRel1.Visible = False
        lblIgnoraOspiteRel2.Visible = False
        ckbIgnoraOspiteRel2.Visible = False

        lblApplicaRitardoRel1.Visible = False
        ckbDelayCartaPresenteRel1.Visible = False
        ckbDelayCampanelloRel1.Visible = False
        ckbDelayAveOnRel1.Visible = False
        ckbDelayAveOffRel1.Visible = False
        ckbDelayIn1Rel1.Visible = False
        ckbDelayIn2Rel1.Visible = False

        lblApplicaRitardoRel2.Visible = False
        ckbDelayCartaPresenteRel2.Visible = False
        ckbDelayCampanelloRel2.Visible = False
        ckbDelayAveOnRel2.Visible = False
        ckbDelayAveOffRel2.Visible = False
        ckbDelayIn1Rel2.Visible = False
        ckbDelayIn2Rel2.Visible = False

        lblApplicaRitardoAveCom1.Visible = False
        ckbDelayCartaPresenteAveCom1.Visible = False
        ckbDelayCampanelloAvebusCom1.Visible = False
        ckbDelayAveOnAvebusCom1.Visible = False
        ckbDelayAveOffAvebusCom1.Visible = False
        ckbDelayIn1AvebusCom1.Visible = False
        ckbDelayIn2AvebusCom1.Visible = False

        Label6.Visible = False
        ckbIgnoraOspiteAveCom2.Visible = False
        lblApplicaRitardoAveCom2.Visible = False
        ckbDelayCartaPresenteAveCom2.Visible = False
        ckbDelayCampanelloAvebusCom2.Visible = False
        ckbDelayAveOnAvebusCom2.Visible = False
        ckbDelayOffAvebusCom2.Visible = False
        ckbDelayIn1AvebusCom2.Visible = False
        ckDelayIn2AvebusCom2.Visible = False
        lblIgnoraOspiteAveCom1.Visible = False
        ckbIgnoraOspiteAveCom1.Visible = False

        ' When cmbParam4Ch1 on frmMainMDI.modules has a value of 2 or more, the row at index 3 is
        ' removed from both input-1 tables. The Count > 3 guard skips any table with three rows or
        ' fewer, and each call removes at most one row per table.
        If frmMainMDI.modules.cmbParam4Ch1.SelectedValue >= 2 Then
            If tbInput1Rel1.Rows.Count > 3 Then tbInput1Rel1.Rows.RemoveAt(3)
            If tbInput1Rel2.Rows.Count > 3 Then tbInput1Rel2.Rows.RemoveAt(3)
        End If
        ' The same rule applies to the input-2 tables, driven by cmbParam5Ch1.
        If frmMainMDI.modules.cmbParam5Ch1.SelectedValue >= 2 Then
            If tbInput2Rel1.Rows.Count > 3 Then tbInput2Rel1.Rows.RemoveAt(3)
            If tbInput2Rel2.Rows.Count > 3 Then tbInput2Rel2.Rows.RemoveAt(3)
        End If

    End Sub

    ''' <summary>
    ''' Index 0 clears and disables this row's Rel1 delay box, and any other index enables it and
    ''' keeps its checked state. The same pattern repeats below for all 24 target combos, each
    ''' paired with the delay box of its own row and column.
    ''' </summary>
    Private Sub cmbCardPresenceRel1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbCardPresenceRel1.SelectedIndexChanged
        If cmbCardPresenceRel1.SelectedIndex = 0 Then
            ' Clearing the box fires CheckedChanged, so cmbCartaPresenteDelay is re-evaluated and
            ' disabled if no other box in its group is ticked.
            ckbDelayCartaPresenteRel1.Checked = False
            ckbDelayCartaPresenteRel1.Enabled = False
        Else
            ckbDelayCartaPresenteRel1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This box is one of the four watched by ckbDelayCampanelloRel1_CheckedChanged, so clearing it
    ''' can also disable cmbCampanelloDelay.
    ''' </summary>
    Private Sub cmbBellOrCardExtractedRel1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbBellOrCardExtractedRel1.SelectedIndexChanged
        If cmbBellOrCardExtractedRel1.SelectedIndex = 0 Then
            ckbDelayCampanelloRel1.Checked = False
            ckbDelayCampanelloRel1.Enabled = False
        Else
            ckbDelayCampanelloRel1.Enabled = True
        End If
    End Sub

    Private Sub cmbMsgOnRel1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbMsgOnRel1.SelectedIndexChanged
        ' Here the box is disabled before it is unchecked, the reverse of the two handlers above.
        ' The end state is the same either way.
        If cmbMsgOnRel1.SelectedIndex = 0 Then
            ckbDelayAveOnRel1.Enabled = False
            ckbDelayAveOnRel1.Checked = False
        Else
            ckbDelayAveOnRel1.Enabled = True
        End If
    End Sub

    Private Sub cmbMsgOffRel1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbMsgOffRel1.SelectedIndexChanged
        If cmbMsgOffRel1.SelectedIndex = 0 Then
            ckbDelayAveOffRel1.Enabled = False
            ckbDelayAveOffRel1.Checked = False
        Else
            ckbDelayAveOffRel1.Enabled = True
        End If
    End Sub

    Private Sub cmbInput1Rel1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbInput1Rel1.SelectedIndexChanged
        If cmbInput1Rel1.SelectedIndex = 0 Then
            ckbDelayIn1Rel1.Enabled = False
            ckbDelayIn1Rel1.Checked = False
        Else
            ckbDelayIn1Rel1.Enabled = True
        End If
    End Sub

    Private Sub cmbInput2Rel1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbInput2Rel1.SelectedIndexChanged
        If cmbInput2Rel1.SelectedIndex = 0 Then
            ckbDelayIn2Rel1.Enabled = False
            ckbDelayIn2Rel1.Checked = False
        Else
            ckbDelayIn2Rel1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The Rel2 handlers follow. Each pairs a combo with the Rel2 delay box of the same row, which
    ''' readerOptionsPageFillPage reads from bit 6.
    ''' </summary>
    Private Sub cmbCardPresenceRel2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbCardPresenceRel2.SelectedIndexChanged
        If cmbCardPresenceRel2.SelectedIndex = 0 Then
            ckbDelayCartaPresenteRel2.Enabled = False
            ckbDelayCartaPresenteRel2.Checked = False
        Else
            ckbDelayCartaPresenteRel2.Enabled = True
        End If
    End Sub

    Private Sub cmbBellOrCardExtractedRel2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbBellOrCardExtractedRel2.SelectedIndexChanged
        If cmbBellOrCardExtractedRel2.SelectedIndex = 0 Then
            ckbDelayCampanelloRel2.Enabled = False
            ckbDelayCampanelloRel2.Checked = False
        Else
            ckbDelayCampanelloRel2.Enabled = True
        End If
    End Sub

    Private Sub cmbMsgOnRel2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbMsgOnRel2.SelectedIndexChanged
        If cmbMsgOnRel2.SelectedIndex = 0 Then
            ckbDelayAveOnRel2.Enabled = False
            ckbDelayAveOnRel2.Checked = False
        Else
            ckbDelayAveOnRel2.Enabled = True
        End If
    End Sub

    Private Sub cmbMsgOffRel2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbMsgOffRel2.SelectedIndexChanged
        If cmbMsgOffRel2.SelectedIndex = 0 Then
            ckbDelayAveOffRel2.Enabled = False
            ckbDelayAveOffRel2.Checked = False
        Else
            ckbDelayAveOffRel2.Enabled = True
        End If
    End Sub

    Private Sub cmbInput1Rel2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbInput1Rel2.SelectedIndexChanged
        If cmbInput1Rel2.SelectedIndex = 0 Then
            ckbDelayIn1Rel2.Enabled = False
            ckbDelayIn1Rel2.Checked = False
        Else
            ckbDelayIn1Rel2.Enabled = True
        End If
    End Sub

    Private Sub cmbInput2Rel2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbInput2Rel2.SelectedIndexChanged
        If cmbInput2Rel2.SelectedIndex = 0 Then
            ckbDelayIn2Rel2.Enabled = False
            ckbDelayIn2Rel2.Checked = False
        Else
            ckbDelayIn2Rel2.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The RemCom1 combos pair with the AveCom1 and AvebusCom1 boxes, which are read from bit 5 of
    ''' each row's even byte.
    ''' </summary>
    Private Sub cmbCardPresenceRemCom1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbCardPresenceRemCom1.SelectedIndexChanged
        If cmbCardPresenceRemCom1.SelectedIndex = 0 Then
            ckbDelayCartaPresenteAveCom1.Enabled = False
            ckbDelayCartaPresenteAveCom1.Checked = False
        Else
            ckbDelayCartaPresenteAveCom1.Enabled = True
        End If
    End Sub

    Private Sub cmbBellOrCardExtractedRemCom1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbBellOrCardExtractedRemCom1.SelectedIndexChanged
        If cmbBellOrCardExtractedRemCom1.SelectedIndex = 0 Then
            ckbDelayCampanelloAvebusCom1.Enabled = False
            ckbDelayCampanelloAvebusCom1.Checked = False
        Else
            ckbDelayCampanelloAvebusCom1.Enabled = True
        End If
    End Sub

    Private Sub cmbMsgOnRemCom1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbMsgOnRemCom1.SelectedIndexChanged
        If cmbMsgOnRemCom1.SelectedIndex = 0 Then
            ckbDelayAveOnAvebusCom1.Enabled = False
            ckbDelayAveOnAvebusCom1.Checked = False
        Else
            ckbDelayAveOnAvebusCom1.Enabled = True
        End If
    End Sub

    Private Sub cmbMsgOffRemCom1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbMsgOffRemCom1.SelectedIndexChanged
        If cmbMsgOffRemCom1.SelectedIndex = 0 Then
            ckbDelayAveOffAvebusCom1.Enabled = False
            ckbDelayAveOffAvebusCom1.Checked = False
        Else
            ckbDelayAveOffAvebusCom1.Enabled = True
        End If
    End Sub

    Private Sub cmbInput1RemCom1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbInput1RemCom1.SelectedIndexChanged
        If cmbInput1RemCom1.SelectedIndex = 0 Then
            ckbDelayIn1AvebusCom1.Enabled = False
            ckbDelayIn1AvebusCom1.Checked = False
        Else
            ckbDelayIn1AvebusCom1.Enabled = True
        End If
    End Sub

    Private Sub cmbInput2RemCom1_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbInput2RemCom1.SelectedIndexChanged
        If cmbInput2RemCom1.SelectedIndex = 0 Then
            ckbDelayIn2AvebusCom1.Enabled = False
            ckbDelayIn2AvebusCom1.Checked = False
        Else
            ckbDelayIn2AvebusCom1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The RemCom2 combos pair with the boxes read from bit 4 of each row's even byte.
    ''' </summary>
    Private Sub cmbCardPresenceRemCom2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbCardPresenceRemCom2.SelectedIndexChanged
        If cmbCardPresenceRemCom2.SelectedIndex = 0 Then
            ckbDelayCartaPresenteAveCom2.Enabled = False
            ckbDelayCartaPresenteAveCom2.Checked = False
        Else
            ckbDelayCartaPresenteAveCom2.Enabled = True
        End If
    End Sub

    Private Sub cmbBellOrCardExtractedRemCom2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbBellOrCardExtractedRemCom2.SelectedIndexChanged
        If cmbBellOrCardExtractedRemCom2.SelectedIndex = 0 Then
            ckbDelayCampanelloAvebusCom2.Enabled = False
            ckbDelayCampanelloAvebusCom2.Checked = False
        Else
            ckbDelayCampanelloAvebusCom2.Enabled = True
        End If
    End Sub

    Private Sub cmbMsgOnRemCom2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbMsgOnRemCom2.SelectedIndexChanged
        If cmbMsgOnRemCom2.SelectedIndex = 0 Then
            ckbDelayAveOnAvebusCom2.Enabled = False
            ckbDelayAveOnAvebusCom2.Checked = False
        Else
            ckbDelayAveOnAvebusCom2.Enabled = True
        End If
    End Sub

    Private Sub cmbMsgOffRemCom2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbMsgOffRemCom2.SelectedIndexChanged
        If cmbMsgOffRemCom2.SelectedIndex = 0 Then
            ckbDelayOffAvebusCom2.Enabled = False
            ckbDelayOffAvebusCom2.Checked = False
        Else
            ckbDelayOffAvebusCom2.Enabled = True
        End If
    End Sub

    Private Sub cmbInput1RemCom2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbInput1RemCom2.SelectedIndexChanged
        If cmbInput1RemCom2.SelectedIndex = 0 Then
            ckbDelayIn1AvebusCom2.Enabled = False
            ckbDelayIn1AvebusCom2.Checked = False
        Else
            ckbDelayIn1AvebusCom2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The box for this row is named ckDelayIn2AvebusCom2, without the b used in the other names.
    ''' </summary>
    Private Sub cmbInput2RemCom2_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cmbInput2RemCom2.SelectedIndexChanged
        If cmbInput2RemCom2.SelectedIndex = 0 Then
            ckDelayIn2AvebusCom2.Enabled = False
            ckDelayIn2AvebusCom2.Checked = False
        Else
            ckDelayIn2AvebusCom2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all four CartaPresente delay boxes. cmbCartaPresenteDelay is enabled
    ''' while any of them is checked and disabled when none is. Disabling the combo does not reset
    ''' its SelectedIndex, so the chosen delay stays in place.
    ''' </summary>
    Private Sub ckbDelayCartaPresenteRel1_CheckedChanged(sender As Object, e As EventArgs) Handles _
        ckbDelayCartaPresenteAveCom2.CheckedChanged, ckbDelayCartaPresenteAveCom1.CheckedChanged,
        ckbDelayCartaPresenteRel2.CheckedChanged, ckbDelayCartaPresenteRel1.CheckedChanged
        If (ckbDelayCartaPresenteRel2.Checked Or ckbDelayCartaPresenteRel1.Checked Or
            ckbDelayCartaPresenteAveCom2.Checked Or ckbDelayCartaPresenteAveCom1.Checked) Then
            cmbCartaPresenteDelay.Enabled = True
        Else
            cmbCartaPresenteDelay.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The same rule holds for the four Campanello delay boxes and cmbCampanelloDelay. Or evaluates
    ''' all four Booleans, and the result depends only on their current states, not on which box
    ''' raised the event.
    ''' </summary>
    Private Sub ckbDelayCampanelloRel1_CheckedChanged(sender As Object, e As EventArgs) _
        Handles ckbDelayCampanelloAvebusCom2.CheckedChanged, ckbDelayCampanelloRel1.CheckedChanged,
        ckbDelayCampanelloRel2.CheckedChanged, ckbDelayCampanelloAvebusCom1.CheckedChanged
        If (ckbDelayCampanelloRel2.Checked Or ckbDelayCampanelloRel1.Checked Or
            ckbDelayCampanelloAvebusCom2.Checked Or ckbDelayCampanelloAvebusCom1.Checked) Then
            cmbCampanelloDelay.Enabled = True
        Else
            cmbCampanelloDelay.Enabled = False
        End If
    End Sub
End Class
