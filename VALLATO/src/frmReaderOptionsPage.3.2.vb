' Builds the option lists for the reader page's bell, card-presence, message and multiplexed-input
' settings from the current state of the main MDI form. The one method reads the selected device's
' UABC label, the address and parameter combos on frmMainMDI.modules and the relay time combos on
' frmMainMDI.details. It then refills twenty-four DataTables and binds each one to its matching
' combo box. The local relay lists (Rel1/Rel2) depend on the input-mode parameters and the UABC
' type. The remote command lists (RemCom1/RemCom2) depend on the remote channel parameters and on
' the AVE address label filled earlier in the same call. Each call ends by resetting every combo
' to the '-' entry, so stored settings have to be applied after it.
Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

#Region "functions for tab Bell, CARD PRESENCE & Multiplexed input"

    ''' <summary>
    ''' Rebuilds every list on the page, in a fixed order. First the captions and the two device
    ''' labels are set. Then all tables are emptied, refilled and bound, and finally every combo is
    ''' set to value 0. The labels must be filled first, because later steps read
    ''' lblReaderOptionsPageUabcValue.Text for the bell condition and
    ''' lblReaderOptionsPageAveAddressValue.Text for the remote command captions. Each row added is
    ''' a display text followed by a numeric value, and the value is what the combo holds as its
    ''' selection.
    ''' </summary>
    Public Sub fillComboboxesDefaultValuesForSelectedDevice()

        '#########################################
        '### POPULATE FORM ITEMS FOR SELECTED DEVICE

        grpReaderOptionsPage.Text = frmMainMDI.getLanguageText(759, 255)

        ' Button captions come from the language table, just like the group title above, so they
        ' follow the language chosen in the main form.
        btnReaderOptionsPageInfoDataReq.Text = frmMainMDI.getLanguageText(734, 255)

        btnReaderOptionsPageCommand.Text = frmMainMDI.getLanguageText(735, 255)

        btnReaderOptionsPagePageExit.Text = frmMainMDI.getLanguageText(736, 255)

        ' The reset button caption is a fixed literal and does not change with the language
        ' setting.
        btnReaderOptionsPageResetMatrix.Text = "Reset"

        'Riempio le Label con l'UABC e l'AVE Address del device selezionato nella treeview principale
        lblReaderOptionsPageUabcValue.Text = frmMainMDI.details.lblUABC.Text
        lblReaderOptionsPageAveAddressTitle.Text = frmMainMDI.getLanguageText(726, 255)
        ' The address is the high and low bytes from the modules form, each turned into hex and
        ' joined without padding. For example, high 1 and low 10 give "1" & "A" = "1A", and high
        ' 18 and low 52 give "12" & "34" = "1234". Later steps copy this exact text into the
        ' remote command captions.
        lblReaderOptionsPageAveAddressValue.Text = Hex(frmMainMDI.modules.AddHCh1.Value.ToString) & Hex(frmMainMDI.modules.AddLCh1.Value.ToString)

        'Eseguo queste operazioni se l'UABC Number è 2A o 2B
        If lblReaderOptionsPageUabcValue.Text = "002A" Or lblReaderOptionsPageUabcValue.Text = "002B" Then
            ' These labels are set through the instance stored in frmMainMDI.readerOptionsPage,
            ' not through Me. The UABC test compares the label text exactly, so only "002A" and
            ' "002B" take this branch.
            frmMainMDI.readerOptionsPage.lblCartaPresente.Text = frmMainMDI.getLanguageText(839, 255)
            frmMainMDI.readerOptionsPage.lblCampanello.Text = frmMainMDI.getLanguageText(840, 255)

            'Procedo solo se non è il 2A o 2B
        Else
            ' Every other UABC value, including an empty label, gets the second pair of captions.
            frmMainMDI.readerOptionsPage.lblCartaPresente.Text = frmMainMDI.getLanguageText(849, 255)
            frmMainMDI.readerOptionsPage.lblCampanello.Text = frmMainMDI.getLanguageText(850, 255)

        End If

        'Pulisco i datatable prima di compilarli, senza di questo i dati si moltiplicano ad ogni chiamata
        tbInput1Rel1.Rows.Clear()
        tbInput1Rel2.Rows.Clear()
        tbInput2Rel1.Rows.Clear()
        tbInput2Rel2.Rows.Clear()
        ' DataTable.Clear and Rows.Clear both remove every row and keep the columns, so either
        ' form leaves the tables empty before they are refilled.
        tbBellOrCardExtracteDRel1.Clear()
        tbBellOrCardExtracteDRel2.Clear()
        tbCardPresenceRel1.Clear()
        tbCardPresenceRel2.Clear()
        tbMsgOffRel1.Clear()
        tbMsgOffRel2.Clear()
        tbMsgOnRel1.Clear()
        tbMsgOnRel2.Clear()

        ' The remote command tables are emptied in the same pass, so no list keeps rows from an
        ' earlier device.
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


        'Riempimento COMBOBOXES della form principale

        '###############
        '### MULTIPLEXED INPUT

        If frmMainMDI.modules.cmbParam4Ch1.SelectedValue < 2 Then
            ' Below 2, input 1 offers relay actions with values 0 to 3. From 2 up it offers a
            ' follow mode with values 0 to 2. Value 2 means "ON" in the first list but "OUT = not
            ' IN" in the second, so a stored value only makes sense together with the cmbParam4Ch1
            ' setting it was saved with.
            tbInput1Rel1.Rows.Add("-", 0)
            tbInput1Rel1.Rows.Add("OFF", 1)
            ' The relay time text is copied into the caption when the list is built. If
            ' cmbRel1Time changes later, this caption keeps the old text until the method runs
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
            ' Follow-mode list: the output copies the input or its inverse. There is no toggle
            ' here, so value 3 has no row in this case.
            tbInput1Rel1.Rows.Add("-", 0)
            tbInput1Rel1.Rows.Add("OUT = IN", 1)
            tbInput1Rel1.Rows.Add("OUT = not IN", 2)
            cmbInput1Rel1.DataSource = tbInput1Rel1
            tbInput1Rel2.Rows.Add("-", 0)
            tbInput1Rel2.Rows.Add("OUT = IN", 1)
            tbInput1Rel2.Rows.Add("OUT = not IN", 2)
            cmbInput1Rel2.DataSource = tbInput1Rel2

        End If

        ' Input 2 uses the same two layouts as input 1, but the choice depends on cmbParam5Ch1
        ' instead of cmbParam4Ch1. This lets the two inputs be in different modes at the same
        ' time.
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
            cmbInput2Rel1.DataSource = tbInput2Rel1
            tbInput2Rel2.Rows.Add("-", 0)
            tbInput2Rel2.Rows.Add("OUT = IN", 1)
            tbInput2Rel2.Rows.Add("OUT = not IN", 2)
            cmbInput2Rel2.DataSource = tbInput2Rel2

        End If
        '####################
        '### BELL or CARD EXTRACTED
        'powered UAB and no UABC = $0002XX, powered UAB and UABC = $0002 A, powered UAB and UABC = $0002 B
        If (lblReaderOptionsPageUabcValue.Text = "002A" Or lblReaderOptionsPageUabcValue.Text = "002B") And frmMainMDI.modules.cmbParam6Ch1.SelectedValue = 2 Then
            ' The two-entry list is used only when both parts hold: the UABC is 002A or 002B, and
            ' cmbParam6Ch1 has value 2. For example, UABC "002B" with parameter 6 at 2 gives two
            ' rows, while "002A" with parameter 6 at 1, or any other UABC, gives the four-row
            ' relay list below.
            tbBellOrCardExtracteDRel1.Rows.Add("-", 0)
            tbBellOrCardExtracteDRel1.Rows.Add("OUT = IN", 1)
            cmbBellOrCardExtractedRel1.DataSource = tbBellOrCardExtracteDRel1

            tbBellOrCardExtracteDRel2.Rows.Add("-", 0)
            tbBellOrCardExtracteDRel2.Rows.Add("OUT = IN", 1)
            cmbBellOrCardExtractedRel2.DataSource = tbBellOrCardExtracteDRel2

        Else
            ' This is the fallback relay list, with the same four values as the card presence and
            ' message lists. A stored value of 2 or 3 only has a matching row in this branch.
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

        '###############
        '### CARD PRESENCE

        tbCardPresenceRel1.Rows.Add("-", 0)
        ' Card presence and the two message events do not depend on any parameter. Each relay
        ' always gets the same four rows, 0 to 3, with the caption for its own relay time.
        tbCardPresenceRel1.Rows.Add("OFF", 1)
        tbCardPresenceRel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
        tbCardPresenceRel1.Rows.Add("TOGGLE", 3)
        cmbCardPresenceRel1.DataSource = tbCardPresenceRel1

        tbCardPresenceRel2.Rows.Add("-", 0)
        tbCardPresenceRel2.Rows.Add("OFF", 1)
        tbCardPresenceRel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
        tbCardPresenceRel2.Rows.Add("TOGGLE", 3)
        cmbCardPresenceRel2.DataSource = tbCardPresenceRel2

        '###############
        '### MESSAGE PRESENTED OFF

        tbMsgOffRel1.Rows.Add("-", 0)
        ' Message-off lists are built like the card presence lists: the Rel1 list uses cmbRel1Time
        ' and the Rel2 list uses cmbRel2Time.
        tbMsgOffRel1.Rows.Add("OFF", 1)
        tbMsgOffRel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
        tbMsgOffRel1.Rows.Add("TOGGLE", 3)
        cmbMsgOffRel1.DataSource = tbMsgOffRel1

        tbMsgOffRel2.Rows.Add("-", 0)
        tbMsgOffRel2.Rows.Add("OFF", 1)
        tbMsgOffRel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
        tbMsgOffRel2.Rows.Add("TOGGLE", 3)
        cmbMsgOffRel2.DataSource = tbMsgOffRel2

        '###############
        '### MESSAGE PRESENTED ON

        tbMsgOnRel1.Rows.Add("-", 0)
        ' Message-on lists follow the same pattern as the other relay lists, with four rows per
        ' relay.
        tbMsgOnRel1.Rows.Add("OFF", 1)
        tbMsgOnRel1.Rows.Add("ON (" & frmMainMDI.details.cmbRel1Time.Text & ")", 2)
        tbMsgOnRel1.Rows.Add("TOGGLE", 3)
        cmbMsgOnRel1.DataSource = tbMsgOnRel1

        tbMsgOnRel2.Rows.Add("-", 0)
        tbMsgOnRel2.Rows.Add("OFF", 1)
        tbMsgOnRel2.Rows.Add("ON (" & frmMainMDI.details.cmbRel2Time.Text & ")", 2)
        tbMsgOnRel2.Rows.Add("TOGGLE", 3)
        cmbMsgOnRel2.DataSource = tbMsgOnRel2

        '################################################
        '### REMOTE COMMANDS

        '=============================> CARD PRESENCE <=============================

        tbCardPresenceRemCom1.Rows.Add("-", 0)
        ' If cmbParam2Ch1 is at index 0, only the alarm commands are offered, tagged with the
        ' device's own AVE address. Any other index offers all six commands, tagged with that
        ' index in two-digit hex. ALM OFF and ALM ON keep values 4 and 5 in both branches, so
        ' those selections survive a change of index. Values 1 to 3 and 6 only exist when the
        ' index is not 0.
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            ' This caption reads the address label set at the top of the method. Moving the label
            ' fill below this point would show an empty or old address here.
            tbCardPresenceRemCom1.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbCardPresenceRemCom1.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            ' ToString("X2") pads to two hex digits. Index 10 gives "0A" and 255 gives "FF", while
            ' larger indexes give more digits. An index of -1 (no selection) is not 0, so it also
            ' lands here and gives "FFFFFFFF".
            tbCardPresenceRemCom1.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbCardPresenceRemCom1.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbCardPresenceRemCom1.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbCardPresenceRemCom1.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbCardPresenceRemCom1.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbCardPresenceRemCom1.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        ' The table is bound only after all rows are in place, so the combo shows the complete
        ' list at once.
        cmbCardPresenceRemCom1.DataSource = tbCardPresenceRemCom1

        '=============================> BELL or CARD EXTRACTED <=============================

        tbBellOrCardExtracteDRemCom1.Rows.Add("-", 0)
        ' The bell or card-extracted remote list uses the same cmbParam2Ch1 rule and values as the
        ' card presence remote list above.
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbBellOrCardExtracteDRemCom1.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbBellOrCardExtracteDRemCom1.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbBellOrCardExtracteDRemCom1.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbBellOrCardExtracteDRemCom1.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbBellOrCardExtractedRemCom1.DataSource = tbBellOrCardExtracteDRemCom1

        '=============================> MESSAGE PRESENTED OFF  <=============================

        tbMsgOffRemCom1.Rows.Add("-", 0)
        ' Message-off on remote channel 1 follows cmbParam2Ch1, like the other RemCom1 lists.
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbMsgOffRemCom1.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbMsgOffRemCom1.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbMsgOffRemCom1.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbMsgOffRemCom1.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbMsgOffRemCom1.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbMsgOffRemCom1.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbMsgOffRemCom1.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbMsgOffRemCom1.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbMsgOffRemCom1.DataSource = tbMsgOffRemCom1

        '=============================> MESSAGE PRESENTED ON <=============================

        tbMsgOnRemCom1.Rows.Add("-", 0)
        ' Message-on on remote channel 1 follows the same cmbParam2Ch1 rule, with values 4 and 5
        ' shared by both branches.
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbMsgOnRemCom1.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbMsgOnRemCom1.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbMsgOnRemCom1.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbMsgOnRemCom1.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbMsgOnRemCom1.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbMsgOnRemCom1.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbMsgOnRemCom1.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbMsgOnRemCom1.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbMsgOnRemCom1.DataSource = tbMsgOnRemCom1

        '=============================> Input 1 RemCom1 <=============================

        tbInput1RemCom1.Rows.Add("-", 0)
        ' Input 1 on remote channel 1 follows cmbParam2Ch1 as well. Every RemCom1 list in this
        ' method is driven by that one combo.
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbInput1RemCom1.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbInput1RemCom1.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbInput1RemCom1.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbInput1RemCom1.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbInput1RemCom1.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbInput1RemCom1.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbInput1RemCom1.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbInput1RemCom1.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbInput1RemCom1.DataSource = tbInput1RemCom1

        '=============================> Input 1 RemCom2 <=============================

        tbInput1RemCom2.Rows.Add("-", 0)
        ' All RemCom2 lists follow cmbParam3Ch1 instead. Index 0 there gives only the alarm pair
        ' with the device's address. Any other index gives six commands tagged with that index in
        ' hex, for example index 3 gives "(0x03)".
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbInput1RemCom2.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbInput1RemCom2.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbInput1RemCom2.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbInput1RemCom2.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbInput1RemCom2.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbInput1RemCom2.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbInput1RemCom2.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbInput1RemCom2.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbInput1RemCom2.DataSource = tbInput1RemCom2

        '=============================> CARD PRESENCE RemCom2 <=============================

        tbCardPresenceRemCom2.Rows.Add("-", 0)
        ' Card presence on remote channel 2 uses the cmbParam3Ch1 rule, independent of channel 1.
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbCardPresenceRemCom2.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbCardPresenceRemCom2.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbCardPresenceRemCom2.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbCardPresenceRemCom2.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbCardPresenceRemCom2.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbCardPresenceRemCom2.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbCardPresenceRemCom2.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbCardPresenceRemCom2.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbCardPresenceRemCom2.DataSource = tbCardPresenceRemCom2

        '=============================> BELL or CARD EXTRACTED RemCom2 <=============================

        tbBellOrCardExtracteDRemCom2.Rows.Add("-", 0)
        ' Bell or card extracted on remote channel 2 uses the same cmbParam3Ch1 rule.
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbBellOrCardExtracteDRemCom2.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbBellOrCardExtracteDRemCom2.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbBellOrCardExtracteDRemCom2.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbBellOrCardExtracteDRemCom2.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbBellOrCardExtractedRemCom2.DataSource = tbBellOrCardExtracteDRemCom2

        '=============================> MESSAGE PRESENTED OFF RemCom2 <=============================

        tbMsgOffRemCom2.Rows.Add("-", 0)
        ' Message-off on remote channel 2 uses the cmbParam3Ch1 rule, with the same values 0 to 6.
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbMsgOffRemCom2.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbMsgOffRemCom2.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbMsgOffRemCom2.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbMsgOffRemCom2.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbMsgOffRemCom2.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbMsgOffRemCom2.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbMsgOffRemCom2.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbMsgOffRemCom2.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbMsgOffRemCom2.DataSource = tbMsgOffRemCom2

        '=============================> MESSAGE PRESENTED ON RemCom2 <=============================

        tbMsgOnRemCom2.Rows.Add("-", 0)
        ' Message-on on remote channel 2 uses the cmbParam3Ch1 rule.
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbMsgOnRemCom2.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbMsgOnRemCom2.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbMsgOnRemCom2.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbMsgOnRemCom2.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbMsgOnRemCom2.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbMsgOnRemCom2.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbMsgOnRemCom2.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbMsgOnRemCom2.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbMsgOnRemCom2.DataSource = tbMsgOnRemCom2

        '=============================> INPUT 2 RemCom1 <=============================

        tbInput2RemCom1.Rows.Add("-", 0)
        ' Input 2 on remote channel 1 is built after the channel 2 lists, but it still follows
        ' cmbParam2Ch1 like the other RemCom1 lists.
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex = 0 Then
            tbInput2RemCom1.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbInput2RemCom1.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbInput2RemCom1.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbInput2RemCom1.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbInput2RemCom1.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbInput2RemCom1.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbInput2RemCom1.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbInput2RemCom1.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam2Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbInput2RemCom1.DataSource = tbInput2RemCom1

        '=============================> INPUT 2 RemCom2 <=============================

        tbInput2RemCom2.Rows.Add("-", 0)
        ' Input 2 on remote channel 2 follows cmbParam3Ch1.
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex = 0 Then
            tbInput2RemCom2.Rows.Add("ALM OFF" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 4)
            tbInput2RemCom2.Rows.Add("ALM ON" & " (0x" & lblReaderOptionsPageAveAddressValue.Text & ")", 5)
        Else
            tbInput2RemCom2.Rows.Add("OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 1)
            tbInput2RemCom2.Rows.Add("ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 2)
            tbInput2RemCom2.Rows.Add("TOGGLE" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 3)
            tbInput2RemCom2.Rows.Add("ALM OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 4)
            tbInput2RemCom2.Rows.Add("ALM ON" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 5)
            tbInput2RemCom2.Rows.Add("ON + OFF" & " (0x" & frmMainMDI.modules.cmbParam3Ch1.SelectedIndex.ToString("X2") & ")", 6)
        End If
        cmbInput2RemCom2.DataSource = tbInput2RemCom2

        ' The channel 1 remote combos are turned on only when cmbParam2Ch1 has a real, non-zero
        ' index. This method never turns them off, so for index 0 or -1 their Enabled state is
        ' whatever it already was.
        If frmMainMDI.modules.cmbParam2Ch1.SelectedIndex > 0 Then
            cmbCardPresenceRemCom1.Enabled = True
            cmbBellOrCardExtractedRemCom1.Enabled = True
            cmbMsgOnRemCom1.Enabled = True
            cmbMsgOffRemCom1.Enabled = True
            cmbInput2RemCom1.Enabled = True
            cmbInput1RemCom1.Enabled = True
            cmbInput2RemCom1.Enabled = True
        End If

        ' Remote channel 2 combos are turned on from cmbParam3Ch1 in the same way, and this method
        ' never turns them off either.
        If frmMainMDI.modules.cmbParam3Ch1.SelectedIndex > 0 Then
            cmbCardPresenceRemCom2.Enabled = True
            cmbBellOrCardExtractedRemCom2.Enabled = True
            cmbMsgOnRemCom2.Enabled = True
            cmbMsgOffRemCom2.Enabled = True
            cmbInput2RemCom2.Enabled = True
            cmbInput1RemCom2.Enabled = True
            cmbInput2RemCom2.Enabled = True
        End If

        ' Every list built above starts with a row of value 0 ("-"), so each of these assignments
        ' finds a match. Any earlier selection is replaced, so values read from a device have to
        ' be applied after this method returns or they are lost.
        cmbCardPresenceRel1.SelectedValue = 0
        cmbCardPresenceRel2.SelectedValue = 0
        cmbCardPresenceRemCom1.SelectedValue = 0
        cmbCardPresenceRemCom2.SelectedValue = 0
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
        ' The input 2 combos are reset last, just like the rest, whichever layout cmbParam5Ch1
        ' chose for their relay lists.
        cmbInput2Rel1.SelectedValue = 0
        cmbInput2Rel2.SelectedValue = 0
        cmbInput2RemCom1.SelectedValue = 0
        cmbInput2RemCom2.SelectedValue = 0

    End Sub

#End Region
End Class
