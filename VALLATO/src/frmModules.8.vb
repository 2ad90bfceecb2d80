' Binds the module form's function and parameter combo boxes to filtered views of the main form's
' tables, and handles selection changes on the first parameter combo of channels 1 and 2. Each
' handler branches on the code returned by frmMainMDI.getUABC. For some codes it enables, disables
' or resets dependent combos, or switches which voltage group the details form shows. For others
' it calls one of three coefficient routines, which map combo indexes to a number on
' frmMainMDI.details and then call a method there. The offline programming button first shows the
' offline form, and a later click while that form is visible disables the button and raises a flag
' on the main form.
Imports LibScralb
Imports LibScralb.ScralbParser
Imports LibScralb.ScralbParser.PatternMatching
Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

#Region "localVariables"
#End Region
    ''' <summary>
    ''' Builds a view over frmMainMDI.myDBf holding only the rows of one panel, sorted by ID, and
    ''' binds it to the function combo of channel numCanale. The panel number is joined into
    ''' RowFilter without quotes, so NumPannelloFunzioni must be text the filter parser reads as a
    ''' number. The combo is bound to the new view built here, not to the frmMainMDI.dViewFunz entry
    ''' read on the first line.
    ''' </summary>
    Public Sub refillFunzBoxesEvenChan(ByVal numCanale As Integer, ByVal NumPannelloFunzioni As String)

        Dim visua As DataView = frmMainMDI.dViewFunz(numCanale)
        visua = New DataView(frmMainMDI.myDBf)
        visua.RowFilter = "Pannello = " & NumPannelloFunzioni
        visua.Sort = "ID"
        ' Function combos are indexed directly by channel number, unlike comboParams, which holds
        ' six combos per channel.
        Dim comboboxPtr As ComboBox = frmMainMDI.comboFunzioni(numCanale)
        comboboxPtr.DataSource = visua
        ' The display column is chosen by language, e.g. with iLanguage = 2 the combo shows column
        ' DescrFunzioneL2.
        comboboxPtr.DisplayMember = "DescrFunzioneL" & frmMainMDI.iLanguage
        ' SelectedValue then gives the function code, while the list shows the localized
        ' description.
        comboboxPtr.ValueMember = "CodFunzione"
    End Sub
    ''' <summary>
    ''' Binds the first numParametri parameter combos of channel numCanale to the rows of myDBp for
    ''' the selected panel, as setCanaleNum does: combo j shows Parametro parametroj, with
    ''' ValoreParametro as the selected value. Passing 1 to 6 gives each combo its own list back.
    ''' </summary>
    Public Sub refillParamBoxes(ByVal numCanale As Integer, ByVal numParametri As Integer, ByVal parametro1 As Integer, ByVal parametro2 As Integer, ByVal parametro3 As Integer, ByVal parametro4 As Integer, ByVal parametro5 As Integer, ByVal parametro6 As Integer)

        ' The six arguments go into an array so that the loop can take parameter j as parametri(j
        ' - 1). Values past numParametri are ignored.
        Dim parametri() As Integer = {parametro1, parametro2, parametro3, parametro4, parametro5, parametro6}
        ' numParametri = 0 binds nothing, and a value above 6 would index past the array and throw
        ' IndexOutOfRangeException on the seventh pass.
        For j As Integer = 1 To numParametri
            Dim visua As New DataView(frmMainMDI.myDBp)
            ' The panel comes from the ID cell of dgwPanels' current row, so a panel row must be
            ' current before the call, or CurrentRow is Nothing and this line throws.
            visua.RowFilter = "Pannello = " & dgwPanels.CurrentRow.Cells("ID").FormattedValue.ToString & " AND Parametro = " & parametri(j - 1)
            visua.Sort = "ID"
            ' Six combos per channel in the 1-based collection, e.g. channel 2 uses combos 7 to 12.
            Dim comboboxPtr As ComboBox = frmMainMDI.comboParams((numCanale - 1) * 6 + j)
            comboboxPtr.DataSource = visua
            comboboxPtr.DisplayMember = "DescrParametroL" & frmMainMDI.iLanguage
            comboboxPtr.ValueMember = "ValoreParametro"
            ' Only the combos bound in this loop are enabled, so combos past numParametri keep
            ' whatever state they already had.
            comboboxPtr.Enabled = True
        Next
    End Sub
    ''' <summary>
    ''' getUABC is called again in each ElseIf test, and at most one branch runs per selection
    ''' change. Codes not listed here leave everything unchanged.
    ''' </summary>
    Private Sub cmbParam1Ch1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbParam1Ch1.SelectedIndexChanged
        ' The SelectedItem test skips this branch while channel 1's third combo has no selection,
        ' e.g. before it is bound. Because And does not short-circuit, getUABC is still called
        ' when the code differs.
        If frmMainMDI.getUABC = "0028" And Not IsNothing(cmbParam3Ch1.SelectedItem) Then
            ' Index 4 forces the function combo to its first entry, locks it and unlocks parameter
            ' 3. Indexes 0 to 3 unlock the function combo and reset and lock parameter 3. Indexes
            ' above 4 change nothing.
            If (cmbParam1Ch1.SelectedIndex = 4) Then
                cmbFunzioneCh1.SelectedIndex = 0
                cmbFunzioneCh1.Enabled = False
                cmbParam3Ch1.Enabled = True
            ElseIf (cmbParam1Ch1.SelectedIndex < 4) Then
                cmbFunzioneCh1.Enabled = True
                cmbParam3Ch1.SelectedIndex = 0
                cmbParam3Ch1.Enabled = False
            End If
        ElseIf frmMainMDI.getUABC = "003F" Then
            ' Only index 0 shows grp230v. Every other index, including -1 for no selection, shows
            ' grp115V instead.
            If (cmbParam1Ch1.SelectedIndex = 0) Then
                frmMainMDI.details.grp115V.Visible = False
                frmMainMDI.details.grp230v.Visible = True
            Else
                frmMainMDI.details.grp115V.Visible = True
                frmMainMDI.details.grp230v.Visible = False
            End If
        ElseIf frmMainMDI.getUABC = "003E" Then
            ABR1SSwitchOffPowerCoefCalc()
        ElseIf frmMainMDI.getUABC = "0042" Or frmMainMDI.getUABC = "0043" Then
            ' Only the first two entries trigger a recalculation, which matches the two Param1
            ' indexes that ABM3SSwitchOffPowerCoefCalc reads for code "0043".
            If (cmbParam1Ch1.SelectedIndex = 0 Or cmbParam1Ch1.SelectedIndex = 1) Then
                ABM3SSwitchOffPowerCoefCalc()
            End If
        ElseIf frmMainMDI.getUABC = "002A" Or frmMainMDI.getUABC = "002B" Or frmMainMDI.getUABC = "002C" Then
            ' readerParam1Copy holds the last index recorded here. Going back to index 0 from a
            ' higher recorded index opens a confirmation box instead of recording the new index,
            ' and every other change is recorded directly.
            If readerParam1Copy > 0 And cmbParam1Ch1.SelectedIndex = 0 Then
                Dim boxHandler As New frmCustomMessageBox.ButtonEventHandler(AddressOf readerCustomMessageOkButton_Click)
                Dim cancelEvent As frmCustomMessageBox.ButtonEventHandler = Nothing
                Dim noChangeHandler As New frmCustomMessageBox.ButtonEventHandler(AddressOf readerCustomMessageNoChangeClick)
                ' The labels and texts come from getLanguageText by id, and the three handlers
                ' line up with the "Si", empty and "No" buttons. The middle button gets no
                ' handler, and the same colour is passed for all five colour arguments.
                customMessageBoxInstance.configureCustomMessageBox(frmMainMDI.getLanguageText(782, 255), frmMainMDI.getLanguageText(783, 255), frmMainMDI.getLanguageText(784, 255), "", "", True, False, True, "Si", "", "No", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, boxHandler, cancelEvent, noChangeHandler, Nothing, Nothing, Nothing, Nothing, Nothing)
                ' ShowDialog is modal, so this event handler does not return until the box is
                ' closed.
                customMessageBoxInstance.ShowDialog()
            Else
                readerParam1Copy = cmbParam1Ch1.SelectedIndex
            End If
        ElseIf frmMainMDI.getUABC = "0040" Then
            ABC3SSwitchOffPowerCoefCalc()
        End If
    End Sub
    ''' <summary>
    ''' Sets ABR1SSwitchOffPowerCoef from channel 1 combos. With Param4 at index 0 the value is only
    ''' 15 or 8, chosen by Param1. Otherwise Param5 picks a row of 60, 100, 120, 120, 240, 240,
    ''' halved when Param1 is not at index 0. For example, Param4 = 1, Param1 = 1 and Param5 = 4
    ''' gives 240 / 2 = 120.
    ''' </summary>
    Private Sub ABR1SSwitchOffPowerCoefCalc()
        Dim e As EventArgs = EventArgs.Empty
        If frmMainMDI.modules.cmbParam4Ch1.SelectedIndex = 0 Then
            If cmbParam1Ch1.SelectedIndex = 0 Then
                frmMainMDI.details.ABR1SSwitchOffPowerCoef = 15
            Else
                frmMainMDI.details.ABR1SSwitchOffPowerCoef = 8
            End If
        Else
            If cmbParam1Ch1.SelectedIndex = 0 Then
                ' Case Else covers -1 for no selection and any index above 5, and falls back to
                ' the index 0 value.
                Select Case frmMainMDI.modules.cmbParam5Ch1.SelectedIndex
                    Case Is = 0
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 60
                    Case Is = 1
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 100
                    Case Is = 2
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 120
                    Case Is = 3
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 120
                    Case Is = 4
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 240
                    Case Is = 5
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 240
                    Case Else
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 60
                End Select
            Else
                Select Case frmMainMDI.modules.cmbParam5Ch1.SelectedIndex
                    Case Is = 0
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 30
                    Case Is = 1
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 50
                    Case Is = 2
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 60
                    Case Is = 3
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 60
                    Case Is = 4
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 120
                    Case Is = 5
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 120
                    Case Else
                        frmMainMDI.details.ABR1SSwitchOffPowerCoef = 30
                End Select
            End If
        End If
        ' This is reached on every path, so the details form is called once after each
        ' recalculation.
        frmMainMDI.details.tb53ECOR16AWSwitchOffPowerCall()
    End Sub
    ''' <summary>
    ''' Acts only when the code is "0040". The selected tab of tabCtrl1 chooses the channel whose
    ''' Param1 combo gives the row: tab 0 reads channel 1, tab 1 reads channel 2 and tab 2 reads
    ''' channel 3. cmbEcoVoltage picks the table: index 0 uses 60, 100, 120, 120, 240, 240, and
    ''' index 1 uses half those values. For example, tab 1, voltage index 1 and cmbParam1Ch2 at
    ''' index 2 give 60. It writes ABM3SSwitchOffPowerCoef, the same field
    ''' ABM3SSwitchOffPowerCoefCalc sets.
    ''' </summary>
    Public Sub ABC3SSwitchOffPowerCoefCalc()
        If frmMainMDI.getUABC = "0040" Then
            Select Case frmMainMDI.modules.tabCtrl1.SelectedIndex
                Case Is = 0
                    ' Voltage index 0 selects the full table. The Else below handles only index 1,
                    ' so any other index leaves the coefficient at its previous value.
                    If frmMainMDI.details.cmbEcoVoltage.SelectedIndex = 0 Then
                        Select Case cmbParam1Ch1.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 100
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                        End Select
                    Else
                        If frmMainMDI.details.cmbEcoVoltage.SelectedIndex = 1 Then
                            Select Case cmbParam1Ch1.SelectedIndex
                                Case Is = 0
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                                Case Is = 1
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 50
                                Case Is = 2
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                                Case Is = 3
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                                Case Is = 4
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                                Case Is = 5
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                                Case Else
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                            End Select
                        End If

                    End If
                ' Tab 1 repeats the channel 1 tables, with cmbParam1Ch2 choosing the row.
                Case Is = 1
                    If frmMainMDI.details.cmbEcoVoltage.SelectedIndex = 0 Then
                        Select Case cmbParam1Ch2.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 100
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                        End Select
                    Else
                        If frmMainMDI.details.cmbEcoVoltage.SelectedIndex = 1 Then
                            Select Case cmbParam1Ch2.SelectedIndex
                                Case Is = 0
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                                Case Is = 1
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 50
                                Case Is = 2
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                                Case Is = 3
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                                Case Is = 4
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                                Case Is = 5
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                                Case Else
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                            End Select
                        End If

                    End If
                ' Tab 2 reads cmbParam1Ch3. Any other tab index sets no value.
                Case Is = 2
                    If frmMainMDI.details.cmbEcoVoltage.SelectedIndex = 0 Then
                        Select Case cmbParam1Ch3.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 100
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                        End Select
                    Else
                        If frmMainMDI.details.cmbEcoVoltage.SelectedIndex = 1 Then
                            Select Case cmbParam1Ch3.SelectedIndex
                                Case Is = 0
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                                Case Is = 1
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 50
                                Case Is = 2
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                                Case Is = 3
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                                Case Is = 4
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                                Case Is = 5
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                                Case Else
                                    frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                            End Select
                        End If
                    End If
            End Select
        End If
        ' This call sits outside the code test, so it runs even when the code is not "0040" or no
        ' case assigned a value. In that case the details form sees the previous coefficient.
        frmMainMDI.details.tb53ABC3SWSwitchOffPowerCall()
    End Sub

    ''' <summary>
    ''' For code "0043" the row comes from channel 1's Param3 combo, and Param1 picks either 180,
    ''' 300, 360, 360, 720, 720 (index 0) or 90, 150, 180, 180, 360, 360 (index 1). Each value is
    ''' three times the matching "0042" value, e.g. 720 = 3 × 240. For code "0042" the selected tab
    ''' picks which combo gives the row, and channel 1's Param1 still picks the full or half table.
    ''' </summary>
    Public Sub ABM3SSwitchOffPowerCoefCalc()
        If frmMainMDI.getUABC = "0043" Then
            ' A Param1 index other than 0 or 1 sets nothing, so the coefficient keeps its previous
            ' value.
            If cmbParam1Ch1.SelectedIndex = 0 Then
                Select Case cmbParam3Ch1.SelectedIndex
                    Case Is = 0
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 180
                    Case Is = 1
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 300
                    Case Is = 2
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 360
                    Case Is = 3
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 360
                    Case Is = 4
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 720
                    Case Is = 5
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 720
                    Case Else
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 180
                End Select

            ElseIf cmbParam1Ch1.SelectedIndex = 1 Then
                Select Case cmbParam3Ch1.SelectedIndex
                    Case Is = 0
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 90
                    Case Is = 1
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 150
                    Case Is = 2
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 180
                    Case Is = 3
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 180
                    Case Is = 4
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 360
                    Case Is = 5
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 360
                    Case Else
                        frmMainMDI.details.ABM3SSwitchOffPowerCoef = 90
                End Select
            End If
        ElseIf frmMainMDI.getUABC = "0042" Then
            ' On tab 0 the row comes from cmbParam3Ch1, while tabs 1 and 2 take it from the Param1
            ' combo of channel 2 or 3.
            Select Case frmMainMDI.modules.tabCtrl1.SelectedIndex
                Case Is = 0
                    If cmbParam1Ch1.SelectedIndex = 0 Then
                        Select Case cmbParam3Ch1.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 100
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                        End Select

                    ElseIf cmbParam1Ch1.SelectedIndex = 1 Then
                        Select Case cmbParam3Ch1.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 50
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                        End Select
                    End If
                Case Is = 1
                    ' On tab 1 the full or half table is still chosen by channel 1's Param1, while
                    ' cmbParam1Ch2 gives the row. For example, cmbParam1Ch1 = 1 and cmbParam1Ch2 =
                    ' 1 give 50.
                    If cmbParam1Ch1.SelectedIndex = 0 Then
                        Select Case cmbParam1Ch2.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 100
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                        End Select

                    ElseIf cmbParam1Ch1.SelectedIndex = 1 Then
                        Select Case cmbParam1Ch2.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 50
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                        End Select
                    End If
                Case Is = 2
                    ' Same layout as tab 1, with cmbParam1Ch3 as the row index.
                    If cmbParam1Ch1.SelectedIndex = 0 Then
                        Select Case cmbParam1Ch3.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 100
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 240
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                        End Select

                    ElseIf cmbParam1Ch1.SelectedIndex = 1 Then
                        Select Case cmbParam1Ch3.SelectedIndex
                            Case Is = 0
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                            Case Is = 1
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 50
                            Case Is = 2
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 3
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 60
                            Case Is = 4
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Is = 5
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 120
                            Case Else
                                frmMainMDI.details.ABM3SSwitchOffPowerCoef = 30
                        End Select
                    End If
            End Select
        End If
        ' Runs for every code, including codes this method does not handle, and calls the same
        ' details method as ABR1SSwitchOffPowerCoefCalc, not the one ABC3SSwitchOffPowerCoefCalc
        ' calls.
        frmMainMDI.details.tb53ECOR16AWSwitchOffPowerCall()
    End Sub

    ''' <summary>
    ''' The "0028" block mirrors the channel 1 handler for channel 2's combos. Unlike channel 1, the
    ''' code checks here are separate If statements, so each one is tested in turn. For "0042" the
    ''' handler passes the selected tab index to the details form's refresh method rather than
    ''' recomputing here. For "0040" it recomputes through ABC3SSwitchOffPowerCoefCalc.
    ''' </summary>
    Private Sub cmbParam1Ch2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbParam1Ch2.SelectedIndexChanged
        If frmMainMDI.getUABC = "0028" And Not IsNothing(cmbParam3Ch2.SelectedItem) Then
            If (cmbParam1Ch2.SelectedIndex = 4) Then
                cmbFunzioneCh2.SelectedIndex = 0
                cmbFunzioneCh2.Enabled = False
                cmbParam3Ch2.Enabled = True
            ElseIf (cmbParam1Ch2.SelectedIndex < 4) Then
                cmbFunzioneCh2.Enabled = True
                cmbParam3Ch2.SelectedIndex = 0
                cmbParam3Ch2.Enabled = False
            End If
        End If
        If frmMainMDI.getUABC = "0042" Then
            frmMainMDI.details.refresh53ABM3Srefresh(frmMainMDI.modules.tabCtrl1.SelectedIndex)
        End If
        ' ABC3SSwitchOffPowerCoefCalc reads the channel of the selected tab, so a change in
        ' channel 2 gives a channel 2 value only while tab 1 is selected.
        If frmMainMDI.getUABC = "0040" Then
            ABC3SSwitchOffPowerCoefCalc()
        End If
    End Sub
    ''' <summary>
    ''' A click while the offline form is hidden only shows it. A click while it is visible disables
    ''' this button and sets askDummyProg to 1, and nothing in this handler enables the button
    ''' again.
    ''' </summary>
    Private Sub btnProgOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgOff.Click
        If frmMainMDI.progOffline.Visible = False Then
            frmMainMDI.progOffline.Visible = True
        Else
            Me.btnProgOff.Enabled = False
            frmMainMDI.askDummyProg = 1
        End If
    End Sub
End Class
