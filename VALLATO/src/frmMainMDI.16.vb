' Reapplies the user interface language held in iLanguage across the application's child forms.
' When dbOperations is True, it first writes the language number into the InitConf table of the
' Jet database; a failure there is reported and does not stop the rest. Next, remote and analog
' refresh their own content. Then captions, Items-filled combos and DataTable-bound combos on the
' other forms are set, each text fetched by numeric id through getLanguageText. The caller must
' set iLanguage beforehand, and the modules panel grid must hold a selected row.
Imports System.Data.OleDb
Imports System.Data
Imports GarnoBex
Imports LibScralb
Imports LibFileFirmwareMerger

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing. With dbOperations False the database is not touched and only the on-screen
    ''' texts change; with True the stored setting is written before any caption is set.
    ''' </summary>
    Private Sub updateLanguage(ByVal dbOperations As Boolean)
        ' i serves in turn as a remembered combo index, a grid row index and a loop counter, so
        ' each use assigns it before reading. j only drives the two loops that number the
        ' thermostat types from 1 to 9.
        Dim i As Integer
        Dim j As Integer

        'traduce oggetti che non sono nel DataGridView
        If dbOperations Then
            Dim connection_string As String
            ' The Jet 4.0 provider opens the database file in the application directory. The path
            ' is wrapped in single quotes so a folder name containing spaces still parses inside
            ' the connection string.
            connection_string = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
            connection_string &= "Jet OLEDB:Database Password='<db-password>';"

            ' Declared outside the Try so the Catch can close it. The command is attached to it
            ' only after Open succeeds.
            Dim connection As New OleDbConnection(connection_string)
            Dim command As New OleDbCommand()
            Dim Str As String

            Try
                ' If Open throws, control jumps to the Catch and no update is attempted.
                connection.Open()
                command.Connection = connection
                ' OLE DB matches ? placeholders by position, not by name, so the single parameter
                ' added next fills the only placeholder. A second placeholder would need its
                ' parameter added in the same order.
                Str = "UPDATE InitConf SET Parametro = ? WHERE (ID = 1)"
                command.CommandText = Str
                ' The language number is stored as text through CStr, so language 3 is written as
                ' "3" into Parametro of the row whose ID is 1.
                command.Parameters.AddWithValue("@Parametro", CStr(iLanguage))
                ' ExecuteScalar runs the UPDATE and returns Nothing, since an UPDATE yields no
                ' result set. The count of changed rows is never read, so a table without the ID 1
                ' row changes nothing and raises no error.
                command.ExecuteScalar()
            Catch ex As Exception
                ' Any failure while opening or updating lands here. The user sees a message built
                ' from three text ids, then execution falls through to the relabeling below, so
                ' the screen switches language while the stored setting stays as it was.
                newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(UABC_44XABR1S, 255) & " " & getLanguageText(24, 255), My.Resources.iCancel, False, False)
                connection.Close()
            End Try

            ' Runs on both paths. Closing an OleDbConnection that the Catch has already closed has
            ' no effect, so this second Close does not throw.
            connection.Close()
        End If
        ' remote and analog rebuild their own language-dependent content through their own
        ' methods, ahead of the direct caption assignments that follow.
        remote.updateLanguage()

        analog.loadFunctions()

        '***  serial port  ***
        serial.chkRete.Text = getLanguageText(UABC_44xABTMSO_V2, 255)
        ' Text id 383 is shared by the three lblBSA labels, so one translation change for that id
        ' alters all three.
        serial.GroupBox4.Text = getLanguageText(360, 255)
        serial.GroupBox3.Text = getLanguageText(361, 255)
        serial.Label1.Text = getLanguageText(377, 255)
        serial.Label2.Text = getLanguageText(378, 255)
        serial.lblBSArx.Text = getLanguageText(383, 255)
        serial.lblBSAtx.Text = getLanguageText(383, 255)
        serial.lblBSAlink.Text = getLanguageText(383, 255)

        '***  economizer  ***
        economizer.Text = getLanguageText(209, 255)
        ' Id 208 captions all four counter labels with no number appended, so the four read
        ' identically, unlike the numbered channel groups further down.
        economizer.lblEnergy.Text = getLanguageText(205, 255)
        economizer.lblTemperature.Text = getLanguageText(206, 255)
        economizer.lblCounters.Text = getLanguageText(207, 255)
        economizer.lblCount1.Text = getLanguageText(208, 255)
        economizer.lblCount2.Text = getLanguageText(208, 255)
        economizer.lblCount3.Text = getLanguageText(208, 255)
        economizer.lblCount4.Text = getLanguageText(208, 255)
        ' The colon is appended here rather than stored in the text table. That lets id 101 serve
        ' both as a bare heading and as a field caption, as the messages form shows with lblAddS
        ' and Label5.
        economizer.lblAdd1.Text = getLanguageText(101, 255) & ":"
        Dim str2 As String
        ' Mid starting at position 11 drops the first ten characters of text 298. If that text is
        ' ten characters or shorter, Mid returns an empty string and the label shows only its
        ' fixed prefix.
        str2 = Mid(getLanguageText(298, 255), 11)
        economizer.Label1.Text = "53AB-ECO:" & str2

        '***  lights  ***
        lights.Text = getLanguageText(336, 255)
        lights.lblTitle.Text = getLanguageText(336, 255)
        lights.lblConfigured.Text = getLanguageText(337, 255)
        lights.btnClear.Text = getLanguageText(341, 255)
        lights.btnCommand.Text = getLanguageText(339, 255)
        lights.btnGroup.Text = getLanguageText(431, 255)
        lights.btnScenes.Text = getLanguageText(432, 255)
        lights.btnStatus.Text = getLanguageText(340, 255)
        lights.btnInit.Text = getLanguageText(338, 255)
        ' The device list holds two fixed names that are not translated. Clearing and re-adding
        ' resets the choice to the first entry on every language change, discarding any earlier
        ' selection.
        lights.ABLIGHT_cmbDevicesList.Items.Clear()
        lights.ABLIGHT_cmbDevicesList.Items.Add("53AB-LIGHT2")
        lights.ABLIGHT_cmbDevicesList.Items.Add("53AB-LIGHT (LEGACY)")
        lights.ABLIGHT_cmbDevicesList.SelectedIndex = 0
        ' Five translated entries, ids 919 to 922 and then 941. As with the device list, the
        ' selection returns to index 0 instead of being kept.
        lights.cmbList.Items.Clear()
        lights.cmbList.Items.Add(getLanguageText(919, 255))
        lights.cmbList.Items.Add(getLanguageText(920, 255))
        lights.cmbList.Items.Add(getLanguageText(921, 255))
        lights.cmbList.Items.Add(getLanguageText(922, 255))
        lights.cmbList.Items.Add(getLanguageText(941, 255))
        lights.cmbList.SelectedIndex = 0
        lights.lblAdd.Text = getLanguageText(101, 255) & ":"
        lights.lblGrp.Text = getLanguageText(442, 255) & ":"
        ' Each group menu item keeps its own prefix in AccessibleDescription, followed by text 442
        ' and a zero-based number. So tsmGrp01 ends in " 0" and tsmGrp16 ends in " 15".
        lights.tsmGrp01.Text = lights.tsmGrp01.AccessibleDescription & ": " & getLanguageText(442, 255) & " 0"
        lights.tsmGrp02.Text = lights.tsmGrp02.AccessibleDescription & ": " & getLanguageText(442, 255) & " 1"
        lights.tsmGrp03.Text = lights.tsmGrp03.AccessibleDescription & ": " & getLanguageText(442, 255) & " 2"
        lights.tsmGrp04.Text = lights.tsmGrp04.AccessibleDescription & ": " & getLanguageText(442, 255) & " 3"
        lights.tsmGrp05.Text = lights.tsmGrp05.AccessibleDescription & ": " & getLanguageText(442, 255) & " 4"
        lights.tsmGrp06.Text = lights.tsmGrp06.AccessibleDescription & ": " & getLanguageText(442, 255) & " 5"
        lights.tsmGrp07.Text = lights.tsmGrp07.AccessibleDescription & ": " & getLanguageText(442, 255) & " 6"
        lights.tsmGrp08.Text = lights.tsmGrp08.AccessibleDescription & ": " & getLanguageText(442, 255) & " 7"
        lights.tsmGrp09.Text = lights.tsmGrp09.AccessibleDescription & ": " & getLanguageText(442, 255) & " 8"
        lights.tsmGrp10.Text = lights.tsmGrp10.AccessibleDescription & ": " & getLanguageText(442, 255) & " 9"
        lights.tsmGrp11.Text = lights.tsmGrp11.AccessibleDescription & ": " & getLanguageText(442, 255) & " 10"
        lights.tsmGrp12.Text = lights.tsmGrp12.AccessibleDescription & ": " & getLanguageText(442, 255) & " 11"
        lights.tsmGrp13.Text = lights.tsmGrp13.AccessibleDescription & ": " & getLanguageText(442, 255) & " 12"
        lights.tsmGrp14.Text = lights.tsmGrp14.AccessibleDescription & ": " & getLanguageText(442, 255) & " 13"
        lights.tsmGrp15.Text = lights.tsmGrp15.AccessibleDescription & ": " & getLanguageText(442, 255) & " 14"
        lights.tsmGrp16.Text = lights.tsmGrp16.AccessibleDescription & ": " & getLanguageText(442, 255) & " 15"
        lights.btnAddChange.Text = getLanguageText(443, 255)
        lights.lblAddChangeTitle.Text = getLanguageText(451, 255)
        lights.lblCurrAddTitle.Text = getLanguageText(452, 255)
        lights.lblNewAddTitle.Text = getLanguageText(453, 255)

        '***  analog  ***
        analog.lblAdd1.Text = getLanguageText(101, 255) & ":"
        analog.lblAdd2.Text = getLanguageText(101, 255) & ":"

        '***   scenes   ***
        scenesDALI.btnReload.Text = getLanguageText(436, 255) & vbCrLf & getLanguageText(488, 255)
        ' These captions span two lines joined by vbCrLf: a first text (436 or 437) over a second
        ' (488, 489 or 490). Id 437 heads both update buttons, so only the second line tells them
        ' apart.
        scenesDALI.btnUpdate.Text = getLanguageText(437, 255) & vbCrLf & getLanguageText(489, 255)
        scenesDALI.btnUpdateSel.Text = getLanguageText(437, 255) & vbCrLf & getLanguageText(490, 255)
        scenesDALI.lblTitle.Text = getLanguageText(432, 255)
        scenesDALI.Text = getLanguageText(432, 255)
        ' Scene check boxes are numbered from 00, with the suffix written as a literal two-digit
        ' string, so chkScene01 shows 00 and chkScene16 shows 15.
        scenesDALI.chkScene01.Text = getLanguageText(434, 255) & " 00"
        scenesDALI.chkScene02.Text = getLanguageText(434, 255) & " 01"
        scenesDALI.chkScene03.Text = getLanguageText(434, 255) & " 02"
        scenesDALI.chkScene04.Text = getLanguageText(434, 255) & " 03"
        scenesDALI.chkScene05.Text = getLanguageText(434, 255) & " 04"
        scenesDALI.chkScene06.Text = getLanguageText(434, 255) & " 05"
        scenesDALI.chkScene07.Text = getLanguageText(434, 255) & " 06"
        scenesDALI.chkScene08.Text = getLanguageText(434, 255) & " 07"
        scenesDALI.chkScene09.Text = getLanguageText(434, 255) & " 08"
        scenesDALI.chkScene10.Text = getLanguageText(434, 255) & " 09"
        scenesDALI.chkScene11.Text = getLanguageText(434, 255) & " 10"
        scenesDALI.chkScene12.Text = getLanguageText(434, 255) & " 11"
        scenesDALI.chkScene13.Text = getLanguageText(434, 255) & " 12"
        scenesDALI.chkScene14.Text = getLanguageText(434, 255) & " 13"
        scenesDALI.chkScene15.Text = getLanguageText(434, 255) & " 14"
        scenesDALI.chkScene16.Text = getLanguageText(434, 255) & " 15"
        ' Right keeps the last two characters of "0" followed by add. So 5 gives "05", 12 gives
        ' "12", and a three-digit 123 would be cut to "23".
        scenesDALI.indirizzo = getLanguageText(433, 255) & " " & Microsoft.VisualBasic.Right("0" & scenesDALI.add.ToString, 2)
        scenesDALI.btnBroadcast.Text = getLanguageText(438, 255)
        scenesDALI.btnSingleAdd.Text = getLanguageText(439, 255)
        scenesDALI.btnNoUpdate.Text = getLanguageText(UABC_44xABRTM_PV, 255)
        scenesDALI.lblMsg.Text = getLanguageText(440, 255) & " " & getLanguageText(441, 255)
        scenesDALI.btnBroadcast.Text = getLanguageText(438, 255)

        '***  dimmer RGBW  ***
        DALIdimmerRGBW.lblDimmerGestTitle.Text = getLanguageText(689, 255)
        DALIdimmerRGBW.lblDimmerLegend1.Text = getLanguageText(690, 255)
        DALIdimmerRGBW.lblDimmerLegend2.Text = getLanguageText(691, 255)
        DALIdimmerRGBW.btnReloadDimConf.Text = getLanguageText(692, 255)
        DALIdimmerRGBW.btnUpdateDimConf.Text = getLanguageText(693, 255)
        DALIdimmerRGBW.lblDimmerPage.Text = getLanguageText(694, 255)
        DALIdimmerRGBW.Text = getLanguageText(694, 255)
        ' Id 694 also captions btnDimmerRGBWConf on the lights form, so that button and the
        ' DALIdimmerRGBW window title always show the same text.
        lights.btnDimmerRGBWConf.Text = getLanguageText(694, 255)

        '***  modulo  ***
        modules.loadTooltips()
        ' All five language-specific description columns are hidden first, then only the one whose
        ' suffix equals iLanguage is shown. iLanguage must therefore be 1 to 5: for any other
        ' number, Columns returns Nothing and the Visible access fails.
        modules.dgwPanels.Columns("PannelloL1").Visible = False
        modules.dgwPanels.Columns("PannelloL2").Visible = False
        modules.dgwPanels.Columns("PannelloL3").Visible = False
        modules.dgwPanels.Columns("PannelloL4").Visible = False
        modules.dgwPanels.Columns("PannelloL5").Visible = False
        modules.dgwPanels.Columns("PannelloL" & iLanguage).Visible = True
        ' Refresh repaints the grid so the swapped column shows at once.
        modules.dgwPanels.Refresh()

        ' Channel groups are numbered from 1, unlike the zero-based scenes and light groups above.
        ' The text id comes from the constant UABC_ABRTM_PV.
        modules.grpCH1.Text = getLanguageText(UABC_ABRTM_PV, 255) & " 1"
        modules.grpCH2.Text = getLanguageText(UABC_ABRTM_PV, 255) & " 2"
        modules.grpCH3.Text = getLanguageText(UABC_ABRTM_PV, 255) & " 3"
        modules.grpCH4.Text = getLanguageText(UABC_ABRTM_PV, 255) & " 4"
        modules.grpCH5.Text = getLanguageText(UABC_ABRTM_PV, 255) & " 5"
        modules.grpCH6.Text = getLanguageText(UABC_ABRTM_PV, 255) & " 6"
        modules.grpCH7.Text = getLanguageText(UABC_ABRTM_PV, 255) & " 7"
        modules.grpCH8.Text = getLanguageText(UABC_ABRTM_PV, 255) & " 8"
        ' All eight channels show the same warning text, id 430.
        modules.lblWarningCh1.Text = getLanguageText(430, 255)
        modules.lblWarningCh2.Text = getLanguageText(430, 255)
        modules.lblWarningCh3.Text = getLanguageText(430, 255)
        modules.lblWarningCh4.Text = getLanguageText(430, 255)
        modules.lblWarningCh5.Text = getLanguageText(430, 255)
        modules.lblWarningCh6.Text = getLanguageText(430, 255)
        modules.lblWarningCh7.Text = getLanguageText(430, 255)
        modules.lblWarningCh8.Text = getLanguageText(430, 255)
        modules.grpDescr.Text = getLanguageText(177, 255)
        modules.btnNoDescr.Text = getLanguageText(178, 255)
        modules.btnAddDescr.Text = getLanguageText(179, 255)
        modules.chkGlobalParam.Text = getLanguageText(329, 255)
        modules.btnProgOff.Text = getLanguageText(407, 255)


        '***  discover  ***
        discover.Text = getLanguageText(415, 255)
        discover.tsmSave.Text = getLanguageText(402, 255)
        discover.tsmImport.Text = getLanguageText(403, 255)
        discover.tsmRemove.Text = getLanguageText(404, 255)
        discover.tsmClear.Text = getLanguageText(405, 255)
        discover.tsmStartSearch.Text = getLanguageText(416, 255)
        discover.tsmStopSearch.Text = getLanguageText(756, 255)
        discover.tsmStartSearchUid.Text = getLanguageText(563, 255)
        discover.tsmMoveUp.Text = getLanguageText(412, 255)
        discover.tsmMoveDown.Text = getLanguageText(413, 255)
        ' The type labels here use ids 364 to 373, the same as the messages form, except lblTypeB,
        ' which takes 757 here and 486 there. Editing one form's mapping leaves the other
        ' unchanged.
        discover.lblType3.Text = getLanguageText(364, 255)
        discover.lblType4.Text = getLanguageText(365, 255)
        discover.lblType5.Text = getLanguageText(366, 255)
        discover.lblType6.Text = getLanguageText(367, 255)
        discover.lblType7.Text = getLanguageText(368, 255)
        discover.lblType8.Text = getLanguageText(369, 255)
        discover.lblTypeA.Text = getLanguageText(370, 255)
        discover.lblTypeB.Text = getLanguageText(757, 255)
        discover.lblTypeC.Text = getLanguageText(371, 255)
        discover.lblTypeD.Text = getLanguageText(372, 255)
        discover.lblTypeE.Text = getLanguageText(373, 255)
        discover.grpScan.Text = getLanguageText(425, 255)
        discover.rbComplete.Text = getLanguageText(426, 255)
        discover.rbPartial.Text = getLanguageText(427, 255)


        '***  details  ***
        'tri
        details.tbTriPlantPowerProtL1Txt.Text = getLanguageText(904, 255)
        details.tbTriPlantPowerProtL2Txt.Text = getLanguageText(905, 255)
        details.tbTriPlantPowerProtL3Txt.Text = getLanguageText(906, 255)
        details.lblTriPlantPowerTxt.Text = getLanguageText(907, 255)
        details.tbTriImmediateSwitchOffTriTxt.Text = getLanguageText(908, 255)
        details.tbTriIsteresisTriTxt.Text = getLanguageText(909, 255)
        details.tbTriAutoLockTriTxt.Text = getLanguageText(910, 255)
        details.tbTriImmediateSwitchOffMonoTxt.Text = getLanguageText(911, 255)
        details.tbTriIsteresisMonoTxt.Text = getLanguageText(912, 255)
        details.tbTriAutoLockMonoTxt.Text = getLanguageText(913, 255)
        details.Label18.Text = getLanguageText(914, 255)
        details.Label52.Text = getLanguageText(915, 255)
        details.Label53.Text = getLanguageText(916, 255)
        details.Label26.Text = getLanguageText(917, 255)
        details.Label54.Text = getLanguageText(918, 255)

        ' Takes the first selected row of the modules panel grid. With no row selected,
        ' SelectedRows(0) throws ArgumentOutOfRangeException, so a selection must exist before
        ' this point.
        i = modules.dgwPanels.SelectedRows(0).Index
        ' Description and type are read from the columns for the current language, e.g. PannelloL2
        ' and TipoDescL2 for language 2. FormattedValue returns the text as the grid displays it.
        details.lblDescription.Text = modules.dgwPanels.Rows(i).Cells("PannelloL" & iLanguage).FormattedValue.ToString
        details.lblTipoDesc.Text = modules.dgwPanels.Rows(i).Cells("TipoDescL" & iLanguage).FormattedValue.ToString

        details.lblTastiera.Text = getLanguageText(302, 255)

        details.lblStagione.Text = getLanguageText(305, 255)
        details.lblRidNot.Text = getLanguageText(308, 255)
        details.lblAntigelo.Text = getLanguageText(309, 255)
        details.lblOffset.Text = getLanguageText(310, 255)
        details.lblIsteresi.Text = getLanguageText(311, 255)
        details.lblDeltaVel.Text = getLanguageText(312, 255)
        details.lblFinestra.Text = getLanguageText(313, 255)
        details.lblMaxVel.Text = getLanguageText(314, 255)
        ' Items-filled combos are rebuilt in four steps: remember SelectedIndex, clear, add the
        ' translated entries, restore the index. A remembered -1 becomes 0, so the first entry
        ' ends up selected. The new list has the same four entries, so any earlier index from 0 to
        ' 3 stays valid.
        i = details.cmbMaxVel.SelectedIndex
        If i = -1 Then i = 0
        details.cmbMaxVel.Items.Clear()
        details.cmbMaxVel.Items.Add(getLanguageText(315, 255))
        details.cmbMaxVel.Items.Add(getLanguageText(316, 255))
        details.cmbMaxVel.Items.Add(getLanguageText(317, 255))
        details.cmbMaxVel.Items.Add(getLanguageText(318, 255))
        details.cmbMaxVel.SelectedIndex = i
        details.lblTipoTermo.Text = getLanguageText(319, 255)
        details.lblMaxVarLocale.Text = getLanguageText(320, 255)
        i = details.cmbTipoTermo.SelectedIndex
        If i = -1 Then i = 0
        details.cmbTipoTermo.Items.Clear()
        details.cmbTipoTermo.Items.Add(getLanguageText(321, 255))
        ' Trim turns the integer into text before concatenation, giving text 322 followed by 1 up
        ' to 9. The list holds ten entries, with text 321 at index 0, so indexes 0 to 9 survive
        ' the restore.
        For j = 1 To 9
            details.cmbTipoTermo.Items.Add(getLanguageText(322, 255) & " " & Trim(j))
        Next
        details.cmbTipoTermo.SelectedIndex = i

        details.lblOnOff.Text = getLanguageText(323, 255)
        details.lblUsaRidNot.Text = getLanguageText(324, 255)
        details.lblLocaleRemoto.Text = getLanguageText(325, 255)
        details.lblVecchioNuovo.Text = getLanguageText(326, 255)
        details.lblIRSplitEst.Text = getLanguageText(327, 255)
        details.lblIRSplitInv.Text = getLanguageText(328, 255)

        details.lblSoglie.Text = getLanguageText(244, 255)
        details.lblComandi.Text = getLanguageText(236, 255)
        details.lblModalita.Text = getLanguageText(246, 255)
        details.lblCmdL.Text = getLanguageText(247, 255)
        details.lblCmdM.Text = getLanguageText(248, 255)
        details.lblCmdH.Text = getLanguageText(249, 255)
        details.lblModeL.Text = getLanguageText(247, 255)
        details.lblModeM.Text = getLanguageText(248, 255)
        details.lblModeH.Text = getLanguageText(249, 255)
        details.lblDevice.Text = getLanguageText(245, 255)
        details.lblCmdAdd.Text = getLanguageText(250, 255)
        details.chkBroad.Text = getLanguageText(251, 255)
        ' details.loadCombo and details.loadTooltips are called here and again after the
        ' thermostat and probe combos below are refilled.
        details.loadCombo()
        details.loadTooltips()

        'termostati
        i = details.cmbMaxVel44xABTMSO.SelectedIndex
        ' The 44xABTMSO twins repeat the standard thermostat combos with the same ids (315 to 318,
        ' 321 and 322) and the same keep-selection steps. Both lists therefore show identical
        ' entries at each index.
        If i = -1 Then i = 0
        details.cmbMaxVel44xABTMSO.Items.Clear()
        details.cmbMaxVel44xABTMSO.Items.Add(getLanguageText(315, 255))
        details.cmbMaxVel44xABTMSO.Items.Add(getLanguageText(316, 255))
        details.cmbMaxVel44xABTMSO.Items.Add(getLanguageText(317, 255))
        details.cmbMaxVel44xABTMSO.Items.Add(getLanguageText(318, 255))
        details.cmbMaxVel44xABTMSO.SelectedIndex = i
        i = details.cmbTipoTermo44xABTMSO.SelectedIndex
        If i = -1 Then i = 0
        details.cmbTipoTermo44xABTMSO.Items.Clear()
        details.cmbTipoTermo44xABTMSO.Items.Add(getLanguageText(321, 255))
        For j = 1 To 9
            details.cmbTipoTermo44xABTMSO.Items.Add(getLanguageText(322, 255) & " " & Trim(j))
        Next
        details.cmbTipoTermo44xABTMSO.SelectedIndex = i
        ' These suffixed labels reuse the ids of their standard counterparts, e.g. 305 as on
        ' lblStagione and 309 as on lblAntigelo.
        details.lblStagione44XABTMSO.Text = getLanguageText(305, 255)
        details.lblAntigelo44XABTSO.Text = getLanguageText(309, 255)
        details.lblOffset44XABTSO.Text = getLanguageText(310, 255)
        details.lblIsteresi44XABTSO.Text = getLanguageText(311, 255)
        details.lblDeltaVel44XABTMSO.Text = getLanguageText(312, 255)
        details.lblMaxVel44XABTMSO.Text = getLanguageText(314, 255)
        details.lblTipoTermo44XABTMSO.Text = getLanguageText(319, 255)
        details.lblRSplitEst44XABTMSO.Text = getLanguageText(327, 255)
        details.lblRSplitInv44XABTMSO.Text = getLanguageText(328, 255)
        details.lblFinestraLocale44XABTMSO.Text = getLanguageText(319, 255)
        details.lblAbilOnOffEstate44XABTMSO.Text = getLanguageText(705, 255)
        details.lblFinestraRemota44XABTMSO.Text = getLanguageText(596, 255)
        details.lblFinestraLocale44XABTMSO.Text = getLanguageText(597, 255)
        details.lblAbilSonde44XABTMSO.Text = getLanguageText(598, 255)
        details.lblAbilOnOffInverno44XABTMSO.Text = getLanguageText(704, 255)
        'SONO/TCW
        details.lblOnOffPompa44XABTHSO.Text = getLanguageText(681, 255)
        details.lblOnOffValvola44XABTHSO.Text = getLanguageText(682, 255)
        details.lblOnOffDeum44XABTHSO.Text = getLanguageText(683, 255)
        details.lblIsteresi44XABTHSO.Text = getLanguageText(684, 255)

        ' Both probe combos receive ids 601 to 603 in that order with the same save, clear, refill
        ' and restore steps. Each holds three entries, so a remembered index of 0 to 2 survives.
        i = details.cmbAbilSonde44xABTMSO.SelectedIndex
        If i = -1 Then i = 0
        details.cmbAbilSonde44xABTMSO.Items.Clear()
        details.cmbAbilSonde44xABTMSO.Items.Add(getLanguageText(601, 255))
        details.cmbAbilSonde44xABTMSO.Items.Add(getLanguageText(602, 255))
        details.cmbAbilSonde44xABTMSO.Items.Add(getLanguageText(603, 255))
        details.cmbAbilSonde44xABTMSO.SelectedIndex = i

        i = details.cmbAbilSonde.SelectedIndex
        If i = -1 Then i = 0
        details.cmbAbilSonde.Items.Clear()
        details.cmbAbilSonde.Items.Add(getLanguageText(601, 255))
        details.cmbAbilSonde.Items.Add(getLanguageText(602, 255))
        details.cmbAbilSonde.Items.Add(getLanguageText(603, 255))
        details.cmbAbilSonde.SelectedIndex = i
        details.lblAbilSonde.Text = getLanguageText(598, 255)
        details.lblRemoteCtrlWindow.Text = getLanguageText(596, 255)
        details.OnOffInverno.Text = getLanguageText(704, 255)
        details.lblOnOffEstate.Text = getLanguageText(705, 255)
        ' Second call of the pair, made once every Items-filled thermostat combo holds its
        ' translated entries.
        details.loadCombo()
        details.loadTooltips()

        ' From here, combos are bound to a new DataTable on each call. DisplayMember Text is what
        ' the user sees, and ValueMember Value is what SelectedValue returns. No earlier selection
        ' is saved or restored for these, unlike the Items-filled combos above; the new table
        ' simply replaces the previous DataSource.
        Dim dtDimmerIotPosition As DataTable = New DataTable()
        details.cmbDimmerIotControlPosition.DisplayMember = "Text"
        details.cmbDimmerIotControlPosition.ValueMember = "Value"
        dtDimmerIotPosition.Columns.Add("Text", GetType(String))
        dtDimmerIotPosition.Columns.Add("Value", GetType(Int32))
        ' Row order sets display order: id 766 appears first with value 0, and 765 second with
        ' value 1.
        dtDimmerIotPosition.Rows.Add(getLanguageText(766, 255), 0)
        dtDimmerIotPosition.Rows.Add(getLanguageText(765, 255), 1)
        details.cmbDimmerIotControlPosition.DataSource = dtDimmerIotPosition

        Dim dtDimmerIotKeyUp As DataTable = New DataTable()
        details.cmbDimmerIotKeyUp.DisplayMember = "Text"
        details.cmbDimmerIotKeyUp.ValueMember = "Value"
        dtDimmerIotKeyUp.Columns.Add("Text", GetType(String))
        dtDimmerIotKeyUp.Columns.Add("Value", GetType(Int32))
        dtDimmerIotKeyUp.Rows.Add(getLanguageText(708, 255), 0)
        dtDimmerIotKeyUp.Rows.Add(getLanguageText(709, 255), 1)
        dtDimmerIotKeyUp.Rows.Add(getLanguageText(711, 255), 2)
        ' Values follow row order, but the ids do not: 711 carries value 2 and 710 carries value
        ' 3. Reordering rows by id would change which text maps to which stored value.
        dtDimmerIotKeyUp.Rows.Add(getLanguageText(710, 255), 3)
        dtDimmerIotKeyUp.Rows.Add(getLanguageText(767, 255), 4)
        dtDimmerIotKeyUp.Rows.Add(getLanguageText(712, 255), 5)
        details.cmbDimmerIotKeyUp.DataSource = dtDimmerIotKeyUp

        Dim dtDimmerIotKeyDown As DataTable = New DataTable()
        details.cmbDimmerIotKeyDown.DisplayMember = "Text"
        details.cmbDimmerIotKeyDown.ValueMember = "Value"
        dtDimmerIotKeyDown.Columns.Add("Text", GetType(String))
        dtDimmerIotKeyDown.Columns.Add("Value", GetType(Int32))
        dtDimmerIotKeyDown.Rows.Add(getLanguageText(708, 255), 0)
        dtDimmerIotKeyDown.Rows.Add(getLanguageText(709, 255), 1)
        dtDimmerIotKeyDown.Rows.Add(getLanguageText(711, 255), 2)
        dtDimmerIotKeyDown.Rows.Add(getLanguageText(710, 255), 3)
        dtDimmerIotKeyDown.Rows.Add(getLanguageText(767, 255), 4)
        ' KeyDown matches KeyUp in its first five rows; only the value-5 text differs, 713 instead
        ' of 712.
        dtDimmerIotKeyDown.Rows.Add(getLanguageText(713, 255), 5)
        details.cmbDimmerIotKeyDown.DataSource = dtDimmerIotKeyDown

        Dim dtDimmerIotLedLum As DataTable = New DataTable()
        details.cmbDimmerIotLedLum.DisplayMember = "Text"
        details.cmbDimmerIotLedLum.ValueMember = "Value"
        dtDimmerIotLedLum.Columns.Add("Text", GetType(String))
        dtDimmerIotLedLum.Columns.Add("Value", GetType(Int32))
        dtDimmerIotLedLum.Rows.Add(getLanguageText(768, 255), 0)
        ' Values jump from 0 to 4, so SelectedIndex (0 to 3) and SelectedValue differ. For
        ' example, the third row has index 2 but value 5, and code needing the stored number must
        ' read SelectedValue.
        dtDimmerIotLedLum.Rows.Add(getLanguageText(769, 255), 4)
        dtDimmerIotLedLum.Rows.Add(getLanguageText(770, 255), 5)
        dtDimmerIotLedLum.Rows.Add(getLanguageText(771, 255), 6)
        details.cmbDimmerIotLedLum.DataSource = dtDimmerIotLedLum

        details.lblDimmerIotControlPosition.Text = getLanguageText(773, 255)
        details.Label15.Text = getLanguageText(772, 255)
        details.lblDimmerIotKeyUpRoutine.Text = getLanguageText(777, 255)
        details.lblDimmerIotKeyUp.Text = getLanguageText(774, 255)
        details.lblDimmerIotKeyDown.Text = getLanguageText(775, 255)
        details.lblDimmerIotLedLum.Text = getLanguageText(776, 255)
        details.lblDimmerIotCommand.Text = getLanguageText(778, 255)

        ' Relay types are the fixed, untranslated strings NA and NC, with values 0 and 1.
        Dim dtRel1Type As DataTable = New DataTable()
        details.cmbRel1Type.DisplayMember = "Text"
        details.cmbRel1Type.ValueMember = "Value"
        dtRel1Type.Columns.Add("Text", GetType(String))
        dtRel1Type.Columns.Add("Value", GetType(Int32))
        dtRel1Type.Rows.Add("NA", 0)
        dtRel1Type.Rows.Add("NC", 1)
        details.cmbRel1Type.DataSource = dtRel1Type

        Dim dtRel2Type As DataTable = New DataTable()
        details.cmbRel2Type.DisplayMember = "Text"
        details.cmbRel2Type.ValueMember = "Value"
        dtRel2Type.Columns.Add("Text", GetType(String))
        dtRel2Type.Columns.Add("Value", GetType(Int32))
        dtRel2Type.Rows.Add("NA", 0)
        dtRel2Type.Rows.Add("NC", 1)
        details.cmbRel2Type.DataSource = dtRel2Type

        ' Sixteen rows whose values 0 to 15 equal their row index: fixed durations from 200 ms to
        ' 180 s, then one translated entry, id 758, at value 15.
        Dim dtTime1 As DataTable = New DataTable()
        details.cmbRel1Time.DisplayMember = "Text"
        details.cmbRel1Time.ValueMember = "Value"
        dtTime1.Columns.Add("Text", GetType(String))
        dtTime1.Columns.Add("Value", GetType(Int32))
        dtTime1.Rows.Add("200 ms", 0)
        dtTime1.Rows.Add("300 ms", 1)
        dtTime1.Rows.Add("500 ms", 2)
        dtTime1.Rows.Add("800 ms", 3)
        dtTime1.Rows.Add("1 s", 4)
        dtTime1.Rows.Add("2 s", 5)
        dtTime1.Rows.Add("3 s", 6)
        dtTime1.Rows.Add("5 s", 7)
        dtTime1.Rows.Add("10 s", 8)
        dtTime1.Rows.Add("20 s", 9)
        dtTime1.Rows.Add("30 s", 10)
        dtTime1.Rows.Add("60 s", 11)
        dtTime1.Rows.Add("90 s", 12)
        dtTime1.Rows.Add("120 s", 13)
        dtTime1.Rows.Add("180 s", 14)
        dtTime1.Rows.Add(getLanguageText(758, 255), 15)
        details.cmbRel1Time.DataSource = dtTime1

        ' The same sixteen rows as the first relay, built into a separate table. Two combos bound
        ' to one DataTable would share its current position, so each needs its own table to keep
        ' an independent selection.
        Dim dtTime2 As DataTable = New DataTable()
        details.cmbRel2Time.DisplayMember = "Text"
        details.cmbRel2Time.ValueMember = "Value"
        dtTime2.Columns.Add("Text", GetType(String))
        dtTime2.Columns.Add("Value", GetType(Int32))
        dtTime2.Rows.Add("200 ms", 0)
        dtTime2.Rows.Add("300 ms", 1)
        dtTime2.Rows.Add("500 ms", 2)
        dtTime2.Rows.Add("800 ms", 3)
        dtTime2.Rows.Add("1 s", 4)
        dtTime2.Rows.Add("2 s", 5)
        dtTime2.Rows.Add("3 s", 6)
        dtTime2.Rows.Add("5 s", 7)
        dtTime2.Rows.Add("10 s", 8)
        dtTime2.Rows.Add("20 s", 9)
        dtTime2.Rows.Add("30 s", 10)
        dtTime2.Rows.Add("60 s", 11)
        dtTime2.Rows.Add("90 s", 12)
        dtTime2.Rows.Add("120 s", 13)
        dtTime2.Rows.Add("180 s", 14)
        dtTime2.Rows.Add(getLanguageText(758, 255), 15)
        details.cmbRel2Time.DataSource = dtTime2

        Dim dtOnOFF As DataTable = New DataTable()
        details.cmbLedTouchOnOFF.DisplayMember = "Text"
        details.cmbLedTouchOnOFF.ValueMember = "Value"
        dtOnOFF.Columns.Add("Text", GetType(String))
        dtOnOFF.Columns.Add("Value", GetType(Int32))
        ' OFF and ON stay untranslated; OFF is value 0 and ON is value 1.
        dtOnOFF.Rows.Add("OFF", 0)
        dtOnOFF.Rows.Add("ON", 1)
        details.cmbLedTouchOnOFF.DataSource = dtOnOFF

        ' Addresses are shown in hex, with the value equal to the address. The list starts at 1,
        ' so no entry carries value 0.
        Dim dtThermo1Add As DataTable = New DataTable()
        details.cmbThermo1Add.DisplayMember = "Text"
        details.cmbThermo1Add.ValueMember = "Value"
        dtThermo1Add.Columns.Add("Text", GetType(String))
        dtThermo1Add.Columns.Add("Value", GetType(Int32))
        For i = 1 To 9
            ' Hex receives the counter as a string and converts it back to a number. Values 1 to 9
            ' have a single hex digit, so a literal 0 is added in front, e.g. 9 gives "0x09".
            dtThermo1Add.Rows.Add("0x0" + Hex(i.ToString()), i)
        Next
        ' From 10 the hex form already has two digits, e.g. 10 gives "0x0A" and 238 gives "0xEE",
        ' the last entry for the first thermostat.
        For i = 10 To 238
            dtThermo1Add.Rows.Add("0x" + Hex(i.ToString()), i)
        Next

        details.cmbThermo1Add.DataSource = dtThermo1Add

        Dim dtThermo2Add As DataTable = New DataTable()
        details.cmbThermo2Add.DisplayMember = "Text"
        details.cmbThermo2Add.ValueMember = "Value"
        dtThermo2Add.Columns.Add("Text", GetType(String))
        dtThermo2Add.Columns.Add("Value", GetType(Int32))
        ' The second address combo is disabled as it is filled, and nothing in this method enables
        ' it again.
        details.cmbThermo2Add.Enabled = False
        For i = 1 To 9
            dtThermo2Add.Rows.Add("0x0" + Hex(i.ToString()), i)
        Next
        ' This list ends one step later, at 239, shown as "0xEF".
        For i = 10 To 239
            dtThermo2Add.Rows.Add("0x" + Hex(i.ToString()), i)
        Next

        details.cmbThermo2Add.DataSource = dtThermo2Add

        Dim dtFreeTemp As DataTable = New DataTable()
        details.cmbThermo1RoomFreeSP.DisplayMember = "Text"
        details.cmbThermo1RoomFreeSP.ValueMember = "Value"
        dtFreeTemp.Columns.Add("Text", GetType(String))
        dtFreeTemp.Columns.Add("Value", GetType(Int32))
        ' Thirty-two set points in half-degree steps, where value i stands for 16 + i × 0.5: 0 is
        ' 16, 8 is 20 and 31 is 31.5. The stored value is the step number, not the temperature.
        For i = 0 To 31
            ' Double.ToString uses the current culture, so half steps read "16.5°C" or "16,5°C"
            ' depending on system settings, while whole degrees print with no decimals, e.g.
            ' "20°C".
            dtFreeTemp.Rows.Add((16.0 + i * 0.5).ToString() + "°C", i)
        Next

        details.cmbThermo1RoomFreeSP.DataSource = dtFreeTemp

        ' Each set-point combo gets its own table, for the same reason as the relay times; all
        ' four tables hold identical rows.
        Dim dtFreeTemp2 As DataTable = New DataTable()
        details.cmbThermo2RoomFreeSP.DisplayMember = "Text"
        details.cmbThermo2RoomFreeSP.ValueMember = "Value"
        dtFreeTemp2.Columns.Add("Text", GetType(String))
        dtFreeTemp2.Columns.Add("Value", GetType(Int32))
        For i = 0 To 31
            dtFreeTemp2.Rows.Add((16.0 + i * 0.5).ToString() + "°C", i)
        Next

        details.cmbThermo2RoomFreeSP.DataSource = dtFreeTemp2

        Dim dtOCCTemp As DataTable = New DataTable()
        details.cmbThermo1RoomOccupaySP.DisplayMember = "Text"
        details.cmbThermo1RoomOccupaySP.ValueMember = "Value"
        dtOCCTemp.Columns.Add("Text", GetType(String))
        dtOCCTemp.Columns.Add("Value", GetType(Int32))
        For i = 0 To 31
            dtOCCTemp.Rows.Add((16.0 + i * 0.5).ToString() + "°C", i)
        Next

        details.cmbThermo1RoomOccupaySP.DataSource = dtOCCTemp

        Dim dtOCCTemp2 As DataTable = New DataTable()
        details.cmbThermo2RoomOccupaySP.DisplayMember = "Text"
        details.cmbThermo2RoomOccupaySP.ValueMember = "Value"
        dtOCCTemp2.Columns.Add("Text", GetType(String))
        dtOCCTemp2.Columns.Add("Value", GetType(Int32))
        For i = 0 To 31
            dtOCCTemp2.Rows.Add((16.0 + i * 0.5).ToString() + "°C", i)
        Next

        details.cmbThermo2RoomOccupaySP.DataSource = dtOCCTemp2

        '  ***  range1  ***
        If details.lblUABC.Text = Hex(UABC_444ABT2XXV0) Or details.lblUABC.Text = Hex(UABC_444ABT2XXV1) Then
            ' Reached when lblUABC equals the hex form of UABC_444ABT2XXV0 or UABC_444ABT2XXV1.
            ' The other branch covers three more codes. For any other code, these three captions
            ' keep their previous text, possibly in the old language.
            details.grpBrightness.Text = getLanguageText(491, 255)
            details.grpColor.Text = getLanguageText(492, 255)
            details.rbColor16.Text = getLanguageText(497, 255)
        ElseIf details.lblUABC.Text = Hex(UABC_44_ABT21V1) Or details.lblUABC.Text = Hex(UABC_44_ABT4V1) Or details.lblUABC.Text = "00" & Hex(UABC_442002W) Then
            ' The third test puts "00" in front of Hex of UABC_442002W because Hex writes no
            ' leading zeros. The comparison is exact text, so the label must carry that padding
            ' and the same letter case to match.
            details.grpBrightness.Text = getLanguageText(566, 255)
            details.grpColor.Text = getLanguageText(565, 255)
            details.rbColor16.Text = getLanguageText(564, 255)
        End If

        ' The remaining brightness and color captions are set for every device, whichever branch
        ' ran.
        details.rbBright0.Text = getLanguageText(493, 255)
        details.rbBright1.Text = getLanguageText(494, 255)
        details.rbBright2.Text = getLanguageText(495, 255)
        details.rbColor00.Text = getLanguageText(496, 255)
        details.rbColor32.Text = getLanguageText(498, 255)
        details.rbColor48.Text = getLanguageText(499, 255)

        '  ***  range2 - termico ***
        details.grp44074wSwitchOffPower.Text = getLanguageText(582, 255)
        details.grp44074wTolleranceTime.Text = getLanguageText(583, 255)

        '  ***  range2  ***
        details.grp4407wIntensitàLed.Text = getLanguageText(566, 255)
        ' The 4407w, 44Xabr1 and shutter groups reuse the level texts 493 to 495 and the state
        ' texts 496 and 564, so they match the range1 captions above.
        details.rb4407wBrightMin.Text = getLanguageText(493, 255)
        details.rb4407wBrightMed.Text = getLanguageText(494, 255)
        details.rb4407wBrightMax.Text = getLanguageText(495, 255)
        details.grp4407wStatoLed.Text = getLanguageText(565, 255)
        details.rb4407wLumOff.Text = getLanguageText(496, 255)
        details.rb4407wLumOn.Text = getLanguageText(564, 255)

        ' Id 582 captions both voltage groups here as well as the 44074w and Eco power groups; 583
        ' likewise serves every tolerance group.
        details.grp115V.Text = getLanguageText(582, 255)
        details.grp230v.Text = getLanguageText(582, 255)
        details.GroupBox8.Text = getLanguageText(583, 255)
        details.GroupBox7.Text = getLanguageText(779, 255)

        details.GroupBox11.Text = getLanguageText(566, 255)
        details.rb44Xabr1BrightMin.Text = getLanguageText(493, 255)
        details.rb44Xabr1BrightMed.Text = getLanguageText(494, 255)
        details.rb44Xabr1BrightMax.Text = getLanguageText(495, 255)
        details.grpShutterStatoLed.Text = getLanguageText(566, 255)
        details.shutterBrightMin.Text = getLanguageText(493, 255)
        details.shutterBrightMed.Text = getLanguageText(494, 255)
        details.shutterBrightMax.Text = getLanguageText(495, 255)
        details.grpShutterColoreLed.Text = getLanguageText(565, 255)
        details.shutterLumOff.Text = getLanguageText(496, 255)
        details.shutterLumOn.Text = getLanguageText(564, 255)

        ' Shutter timing labels on details and on iotTouchShutter take the same ids, 608 to 616,
        ' in the same order.
        details.lblOpenTime.Text = getLanguageText(608, 255)
        details.lblCloseTime.Text = getLanguageText(609, 255)
        details.lblStartDelay.Text = getLanguageText(610, 255)
        details.lblPresetPosition1.Text = getLanguageText(611, 255)
        details.lblPresetPosition2.Text = getLanguageText(612, 255)
        details.lblShutterStepOnTime.Text = getLanguageText(613, 255)
        details.lblShutterStepOffTime.Text = getLanguageText(614, 255)
        details.lblShutterStepInAccompainedMode.Text = getLanguageText(615, 255)
        details.lblShutterReturnTimeOnClosing.Text = getLanguageText(616, 255)

        iotTouchShutter.lblOpenTime442TCW.Text = getLanguageText(608, 255)
        iotTouchShutter.lblCloseTime442TCW.Text = getLanguageText(609, 255)
        iotTouchShutter.lblStartDelay442TCW.Text = getLanguageText(610, 255)
        iotTouchShutter.lblPresetPosition1442TCW.Text = getLanguageText(611, 255)
        iotTouchShutter.lblPresetPosition2442TCW.Text = getLanguageText(612, 255)
        iotTouchShutter.lblShutterStepOnTime442TCW.Text = getLanguageText(613, 255)
        iotTouchShutter.lblShutterStepOffTime442TCW.Text = getLanguageText(614, 255)
        iotTouchShutter.lblShutterStepInAccompainedMode442TCW.Text = getLanguageText(615, 255)
        iotTouchShutter.lblShutterReturnTimeOnClosing442TCW.Text = getLanguageText(616, 255)

        ' Nuovo Eco53AB R16
        details.grp53ECOR16AWSwitchOffPower.Text = getLanguageText(582, 255)
        details.grp53ECOR16AWTolleranceTime.Text = getLanguageText(583, 255)
        details.grp53ECOR16AWReloadTime.Text = getLanguageText(703, 255)
        ' The Eco readout labels use the consecutive ids 822 to 833.
        details.lblEcoVoltage.Text = getLanguageText(822, 255)
        details.lblEcoFreq.Text = getLanguageText(823, 255)
        details.lblEcoOverload.Text = getLanguageText(824, 255)
        details.lbEcoAvebusNetPower.Text = getLanguageText(825, 255)
        details.lbtEcoAvebusImmediateOpen.Text = getLanguageText(826, 255)
        details.lblIsteresiRic.Text = getLanguageText(827, 255)
        details.lblEcoAvebusautoLock.Text = getLanguageText(828, 255)
        details.lblEcoTaPosition.Text = getLanguageText(829, 255)
        details.lblAddressRemoteMisurator.Text = getLanguageText(830, 255)
        details.lblEcoSwitchOffPower.Text = getLanguageText(831, 255)
        details.lblEcoTolleranceTime.Text = getLanguageText(832, 255)
        details.lblEcoReloadTime.Text = getLanguageText(833, 255)


        '***  abdimgroups  ***
        ABDIMgroups.Text = getLanguageText(462, 255)
        ABDIMgroups.lblTitle.Text = getLanguageText(462, 255)
        ABDIMgroups.lblNoAnswer.Text = getLanguageText(464, 255)
        ABDIMgroups.lblSent.Text = getLanguageText(463, 255)
        ABDIMgroups.btnRead.Text = getLanguageText(460, 255)
        ABDIMgroups.btnWrite.Text = getLanguageText(461, 255)
        ABDIMgroups.lblAdd.Text = getLanguageText(481, 255)

        '***  range3  ***
        details.grpPowerup.Text = getLanguageText(465, 255)
        details.rbOFF.Text = getLanguageText(466, 255)
        details.rbMAX.Text = getLanguageText(467, 255)
        details.rbLAST.Text = getLanguageText(468, 255)
        details.rbFIX.Text = getLanguageText(469, 255)
        details.grpRestart.Text = getLanguageText(470, 255)
        details.rbONlast.Text = getLanguageText(471, 255)
        details.rbONfix.Text = getLanguageText(472, 255)
        details.lblRegSpeed.Text = getLanguageText(473, 255)
        details.lblGroupsFam.Text = getLanguageText(474, 255)
        details.grpFeedback.Text = getLanguageText(483, 255)
        details.rbSendFB.Text = getLanguageText(484, 255)
        details.rbNoSendFB.Text = getLanguageText(485, 255)

        ' Same keep-selection steps, testing i < 0. The four entries are text 475 followed by text
        ' 476 with three fixed hex suffixes, so indexes 0 to 3 survive.
        i = details.cmbGroupsFam.SelectedIndex
        If i < 0 Then i = 0
        details.cmbGroupsFam.Items.Clear()
        details.cmbGroupsFam.Items.Add(getLanguageText(475, 255))
        details.cmbGroupsFam.Items.Add(getLanguageText(476, 255) & " 0xE0")
        details.cmbGroupsFam.Items.Add(getLanguageText(476, 255) & " 0xD0")
        details.cmbGroupsFam.Items.Add(getLanguageText(476, 255) & " 0xC0")
        details.cmbGroupsFam.SelectedIndex = i
        ' cmbMasterSlave is neither cleared nor refilled here, only given a valid index. Setting
        ' index 0 on an empty list throws ArgumentOutOfRangeException, so its entries must already
        ' be loaded when this runs.
        i = details.cmbMasterSlave.SelectedIndex
        If i < 0 Then i = 0
        details.cmbMasterSlave.SelectedIndex = i
        details.lblMinReg.Text = getLanguageText(477, 255)
        details.lblRestart.Text = getLanguageText(478, 255)
        details.lblStairslight.Text = getLanguageText(479, 255)
        details.lblStairsCleaning.Text = getLanguageText(480, 255)
        details.lblRamp.Text = getLanguageText(482, 255)
        Dim chkBox As System.Windows.Forms.CheckBox

        For i = 1 To 16
            ' dimGroups is read with keys 1 to 16, and each item is assigned to a CheckBox
            ' variable.
            chkBox = dimGroups.Item(i)
            ' Right("00" & i, 2) pads the group number to two digits: 1 gives "01" and 16 gives
            ' "16".
            chkBox.Text = getLanguageText(411, 255) & " " & Microsoft.VisualBasic.Right("00" & i.ToString, 2)
        Next

        '***  message  ***

        Dim temp As String
        ' A run of dashes that Left slices for padding; its length caps how many dashes each side
        ' can receive.
        Dim tempBand As String = "-------------------------------------------------------------------------"
        Dim pos As Integer

        temp = "< " & getLanguageText(95, 255) & " >"
        ' Centers temp within UABC_ABLIGHT2 characters. Each side gets (width − length) \ 2
        ' dashes; for example, a 10-character label in a width of 30 gets 10 dashes per side, and
        ' integer division drops an odd remainder. If the label is longer than the width, pos is
        ' negative and Left throws ArgumentException.
        pos = (UABC_ABLIGHT2 - Len(temp)) \ 2
        messages.lblFiltro.Text = Microsoft.VisualBasic.Left(tempBand, pos) & temp & Microsoft.VisualBasic.Left(tempBand, pos)


        messages.lblLen.Text = getLanguageText(96, 255)
        messages.lblTyp.Text = getLanguageText(97, 255)
        messages.lblDest.Text = getLanguageText(98, 255)
        messages.lblSend.Text = getLanguageText(99, 255)
        messages.lblAddS.Text = getLanguageText(101, 255)
        messages.lblAddD.Text = getLanguageText(101, 255)
        ' The source and destination type labels take their id from the constant UABC_44XAB_LI.
        messages.lblTypS.Text = getLanguageText(UABC_44XAB_LI, 255)
        messages.lblTypD.Text = getLanguageText(UABC_44XAB_LI, 255)
        messages.grpDetails.Text = getLanguageText(100, 255)
        ' Field captions on the details group end with a colon added here, while headings such as
        ' lblLen and lblSend above use the bare text.
        messages.Label1.Text = getLanguageText(102, 255) & ":"
        messages.Label2.Text = getLanguageText(99, 255) & ":"
        messages.Label3.Text = getLanguageText(96, 255) & ":"
        messages.Label4.Text = getLanguageText(98, 255) & ":"
        messages.Label5.Text = getLanguageText(101, 255) & ":"
        messages.Label6.Text = getLanguageText(101, 255) & ":"
        messages.Label14.Text = getLanguageText(103, 255) & ":"
        messages.Label16.Text = getLanguageText(104, 255) & ":"
        ' lblType0 takes 363. The other type labels match discover's ids except lblTypeB.
        messages.lblType0.Text = getLanguageText(363, 255)
        messages.lblType3.Text = getLanguageText(364, 255)
        messages.lblType4.Text = getLanguageText(365, 255)
        messages.lblType5.Text = getLanguageText(366, 255)
        messages.lblType6.Text = getLanguageText(367, 255)
        messages.lblType7.Text = getLanguageText(368, 255)
        messages.lblType8.Text = getLanguageText(369, 255)
        messages.lblTypeA.Text = getLanguageText(370, 255)
        messages.lblTypeB.Text = getLanguageText(486, 255)
        messages.lblTypeC.Text = getLanguageText(371, 255)
        messages.lblTypeD.Text = getLanguageText(372, 255)
        messages.lblTypeE.Text = getLanguageText(373, 255)

        messages.loadTooltips()

        '***  about  ***
        about.Label1.Text = getLanguageText(141, 255)
        about.Label8.Text = getLanguageText(140, 255)
        about.GroupBox2.Text = getLanguageText(143, 255)
        ' The assembly version prints as four dotted numbers. sDBVersion shows whatever that
        ' shared field held before this call.
        about.lblVersion.Text = getLanguageText(144, 255) & " " & My.Application.Info.Version.ToString
        about.lblVersionDB.Text = getLanguageText(331, 255) & " " & sDBVersion

        'versione dll
        Dim fvi As FileVersionInfo
        ' GetVersionInfo throws FileNotFoundException if GarnoBex.dll is not in the application
        ' directory.
        fvi = FileVersionInfo.GetVersionInfo(My.Application.Info.DirectoryPath & "\GarnoBex.dll")
        ' FileVersion can be Nothing when the DLL has no version resource; the concatenation then
        ' leaves only the prefix.
        about.lblDllGarnoBex.Text = "GarnoBex: " & fvi.FileVersion
        ' This library's version comes from a shared getVersion call rather than from file
        ' metadata.
        about.lblDllScralb.Text = "LibScralb Version: " & ScralbSerialManager.getVersion()
        '***  commands  ***
        commands.loadTooltips()

        '***  serial : scheda seriale  ***
        serial.chkUSBonly.Text = getLanguageText(201, 255)
        serial.loadTooltips()

        '***  myReport report  ***
        myReport.btnClose.Text = getLanguageText(174, 255)

        '***  testOut testOuts  ***
        testOut.Label1.Text = getLanguageText(386, 255)
        testOut.lblAdd.Text = getLanguageText(384, 255)
        ' The window title joins a fixed, untranslated prefix with text 386.
        testOut.Text = "VALRITO-BRALANOR : " & getLanguageText(386, 255)
        testOut.lblTest.Text = getLanguageText(385, 255)
        testOut.rbEst.Text = getLanguageText(387, 255)
        testOut.rbInv.Text = getLanguageText(388, 255)
        testOut.cmbDevice.Items.Clear()
        ' The device list is emptied and refilled from nine consecutive ids, 389 + i for i from 0
        ' to 8, that is 389 to 397. The previous selection is not restored, so SelectedIndex stays
        ' -1 after the refill.
        For i = 0 To 8
            testOut.cmbDevice.Items.Add(getLanguageText(389 + i, 255))
        Next

        '***  progoffline programmazione offline  ***
        progOffline.Text = getLanguageText(399, 255)
        progOffline.lblAdd.Text = getLanguageText(400, 255)
        progOffline.lblDesc.Text = getLanguageText(401, 255)
        progOffline.tsmSave.Text = getLanguageText(402, 255)
        progOffline.tsmDescRow.Text = getLanguageText(409, 255)
        progOffline.tsmImport.Text = getLanguageText(403, 255)
        progOffline.tsmRemove.Text = getLanguageText(404, 255)
        progOffline.tsmClear.Text = getLanguageText(405, 255)
        progOffline.tsmSetProg.Text = getLanguageText(406, 255)
        progOffline.tsmMoveUp.Text = getLanguageText(412, 255)
        progOffline.tsmMoveDown.Text = getLanguageText(413, 255)
        progOffline.lblRowDesc.Text = getLanguageText(410, 255)

        '****************************************************
        '**           Directive: CHRONOTP and STRONGMAGNETS**
        '****************************************************

        'Programmazione CHRONOTP e STRONGMAGNETS
        details.Label28.Text = getLanguageText(835, 255)
        ' Ids 835 to 838 are assigned out of order: Label34 gets 838 and Label38 gets 837.
        details.Label29.Text = getLanguageText(836, 255)
        details.Label34.Text = getLanguageText(838, 255)
        details.Label38.Text = getLanguageText(837, 255)

        ' The reader options page draws its captions from ids 839 to 848.
        readerOptionsPage.lblCartaPresente.Text = getLanguageText(839, 255)
        readerOptionsPage.lblCampanello.Text = getLanguageText(840, 255)
        readerOptionsPage.lblOspitePresAveOn.Text = getLanguageText(841, 255)
        readerOptionsPage.Label18.Text = getLanguageText(842, 255)
        readerOptionsPage.Label17.Text = getLanguageText(843, 255)
        readerOptionsPage.Label14.Text = getLanguageText(844, 255)

        readerOptionsPage.Label7.Text = getLanguageText(845, 255)
        readerOptionsPage.Label8.Text = getLanguageText(846, 255)
        readerOptionsPage.Label7.Text = getLanguageText(847, 255)
        readerOptionsPage.Label6.Text = getLanguageText(848, 255)

        ' Card management captions use ids 862 to 891 plus 894, mostly in control order.
        gestioneCard.LabelRoomNumber.Text = getLanguageText(862, 255)
        gestioneCard.lblValidFrom.Text = getLanguageText(863, 255)
        gestioneCard.lblValidTo.Text = getLanguageText(864, 255)
        gestioneCard.grpDateRestrictions.Text = getLanguageText(865, 255)
        gestioneCard.chkUseDate.Text = getLanguageText(866, 255)
        gestioneCard.lblForce.Text = getLanguageText(867, 255)
        gestioneCard.grpCardType.Text = getLanguageText(868, 255)
        gestioneCard.grpGuestRoomData.Text = getLanguageText(869, 255)
        gestioneCard.grpPayAreaCom.Text = getLanguageText(870, 255)
        ' The eight pay-area labels take 871 to 878 in sequence, one id per numbered label.
        gestioneCard.lblAreaComPay1.Text = getLanguageText(871, 255)
        gestioneCard.lblAreaComPay2.Text = getLanguageText(872, 255)
        gestioneCard.lblAreaComPay3.Text = getLanguageText(873, 255)
        gestioneCard.lblAreaComPay4.Text = getLanguageText(874, 255)
        gestioneCard.lblAreaComPay5.Text = getLanguageText(875, 255)
        gestioneCard.lblAreaComPay6.Text = getLanguageText(876, 255)
        gestioneCard.lblAreaComPay7.Text = getLanguageText(877, 255)
        gestioneCard.lblAreaComPay8.Text = getLanguageText(878, 255)
        gestioneCard.grpPersonale.Text = getLanguageText(879, 255)
        gestioneCard.grpGeneralData.Text = getLanguageText(880, 255)
        gestioneCard.lblPlantCode.Text = getLanguageText(881, 255)
        gestioneCard.Label40.Text = getLanguageText(882, 255)
        gestioneCard.Label41.Text = getLanguageText(883, 255)
        gestioneCard.GrpGuestCommonArea.Text = getLanguageText(884, 255)
        gestioneCard.lblSubPlantsAllowed.Text = getLanguageText(885, 255)
        gestioneCard.lblFloorsAllowed.Text = getLanguageText(886, 255)
        gestioneCard.lblCommonAreasAllowed.Text = getLanguageText(887, 255)
        gestioneCard.serviceRoomsAllowed.Text = getLanguageText(888, 255)
        gestioneCard.Label88.Text = getLanguageText(889, 255)
        gestioneCard.grpMasterCard.Text = getLanguageText(890, 255)
        gestioneCard.Label89.Text = getLanguageText(891, 255)
        gestioneCard.Label45.Text = getLanguageText(894, 255)

    End Sub


End Class
