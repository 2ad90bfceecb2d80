' Closing the programming frame and validating/launching programming for the module form. The
' close handler rolls the panel back to a collapsed, idle state by clearing shared flags on
' frmMainMDI and its details form, then runs device-specific resets keyed on the UABC code. The
' program handler first asks for confirmation when certain devices switch function type, then runs
' chekProgramValues. It shows a message box for the overlap and range codes it recognises and
' otherwise calls programHandle directly. The three small handlers are the button callbacks passed
' to customMessageBoxInstance; each hides the box, and only the confirming one goes on to program.
Imports System.Data.OleDb
Imports VALLATO.structures
Imports ABEnum

Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the idle layout after a programming session: collapses the form, re-enables the
    ''' panel grid and clears the UID, search and sub-index state shared through frmMainMDI.details,
    ''' so the next open starts with the UID shown as a gold "----" and disabled.
    ''' </summary>
    Private Sub btnCloseFrame_Click(ByVal sender As Object, ByVal e As EventArgs)
        frmMainMDI.details.touchBtnConfigChangeMem = False
        ' Keeps the current width and returns the height to the fixed collapsed value of 345,
        ' which hides the programming group boxes below.
        Me.Size = New Size(Me.Size.Width, 345)
        Me.Refresh()
        frmMainMDI.programmingOpenFromField = False
        grpEsitoPrg.Visible = False
        grpProgrammazione.Visible = False
        dgwPanels.Enabled = True
        frmMainMDI.dontSubscribeUIDFlag = False
        frmMainMDI.details.txbUid.Text = "----"
        frmMainMDI.details.txbUid.ForeColor = Color.Gold
        frmMainMDI.details.lblUid.Text = "UID"
        frmMainMDI.details.txbUid.Enabled = False 'default to  disable UID
        frmMainMDI.details.btnProgUID.Visible = False 'default to  hide button AssignUid
        frmMainMDI.modules.btnProgram.Visible = True
        frmMainMDI.details.uidModMemoryFlag = False
        frmMainMDI.details.newUidForVirginModFlag = False
        frmMainMDI.searchActiveFromSingleDevice = False
        frmMainMDI.searchActiveFromAdvancedFunctions = False
        frmMainMDI.details.txbSubIdx.Visible = False
        frmMainMDI.details.lblSubIdx.Visible = False
        btnRoutinePageEntry.Visible = False
        frmMainMDI.details.lblSubIdxValueFromField.Visible = False
        settingsPageEntry.Visible = False

        ' Only for these six UABC codes are the channel tab captions ("Channel 1" to "Channel 6")
        ' and the Function/Address group captions reloaded from the language table, and the
        ' high/low address up-downs of channels 2, 4 and 6 re-enabled.
        If (frmMainMDI.details.lblUABC.Text = "8015" Or frmMainMDI.details.lblUABC.Text = "0413" Or frmMainMDI.details.lblUABC.Text = "0813" Or frmMainMDI.details.lblUABC.Text = "8409" Or frmMainMDI.details.lblUABC.Text = "8415" Or frmMainMDI.details.lblUABC.Text = "8C09") Then
            TabPage1.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Channel, ELangFamily.FAMILY_ALL) + " 1"
            TabPage2.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Channel, ELangFamily.FAMILY_ALL) + " 2"
            TabPage3.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Channel, ELangFamily.FAMILY_ALL) + " 3"
            TabPage4.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Channel, ELangFamily.FAMILY_ALL) + " 4"
            TabPage5.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Channel, ELangFamily.FAMILY_ALL) + " 5"
            TabPage6.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Channel, ELangFamily.FAMILY_ALL) + " 6"
            grpFunzioni1.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Function, ELangFamily.FAMILY_ALL)
            grpAddress1.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Address, ELangFamily.FAMILY_ALL)
            grpFunzioni2.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Function, ELangFamily.FAMILY_ALL)
            grpAddress2.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Address, ELangFamily.FAMILY_ALL)
            grpFunzioni3.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Function, ELangFamily.FAMILY_ALL)
            grpAddress3.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Address, ELangFamily.FAMILY_ALL)
            grpFunzioni4.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Function, ELangFamily.FAMILY_ALL)
            grpAddress4.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Address, ELangFamily.FAMILY_ALL)
            grpFunzioni5.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Function, ELangFamily.FAMILY_ALL)
            grpAddress5.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Address, ELangFamily.FAMILY_ALL)
            grpFunzioni6.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Function, ELangFamily.FAMILY_ALL)
            grpAddress6.Text = frmMainMDI.getLanguageText(ELangDeviceString.eStrings_Address, ELangFamily.FAMILY_ALL)

            AddHCh2.Enabled = True
            AddLCh2.Enabled = True
            AddHCh4.Enabled = True
            AddLCh4.Enabled = True
            AddHCh6.Enabled = True
            AddLCh6.Enabled = True
        End If

        ' For these four codes the device image panel is hidden explicitly before the whole image
        ' table form is hidden.
        If (frmMainMDI.details.lblUABC.Text = "0425" Or frmMainMDI.details.lblUABC.Text = "0424" Or frmMainMDI.details.lblUABC.Text = "0042" Or frmMainMDI.details.lblUABC.Text = "0043") Then
            frmMainMDI.DeviceImageTable.pnlImageABT4R2.Visible = False 'mi assicuro che sia nascosto
            frmMainMDI.DeviceImageTable.Hide()
        End If

        programSubDevABT4R2 = False

        If frmMainMDI.details.txbNewUidForVirgin.Visible Then
            frmMainMDI.details.txbNewUidForVirgin.ForeColor = Color.Gold
            frmMainMDI.details.txbNewUidForVirgin.Text = "----"
            frmMainMDI.details.txbNewUidForVirgin.Visible = False
            frmMainMDI.details.lblNewUidForVirgin.Visible = False
        End If

        ' Runs for every device, after the common UI reset and before the device-specific resets
        ' below.
        frmMainMDI.setDefaultvalues() 'questo lo devo seguire per tutt

        If frmMainMDI.details.lblUABC.Text = "0035" Or frmMainMDI.details.lblUABC.Text = "0036" Then
            frmMainMDI.details.init442TCW()
            frmMainMDI.details.initShutterParam442TCW()
        End If

        If frmMainMDI.details.lblUABC.Text = "0032" Then 'TW821 fc codes value in needed to be reset
            frmMainMDI.details.pnlThermoParam1.Visible = True
            frmMainMDI.details.pnlThermoParam2.Visible = True
            frmMainMDI.details.Panel6.Visible = False
            frmMainMDI.details.Panel5.Visible = False
            frmMainMDI.details.pnlABTMHSOparameters.Visible = False
        End If

        If frmMainMDI.details.lblUABC.Text = "0033" Then
            frmMainMDI.details.cmbIotEcoTAPosition.SelectedIndex = 0
        End If

        ' Resets the load mode on the shared module instance, hides the firmware labels and
        ' re-enables the routine and thermo option entry buttons.
        globalForm.modules.loadMode = 0
        frmMainMDI.details.lblFw.Visible = False
        frmMainMDI.details.lblFwVal.Visible = False
        frmMainMDI.modules.btnRoutinePageEntry.Enabled = True
        btnThermoIotPageOptionsPageEntry.Enabled = True

    End Sub
    ''' <summary>
    ''' Validates the channel 1 settings and either programs the module or explains in a message box
    ''' why it cannot.
    ''' </summary>
    Public Sub btnProgram_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim retval As UInteger
        Dim errorMessageString As String
        Dim devInFeildConfigString As String
        Dim firstParamString As String
        Dim secondParamString As String
        Dim thirdParamString As String
        Dim fifthParamString As String
        Dim functionTypeChanged As Boolean

        Console.WriteLine("Precedente " & globalForm.cmbFunzioneCh1ActValue & "sucessivo " & cmbFunzioneCh1.SelectedIndex)
        ' True when the stored function value and the newly selected index fall on opposite sides
        ' of 2. Example: stored 1 and selected 3 gives True; stored 2 and selected 4 gives False.
        functionTypeChanged = (globalForm.cmbFunzioneCh1ActValue >= 2 And cmbFunzioneCh1.SelectedIndex < 2) Or (globalForm.cmbFunzioneCh1ActValue < 2 And cmbFunzioneCh1.SelectedIndex >= 2)

        ' Codes 0047 and 0046 need confirmation on any function-type change, whatever their
        ' function count; 0030 needs it only when it reports 4 functions.
        If (((frmMainMDI.getUABC = "0030" Or frmMainMDI.getUABC = "0047") And frmMainMDI.getNumberOfFuntionForThisDevice() = "4") Or _
            (frmMainMDI.getUABC = "0047") Or (frmMainMDI.getUABC = "0046")) And functionTypeChanged Then
            ' The "Si" button routes to preseIotCustomMessageButton1_Click, which programs; "No"
            ' routes to preseIotCustomMessageButton3_Click, which only closes. The handler exits
            ' in both cases, so programming never runs here without the user's answer.
            customMessageBoxInstance.configureCustomMessageBox(frmMainMDI.getLanguageText(721, ELangFamily.FAMILY_ALL), frmMainMDI.getLanguageText(722, ELangFamily.FAMILY_ALL), frmMainMDI.getLanguageText(723, ELangFamily.FAMILY_ALL), "", "", True, False, True, "Si", "", "No", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, AddressOf preseIotCustomMessageButton1_Click, Nothing, AddressOf preseIotCustomMessageButton3_Click, Nothing, Nothing, Nothing, Nothing, Nothing)
            customMessageBoxInstance.ShowDialog()
            Exit Sub

        Else
            ' Any result not matched below, including 0, UInteger.MaxValue from devices without
            ' checks, and codes 1, 2, 3, 6, 8 and 11, falls through to programHandle.
            retval = chekProgramValues()
            If retval = 5 Or retval = 10 Then
                firstParamString = ""
                secondParamString = ""
                If retval = 5 Then
                    firstParamString = " i gruppi"
                    ' secondParamString is the family digit as one hex character. Example:
                    ' SelectedIndex 4 gives "3".
                    secondParamString = Hex(cmbParam3Ch1.SelectedIndex - 1).ToString
                ElseIf retval = 10 Then
                    firstParamString = " le scene"
                    secondParamString = Hex(cmbParam4Ch1.SelectedIndex - 1).ToString
                End If
                errorMessageString = "Impossibile applicare la famiglia selezionata per" + firstParamString + "!"
                ' Hex prints uppercase without padding. Example: index 15 and count 4 print "0x10
                ' a 0x13".
                devInFeildConfigString = "Il parametro " + Chr(34) + "Primo Indirizzo Da Instradare" + Chr(34) + " blocca gli indirizzi da 0x" + Hex(cmbParam1Ch1.SelectedIndex + 1) + " a  0x" + Hex(cmbParam1Ch1.SelectedIndex + 1 + cmbParam2Ch1.SelectedValue - 1) + "."
                ' With secondParamString "3" this reports the blocked group range as 0x30 to 0x3F.
                thirdParamString = "La famiglia per " + firstParamString + " (0x□" + secondParamString + ") si sovrappone con gli indirizzi di gruppo da 0x" + secondParamString + "0 a 0x" + secondParamString + "F " + " e non può pertanto essere scelta."
                customMessageBoxInstance.configureCustomMessageBox(errorMessageString.ToUpper, "", "", devInFeildConfigString.ToUpper, thirdParamString.ToUpper, False, True, False, "", "OK", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.White, Color.White, Nothing, AddressOf checkProgramDataMessageBoxButton2_Click, Nothing, New Font("Arial", 13, FontStyle.Bold, GraphicsUnit.Point), Nothing, Nothing, New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point), New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point))
                customMessageBoxInstance.ShowDialog()
                Exit Sub
            ElseIf retval = 4 Then
                errorMessageString = "Impossibile applicare la configurazione selezionata"
                devInFeildConfigString = "Con la configurazione impostata almeno un dispositivo ha indirizzo associato superiore all'ultimo indirizzo valido"
                thirdParamString = "pari a 0xEF"
                customMessageBoxInstance.configureCustomMessageBox(errorMessageString.ToUpper, "", "", devInFeildConfigString.ToUpper, thirdParamString.ToUpper, False, True, False, "", "OK", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.White, Color.White, Nothing, AddressOf checkProgramDataMessageBoxButton2_Click, Nothing, New Font("Arial", 13, FontStyle.Bold, GraphicsUnit.Point), Nothing, Nothing, New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point), New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point))
                customMessageBoxInstance.ShowDialog()
                Exit Sub
            ElseIf retval = 7 Or retval = 9 Then
                errorMessageString = "Impossibile applicare la configurazione selezionata"
                devInFeildConfigString = "Gli indirizzi di famiglia impostati per gruppi e scene si sovrappongono"
                fifthParamString = ""
                customMessageBoxInstance.configureCustomMessageBox(errorMessageString.ToUpper, "", "", devInFeildConfigString.ToUpper, fifthParamString.ToUpper, False, True, False, "", "OK", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.White, Color.White, Nothing, AddressOf checkProgramDataMessageBoxButton2_Click, Nothing, New Font("Arial", 13, FontStyle.Bold, GraphicsUnit.Point), Nothing, Nothing, New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point), New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point))
                customMessageBoxInstance.ShowDialog()
                Exit Sub
            Else
                programHandle()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Dispatches validation by UABC code. Only "0044" has checks; every other device gets
    ''' UInteger.MaxValue, which btnProgram_Click treats as "go ahead".
    ''' </summary>
    Public Function chekProgramValues() As UInteger
        Dim UABCString As String
        Dim retVal As UInteger
        retVal = UInteger.MaxValue
        UABCString = frmMainMDI.getUABC()
        If UABCString = "0044" Then
            Return (checkABLIGHT2ProgramValues())
        End If
        Return retVal
    End Function

    ''' <summary>
    ''' Returns the code of the first failed check in a fixed order, so an earlier failure hides
    ''' later ones: 1 end address, 2 function, 3 start address, 4 address count, 5 to 7 routine
    ''' family, 8 to 10 scene family, 11 parameter 5, and 0 when all pass.
    ''' </summary>
    Public Function checkABLIGHT2ProgramValues() As UInteger
        Dim startAdd As Int16
        Dim FirstFunctionAddr As Int16
        Dim endAdd As Int16
        Dim addFunc As Int16
        Dim firstRoutineAddr As Int16
        Dim lastRoutineAddr As Int16
        Dim firstSceneAddr As Int16
        Dim lastSceneAddrr As Int16
        Dim function_max_val As Int16
        Dim broadcast_codes_font As Int16
        Dim address_max_val As Int16
        Dim max_addresses_num As Int16

        ' Bounds used below: 0xEF (239) is the last usable address, 0xFE the highest family code
        ' and 64 the largest address block.
        address_max_val = &HEF
        broadcast_codes_font = &HFE
        function_max_val = 1
        max_addresses_num = 64
        firstRoutineAddr = 0 'decimal
        lastRoutineAddr = 0  'decimal
        firstSceneAddr = 0
        lastSceneAddrr = 0
        startAdd = 0
        FirstFunctionAddr = 0
        endAdd = 0
        addFunc = 0

        ' The block runs from startAdd to FirstFunctionAddr. Despite its name, FirstFunctionAddr
        ' holds the block's last address. Example: start 0x35 with count 4 gives 0x38.
        startAdd = cmbParam1Ch1.SelectedValue
        FirstFunctionAddr = cmbParam1Ch1.SelectedValue + (cmbParam2Ch1.SelectedValue - 1)

        ' The low nibble of the family code selects a 16-address window. Example: family 0xF3
        ' gives 0x30 to 0x3F. The shift result is at most 0xF0, so CByte cannot overflow.
        firstRoutineAddr = CByte((cmbParam3Ch1.SelectedValue And &HF) << 4)
        lastRoutineAddr = firstRoutineAddr + 15

        firstSceneAddr = CByte((cmbParam4Ch1.SelectedValue And &HF) << 4)
        lastSceneAddrr = firstSceneAddr + 15

        addFunc = cmbFunzioneCh1.SelectedValue
        ' The end address is assembled from a high nibble and a low nibble. Example: H=0xE, L=0xF
        ' gives 0xEF (239), the largest value accepted.
        endAdd = (AddHCh1.Value << 4) Or AddLCh1.Value

        If endAdd = 0 OrElse endAdd > 239 Then
            Return 1
        End If

        ' With function_max_val at 1, only function value 1 passes.
        If addFunc = 0 OrElse addFunc > function_max_val Then
            Return 2
        End If
        ' The lower bound reuses function_max_val, so the start address must lie in 1..0xEF.
        If startAdd < function_max_val OrElse startAdd > address_max_val Then
            Return 3
        End If
        ' The count must be 1..64, and the block's last address (start + count - 1) must not pass
        ' 0xEF. Example: start 0xE0 with count 16 ends at 0xEF and passes; count 17 returns 4.
        If cmbParam2Ch1.SelectedValue <= 0 OrElse cmbParam2Ch1.SelectedValue > max_addresses_num OrElse cmbParam2Ch1.SelectedValue + cmbParam1Ch1.SelectedValue - 1 > address_max_val Then
            Return 4
        End If

        ' A family value of 0 skips all routine checks; otherwise it must lie in 0xF0..0xFE and
        ' differ from the scene family.
        If cmbParam3Ch1.SelectedValue <> 0 Then
            If cmbParam3Ch1.SelectedValue < &HF0 OrElse cmbParam3Ch1.SelectedValue > broadcast_codes_font Then
                Return 6
            End If
            If cmbParam3Ch1.SelectedValue = cmbParam4Ch1.SelectedValue Then
                Return 7
            End If
            ' Standard interval-overlap test between the address block and the routine window.
            ' Example: block 0x35 to 0x38 against 0x30 to 0x3F overlaps, so 5 is returned.
            If FirstFunctionAddr >= firstRoutineAddr AndAlso startAdd <= lastRoutineAddr Then
                Return 5
            End If
        End If

        ' The scene family uses the same rules as the routine family, with codes 8, 9 and 10.
        If cmbParam4Ch1.SelectedValue <> 0 Then
            If cmbParam4Ch1.SelectedValue < &HF0 OrElse cmbParam4Ch1.SelectedValue > broadcast_codes_font Then
                Return 8
            End If
            If cmbParam4Ch1.SelectedValue = cmbParam3Ch1.SelectedValue Then
                Return 9
            End If
            If FirstFunctionAddr >= firstSceneAddr AndAlso startAdd <= lastSceneAddrr Then
                Return 10
            End If
        End If

        ' Parameter 5 accepts only 0 or 10.
        If cmbParam5Ch1.SelectedValue <> 0 AndAlso cmbParam5Ch1.SelectedValue <> 10 Then
            Return 11
        End If

        Return (0)
    End Function

    ''' <summary>
    ''' Callback for the single OK button of the validation messages; it only closes the box,
    ''' leaving the settings unchanged for editing.
    ''' </summary>
    Private Sub checkProgramDataMessageBoxButton2_Click()
        customMessageBoxInstance.Hide()
    End Sub
    ''' <summary>
    ''' Confirmation "Si" callback: it closes the box before programming, so programHandle runs with
    ''' the dialog already hidden.
    ''' </summary>
    Private Sub preseIotCustomMessageButton1_Click()
        customMessageBoxInstance.Hide()
        programHandle()
    End Sub

    ''' <summary>
    ''' Confirmation "No" callback: it closes the box without programming.
    ''' </summary>
    Private Sub preseIotCustomMessageButton3_Click()
        customMessageBoxInstance.Hide()
    End Sub

End Class
