' Lists the device types and panels and lets the user pick one to program, feeding the shared
' details form and other forms under frmMainMDI. Load fills both tables and puts each channel's
' eight controls into collections in channel order. SelectionChanged copies the selected row's
' fields into frmMainMDI.details and retitles the channel tabs. A double click then sets up
' programming mode for that row. Several steps go through lblUABC on the details form, so which
' device code is current depends on the order of these events.
Imports GarnoBex
Imports System.Drawing.Drawing2D

Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills qPannelli and returns the binding source's row count after the refill, so callers
    ''' get the number of panels now listed.
    ''' </summary>
    Public Function loadPannelli() As Integer
        Me.QPannelliTableAdapter.Fill(Me.AveBus.qPannelli)

        Return Me.QPannelliBindingSource.Count
    End Function
    Private Sub frmModules_Activated(sender As Object, e As EventArgs)
        ' Sets bLoaded each time the form is activated, matching the flag the double-click handler
        ' sets.
        bLoaded = True
    End Sub
    Private Sub frmModules_Load(sender As Object, e As EventArgs)
        ' If either fill throws, a message built from language texts and the exception message is
        ' shown. sManagedDevices keeps its previous value, and the rest of Load still runs.
        Try
            Me.TipoDispositiviTableAdapter.Fill(Me.AveBus.TipoDispositivi)

            Me.QPannelliTableAdapter.Fill(Me.AveBus.qPannelli)

            frmMainMDI.sManagedDevices = Me.QPannelliBindingSource.Count

        Catch ex As Exception
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(37, 255) & " " & frmMainMDI.getLanguageText(24, 255) & " " & ex.Message.ToString, My.Resources.iCancel, False, False)
        End Try


        ' Each collection is filled in channel order, so index 0 is channel 1 and index 7 is
        ' channel 8. Code that indexes these collections by channel relies on this order.
        addLColl.Add(Me.AddLCh1)
        addLColl.Add(Me.AddLCh2)
        addLColl.Add(Me.AddLCh3)
        addLColl.Add(Me.AddLCh4)
        addLColl.Add(Me.AddLCh5)
        addLColl.Add(Me.AddLCh6)
        addLColl.Add(Me.AddLCh7)
        addLColl.Add(Me.AddLCh8)

        addHColl.Add(Me.AddHCh1)
        addHColl.Add(Me.AddHCh2)
        addHColl.Add(Me.AddHCh3)
        addHColl.Add(Me.AddHCh4)
        addHColl.Add(Me.AddHCh5)
        addHColl.Add(Me.AddHCh6)
        addHColl.Add(Me.AddHCh7)
        addHColl.Add(Me.AddHCh8)

        lblWarningColl.Add(Me.lblWarningCh1)
        lblWarningColl.Add(Me.lblWarningCh2)
        lblWarningColl.Add(Me.lblWarningCh3)
        lblWarningColl.Add(Me.lblWarningCh4)
        lblWarningColl.Add(Me.lblWarningCh5)
        lblWarningColl.Add(Me.lblWarningCh6)
        lblWarningColl.Add(Me.lblWarningCh7)
        lblWarningColl.Add(Me.lblWarningCh8)

        chkBroadColl.Add(Me.chkBroadCh1)
        chkBroadColl.Add(Me.chkBroadCh2)
        chkBroadColl.Add(Me.chkBroadCh3)
        chkBroadColl.Add(Me.chkBroadCh4)
        chkBroadColl.Add(Me.chkBroadCh5)
        chkBroadColl.Add(Me.chkBroadCh6)
        chkBroadColl.Add(Me.chkBroadCh7)
        chkBroadColl.Add(Me.chkBroadCh8)

        chkNoFunColl.Add(Me.chkNoFunzioni1)
        chkNoFunColl.Add(Me.chkNoFunzioni2)
        chkNoFunColl.Add(Me.chkNoFunzioni3)
        chkNoFunColl.Add(Me.chkNoFunzioni4)
        chkNoFunColl.Add(Me.chkNoFunzioni5)
        chkNoFunColl.Add(Me.chkNoFunzioni6)
        chkNoFunColl.Add(Me.chkNoFunzioni7)
        chkNoFunColl.Add(Me.chkNoFunzioni8)

        loadTooltips()

        lblBtnProgram.Text = frmMainMDI.getLanguageText(33, 255)

        ' The custom message box is created once here and kept hidden until it is needed.
        customMessageBoxInstance = New frmCustomMessageBox
        customMessageBoxInstance.Visible = False

    End Sub
    Private Sub dgwPanels_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs)
        ' Reads the selected row's code, so a row must be current when the grid is double-clicked.
        Dim CodAveHex$ = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString

        grpProgrammazione.Text = frmMainMDI.getLanguageText(36, 255) & " " & dgwPanels.CurrentRow.Cells("CodiceAVE").FormattedValue.ToString
        ' The program button stays disabled while lblBtnProgram is shown, and the group caption
        ' names the chosen device.
        btnProgram.Enabled = False
        lblBtnProgram.Visible = True

        ' Resets the main form's values and marks the form loaded in mode 0 before the command
        ' buttons on the routine and economizer forms are restyled.
        frmMainMDI.caricaValori(0, -1)
        bLoaded = True
        loadMode = 0
        frmMainMDI.details.lblUid.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 543)
        btnProgram.ForeColor = Color.Aqua
        btnProgram.Image = My.Resources.Program2

        frmMainMDI.routine.btnRoutineCommand.ForeColor = Color.Aqua
        frmMainMDI.routine.btnRoutineCommand.Image = My.Resources.Program2

        frmMainMDI.iotEconomizer.btn53ECO11WCommand.ForeColor = Color.LimeGreen
        frmMainMDI.iotEconomizer.btn53ECO11WCommand.Image = My.Resources.Program2

        ' txbUid is enabled only for codes in uidDeviceUabcCodes. The sub-index controls appear
        ' only if the code is also in subIdxDeviceUabcCodes. This branch never disables or hides
        ' them, so they keep whatever state they already had.
        If frmMainMDI.uidDeviceUabcCodes.Contains(CodAveHex) Then
            frmMainMDI.details.txbUid.Enabled = True
            If frmMainMDI.subIdxDeviceUabcCodes.Contains(CodAveHex) Then
                frmMainMDI.details.txbSubIdx.Visible = True
                frmMainMDI.details.lblSubIdx.Visible = True
                ' For 0028 and 0029 the sub-index starts at 1 with an upper bound of 4. Other
                ' codes in the sub-index list keep their current value and bound.
                If CodAveHex = "0028" Or CodAveHex = "0029" Then
                    frmMainMDI.details.txbSubIdx.Value = 1
                    frmMainMDI.details.txbSubIdx.Maximum = 4
                End If
            End If
        End If
    End Sub

    Public Sub loadDefaultValues(modules As frmModules)
        ' The code is read from the grid of the form passed in, but the combo boxes changed are
        ' this instance's.
        Dim CodAve As String = modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        ' Example: with code 0039, Param1 of channel 1 goes to index 5 and Param2 to index 0, and
        ' Enabled is left as it was. With 0422 or 0823, Param1 and Param6 are forced to index 0
        ' and locked. Any other code unlocks them and leaves their selections unchanged.
        Select Case CodAve
            Case "0039"
                cmbParam1Ch1.SelectedIndex() = 5
                cmbParam2Ch1.SelectedIndex() = 0
            Case "0422", "0823"

                cmbParam1Ch1.SelectedIndex() = 0
                cmbParam6Ch1.SelectedIndex() = 0
                cmbParam1Ch1.Enabled = False
                cmbParam6Ch1.Enabled = False
            Case Else
                cmbParam1Ch1.Enabled = True
                cmbParam6Ch1.Enabled = True
        End Select


    End Sub
    ''' <summary>
    ''' NoInlining and NoOptimization keep the JIT from inlining or optimizing this handler.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Sub dgwPanels_SelectionChanged(sender As Object, e As EventArgs)

        Dim iAuxType As Integer
        Dim cell As String

        ' When a row is selected, lblUABC is set from it first, so the captions follow the newly
        ' selected device.
        If Not IsNothing(dgwPanels.CurrentRow) Then frmMainMDI.details.lblUABC.Text = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        ' With no current row, lblUABC keeps the previous device's code, so these tests use that
        ' older value. Any of the six codes retitles all six tabs and their function and address
        ' groups. For other codes the captions are left as they were.
        If frmMainMDI.details.lblUABC.Text = "8015" Or
                                frmMainMDI.details.lblUABC.Text = "0413" Or
                                frmMainMDI.details.lblUABC.Text = "0813" Or
                                frmMainMDI.details.lblUABC.Text = "8409" Or
                                frmMainMDI.details.lblUABC.Text = "8415" Or
                                frmMainMDI.details.lblUABC.Text = "8C09" Then

            ' The captions are written on the modules form held in MyGlobalVariables.globalForm,
            ' not through Me.
            Global.VALLATO.MyGlobalVariables.globalForm.modules.TabPage1.Text = frmMainMDI.getLanguageText(35, 255) & " 1"
            Global.VALLATO.MyGlobalVariables.globalForm.modules.TabPage2.Text = frmMainMDI.getLanguageText(35, 255) & " 2"
            Global.VALLATO.MyGlobalVariables.globalForm.modules.TabPage3.Text = frmMainMDI.getLanguageText(35, 255) & " 3"
            Global.VALLATO.MyGlobalVariables.globalForm.modules.TabPage4.Text = frmMainMDI.getLanguageText(35, 255) & " 4"
            Global.VALLATO.MyGlobalVariables.globalForm.modules.TabPage5.Text = frmMainMDI.getLanguageText(35, 255) & " 5"
            Global.VALLATO.MyGlobalVariables.globalForm.modules.TabPage6.Text = frmMainMDI.getLanguageText(35, 255) & " 6"

            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpFunzioni1.Text = frmMainMDI.getLanguageText(28, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpAddress1.Text = frmMainMDI.getLanguageText(26, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpFunzioni2.Text = frmMainMDI.getLanguageText(28, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpAddress2.Text = frmMainMDI.getLanguageText(26, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpFunzioni3.Text = frmMainMDI.getLanguageText(28, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpAddress3.Text = frmMainMDI.getLanguageText(26, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpFunzioni4.Text = frmMainMDI.getLanguageText(28, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpAddress4.Text = frmMainMDI.getLanguageText(26, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpFunzioni5.Text = frmMainMDI.getLanguageText(28, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpAddress5.Text = frmMainMDI.getLanguageText(26, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpFunzioni6.Text = frmMainMDI.getLanguageText(28, 255)
            Global.VALLATO.MyGlobalVariables.globalForm.modules.grpAddress6.Text = frmMainMDI.getLanguageText(26, 255)

        End If

        ' Like the caption block above, this reads the selected device code. The image table is
        ' hidden unless that code is 0425, 0424, 0042 or 0043.
        If (frmMainMDI.details.lblUABC.Text <> "0425" And
            frmMainMDI.details.lblUABC.Text <> "0424" And
                                frmMainMDI.details.lblUABC.Text <> "0042" And
                                frmMainMDI.details.lblUABC.Text <> "0043") Then
            frmMainMDI.DeviceImageTable.pnlImageABT4R2.Visible = False
            frmMainMDI.DeviceImageTable.Hide()
        End If

        ' The details form is shown only when both progGuidata and progSemplificata are Nothing.
        ' VB's And evaluates both sides.
        If MyGlobalVariables.globalForm.progGuidata Is Nothing And MyGlobalVariables.globalForm.progSemplificata Is Nothing Then
            frmMainMDI.details.Visible = True
        End If

        If Not IsNothing(dgwPanels.CurrentRow) Then
            'copy to panel details
            cell = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString

            Try
                ' The image file name comes from the Immagine column and is read from the
                ' resources folder under the application directory. Any load failure shows the
                ' NoPhotoAvail image instead.
                frmMainMDI.details.pboxImage.Load(My.Application.Info.DirectoryPath & "\resources\" & dgwPanels.CurrentRow.Cells("Immagine").FormattedValue.ToString)
            Catch ex As Exception
                frmMainMDI.details.pboxImage.Image = My.Resources.NoPhotoAvail
            End Try

            ' The language number picks the column suffix. For example, language 2 reads
            ' PannelloL2 and TipoDescL2.
            iAuxType = CInt(frmMainMDI.getLanguage)

            frmMainMDI.details.lblDescription.Text = dgwPanels.CurrentRow.Cells("PannelloL" & iAuxType).FormattedValue.ToString
            frmMainMDI.details.lblTipoDesc.Text = dgwPanels.CurrentRow.Cells("TipoDescL" & iAuxType).FormattedValue.ToString
            frmMainMDI.details.lblUABC.Text = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
            frmMainMDI.details.lblTypeVal.Text = dgwPanels.CurrentRow.Cells("TipoPannHex").FormattedValue.ToString
            frmMainMDI.details.lblCanali.Text = dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString
            frmMainMDI.details.lblFunzioni.Text = dgwPanels.CurrentRow.Cells("NrFunzioni").FormattedValue.ToString
            frmMainMDI.details.lblParametri.Text = dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString

            frmMainMDI.details.lblDispositivo.Text = dgwPanels.CurrentRow.Cells("CodiceAVE").FormattedValue.ToString
            'default value reset
            frmMainMDI.details.txbUid.ForeColor = Color.Gold

            ' Only these four codes call the details form's own loadDefaultValues. Me is passed so
            ' that it reads the current row of this grid.
            If dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "0021" Or
            dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "003A" Or
            dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "003D" Or
                dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "003B" Then
                frmMainMDI.details.loadDefaultValues(Me)
            End If

        End If

    End Sub

End Class
