' Lists the device panels of the qPannelli table in a grid and copies the selected row into the
' shared details form on frmMainMDI. Load fills the tables, records the panel count in
' frmMainMDI.sManagedDevices and groups the eight per-channel controls of each kind into
' collections. A double-click prepares the programming group and the UID and sub-index fields for
' the row's hex device code. A selection change retitles tabs, hides the image table, fills the
' detail labels and picture, and, for some codes, asks the details form to load its defaults.
Imports System.Net.Mime.MediaTypeNames

Partial Public Class frmModules
    Inherits Form

    ''' <summary>
    ''' Refills qPannelli and returns the number of rows the binding source exposes after the
    ''' refill, which is the same count Load stores as sManagedDevices.
    ''' </summary>
    Public Function loadPannelli() As Integer
        QPannelliTableAdapter.Fill(AveBus.qPannelli)

        Return QPannelliBindingSource.Count
    End Function

    ''' <summary>
    ''' Runs every time the form becomes active, not only the first time, so bLoaded is true from
    ''' the first activation onward.
    ''' </summary>
    Private Sub frmModules_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        bLoaded = True

    End Sub

    Private Sub frmModules_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the table fills and the count are guarded. On failure a message is shown and Load
        ' carries on, so the control collections are still built and sManagedDevices keeps its
        ' earlier value.
        Try
            Me.TipoDispositiviTableAdapter.Fill(Me.AveBus.TipoDispositivi)
            Me.QPannelliTableAdapter.Fill(Me.AveBus.qPannelli)



            frmMainMDI.sManagedDevices = QPannelliBindingSource.Count

        Catch ex As Exception
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25), frmMainMDI.getLanguageText(37) & " " & frmMainMDI.getLanguageText(24) & " " & ex.Message.ToString, My.Resources.iCancel, False, False)
        End Try

        ' Each collection gets its controls added without a key, in channel order 1 to 8, so a
        ' control is reached by its position and that position matches its channel number.
        Me.addLColl.Add(Me.AddLCh1, Nothing)
        Me.addLColl.Add(Me.AddLCh2, Nothing)
        Me.addLColl.Add(Me.AddLCh3, Nothing)
        Me.addLColl.Add(Me.AddLCh4, Nothing)
        Me.addLColl.Add(Me.AddLCh5, Nothing)
        Me.addLColl.Add(Me.AddLCh6, Nothing)
        Me.addLColl.Add(Me.AddLCh7, Nothing)
        Me.addLColl.Add(Me.AddLCh8, Nothing)

        Me.addHColl.Add(Me.AddHCh1, Nothing)
        Me.addHColl.Add(Me.AddHCh2, Nothing)
        Me.addHColl.Add(Me.AddHCh3, Nothing)
        Me.addHColl.Add(Me.AddHCh4, Nothing)
        Me.addHColl.Add(Me.AddHCh5, Nothing)
        Me.addHColl.Add(Me.AddHCh6, Nothing)
        Me.addHColl.Add(Me.AddHCh7, Nothing)
        Me.addHColl.Add(Me.AddHCh8, Nothing)

        Me.lblWarningColl.Add(Me.lblWarningCh1, Nothing)
        Me.lblWarningColl.Add(Me.lblWarningCh2, Nothing)
        Me.lblWarningColl.Add(Me.lblWarningCh3, Nothing)
        Me.lblWarningColl.Add(Me.lblWarningCh4, Nothing)
        Me.lblWarningColl.Add(Me.lblWarningCh5, Nothing)
        Me.lblWarningColl.Add(Me.lblWarningCh6, Nothing)
        Me.lblWarningColl.Add(Me.lblWarningCh7, Nothing)
        Me.lblWarningColl.Add(Me.lblWarningCh8, Nothing)

        Me.chkBroadColl.Add(Me.chkBroadCh1, Nothing)
        Me.chkBroadColl.Add(Me.chkBroadCh2, Nothing)
        Me.chkBroadColl.Add(Me.chkBroadCh3, Nothing)
        Me.chkBroadColl.Add(Me.chkBroadCh4, Nothing)
        Me.chkBroadColl.Add(Me.chkBroadCh5, Nothing)
        Me.chkBroadColl.Add(Me.chkBroadCh6, Nothing)
        Me.chkBroadColl.Add(Me.chkBroadCh7, Nothing)
        Me.chkBroadColl.Add(Me.chkBroadCh8, Nothing)

        Me.chkNoFunColl.Add(Me.chkNoFunzioni1, Nothing)
        Me.chkNoFunColl.Add(Me.chkNoFunzioni2, Nothing)
        Me.chkNoFunColl.Add(Me.chkNoFunzioni3, Nothing)
        Me.chkNoFunColl.Add(Me.chkNoFunzioni4, Nothing)
        Me.chkNoFunColl.Add(Me.chkNoFunzioni5, Nothing)
        Me.chkNoFunColl.Add(Me.chkNoFunzioni6, Nothing)
        Me.chkNoFunColl.Add(Me.chkNoFunzioni7, Nothing)
        Me.chkNoFunColl.Add(Me.chkNoFunzioni8, Nothing)

        Me.loadTooltips()

        Me.lblBtnProgram.Text = frmMainMDI.getLanguageText(33)
        ' A single message box instance is made per load and kept hidden until it is needed.
        Me.customMessageBoxInstance = New frmCustomMessageBox

        customMessageBoxInstance.Visible = False

    End Sub

    Private Sub dgwPanels_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgwPanels.CellMouseDoubleClick
        ' The hex device code of the clicked row decides below which UID and sub-index controls
        ' the details form enables.
        Dim codiceUABbc As String = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        Me.grpProgrammazione.Text = frmMainMDI.getLanguageText(36) & " " & dgwPanels.CurrentRow.Cells("CodiceAVE").FormattedValue.ToString

        ' The Program button stays disabled while lblBtnProgram, whose text was set in Load, is
        ' shown in its place.
        Me.btnProgram.Enabled = False
        Me.lblBtnProgram.Visible = True

        frmMainMDI.caricaValori(0)
        Me.bLoaded = True
        loadMode = PageLoadDirection.DG2LV

        ' Language numbers start at 1 while the sLingua rows start at 0, so language 1 reads row
        ' 0, entry 543.
        frmMainMDI.details.lblUid.Text = frmMainMDI.sLingua(frmMainMDI.iLanguage - 1, 543)
        btnProgram.ForeColor = Color.Aqua
        btnProgram.Image = My.Resources.Program2

        frmMainMDI.routine.btnRoutineCommand.ForeColor = Color.Aqua
        frmMainMDI.routine.btnRoutineCommand.Image = My.Resources.Program2

        frmMainMDI.iotEconomizer.btn53ECO11WCommand.ForeColor = Color.LimeGreen
        frmMainMDI.iotEconomizer.btn53ECO11WCommand.Image = My.Resources.Program2

        ' The sub-index list is only checked for codes that are also in the UID list. Codes 0028
        ' and 0029 start at sub-index 1 with at most 4. For any other code these controls are left
        ' as they were.
        If (frmMainMDI.uidDeviceUabcCodes.Contains(codiceUABbc)) Then
            frmMainMDI.details.txbUid.Enabled = True
            If (frmMainMDI.subIdxDeviceUabcCodes.Contains(codiceUABbc)) Then
                frmMainMDI.details.txbSubIdx.Visible = True
                frmMainMDI.details.lblSubIdx.Visible = True
                If (codiceUABbc = "0028" Or codiceUABbc = "0029") Then
                    frmMainMDI.details.txbSubIdx.Value = 1
                    frmMainMDI.details.txbSubIdx.Maximum = 4

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The code is read from the grid of the form passed in, but only this form's combo boxes
    ''' change. Code 0039 leaves the Enabled state as it was, while 0422 and 0823 force index 0 and
    ''' lock both combos. Every other code unlocks them again.
    ''' </summary>
    Public Sub loadDefaultValues(modules As frmModules)
        Dim codiceUABbc As String = modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        If (codiceUABbc = "0039") Then
            cmbParam1Ch1.SelectedIndex = 5 ' Code
            cmbParam2Ch1.SelectedIndex = 0 'Behavior

        ElseIf (codiceUABbc = "0422" Or codiceUABbc = "0823") Then

            cmbParam1Ch1.SelectedIndex = 0 ' 00
            cmbParam6Ch1.SelectedIndex = 0 ' 00
            cmbParam1Ch1.Enabled = False
            cmbParam6Ch1.Enabled = False
        Else
            cmbParam1Ch1.Enabled = True
            cmbParam6Ch1.Enabled = True

        End If

    End Sub

    Public Sub dgwPanels_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgwPanels.SelectionChanged
        ' These checks use the device code of the newly selected row; when there is no current
        ' row they fall back to the code already shown in lblUABC.
        Dim sNewUABC As String = frmMainMDI.details.lblUABC.Text
        If IsNothing(Me.dgwPanels.CurrentRow) = False Then sNewUABC = Me.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        ' Devices 8015, 0413 and 8409 get tabs 1 to 6 titled with text 35 plus the number, for
        ' example "<text 35> 3", and their group captions reset. This is written through
        ' globalForm.modules, not Me.
        If sNewUABC = "8015" Or sNewUABC = "0413" Or sNewUABC = "8409" Then
            globalForm.modules.TabPage1.Text = frmMainMDI.getLanguageText(35) & " " & "1"
            globalForm.modules.TabPage2.Text = frmMainMDI.getLanguageText(35) & " " & "2"
            globalForm.modules.TabPage3.Text = frmMainMDI.getLanguageText(35) & " " & "3"
            globalForm.modules.TabPage4.Text = frmMainMDI.getLanguageText(35) & " " & "4"
            globalForm.modules.TabPage5.Text = frmMainMDI.getLanguageText(35) & " " & "5"
            globalForm.modules.TabPage6.Text = frmMainMDI.getLanguageText(35) & " " & "6"

            globalForm.modules.grpFunzioni1.Text = frmMainMDI.getLanguageText(28)
            globalForm.modules.grpAddress1.Text = frmMainMDI.getLanguageText(26)

            globalForm.modules.grpFunzioni2.Text = frmMainMDI.getLanguageText(28)
            globalForm.modules.grpAddress2.Text = frmMainMDI.getLanguageText(26)

            globalForm.modules.grpFunzioni3.Text = frmMainMDI.getLanguageText(28)
            globalForm.modules.grpAddress3.Text = frmMainMDI.getLanguageText(26)

            globalForm.modules.grpFunzioni4.Text = frmMainMDI.getLanguageText(28)
            globalForm.modules.grpAddress4.Text = frmMainMDI.getLanguageText(26)

            globalForm.modules.grpFunzioni5.Text = frmMainMDI.getLanguageText(28)
            globalForm.modules.grpAddress5.Text = frmMainMDI.getLanguageText(26)

            globalForm.modules.grpFunzioni6.Text = frmMainMDI.getLanguageText(28)
            globalForm.modules.grpAddress6.Text = frmMainMDI.getLanguageText(26)


        End If

        ' Handling la visibility delle immagini nella tabella delle imgmini

        If Not (sNewUABC = "0425" Or sNewUABC = "0424" Or sNewUABC = "0042" Or sNewUABC = "0043") Then
            ' Only codes 0425, 0424, 0042 and 0043 leave the image table as it was. Every other
            ' code hides both the panel and the table.
            frmMainMDI.DeviceImageTable.pnlImageABT4R2.Visible = False
            frmMainMDI.DeviceImageTable.Hide()

        End If

        ' The details form is shown only when neither the guided nor the simplified programming
        ' form exists.
        If (globalForm.progGuidata Is Nothing And globalForm.progSemplificata Is Nothing) Then
            frmMainMDI.details.Visible = True
        End If

        If IsNothing(Me.dgwPanels.CurrentRow) = False Then

            Dim nAvebusUID As String = Me.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString

            Try
                ' The file named in the Immagine cell is looked for under the resources folder of
                ' the application directory. Any load failure, such as a missing file or an empty
                ' name, falls back to NoPhotoAvail.
                frmMainMDI.details.pboxImage.Load(My.Application.Info.DirectoryPath & "\resources\" & Me.dgwPanels.CurrentRow.Cells("Immagine").FormattedValue.ToString)

            Catch ex As Exception
                frmMainMDI.details.pboxImage.Image = My.Resources.NoPhotoAvail

            End Try

            ' The language number picks the localized columns. For example, language 2 reads
            ' PannelloL2 and TipoDescL2.
            Dim language As Integer = frmMainMDI.getLanguage

            frmMainMDI.details.lblDescription.Text = Me.dgwPanels.CurrentRow.Cells("PannelloL" & language).FormattedValue.ToString
            frmMainMDI.details.lblTipoDesc.Text = Me.dgwPanels.CurrentRow.Cells("TipoDescL" & language).FormattedValue.ToString
            ' Storing the code here lets a later selection change with no current row fall back to
            ' this device's code.
            frmMainMDI.details.lblUABC.Text = Me.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
            frmMainMDI.details.lblTypeVal.Text = Me.dgwPanels.CurrentRow.Cells("TipoPannHex").FormattedValue.ToString
            frmMainMDI.details.lblCanali.Text = Me.dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString
            frmMainMDI.details.lblFunzioni.Text = Me.dgwPanels.CurrentRow.Cells("NrFunzioni").FormattedValue.ToString
            frmMainMDI.details.lblParametri.Text = Me.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString

            frmMainMDI.details.lblDispositivo.Text = Me.dgwPanels.CurrentRow.Cells("CodiceAVE").FormattedValue.ToString
            frmMainMDI.details.txbUid.ForeColor = Color.Gold

            ' For codes 0021, 003A, 003D and 003B the details form's own loadDefaultValues is
            ' called with this form.
            If (dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "0021" Or dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "003A" Or dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "003D" Or dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "003B") Then
                frmMainMDI.details.loadDefaultValues(Me)

            End If
        End If


    End Sub


End Class
