Imports VALLATO.Translation
Imports LibScralb.ExportImportFunction
Imports LibScralb
Imports System.IO.File
Imports System.IO
Imports System.Data.OleDb
Imports VALLATO.ModbusTypeFunctions
Imports LibFileFirmwareMerger
Imports System.Runtime.Serialization.Formatters.Binary
Imports LibScralb.LightDeviceFunction

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every localized text of the main window and its child forms, and fills their option
    ''' lists. Items.Insert at index N needs at least N items already in the list. Each run of
    ''' inserts must therefore start at 0 and keep its order.
    ''' </summary>
    Public Sub setControlText()

        ' Each caption comes from getLanguageText with a text index, and every call in this method
        ' passes 255 as the second argument. Index 173 is shared by GestioneLOGMnu,
        ' MessaggiIntercettati and MessaggiIntercettatiMnu, so editing that one table entry
        ' renames all three items at once.
        GestioneLOGMnu.Text = getLanguageText(173, 255)
        EsportaLOGMnu.Text = getLanguageText(2, 255)
        ImportaLOGMnu.Text = getLanguageText(3, 255)
        GestisciLOGmnu.Text = getLanguageText(233, 255)
        CancellaLOGMnu.Text = getLanguageText(4, 255)
        MessaggiIntercettati.Text = getLanguageText(173, 255)
        ' The indexes follow no menu order. Clearing messages uses 0, while the log items around
        ' it use 2, 3, 233 and 4. Look each index up in the table rather than counting from a
        ' neighbour.
        CancellaMessaggiMnu.Text = getLanguageText(0, 255)
        FinestreAttiveMnu.Text = getLanguageText(5, 255)
        RiposizionaMnu.Text = getLanguageText(6, 255)
        SceltaLinguaMnu.Text = getLanguageText(7, 255)
        AiutoMnu.Text = getLanguageText(8, 255)
        InformazioniMnu.Text = getLanguageText(9, 255)
        HelpInLineaMnu.Text = getLanguageText(10, 255)
        RapportiMnu.Text = getLanguageText(171, 255)
        tsrCercaDispositivi.Text = getLanguageText(581, 255)
        DispositiviProgrammatiMnu.Text = getLanguageText(172, 255)
        MessaggiIntercettatiMnu.Text = getLanguageText(173, 255)
        RiassuntivoImpiantoMnu.Text = getLanguageText(181, 255)
        ImportaMessaggiMnu.Text = getLanguageText(193, 255)
        ' The advanced functions item takes 354. The four article items below it use the
        ' consecutive texts 350 to 353, in the same order as listed.
        FunzioniAvanzateToolStripMenuItem.Text = getLanguageText(354, 255)
        FrameCircolantiMnu.Text = getLanguageText(347, 255)
        ListaImpiantoMnu.Text = getLanguageText(414, 255)
        VerificaAttuatoriMnu.Text = getLanguageText(398, 255)
        CompositoreFrameMnu.Text = getLanguageText(348, 255)
        SequenziatoreFrameMnu.Text = getLanguageText(349, 255)
        Art53ABECOMnu.Text = getLanguageText(350, 255)
        Art53ABAN02Mnu.Text = getLanguageText(351, 255)
        Art44xABIRMnu.Text = getLanguageText(352, 255)
        Art53ABLIGHTMnu.Text = getLanguageText(353, 255)

        ' iLanguage counts from 1 while the first index of sLingua counts from 0, hence the - 1.
        ' Every sLingua(iLanguage - 1, ...) call in this method relies on this.
        lblTitle.Text = sLingua(iLanguage - 1, 12) + " " + My.Application.Info.Version.ToString()

        ' The color carries the state along with the text: lime when bSaveMsg is True, red
        ' otherwise.
        If bSaveMsg = True Then
            StripLabel2.ForeColor = Color.Lime
            ' The flag is read once per call. Each branch sets text and color together, so the
            ' label never shows one state's text in the other state's color.
            StripLabel2.Text = getLanguageText(189, 255)
        Else
            StripLabel2.ForeColor = Color.Red
            StripLabel2.Text = getLanguageText(190, 255)
        End If

        ' connectType 1 shows the selected serial port and 2 shows the IP address. Any other
        ' value, including 0, shows text 191.
        If connectType = 1 Then
            ' No separator is put between text 192 and the port name, unlike the IP branch, which
            ' inserts a space. Any spacing therefore has to be part of text 192 itself.
            StripLabel3.Text = getLanguageText(192, 255) + serial.cmbPort.SelectedItem
        ElseIf connectType = 2 Then
            ' The address is taken from the serial form's text box exactly as typed, with no
            ' parsing or checking.
            StripLabel3.Text = getLanguageText(355, 255) & " " & serial.txtIPAddress.Text
        Else
            StripLabel3.Text = getLanguageText(191, 255)
        End If

        ' These captions read sLingua directly instead of going through getLanguageText. Rows
        ' beyond the last one loadDbLanguage copied still hold Nothing after its ReDim. A missing
        ' row therefore gives an empty caption rather than "-".
        modules.Text = sLingua(iLanguage - 1, 13)
        commands.Text = sLingua(iLanguage - 1, UABC_44_ABDI)
        messages.Text = sLingua(iLanguage - 1, 16)
        details.Text = sLingua(iLanguage - 1, 14)
        ' The details window caption and its own title label both take row 14, so the two match
        ' after every call.
        details.lblTitle.Text = sLingua(iLanguage - 1, 14)
        serial.Text = sLingua(iLanguage - 1, 15)
        about.Text = sLingua(iLanguage - 1, 19)

        ' tab modules(nestori,attuatori)
        modules.grpProgrammazione.Text = getLanguageText(UABC_ABR8_TAP, 255)
        ' Columns are looked up by name. If a grid column is renamed in the designer without
        ' changing this string, the indexer returns Nothing and setting HeaderText throws.
        modules.dgwPanels.Columns("CodiceAVE").HeaderText = getLanguageText(UABC_44XAB_LE, 255)
        ' Each of the five panel columns uses a fixed language row, 0 to 4, and not iLanguage. The
        ' headers name the languages themselves and stay the same whatever language is chosen.
        modules.dgwPanels.Columns("PannelloL1").HeaderText = sLingua(0, UABC_442ABTC_LE)
        modules.dgwPanels.Columns("PannelloL2").HeaderText = sLingua(1, UABC_442ABTC_LE)
        modules.dgwPanels.Columns("PannelloL3").HeaderText = sLingua(2, UABC_442ABTC_LE)
        modules.dgwPanels.Columns("PannelloL4").HeaderText = sLingua(3, UABC_442ABTC_LE)
        modules.dgwPanels.Columns("PannelloL5").HeaderText = sLingua(4, UABC_442ABTC_LE)
        modules.dgwPanels.Columns("TipoPannHex").HeaderText = getLanguageText(UABC_44XAB_LI, 255)
        modules.dgwPanels.Columns("NrFunzioni").HeaderText = getLanguageText(45, 255)
        modules.dgwPanels.Columns("NrParametri").HeaderText = getLanguageText(UABC_44074W, 255)
        modules.dgwPanels.Columns("NrCanali").HeaderText = getLanguageText(UABC_442002W, 255)

        ' Text 26 goes to eight group boxes: grpAddress1 to grpAddress6 plus GroupBox19 and
        ' GroupBox22. A search on the grpAddress prefix alone misses the last two.
        modules.grpAddress1.Text = getLanguageText(26, 255)
        modules.grpAddress2.Text = getLanguageText(26, 255)
        modules.grpAddress3.Text = getLanguageText(26, 255)
        modules.grpAddress4.Text = getLanguageText(26, 255)
        modules.grpAddress5.Text = getLanguageText(26, 255)
        modules.grpAddress6.Text = getLanguageText(26, 255)
        modules.GroupBox19.Text = getLanguageText(26, 255)
        modules.GroupBox22.Text = getLanguageText(26, 255)
        ' Eight broadcast check boxes, chkBroadCh1 to chkBroadCh8, all share text 27.
        modules.chkBroadCh1.Text = getLanguageText(27, 255)
        modules.chkBroadCh2.Text = getLanguageText(27, 255)
        modules.chkBroadCh3.Text = getLanguageText(27, 255)
        modules.chkBroadCh4.Text = getLanguageText(27, 255)
        modules.chkBroadCh5.Text = getLanguageText(27, 255)
        modules.chkBroadCh6.Text = getLanguageText(27, 255)
        modules.chkBroadCh7.Text = getLanguageText(27, 255)
        modules.chkBroadCh8.Text = getLanguageText(27, 255)

        ' Same pattern as the address boxes. Six grpFunzioni boxes plus GroupBox20 and GroupBox23
        ' all get UABC_ABAN02, and the eight chkNoFunzioni boxes below all get text 29.
        modules.grpFunzioni1.Text = getLanguageText(UABC_ABAN02, 255)
        modules.grpFunzioni2.Text = getLanguageText(UABC_ABAN02, 255)
        modules.grpFunzioni3.Text = getLanguageText(UABC_ABAN02, 255)
        modules.grpFunzioni4.Text = getLanguageText(UABC_ABAN02, 255)
        modules.grpFunzioni5.Text = getLanguageText(UABC_ABAN02, 255)
        modules.grpFunzioni6.Text = getLanguageText(UABC_ABAN02, 255)
        modules.GroupBox20.Text = getLanguageText(UABC_ABAN02, 255)
        modules.GroupBox23.Text = getLanguageText(UABC_ABAN02, 255)
        modules.chkNoFunzioni1.Text = getLanguageText(29, 255)
        modules.chkNoFunzioni2.Text = getLanguageText(29, 255)
        modules.chkNoFunzioni3.Text = getLanguageText(29, 255)
        modules.chkNoFunzioni4.Text = getLanguageText(29, 255)
        modules.chkNoFunzioni5.Text = getLanguageText(29, 255)
        modules.chkNoFunzioni6.Text = getLanguageText(29, 255)
        modules.chkNoFunzioni7.Text = getLanguageText(29, 255)
        modules.chkNoFunzioni8.Text = getLanguageText(29, 255)

        ' Eight boxes get text 30 under mixed names: grpParametri1, then GroupBox6 to GroupBox24
        ' in steps of three.
        modules.grpParametri1.Text = getLanguageText(30, 255)
        modules.GroupBox6.Text = getLanguageText(30, 255)
        modules.GroupBox9.Text = getLanguageText(30, 255)
        modules.GroupBox12.Text = getLanguageText(30, 255)
        modules.GroupBox15.Text = getLanguageText(30, 255)
        modules.GroupBox18.Text = getLanguageText(30, 255)
        modules.GroupBox21.Text = getLanguageText(30, 255)
        modules.GroupBox24.Text = getLanguageText(30, 255)


        modules.grpEsitoPrg.Text = getLanguageText(31, 255)
        ' The read, program and close-frame buttons take named constants. The program and close
        ' constants are reused further down for the two routine page buttons.
        modules.btnRead.Text = getLanguageText(UABC_53ABRTM_PV, 255)
        modules.btnProgram.Text = getLanguageText(UABC_44xABTM03B, 255)
        modules.btnCloseFrame.Text = getLanguageText(UABC_44xABRTM_PV, 255)

        ' The tab number after the text counts from 1, while the tab names are TabPage1 to
        ' TabPage8.
        modules.TabPage1.Text = getLanguageText(UABC_ABRTM_PV, 255) + " 1"
        modules.TabPage2.Text = getLanguageText(UABC_ABRTM_PV, 255) + " 2"
        modules.TabPage3.Text = getLanguageText(UABC_ABRTM_PV, 255) + " 3"
        modules.TabPage4.Text = getLanguageText(UABC_ABRTM_PV, 255) + " 4"
        modules.TabPage5.Text = getLanguageText(UABC_ABRTM_PV, 255) + " 5"
        modules.TabPage6.Text = getLanguageText(UABC_ABRTM_PV, 255) + " 6"
        modules.TabPage7.Text = getLanguageText(UABC_ABRTM_PV, 255) + " 7"
        modules.TabPage8.Text = getLanguageText(UABC_ABRTM_PV, 255) + " 8"

        'tab details
        details.grpAddAttuatori.Text = getLanguageText(199, 255)
        details.grpPwrAttuatori.Text = getLanguageText(200, 255)


        'tab Seriale
        serial.grpSeriale.Text = getLanguageText(UABC_442053STW, 255)
        serial.chkSeriale.Text = getLanguageText(UABC_44xABTMSO_V2, 255)
        serial.grpBRALANOR232.Text = getLanguageText(70, 255)
        ' The parity, speed and stop labels use 333, 332 and 334, so the index order differs from
        ' the order of the controls.
        serial.lblParity.Text = getLanguageText(333, 255)
        serial.lblSpeed.Text = getLanguageText(332, 255)
        serial.lblStop.Text = getLanguageText(334, 255)
        serial.chkAutoRecover.Text = getLanguageText(335, 255)
        ' This runs on every call of setControlText, after the serial labels are set and before
        ' the report buttons.
        serial.reloadSerialCombo()
        myReport.btnClose.Text = getLanguageText(174, 255)
        myReport.btnRefresh.Text = getLanguageText(176, 255)

        ' stringhe finestra dettagli
        details.Label4.Text = getLanguageText(UABC_53ABC3S_MONO, 255)    ' monofase
        ' The single-phase and three-phase texts come from paired constants, _MONO with _TRIFASE
        ' and _MONO with _TRI. The designer names Label2 to Label8 do not show which label holds
        ' which text.
        details.Label8.Text = getLanguageText(36, 255)
        details.lblType.Text = getLanguageText(UABC_53ABC3S_TRIFASE, 255)
        details.lblFw.Text = getLanguageText(678, 255)
        details.Label6.Text = getLanguageText(UABC_53ABM3S_MONO, 255)
        details.Label3.Text = getLanguageText(UABC_53ABM3S_TRI, 255)
        details.Label5.Text = getLanguageText(UABC_ABLIGHT2, 255)
        details.Label2.Text = getLanguageText(UABC_53ABRTM_AFC, 255)

        ' The order here matches the text order: lblMatrix1 takes 235, and each following label
        ' takes the next index, up to lblConfGen at 243.
        details.lblMatrix1.Text = getLanguageText(235, 255)
        details.lblMatrix2.Text = getLanguageText(236, 255)
        details.lblConf1.Text = getLanguageText(237, 255)
        details.lblConf2.Text = getLanguageText(238, 255)
        details.lblConf3.Text = getLanguageText(239, 255)
        details.lblConf4.Text = getLanguageText(240, 255)
        details.lblConf5.Text = getLanguageText(241, 255)
        details.lblDefineKeys.Text = getLanguageText(242, 255)
        details.lblConfGen.Text = getLanguageText(243, 255)

        ' All three panels show the same tooltip, text 301, through the single ToolTip component
        ' of details.
        details.dettagliToolTip.SetToolTip(details.pnlLeft, getLanguageText(301, 255))
        details.dettagliToolTip.SetToolTip(details.pnlCenter, getLanguageText(301, 255))
        details.dettagliToolTip.SetToolTip(details.pnlRight, getLanguageText(301, 255))

        'sequenziatore
        sequencer.Text = getLanguageText(212, 255)
        ' The sequencer tooltip indexes are not in button order. btnCopyFromMsg takes 215,
        ' btnClear 218, btnExport 216, btnImport 217, btnDeleteMsg 219 and btnExit 142, then
        ' btnPlay to btnAdd take 224 to 226, and btnModify takes 231.
        sequencer.GroupBox2.Text = getLanguageText(214, 255)
        sequencer.GroupBox4.Text = getLanguageText(121, 255)
        sequencer.lblTimeInterval.Text = getLanguageText(213, 255)
        sequencer.tipSequencer.SetToolTip(sequencer.btnCopyFromMsg, getLanguageText(215, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnClear, getLanguageText(218, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnExport, getLanguageText(216, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnImport, getLanguageText(217, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnDeleteMsg, getLanguageText(219, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnExit, getLanguageText(142, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnPlay, getLanguageText(224, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnPlayCont, getLanguageText(225, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnAdd, getLanguageText(226, 255))
        sequencer.tipSequencer.SetToolTip(sequencer.btnModify, getLanguageText(231, 255))
        ' ToolTipTitle belongs to the ToolTip component, not to a single control. This one title,
        ' text 76, therefore heads every sequencer tooltip set above.
        sequencer.tipSequencer.ToolTipTitle = getLanguageText(76, 255)

        'tab comandi
        commands.optCampi.Text = getLanguageText(122, 255)
        ' commands.GroupBox4 uses text 121, the same text as sequencer.GroupBox4 above.
        commands.GroupBox1.Text = getLanguageText(119, 255)
        commands.GroupBox2.Text = getLanguageText(120, 255)
        commands.GroupBox4.Text = getLanguageText(121, 255)
        ' A colon is appended to each label text, so the language table entries are stored without
        ' one.
        commands.Label6.Text = getLanguageText(98, 255) + ":"
        commands.Label7.Text = getLanguageText(99, 255) + ":"
        commands.Label8.Text = getLanguageText(97, 255) + ":"
        commands.Label9.Text = getLanguageText(101, 255) + ":"
        ' Label9 and Label10 both take text 101.
        commands.Label10.Text = getLanguageText(101, 255) + ":"
        commands.Label11.Text = getLanguageText(96, 255) + ":"

        'pulsanti laterali
        If iLanguage = 1 Then
            ' These two captions are fixed strings chosen by iLanguage, not read from the table.
            ' Language 1 gets the Italian pair, and languages 2 to 5 all get the English pair.
            ProgrammazioneSemplificataToolStripMenuItem.Text = "Integrazione EasyConfig"
            AveToolStripMenuItem.Text = "Funzioni Avanzate"
        Else
            ProgrammazioneSemplificataToolStripMenuItem.Text = "EasyConfig integration"
            AveToolStripMenuItem.Text = "Advanced Functions"
        End If

        ' FUNZIONI AUSILIARE
        'tab routine
        routine.btnRoutineCommand.Text = getLanguageText(UABC_44xABTM03B, 255)
        routine.btnRoutinePageExit.Text = getLanguageText(UABC_44xABRTM_PV, 255)

        ''''''''''''''''''''''''''''''''''''''''''''''
        ' FUNZIONI AVANZATE
        ''''''''''''''''''''''''''''''''''''''''''''''
        'tab IoT
        iotNet.btnIotChooseFwFile.Text = "File Select"
        iotNet.btnIotFwUpgrade.Text = "Firmware Upgrade"
        iotNet.btnFwUpgradeAbort.Text = "Stop"
        iotNet.btnGetIotList.Text = getLanguageText(625, 255)
        iotNet.btnFwUpgrade.Text = getLanguageText(587, 255)
        iotNet.btnGetIotList.Text = getLanguageText(588, 255)
        iotNet.btnRNSearch.Text = getLanguageText(606, 255)

        ' The two IoT eco labels take 685 and 686. The next two texts, 687 and 688, become the
        ' options of the position list below.
        details.lblIotEcoSelfConsumptionPower.Text = getLanguageText(685, 255)
        details.lblIotEcoTAPosition.Text = getLanguageText(686, 255)
        ' The same two texts, 687 and 688, fill cmbEcoTaPosition below, in the same order.
        ' Position 0 is the default in both lists.
        details.cmbIotEcoTAPosition.Items.Clear()
        details.cmbIotEcoTAPosition.Items.Insert(0, getLanguageText(687, 255))
        details.cmbIotEcoTAPosition.Items.Insert(1, getLanguageText(688, 255))
        details.cmbIotEcoTAPosition.SelectedIndex = 0
        ''''''''''''''''''''''''''''''''

        ' tab fading rate
        DALIfadeRate.lblfadeRateG0.Text = getLanguageText(698, 255) + " 0"
        DALIfadeRate.lblfadeRateG1.Text = getLanguageText(698, 255) + " 1"
        DALIfadeRate.lblfadeRateG2.Text = getLanguageText(698, 255) + " 2"
        DALIfadeRate.lblfadeRateG3.Text = getLanguageText(698, 255) + " 3"
        DALIfadeRate.lblfadeRateG4.Text = getLanguageText(698, 255) + " 4"
        DALIfadeRate.lblfadeRateG5.Text = getLanguageText(698, 255) + " 5"
        DALIfadeRate.lblfadeRateG6.Text = getLanguageText(698, 255) + " 6"
        DALIfadeRate.lblfadeRateG7.Text = getLanguageText(698, 255) + " 7"
        DALIfadeRate.lblfadeRateG8.Text = getLanguageText(698, 255) + " 8"
        DALIfadeRate.lblfadeRateG9.Text = getLanguageText(698, 255) + " 9"
        DALIfadeRate.lblfadeRateG10.Text = getLanguageText(698, 255) + " 10"
        DALIfadeRate.lblfadeRateG11.Text = getLanguageText(698, 255) + " 11"
        DALIfadeRate.lblfadeRateG12.Text = getLanguageText(698, 255) + " 12"
        DALIfadeRate.lblfadeRateG13.Text = getLanguageText(698, 255) + " 13"
        DALIfadeRate.lblfadeRateG14.Text = getLanguageText(698, 255) + " 14"
        DALIfadeRate.lblfadeRateG15.Text = getLanguageText(698, 255) + " 15"

        ' Texts 699 to 702 go to the reload button, the update button, the page label and the
        ' lights button. Text 701 is also the window caption of DALIfadeRate.
        DALIfadeRate.btnReloadFadeRateConf.Text = getLanguageText(699, 255)
        DALIfadeRate.btnUpdateFadeRateConf.Text = getLanguageText(700, 255)
        DALIfadeRate.lblFadeRatePage.Text = getLanguageText(701, 255)
        DALIfadeRate.Text = getLanguageText(701, 255)
        lights.btnGroupFadeRateConf.Text = getLanguageText(702, 255)

        ' tab lights misuratore
        details.cmbEcoVoltage.Items.Clear()
        ' Fixed, untranslated values: position 0 is 230 V and position 1 is 115 V, and 230 V is
        ' the default.
        details.cmbEcoVoltage.Items.Insert(0, "230 V")
        details.cmbEcoVoltage.Items.Insert(1, "115 V")
        details.cmbEcoVoltage.SelectedIndex = 0

        ' 50 Hz at position 0 and 60 Hz at position 1. The default is 50 Hz.
        details.cmbEcoFreq.Items.Clear()
        details.cmbEcoFreq.Items.Insert(0, "50 Hz")
        details.cmbEcoFreq.Items.Insert(1, "60 Hz")
        details.cmbEcoFreq.SelectedIndex = 0

        ' 13 steps from 0 s to 4 min. The default, index 1, is "10 s".
        details.cmbEcoOverload.Items.Clear()
        details.cmbEcoOverload.Items.Insert(0, "0 s")
        details.cmbEcoOverload.Items.Insert(1, "10 s")
        details.cmbEcoOverload.Items.Insert(2, "20 s")
        details.cmbEcoOverload.Items.Insert(3, "30 s")
        details.cmbEcoOverload.Items.Insert(4, "40 s")
        details.cmbEcoOverload.Items.Insert(5, "50 s")
        ' Steps are 10 s apart up to 50 s and 30 s apart from 1 min on. For example, position 6 is
        ' 1 min, position 9 is 2 min 30 s and position 12 is 4 min.
        details.cmbEcoOverload.Items.Insert(6, "1 min")
        details.cmbEcoOverload.Items.Insert(7, "1 min 30 s")
        details.cmbEcoOverload.Items.Insert(8, "2 min")
        details.cmbEcoOverload.Items.Insert(9, "2 min 30 s")
        details.cmbEcoOverload.Items.Insert(10, "3 min")
        details.cmbEcoOverload.Items.Insert(11, "3 min 30 s")
        details.cmbEcoOverload.Items.Insert(12, "4 min")
        ' Index 1 is "10 s", not the first entry.
        details.cmbEcoOverload.SelectedIndex = 1

        ' Addresses start at 1, so list position p shows address p + 1 (239 items, up to 0xEF).
        ' SelectedIndex 1 therefore shows "0x2". Hex gives no zero padding, so 10 shows as "0xA".
        details.cmbAddressRemoteMisurator.Items.Clear()
        For index As Integer = 1 To 239
            ' The loop counts upward, so inserting at index - 1 always lands at the current end of
            ' the list. The effect is the same as Add.
            details.cmbAddressRemoteMisurator.Items.Insert(index - 1, "0x" & Hex(index))
        Next
        details.cmbAddressRemoteMisurator.SelectedIndex = 1

        details.cmbEcoTaPosition.Items.Clear()
        details.cmbEcoTaPosition.Items.Insert(0, getLanguageText(687, 255))
        details.cmbEcoTaPosition.Items.Insert(1, getLanguageText(688, 255))
        details.cmbEcoTaPosition.SelectedIndex = 0

        ' This list starts at 0, so the position equals the address. There are 240 items, from 0x0
        ' to 0xEF.
        details.cmbTriAddrL1.Items.Clear()
        For index As Integer = 0 To 239
            details.cmbTriAddrL1.Items.Insert(index, "0x" & Hex(index))
        Next
        details.cmbTriAddrL1.SelectedIndex = 0

        ' The same 0x0 to 0xEF list is built separately for L2, L3 and the three-phase combo. Each
        ' keeps its own items and its own selection, which starts at 0x0.
        details.cmbTriAddrL2.Items.Clear()
        For index As Integer = 0 To 239
            details.cmbTriAddrL2.Items.Insert(index, "0x" & Hex(index))
        Next
        details.cmbTriAddrL2.SelectedIndex = 0

        details.cmbTriAddrL3.Items.Clear()
        For index As Integer = 0 To 239
            details.cmbTriAddrL3.Items.Insert(index, "0x" & Hex(index))
        Next
        details.cmbTriAddrL3.SelectedIndex = 0

        details.cmbTriAddTrifase.Items.Clear()
        For index As Integer = 0 To 239
            details.cmbTriAddTrifase.Items.Insert(index, "0x" & Hex(index))
        Next
        details.cmbTriAddTrifase.SelectedIndex = 0

        ' ENABLE DISABLE
        details.cmbAlgorith.Items.Clear()
        ' Fixed English options: DISABLE at position 0, the default, and ENABLE at position 1.
        details.cmbAlgorith.Items.Insert(0, "DISABLE")
        details.cmbAlgorith.Items.Insert(1, "ENABLE")
        details.cmbAlgorith.SelectedIndex = 0

        ' The four speed labels take 928 to 931. The five options of cmbSpeed below take the texts
        ' just before them, 923 to 927.
        details.lblSpeed.Text = getLanguageText(928, 255)
        details.lblSpeed1.Text = getLanguageText(929, 255)
        details.lblSpeed2.Text = getLanguageText(930, 255)
        details.lblSpeed3.Text = getLanguageText(931, 255)

        ' The list is cleared first, so calling this again after a language change rebuilds the
        ' five speed entries instead of adding to them.
        details.cmbSpeed.Items.Clear()
        ' Position n shows text 923 + n. For example, position 4 shows text 927. The default,
        ' position 0, is text 923.
        details.cmbSpeed.Items.Insert(0, getLanguageText(923, 255))
        details.cmbSpeed.Items.Insert(1, getLanguageText(924, 255))
        details.cmbSpeed.Items.Insert(2, getLanguageText(925, 255))
        details.cmbSpeed.Items.Insert(3, getLanguageText(926, 255))
        details.cmbSpeed.Items.Insert(4, getLanguageText(927, 255))
        details.cmbSpeed.SelectedIndex = 0

        ' These three lists are cleared before refilling, for the same reason as cmbSpeed.
        details.cmbSpeed1.Items.Clear()
        details.cmbSpeed2.Items.Clear()
        details.cmbSpeed3.Items.Clear()
        ' Builds 256 entries so the list position equals a byte value from 0 to 255, mapped
        ' linearly onto 0 to 10 V. For example, position 128 gives 10 * 128 / 255 = 5.0196, shown
        ' as "5.02V", and position 255 gives "10V". The decimal separator follows the current
        ' culture.
        For index As Integer = 0 To 255
            ' Math.Round keeps two decimals, and ToString without a format drops trailing zeros.
            ' Position 51 gives 10 * 51 / 255 = 2, shown as "2V", and position 1 gives 0.0392,
            ' shown as "0.04V".
            details.cmbSpeed1.Items.Insert(index, (Math.Round(10 * index / 255, 2)).ToString() + "V")
            details.cmbSpeed2.Items.Insert(index, (Math.Round(10 * index / 255, 2)).ToString() + "V")
            details.cmbSpeed3.Items.Insert(index, (Math.Round(10 * index / 255, 2)).ToString() + "V")

        Next
        ' Position 0 shows "0V", so all three lists start at the lowest value.
        details.cmbSpeed1.SelectedIndex = 0
        details.cmbSpeed2.SelectedIndex = 0
        details.cmbSpeed3.SelectedIndex = 0

        ' The DALI lists hold no translated text, and the dimmer page rebuilds them from each
        ' read, so they are filled on the first call only: a language change keeps them and their
        ' selection.
        If DALIDimmerConf.cmbDaliDevParamsCurveTypeVal.Items.Count > 0 Then Exit Sub

        ' Comandi DALI non standard
        DALIDimmerConf.cmbDaliDevParamsCurveTypeVal.Items.Insert(0, "EXP")
        DALIDimmerConf.cmbDaliDevParamsCurveTypeVal.Items.Insert(1, "LIN")

        ' Livelli minimi dimmer
        DALIDimmerConf.cmbDaliDevParamsPoweOnLevel.Items.Add("OFF")
        For index As Integer = DALIDimmerConf.levelMinByCurve To 255
            If index = 255 Then
                ' "OFF" and "No change" are fixed English strings, not taken from the table.
                DALIDimmerConf.cmbDaliDevParamsPoweOnLevel.Items.Add("No change")
            Else
                ' CByte is given at most 254 here, because 255 takes the other branch. The
                ' percentage is rounded to a whole number by the "0" format.
                DALIDimmerConf.cmbDaliDevParamsPoweOnLevel.Items.Add(index & " (" & DALIDimmerConf.ExponentialConversionDimmerLevelToPercentage(CByte(index)).ToString("0") & "% )")
            End If
        Next

        ' The fail level list is built exactly like the power-on list, so the same position stands
        ' for the same level in both.
        DALIDimmerConf.cmbDaliDevParamsFailLevVal.Items.Add("OFF")
        For index As Integer = DALIDimmerConf.levelMinByCurve To 255
            If index = 255 Then
                DALIDimmerConf.cmbDaliDevParamsFailLevVal.Items.Add("No change")
            Else
                DALIDimmerConf.cmbDaliDevParamsFailLevVal.Items.Add(index & " (" & DALIDimmerConf.ExponentialConversionDimmerLevelToPercentage(CByte(index)).ToString("0") & "% )")
            End If
        Next

        ' There is no "OFF" entry here and the top level is 254, so position p is level
        ' levelMinByCurve + p. If levelMinByCurve is above 254, the loop adds nothing.
        For index As Integer = DALIDimmerConf.levelMinByCurve To 254
            DALIDimmerConf.cmbDaliDevParamsMaxLevVal.Items.Add(index & " (" & DALIDimmerConf.ExponentialConversionDimmerLevelToPercentage(CByte(index)).ToString("0") & "% )")
        Next

        ' The minimum level list uses the same range and text as the maximum list, so both share
        ' the position-to-level mapping.
        For index As Integer = DALIDimmerConf.levelMinByCurve To 254
            DALIDimmerConf.cmbDaliDevParamsMinLevelVal.Items.Add(index & " (" & DALIDimmerConf.ExponentialConversionDimmerLevelToPercentage(CByte(index)).ToString("0") & "% )")
        Next

        ' Fading rate del dimmer
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(0, "358 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(1, "253 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(2, "179 step/se")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(3, "127 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(4, "89,4 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(5, "63,3 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(6, "44.7 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(7, "31,6 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(8, "22,4 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(9, "15,8 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(10, "11,2 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(11, "7,9 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(12, "5,6 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(13, "4,0 step/sec")
        DALIDimmerConf.cmbDaliDevParamsFadeRateLevVal.Items.Insert(14, "2,8 step/sec")

        ' Fading time del dimmer
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(0, "No Fade")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(1, "0,7 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(2, "1 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(3, "1,4 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(4, "2 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(5, "2,8 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(6, "4 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(7, "5, 7 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(8, "8 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(9, "11,3 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(10, "16 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(11, "22, 6 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(12, "32 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(13, "45,3 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(14, "64 sec")
        DALIDimmerConf.cmbDaliDevParamsFadeTimeVal.Items.Insert(15, "90 sec")
    End Sub

End Class
