' Rebuilds the reader options page for the currently selected device by translating its captions
' through frmMainMDI.getLanguageText and then refilling the DataTables behind its comboboxes. Each
' row pairs a display string with a numeric code. Which rows appear depends on state read from
' other forms: the device code label and relay times on frmMainMDI.details, and the parameter
' combos and address values on frmMainMDI.modules. Those forms must therefore hold the selected
' device's settings before the call. Relay lists (Rel1/Rel2) offer relay actions, while
' remote-command lists for channel 1 follow cmbParam2Ch1 and for channel 2 follow cmbParam3Ch1. At
' the end the method enables some remote-command combos and puts every combo back on its code 0
' entry.
Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The method can run repeatedly, for example each time a device is selected. Every run
    ''' discards the lists and choices shown before, rebuilds them from the current device settings,
    ''' and leaves every combobox on its '-' entry.
    ''' </summary>
    Public Sub fillComboboxesDefaultValuesForSelectedDevice()
        ' Captions are looked up by numeric text id. Several labels are built from two or three
        ' ids joined with vbCrLf so that each part sits on its own line.
        grpReaderOptionsPage.Text = frmMainMDI.getLanguageText(759, 255)
        lblOspitePresente.Text = frmMainMDI.getLanguageText(1083, 255) + vbCrLf + frmMainMDI.getLanguageText(1084, 255)
        lblRitardo.Text = frmMainMDI.getLanguageText(1085, 255)
        ' The relay and remote-command "ignore" labels repeat the three-part text, combining id
        ' 1086 with the 1083/1084 pair used for lblOspitePresente. The "apply delay" labels
        ' combine id 1087 with 1085.
        lblIgnoraOspiteRel1.Text = frmMainMDI.getLanguageText(1086, 255) + vbCrLf + frmMainMDI.getLanguageText(1083, 255) + vbCrLf + frmMainMDI.getLanguageText(1084, 255)
        lblApplicaRitardoRel1.Text = frmMainMDI.getLanguageText(1087, 255) + vbCrLf + frmMainMDI.getLanguageText(1085, 255)
        lblIgnoraOspiteRel2.Text = frmMainMDI.getLanguageText(1086, 255) + vbCrLf + frmMainMDI.getLanguageText(1083, 255) + vbCrLf + frmMainMDI.getLanguageText(1084, 255)
        lblApplicaRitardoRel2.Text = frmMainMDI.getLanguageText(1087, 255) + vbCrLf + frmMainMDI.getLanguageText(1085, 255)
        lblIgnoraOspiteAveCom1.Text = frmMainMDI.getLanguageText(1086, 255) + vbCrLf + frmMainMDI.getLanguageText(1083, 255) + vbCrLf + frmMainMDI.getLanguageText(1084, 255)
        lblApplicaRitardoAveCom1.Text = frmMainMDI.getLanguageText(1087, 255) + vbCrLf + frmMainMDI.getLanguageText(1085, 255)
        ' Label6 receives the same three-line caption as the other ignore labels.
        Label6.Text = frmMainMDI.getLanguageText(1086, 255) + vbCrLf + frmMainMDI.getLanguageText(1083, 255) + vbCrLf + frmMainMDI.getLanguageText(1084, 255)
        lblApplicaRitardoAveCom2.Text = frmMainMDI.getLanguageText(1087, 255) + vbCrLf + frmMainMDI.getLanguageText(1085, 255)
        btnReaderOptionsPageInfoDataReq.Text = frmMainMDI.getLanguageText(734, 255)
        btnReaderOptionsPageCommand.Text = frmMainMDI.getLanguageText(735, 255)
        btnReaderOptionsPagePageExit.Text = frmMainMDI.getLanguageText(736, 255)
        ' This caption is a fixed string, not a language-table text, so it stays the same whatever
        ' language is active.
        btnReaderOptionsPageResetMatrix.Text = "Reset"
        ' The device code is copied as text from the details form. The comparisons with "002A" and
        ' "002B" further down are exact string matches, so that label must already hold the
        ' selected device's code in this form.
        lblReaderOptionsPageUabcValue.Text = frmMainMDI.details.lblUABC.Text
        lblReaderOptionsPageAveAddressTitle.Text = frmMainMDI.getLanguageText(726, 255)
        ' Formats the high and low address values as hex and concatenates them. Hex adds no
        ' padding, so each part has only as many digits as its value needs: values 16 and 32 give
        ' "10" & "20" = "1020". This text is reused in the remote-command labels below.
        lblReaderOptionsPageAveAddressValue.Text = Hex(frmMainMDI.modules.AddHCh1.Value.ToString) & Hex(frmMainMDI.modules.AddLCh1.Value.ToString)
        ' Codes 002A and 002B get caption ids 839/840 for the card-present and bell labels, and
        ' every other code gets 849/850. These labels are reached through
        ' frmMainMDI.readerOptionsPage, so they are set on the instance that form holds.
        If (lblReaderOptionsPageUabcValue.Text = "002A") Or (lblReaderOptionsPageUabcValue.Text = "002B") Then
            frmMainMDI.readerOptionsPage.lblCartaPresente.Text = frmMainMDI.getLanguageText(839, 255)
            frmMainMDI.readerOptionsPage.lblCampanello.Text = frmMainMDI.getLanguageText(840, 255)
        Else
            frmMainMDI.readerOptionsPage.lblCartaPresente.Text = frmMainMDI.getLanguageText(849, 255)
            frmMainMDI.readerOptionsPage.lblCampanello.Text = frmMainMDI.getLanguageText(850, 255)
        End If
        ' Every backing table is emptied first because the rows below are added on each call
        ' without checking. Without this, a second call would append a second copy of every list.
        tbInput1Rel1.Rows.Clear()
        tbInput1Rel2.Rows.Clear()
        tbInput2Rel1.Rows.Clear()
        tbInput2Rel2.Rows.Clear()
        ' These tables are emptied with DataTable.Clear instead of Rows.Clear. Both remove the
        ' rows and keep the two columns that the Rows.Add calls below fill with a display text and
        ' a code.
        tbBellOrCardExtracteDRel1.Clear()
        tbBellOrCardExtracteDRel2.Clear()
        tbCardPresenceRel1.Clear()
        tbCardPresenceRel2.Clear()
        tbMsgOffRel1.Clear()
        tbMsgOffRel2.Clear()
        tbMsgOnRel1.Clear()
        tbMsgOnRel2.Clear()
        tbCardPresenceRemCom1.Clear()
        tbCardPresenceRemCom2.Clear()
        tbBellOrCardExtracteDRemCom1.Clear()
        tbBellOrCardExtracteDRemCom2.Clear()
        tbMsgOffRemCom1.Clear()
        tbMsgOffRemCom2.Clear()
        tbMsgOnRemCom1.Clear()
        tbMsgOnRemCom2.Clear()
        tbInput1RemCom1.Clear()
        tbInput1RemCom2.Clear()
        tbInput2RemCom1.Clear()
        tbInput2RemCom2.Clear()

        ' When the input 1 parameter's SelectedValue is below 2, these lists offer the relay
        ' actions OFF, ON and TOGGLE. At 2 or above they offer the input-follow entries instead.
        ' Both variants use codes 0 to 3, with '-' at 0.
        If frmMainMDI.modules.cmbParam4Ch1.SelectedValue < 2 Then
            tbInput1Rel1.Rows.Add("-", 0)
            tbInput1Rel1.Rows.Add("OFF", 1)
            ' The ON entry embeds the relay time text from the details form as it is at call time.
            ' If that time changes later, the list keeps the old text until this method runs
            ' again.
            tbInput1Rel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
            tbInput1Rel1.Rows.Add("TOGGLE", 3)
            cmbInput1Rel1.DataSource = tbInput1Rel1
            tbInput1Rel2.Rows.Add("-", 0)
            tbInput1Rel2.Rows.Add("OFF", 1)
            tbInput1Rel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
            tbInput1Rel2.Rows.Add("TOGGLE", 3)
            cmbInput1Rel2.DataSource = tbInput1Rel2
        Else
            tbInput1Rel1.Rows.Add("-", 0)
            tbInput1Rel1.Rows.Add("OUT = IN", 1)
            tbInput1Rel1.Rows.Add("OUT = not IN", 2)
            tbInput1Rel1.Rows.Add("CLIMA", 3)
            cmbInput1Rel1.DataSource = tbInput1Rel1
            tbInput1Rel2.Rows.Add("-", 0)
            tbInput1Rel2.Rows.Add("OUT = IN", 1)
            tbInput1Rel2.Rows.Add("OUT = not IN", 2)
            tbInput1Rel2.Rows.Add("CLIMA", 3)
            cmbInput1Rel2.DataSource = tbInput1Rel2
        End If

        ' Same choice as for input 1, but driven by the input 2 parameter. Rel1 lists always embed
        ' cmbRel1Time and Rel2 lists cmbRel2Time.
        If frmMainMDI.modules.cmbParam5Ch1.SelectedValue < 2 Then
            tbInput2Rel1.Rows.Add("-", 0)
            tbInput2Rel1.Rows.Add("OFF", 1)
            tbInput2Rel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
            tbInput2Rel1.Rows.Add("TOGGLE", 3)
            cmbInput2Rel1.DataSource = tbInput2Rel1
            tbInput2Rel2.Rows.Add("-", 0)
            tbInput2Rel2.Rows.Add("OFF", 1)
            tbInput2Rel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
            tbInput2Rel2.Rows.Add("TOGGLE", 3)
            cmbInput2Rel2.DataSource = tbInput2Rel2
        Else
            tbInput2Rel1.Rows.Add("-", 0)
            tbInput2Rel1.Rows.Add("OUT = IN", 1)
            tbInput2Rel1.Rows.Add("OUT = not IN", 2)
            tbInput2Rel1.Rows.Add("CLIMA", 3)
            cmbInput2Rel1.DataSource = tbInput2Rel1
            tbInput2Rel2.Rows.Add("-", 0)
            tbInput2Rel2.Rows.Add("OUT = IN", 1)
            tbInput2Rel2.Rows.Add("OUT = not IN", 2)
            tbInput2Rel2.Rows.Add("CLIMA", 3)
            cmbInput2Rel2.DataSource = tbInput2Rel2
        End If

        ' The list is cut to '-' and 'OUT = IN' (codes 0 and 1) only when the device code is 002A
        ' or 002B and parameter 6 has value 2. In every other case, for example code 002A with
        ' parameter 6 at 1, the full OFF/ON/TOGGLE set is built.
        If ((lblReaderOptionsPageUabcValue.Text = "002A") Or (lblReaderOptionsPageUabcValue.Text = "002B")) And frmMainMDI.modules.cmbParam6Ch1.SelectedValue = 2 Then
            tbBellOrCardExtracteDRel1.Rows.Add("-", 0)
            tbBellOrCardExtracteDRel1.Rows.Add("OUT = IN", 1)
            cmbBellOrCardExtractedRel1.DataSource = tbBellOrCardExtracteDRel1
            tbBellOrCardExtracteDRel2.Rows.Add("-", 0)
            tbBellOrCardExtracteDRel2.Rows.Add("OUT = IN", 1)
            cmbBellOrCardExtractedRel2.DataSource = tbBellOrCardExtracteDRel2
        Else
            tbBellOrCardExtracteDRel1.Rows.Add("-", 0)
            tbBellOrCardExtracteDRel1.Rows.Add("OFF", 1)
            tbBellOrCardExtracteDRel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
            tbBellOrCardExtracteDRel1.Rows.Add("TOGGLE", 3)
            cmbBellOrCardExtractedRel1.DataSource = tbBellOrCardExtracteDRel1
            tbBellOrCardExtracteDRel2.Rows.Add("-", 0)
            tbBellOrCardExtracteDRel2.Rows.Add("OFF", 1)
            tbBellOrCardExtracteDRel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
            tbBellOrCardExtracteDRel2.Rows.Add("TOGGLE", 3)
            cmbBellOrCardExtractedRel2.DataSource = tbBellOrCardExtracteDRel2
        End If

        ' Card presence and the two message lists depend on no parameter. They always get '-',
        ' OFF, ON with the relay time, and TOGGLE, with codes 0 to 3.
        tbCardPresenceRel1.Rows.Add("-", 0)
        tbCardPresenceRel1.Rows.Add("OFF", 1)
        tbCardPresenceRel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
        tbCardPresenceRel1.Rows.Add("TOGGLE", 3)
        cmbCardPresenceRel1.DataSource = tbCardPresenceRel1
        tbCardPresenceRel2.Rows.Add("-", 0)
        tbCardPresenceRel2.Rows.Add("OFF", 1)
        tbCardPresenceRel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
        tbCardPresenceRel2.Rows.Add("TOGGLE", 3)
        cmbCardPresenceRel2.DataSource = tbCardPresenceRel2
        ' The message-off and message-on lists have identical rows; they differ only in the
        ' combobox they are bound to.
        tbMsgOffRel1.Rows.Add("-", 0)
        tbMsgOffRel1.Rows.Add("OFF", 1)
        tbMsgOffRel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
        tbMsgOffRel1.Rows.Add("TOGGLE", 3)
        cmbMsgOffRel1.DataSource = tbMsgOffRel1
        tbMsgOffRel2.Rows.Add("-", 0)
        tbMsgOffRel2.Rows.Add("OFF", 1)
        tbMsgOffRel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
        tbMsgOffRel2.Rows.Add("TOGGLE", 3)
        cmbMsgOffRel2.DataSource = tbMsgOffRel2
        tbMsgOnRel1.Rows.Add("-", 0)
        tbMsgOnRel1.Rows.Add("OFF", 1)
        tbMsgOnRel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
        tbMsgOnRel1.Rows.Add("TOGGLE", 3)
        cmbMsgOnRel1.DataSource = tbMsgOnRel1
        tbMsgOnRel2.Rows.Add("-", 0)
        tbMsgOnRel2.Rows.Add("OFF", 1)
        tbMsgOnRel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
        tbMsgOnRel2.Rows.Add("TOGGLE", 3)
        cmbMsgOnRel2.DataSource = tbMsgOnRel2

        ' Channel 1 remote-command lists depend on cmbParam2Ch1.SelectedIndex. Index 0 leaves only
        ' the alarm commands, codes 4 and 5, labelled with the module address built above. Any
        ' other index gives all six commands, codes 1 to 6.
        tbCardPresenceRemCom1.Rows.Add("-", 0)
        ' This test and the labels use the parameter's position in its list (SelectedIndex),
        ' whereas the relay tests above compare SelectedValue.
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbCardPresenceRemCom1.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbCardPresenceRemCom1.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            ' The index is printed as two uppercase hex digits, so index 10 shows as "0x0A" and
            ' index 3 as "0x03". ALM OFF and ALM ON keep codes 4 and 5 in both branches, so those
            ' codes mean the same command whichever branch built the list.
            tbCardPresenceRemCom1.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbCardPresenceRemCom1.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbCardPresenceRemCom1.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbCardPresenceRemCom1.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbCardPresenceRemCom1.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbCardPresenceRemCom1.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        ' The table is bound only after all its rows are in place. The same table object is
        ' rebound on every call.
        cmbCardPresenceRemCom1.DataSource = tbCardPresenceRemCom1

        ' The bell/card-extracted, message-off, message-on and input lists of channel 1 repeat
        ' this pattern, all keyed on cmbParam2Ch1.
        tbBellOrCardExtracteDRemCom1.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbBellOrCardExtracteDRemCom1.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbBellOrCardExtracteDRemCom1.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbBellOrCardExtracteDRemCom1.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbBellOrCardExtractedRemCom1.DataSource = tbBellOrCardExtracteDRemCom1

        tbMsgOffRemCom1.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbMsgOffRemCom1.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbMsgOffRemCom1.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbMsgOffRemCom1.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbMsgOffRemCom1.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbMsgOffRemCom1.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbMsgOffRemCom1.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbMsgOffRemCom1.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbMsgOffRemCom1.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbMsgOffRemCom1.DataSource = tbMsgOffRemCom1

        tbMsgOnRemCom1.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbMsgOnRemCom1.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbMsgOnRemCom1.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbMsgOnRemCom1.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbMsgOnRemCom1.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbMsgOnRemCom1.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbMsgOnRemCom1.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbMsgOnRemCom1.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbMsgOnRemCom1.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbMsgOnRemCom1.DataSource = tbMsgOnRemCom1

        ' With cmbParam2Ch1 at index 2, this list holds seven rows: '-' plus six commands labelled
        ' "(0x02)", with codes 0 to 6.
        tbInput1RemCom1.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbInput1RemCom1.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbInput1RemCom1.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbInput1RemCom1.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbInput1RemCom1.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbInput1RemCom1.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbInput1RemCom1.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbInput1RemCom1.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbInput1RemCom1.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbInput1RemCom1.DataSource = tbInput1RemCom1

        ' Channel 2 lists read cmbParam3Ch1 instead, with the same codes and the same fallback to
        ' the module address at index 0.
        tbInput1RemCom2.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbInput1RemCom2.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbInput1RemCom2.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbInput1RemCom2.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbInput1RemCom2.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbInput1RemCom2.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbInput1RemCom2.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbInput1RemCom2.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbInput1RemCom2.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbInput1RemCom2.DataSource = tbInput1RemCom2


        ' For example, cmbParam3Ch1 at index 0 gives three rows ('-', ALM OFF, ALM ON), while
        ' index 5 gives seven rows labelled "0x05".
        tbCardPresenceRemCom2.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbCardPresenceRemCom2.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbCardPresenceRemCom2.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbCardPresenceRemCom2.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbCardPresenceRemCom2.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbCardPresenceRemCom2.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbCardPresenceRemCom2.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbCardPresenceRemCom2.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbCardPresenceRemCom2.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbCardPresenceRemCom2.DataSource = tbCardPresenceRemCom2

        tbBellOrCardExtracteDRemCom2.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbBellOrCardExtracteDRemCom2.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbBellOrCardExtracteDRemCom2.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbBellOrCardExtracteDRemCom2.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbBellOrCardExtractedRemCom2.DataSource = tbBellOrCardExtracteDRemCom2

        tbMsgOffRemCom2.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbMsgOffRemCom2.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbMsgOffRemCom2.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbMsgOffRemCom2.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbMsgOffRemCom2.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbMsgOffRemCom2.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbMsgOffRemCom2.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbMsgOffRemCom2.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbMsgOffRemCom2.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbMsgOffRemCom2.DataSource = tbMsgOffRemCom2

        tbMsgOnRemCom2.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbMsgOnRemCom2.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbMsgOnRemCom2.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbMsgOnRemCom2.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbMsgOnRemCom2.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbMsgOnRemCom2.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbMsgOnRemCom2.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbMsgOnRemCom2.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbMsgOnRemCom2.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbMsgOnRemCom2.DataSource = tbMsgOnRemCom2

        ' Input 2 of channel 1 is built after the channel 2 lists. The order between tables has no
        ' effect, because each table is filled and bound on its own.
        tbInput2RemCom1.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbInput2RemCom1.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbInput2RemCom1.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbInput2RemCom1.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbInput2RemCom1.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbInput2RemCom1.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbInput2RemCom1.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbInput2RemCom1.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbInput2RemCom1.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbInput2RemCom1.DataSource = tbInput2RemCom1

        ' The last channel 2 list, keyed on cmbParam3Ch1 like the other RemCom2 tables.
        tbInput2RemCom2.Rows.Add("-", 0)
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbInput2RemCom2.Rows.Add("ALM OFF (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 4)
            tbInput2RemCom2.Rows.Add("ALM ON (0x" + lblReaderOptionsPageAveAddressValue.Text + ")", 5)
        Else
            tbInput2RemCom2.Rows.Add("OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbInput2RemCom2.Rows.Add("ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbInput2RemCom2.Rows.Add("TOGGLE (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbInput2RemCom2.Rows.Add("ALM OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbInput2RemCom2.Rows.Add("ALM ON (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbInput2RemCom2.Rows.Add("ON + OFF (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbInput2RemCom2.DataSource = tbInput2RemCom2

        'COMBOBOXES ENABLING and DEFAULTS
        If (frmMainMDI.modules.cmbParam2Ch1.SelectedIndex > 0) Then
            ' The channel 1 remote-command combos are switched on only when cmbParam2Ch1's index
            ' is above 0. At index 0 the empty Else branch leaves their Enabled state as it was
            ' before the call.
            cmbCardPresenceRemCom1.Enabled = True
            cmbBellOrCardExtractedRemCom1.Enabled = True
            cmbMsgOnRemCom1.Enabled = True
            cmbMsgOffRemCom1.Enabled = True
            cmbInput2RemCom1.Enabled = True
            cmbInput1RemCom1.Enabled = True
            cmbInput2RemCom1.Enabled = True
        Else
        End If
        ' Same rule for the channel 2 combos, keyed on cmbParam3Ch1.
        If (frmMainMDI.modules.cmbParam3Ch1.SelectedIndex > 0) Then
            cmbCardPresenceRemCom2.Enabled = True
            cmbBellOrCardExtractedRemCom2.Enabled = True
            cmbMsgOnRemCom2.Enabled = True
            cmbMsgOffRemCom2.Enabled = True
            cmbInput2RemCom2.Enabled = True
            cmbInput1RemCom2.Enabled = True
            cmbInput2RemCom2.Enabled = True
        Else
        End If
        'all defaults = 0
        cmbCardPresenceRel1.SelectedValue = 0
        ' Setting SelectedValue to 0 picks the '-' row, which every table above contains with code
        ' 0. Each combo therefore starts with no action whichever list variant was built. This has
        ' to come after the DataSource assignments, since the value is looked up among the bound
        ' rows.
        cmbCardPresenceRel2.SelectedValue = 0
        cmbCardPresenceRemCom1.SelectedValue = 0
        cmbCardPresenceRemCom2.SelectedValue = 0

        ' The bell/card-extracted combos are reset the same way, including the reduced two-row
        ' variant, which still has '-' at code 0.
        cmbBellOrCardExtractedRel1.SelectedValue = 0
        cmbBellOrCardExtractedRel2.SelectedValue = 0
        cmbBellOrCardExtractedRemCom1.SelectedValue = 0
        cmbBellOrCardExtractedRemCom2.SelectedValue = 0

        ' The input and message combos, relay and remote alike, also start at code 0.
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
        ' The input 2 combos are the last ones reset.
        cmbInput2Rel1.SelectedValue = 0
        cmbInput2Rel2.SelectedValue = 0
        cmbInput2RemCom1.SelectedValue = 0
        cmbInput2RemCom2.SelectedValue = 0
    End Sub

End Class
