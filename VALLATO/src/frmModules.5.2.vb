' Manages the module programming frame. btnProgram_Click either asks for confirmation on one
' device case or validates the channel 1 settings through chekProgramValues, which has rules only
' for device code "0044". It then shows an error box matching the returned code or calls
' programHandle. btnCloseFrame_Click undoes programming mode by resetting flags and controls on
' this form and on the shared frmMainMDI.details panel. The message box callbacks at the end
' either only hide the box or hide it and then run programHandle.
Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns both this form and frmMainMDI.details to their non-programming state. Any new
    ''' programming-mode flag on frmMainMDI needs a matching reset here.
    ''' </summary>
    Private Sub btnCloseFrame_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseFrame.Click
        frmMainMDI.details.touchBtnConfigChangeMem = False

        ' Keeps the current width and shrinks the form to a fixed height of 345, collapsing the
        ' area of the groups hidden below. Refresh repaints it at once.
        Me.Size = New System.Drawing.Size(Me.Size.Width, 345)
        Me.Refresh()

        frmMainMDI.programmingOpenFromField = False

        grpEsitoPrg.Visible = False
        grpProgrammazione.Visible = False

        ' Re-enables the panel grid so another module can be picked.
        dgwPanels.Enabled = True

        'libero dontSubscribeUIDFlag
        frmMainMDI.dontSubscribeUIDFlag = False

        'disabilito TextBox dell'Uid e imposto visibile il bottone di change UID
        frmMainMDI.details.txbUid.Text = "----"
        frmMainMDI.details.txbUid.ForeColor = Color.Gold
        frmMainMDI.details.lblUid.Text = "UID"
        frmMainMDI.details.txbUid.Enabled = False
        frmMainMDI.details.btnProgUID.Visible = False

        'visibilita' btn_program
        frmMainMDI.modules.btnProgram.Visible = True


        'disabilito flag: uid_change_menory
        frmMainMDI.details.uidModMemoryFlag = False

        'disabilito flag: NewUidForVirginMode
        frmMainMDI.details.newUidForVirginModFlag = False

        'reimposto a false il flag attivatore del search
        frmMainMDI.searchActiveFromSingleDevice = False

        'reimposto a false il flag attivatore del search
        frmMainMDI.searchActiveFromAdvancedFunctions = False

        '26 - Add New Subover Modules
        frmMainMDI.details.txbSubIdx.Visible = False
        frmMainMDI.details.lblSubIdx.Visible = False
        btnRoutinePageEntry.Visible = False
        frmMainMDI.details.lblSubIdxValueFromField.Visible = False
        btn53Eco11WLoadSettingsPageEntry.Visible = False

        ' For these three device codes, the tab and group captions are reloaded from the language
        ' table (ids 35, 28 and 26). The address controls of channels 2, 4 and 6 are re-enabled so
        ' they start enabled next time.
        If (frmMainMDI.details.lblUABC.Text = "8015" Or frmMainMDI.details.lblUABC.Text = "0413" Or frmMainMDI.details.lblUABC.Text = "8409") Then
            TabPage1.Text = frmMainMDI.getLanguageText(35, 255) + " 1"
            TabPage2.Text = frmMainMDI.getLanguageText(35, 255) + " 2"
            TabPage3.Text = frmMainMDI.getLanguageText(35, 255) + " 3"
            TabPage4.Text = frmMainMDI.getLanguageText(35, 255) + " 4"
            TabPage5.Text = frmMainMDI.getLanguageText(35, 255) + " 5"
            TabPage6.Text = frmMainMDI.getLanguageText(35, 255) + " 6"

            grpFunzioni1.Text = frmMainMDI.getLanguageText(28, 255)
            grpAddress1.Text = frmMainMDI.getLanguageText(26, 255)

            grpFunzioni2.Text = frmMainMDI.getLanguageText(28, 255)
            grpAddress2.Text = frmMainMDI.getLanguageText(26, 255)

            grpFunzioni3.Text = frmMainMDI.getLanguageText(28, 255)
            grpAddress3.Text = frmMainMDI.getLanguageText(26, 255)

            grpFunzioni4.Text = frmMainMDI.getLanguageText(28, 255)
            grpAddress4.Text = frmMainMDI.getLanguageText(26, 255)

            grpFunzioni5.Text = frmMainMDI.getLanguageText(28, 255)
            grpAddress5.Text = frmMainMDI.getLanguageText(26, 255)

            grpFunzioni6.Text = frmMainMDI.getLanguageText(28, 255)
            grpAddress6.Text = frmMainMDI.getLanguageText(26, 255)

            AddHCh2.Enabled = True
            AddLCh2.Enabled = True

            AddHCh4.Enabled = True
            AddLCh4.Enabled = True

            AddHCh6.Enabled = True
            AddLCh6.Enabled = True
        End If

        'image management
        If frmMainMDI.details.lblUABC.Text = "0425" Or frmMainMDI.details.lblUABC.Text = "0424" Or frmMainMDI.details.lblUABC.Text = "0042" Or frmMainMDI.details.lblUABC.Text = "0043" Then
            'reset image device
            frmMainMDI.DeviceImageTable.pnlImageABT4R2.Visible = False
            ' For these four device codes, the ABT4R2 image panel is hidden before the whole image
            ' table is hidden.
            frmMainMDI.DeviceImageTable.Hide()
        End If

        'to avoid flag not set
        programSubDevABT4R2 = False

        'reset new Uid For Virgin
        If frmMainMDI.details.txbNewUidForVirgin.Visible = True Then
            ' The new-UID-for-virgin fields are reset only when they are currently shown.
            frmMainMDI.details.txbNewUidForVirgin.ForeColor = Color.Gold
            frmMainMDI.details.txbNewUidForVirgin.Text = "----"
            frmMainMDI.details.txbNewUidForVirgin.Visible = False
            frmMainMDI.details.lblNewUidForVirgin.Visible = False

        End If

        'reset values screen
        frmMainMDI.setDefaultvalues()

        'reset the 442TC-W parameters for each key
        If (frmMainMDI.details.lblUABC.Text = "0035" Or frmMainMDI.details.lblUABC.Text = "0036") Then
            'reset screen layout
            frmMainMDI.details.init442TCW()
            ' init442TCW runs before initShutterParam442TCW, so the shutter parameters are set on
            ' a freshly reset layout.
            frmMainMDI.details.initShutterParam442TCW()
        End If

        ' Device code 0032 returns to the thermo parameter panels and hides the other parameter
        ' panels.
        If (frmMainMDI.details.lblUABC.Text = "0032") Then
            'reset screen layout
            frmMainMDI.details.pnlThermoParam1.Visible = True
            frmMainMDI.details.pnlThermoParam2.Visible = True

            frmMainMDI.details.Panel6.Visible = False
            frmMainMDI.details.Panel5.Visible = False
            frmMainMDI.details.pnlABTMHSOparameters.Visible = False
        End If



        ' SelectedIndex 0 needs the combo to hold at least one item, otherwise setting it throws.
        If (frmMainMDI.details.lblUABC.Text = "0033") Then
            'reset screen layout
            frmMainMDI.details.cmbIotEcoTAPosition.SelectedIndex = 0
        End If

        'reset loadMode
        globalForm.modules.loadMode = 0

        frmMainMDI.details.lblFw.Visible = False
        frmMainMDI.details.lblFwVal.Visible = False

        ' The routine button stays hidden (see above) but is enabled again. btnProgram_Click reads
        ' this Enabled state to decide whether device 0030 needs a confirmation first.
        frmMainMDI.modules.btnRoutinePageEntry.Enabled = True
        btnThermoIotPageOptionsPageEntry.Enabled = True
    End Sub

    ''' <summary>
    ''' Entry point for programming. The device code, function count and routine button state pick
    ''' the confirmation path. Otherwise the validation result picks either an error message or
    ''' programHandle.
    ''' </summary>
    Public Sub btnProgram_Click(sender As System.Object, e As System.EventArgs) Handles btnProgram.Click

        Dim checkProgramSuccess As UInt32
        Dim messageString As String
        Dim messageString2 As String
        Dim messageString3 As String
        Dim itemTochange As String
        Dim valueToWrite As String

        ' The function count is compared as the string "4". And is not short-circuiting, so all
        ' three operands are evaluated every time.
        If frmMainMDI.getUABC() = "0030" And frmMainMDI.getNumberOfFuntionForThisDevice() = "4" And btnRoutinePageEntry.Enabled = False Then
            ' The callback given here is preseIotCustomMessageButton1_Click, which hides the box
            ' and then calls programHandle.
            customMessageBoxInstance.configureCustomMessageBox(frmMainMDI.getLanguageText(721, 255), frmMainMDI.getLanguageText(722, 255), frmMainMDI.getLanguageText(723, 255), "", "", True, False, True, "Si", "", "No", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Nothing, AddressOf preseIotCustomMessageButton1_Click, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            customMessageBoxInstance.ShowDialog()
        Else
            ' Devices other than 0044 get UInt32.MaxValue and 0044 passes with 0. These, like any
            ' other code not listed below, reach programHandle.
            checkProgramSuccess = chekProgramValues()
            If checkProgramSuccess = 5 Or checkProgramSuccess = 10 Then
                itemTochange = ""
                valueToWrite = ""

                If checkProgramSuccess = 5 Then
                    itemTochange = " i gruppi"
                    ' Index minus one, in hex, is used as the family digit. For example, index 3
                    ' gives "2", and the message then reports 0x20 to 0x2F.
                    valueToWrite = Hex(cmbParam3Ch1.SelectedIndex - 1).ToString
                ElseIf checkProgramSuccess = 10 Then
                    itemTochange = " le scene"
                    valueToWrite = Hex(cmbParam4Ch1.SelectedIndex - 1).ToString
                End If


                messageString = "Impossibile applicare la famiglia selezionata per" & itemTochange & "!"
                ' The blocked range runs from SelectedIndex+1 to SelectedIndex plus the count
                ' value. For example, index 15 and count 4 give 0x10 to 0x13.
                messageString2 = "Il parametro ""Primo Indirizzo Da Instradare"" blocca gli indirizzi da " & "0x" & Hex(cmbParam1Ch1.SelectedIndex + 1) & " a  0x" & Hex(cmbParam1Ch1.SelectedIndex + cmbParam2Ch1.SelectedValue) & "."
                messageString3 = "La famiglia per " & itemTochange & " (0x□" & valueToWrite & ") si sovrappone con gli indirizzi di gruppo da 0x" & valueToWrite & "0 a 0x" & valueToWrite & "F  e non può pertanto essere scelta."

                ' Every message line is upper-cased. The callback only hides the box, so the user
                ' returns to the form without anything being programmed.
                customMessageBoxInstance.configureCustomMessageBox(messageString.ToUpper, "", "", messageString2.ToUpper, messageString3.ToUpper, False, True, False, "", "OK", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.White, Color.White, Nothing, AddressOf checkProgramDataMessageBoxButton2_Click, Nothing, New Font("Arial", 13, FontStyle.Bold), Nothing, Nothing, New Font("Arial", 9, FontStyle.Bold), New Font("Arial", 9, FontStyle.Bold))
                customMessageBoxInstance.ShowDialog()

            ElseIf checkProgramSuccess = 4 Then
                messageString = "Impossibile applicare la configurazione selezionata"
                messageString2 = "Con la configurazione impostata almeno un dispositivo ha indirizzo associato superiore all'ultimo indirizzo valido"
                ' 0xEF is the same upper limit that checkABLIGHT2ProgramValues uses before
                ' returning 4.
                messageString3 = "pari a 0xEF"

                customMessageBoxInstance.configureCustomMessageBox(messageString.ToUpper, "", "", messageString2.ToUpper, messageString3.ToUpper, False, True, False, "", "OK", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.White, Color.White, Nothing, AddressOf checkProgramDataMessageBoxButton2_Click, Nothing, New Font("Arial", 13, FontStyle.Bold), Nothing, Nothing, New Font("Arial", 9, FontStyle.Bold), New Font("Arial", 9, FontStyle.Bold))
                customMessageBoxInstance.ShowDialog()


            ElseIf checkProgramSuccess = 7 Or checkProgramSuccess = 9 Then
                ' Codes 7 and 9 both come from the group family and the scene family holding the
                ' same value.
                messageString = "Impossibile applicare la configurazione selezionata"
                messageString2 = "Gli indirizzi di famiglia impostati per gruppi e scene si sovrappongono"
                messageString3 = ""

                customMessageBoxInstance.configureCustomMessageBox(messageString.ToUpper, "", "", messageString2.ToUpper, messageString3.ToUpper, False, True, False, "", "OK", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.White, Color.White, Nothing, AddressOf checkProgramDataMessageBoxButton2_Click, Nothing, New Font("Arial", 13, FontStyle.Bold), Nothing, Nothing, New Font("Arial", 9, FontStyle.Bold), New Font("Arial", 9, FontStyle.Bold))
                customMessageBoxInstance.ShowDialog()
            Else

                ' Reached only when the result is none of 4, 5, 7, 9 or 10.
                programHandle()


            End If
        End If
    End Sub


    ''' <summary>
    ''' Dispatches validation by device code. UInt32.MaxValue is the result for every code that has
    ''' no case here.
    ''' </summary>
    Function chekProgramValues() As UInt32
        Dim checkproParamVal As UInt32 = UInt32.MaxValue

        Select Case frmMainMDI.getUABC()
            Case "0044"
                checkproParamVal = checkABLIGHT2ProgramValues()
        End Select

        Return checkproParamVal
    End Function

    ''' <summary>
    ''' Checks the channel 1 settings in a fixed order and returns the number of the first failing
    ''' rule (1–11), or 0 when all pass.
    ''' </summary>
    Function checkABLIGHT2ProgramValues() As UInt32

        Dim minGroupVal As Short = 1
        Dim maxGroupVal As Short = &HEF

        ' The family values for groups and scenes are both checked against this 0xF0–0xFE range
        ' below.
        Dim minSceneVal As Short = &HF0
        Dim maxSceneVal As Short = &HFE

        Dim minNumberOfFunctionVal As Short = 1
        Dim maxNumberOfFunctionVal As Short = &H40

        Dim minGroupsAdd As Short = 0
        Dim maxGroupsAdd As Short = 0

        Dim minScenesAdd As Short = 0
        Dim maxScenesAdd As Short = 0

        Dim address As Short = 0
        Dim groupFirstAdd As Short = 0
        Dim groupLastAdd As Short = 0
        Dim numberOfFunions As Short = 0

        groupFirstAdd = cmbParam1Ch1.SelectedValue
        ' The last group address is the first address plus the count minus one. For example, first
        ' 0x10 with count 4 gives 0x13.
        groupLastAdd = cmbParam1Ch1.SelectedValue + (cmbParam2Ch1.SelectedValue - 1)

        'the 00X0 of group mask
        minGroupsAdd = CByte((cmbParam3Ch1.SelectedValue And &HF) << 4)
        'the 0XXF of group mask
        maxGroupsAdd = minGroupsAdd + &HF

        ' The family's low nibble becomes the high nibble, giving a 16-address block. For example,
        ' 0xF3 gives 0x30 to 0x3F. Masking first keeps the result within a byte for CByte.
        minScenesAdd = CByte((cmbParam4Ch1.SelectedValue And &HF) << 4)
        maxScenesAdd = minScenesAdd + &HF

        numberOfFunions = cmbFunzioneCh1.SelectedValue

        ' The high and low digits are combined into one address. For example, 2 and 5 give 0x25.
        address = (AddHCh1.Value << 4) Or AddLCh1.Value

        ' Address 0 or anything above 0xEF returns 1.
        If address = 0 OrElse address > &HEF Then
            Return 1
        ElseIf numberOfFunions = 0 OrElse numberOfFunions > minGroupVal Then
            Return 2
        ElseIf groupFirstAdd < minNumberOfFunctionVal OrElse groupFirstAdd > maxGroupVal Then
            Return 3

        ElseIf cmbParam2Ch1.SelectedValue <= 0 OrElse cmbParam2Ch1.SelectedValue > maxNumberOfFunctionVal OrElse (cmbParam2Ch1.SelectedValue + cmbParam1Ch1.SelectedValue) - 1 > maxGroupVal Then
            ' A count of zero, a count above 0x40, or a last group address past 0xEF returns 4.
            ' For example, first 0xEC with count 5 ends at 0xF0, which returns 4.
            Return 4
        End If

        ' A group family of zero skips all of its checks.
        If cmbParam3Ch1.SelectedValue <> 0 Then

            ' The group family value itself must lie in 0xF0–0xFE, otherwise 6 is returned.
            If cmbParam3Ch1.SelectedValue < minSceneVal OrElse cmbParam3Ch1.SelectedValue > maxSceneVal Then
                Return 6

            ElseIf cmbParam3Ch1.SelectedValue = cmbParam4Ch1.SelectedValue Then
                Return 7

            ElseIf groupLastAdd >= minGroupsAdd AndAlso groupFirstAdd <= maxGroupsAdd Then
                ' Returns 5 when the routed range and the family block intersect. For example,
                ' routed 0x10–0x13 with family 0xF1 (block 0x10–0x1F) overlap.
                Return 5
            End If

        End If

        ' The same three checks are applied to the scene family, returning 8, 9 or 10.
        If cmbParam4Ch1.SelectedValue <> 0 Then

            If cmbParam4Ch1.SelectedValue < minSceneVal OrElse cmbParam4Ch1.SelectedValue > maxSceneVal Then
                Return 8

            ElseIf cmbParam4Ch1.SelectedValue = cmbParam3Ch1.SelectedValue Then
                Return 9

            ElseIf groupLastAdd >= minScenesAdd AndAlso groupFirstAdd <= maxScenesAdd Then
                Return 10
            End If

        End If

        ' Parameter 5 accepts only 0 or 10, and any other value returns 11.
        If cmbParam5Ch1.SelectedValue <> 0 AndAlso cmbParam5Ch1.SelectedValue <> 10 Then
            Return 11
        End If

        ' Zero means every rule passed.
        Return 0
    End Function

    ''' <summary>
    ''' Callback for the validation error boxes. It only closes the box, so nothing is programmed.
    ''' </summary>
    Private Sub checkProgramDataMessageBoxButton2_Click()
        customMessageBoxInstance.Hide()
    End Sub

    ''' <summary>
    ''' Confirmation callback. Once the box is hidden it runs the same programHandle that a passed
    ''' validation reaches.
    ''' </summary>
    Private Sub preseIotCustomMessageButton1_Click()
        customMessageBoxInstance.Hide()

        programHandle()
    End Sub

    ''' <summary>
    ''' Only hides the box, without programming.
    ''' </summary>
    Private Sub preseIotCustomMessageButton3_Click()
        customMessageBoxInstance.Hide()
    End Sub


End Class
