' Builds per-channel data and controls on the main form. One routine turns the raw per-channel
' parameter bytes in AveMsg into the integer parameter table and sets how many parameters apply.
' Another rebuilds one channel's parameter combos, function combo, address spinners and checkboxes
' from the selected row of modules.dgwPanels, the panel type in details.lblUABC, and the myDBf and
' myDBp tables, so a panel row must be selected before it runs. Controls are reached through
' collections indexed by channel, with six parameter combos per channel.
#Region "Imports"

Imports LibScralb

#End Region ' Imports

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    'Collezione contenete le combo dei parametri

    'Collezione contenete le combo delle funzioni

    'Collezione contenete le combo delle funzioni

    'Collezione contenete i checkbox dell'indirizzamento broadcast

    'Collezione contenete i checkbox di NON programmazione funzione



    Public Sub normalizeChParams()
        Dim i As Integer

        ' ReDim without Preserve resets the table to default values, so rows past NrChan and
        ' columns a case does not write stay at their defaults; the bounds allow channels 0 to 8
        ' and columns 0 to 6.
        ReDim AveMsg.IntChParam(8, 6)
        Select Case AveMsg.AVECode
            Case 6
                For i = 0 To AveMsg.NrChan - 1
                    AveMsg.IntChParam(i, 0) = AveMsg.ChParam(i, 0)
                    ' Two bytes become one word, high times 256 plus low; CLng makes the product
                    ' Long-sized. For example, bytes 1 and 44 give 300.
                    AveMsg.IntChParam(i, 1) = CLng(AveMsg.ChParam(i, 1)) * 256 + CLng(AveMsg.ChParam(i, 2))
                    AveMsg.IntChParam(i, 2) = CLng(AveMsg.ChParam(i, 3)) * 256 + CLng(AveMsg.ChParam(i, 4))
                Next

                ' Three values result: byte 0 as is, then the words built from bytes 1 and 2 and
                ' from bytes 3 and 4.
                AveMsg.NrParam = 3

            ' Uses the same byte-to-word packing as code 6.
            Case 18, 1042
                For i = 0 To AveMsg.NrChan - 1
                    AveMsg.IntChParam(i, 0) = AveMsg.ChParam(i, 0)
                    AveMsg.IntChParam(i, 1) = CLng(AveMsg.ChParam(i, 1)) * 256 + CLng(AveMsg.ChParam(i, 2))
                    AveMsg.IntChParam(i, 2) = CLng(AveMsg.ChParam(i, 3)) * 256 + CLng(AveMsg.ChParam(i, 4))
                Next
                AveMsg.NrParam = 3

            Case Else
                ' Bytes 0 to 5 are copied unchanged; column 6 is never written here.
                For i = 0 To AveMsg.NrChan - 1
                    AveMsg.IntChParam(i, 0) = AveMsg.ChParam(i, 0)
                    AveMsg.IntChParam(i, 1) = AveMsg.ChParam(i, 1)
                    AveMsg.IntChParam(i, 2) = AveMsg.ChParam(i, 2)
                    AveMsg.IntChParam(i, 3) = AveMsg.ChParam(i, 3)
                    AveMsg.IntChParam(i, 4) = AveMsg.ChParam(i, 4)
                    AveMsg.IntChParam(i, 5) = AveMsg.ChParam(i, 5)
                Next

                ' Codes 34, 35, 32, 1056 and 2083 use five parameters, 1058 uses six, and any
                ' other code keeps the byte count from NrByteParam.
                If AveMsg.AVECode = 34 Or AveMsg.AVECode = 35 Or AveMsg.AVECode = 2083 Or AveMsg.AVECode = 32 Or AveMsg.AVECode = 1056 Then
                    AveMsg.NrParam = 5
                ElseIf AveMsg.AVECode = 1058 Then
                    AveMsg.NrParam = 6
                Else
                    AveMsg.NrParam = AveMsg.NrByteParam
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Passes ch unchanged to caricaValori with the current load mode of modules.
    ''' </summary>
    Public Sub updateChannels(ch As Integer)
        ' Mantiene l'eventuale selezione e seleziona il primo item per ogni combo
        caricaValori(modules.loadMode, ch)
    End Sub


    ''' <summary>
    ''' Channel is 1-based. It picks the function list, loads or clears the channel's six parameter
    ''' combos, sets the address ranges and sets the no-function checkbox from how many functions
    ''' are available.
    ''' </summary>
    Private Sub setCanaleNum(channel As Integer)
        Dim j As Integer
        Dim idx As Integer
        Dim check As CheckBox, check2 As CheckBox
        Dim combo As ComboBox
        Dim up, down As NumericUpDown
        Dim combo2 As ComboBox
        Dim dv2, dv, dvp As DataView, dvf As DataView, dvf2 As DataView
        Dim iLimite As Integer
        Dim dvNomi As DataView

        ' With no function views loaded, the channel is left untouched.
        If dViewFunz.Count = 0 Then
            Return
        End If

        dv = dViewFunz(channel)

        ' Default function list: rows of myDBf for the current panel's ID, ordered by ID. It
        ' replaces the view read just above.
        dv = New DataView(myDBf)
        dv.RowFilter = "Pannello = " & modules.dgwPanels.CurrentRow.Cells("ID").FormattedValue.ToString
        dv.Sort = "ID"

        ' imposta combo funzione
        If details.lblUABC.Text = "8015" Or details.lblUABC.Text = "8409" Or details.lblUABC.Text = "0413" Then
            iLimite = 0
            Dim iStart As Integer
            ' For these panel types, the list is taken from panel 81001 when the previous odd
            ' channel's function value is above 10, and from 81000 otherwise. For example, channel
            ' 4 with cmbFunzioneCh3 at 12 uses 81001. Only even channels bind this view below.
            dvf2 = dViewFunz(channel)
            dvf2 = New DataView(myDBf)
            If (channel = 2 And modules.cmbFunzioneCh1.SelectedValue > 10) _
               Or (channel = 4 And modules.cmbFunzioneCh3.SelectedValue > 10) _
               Or (channel = 6 And modules.cmbFunzioneCh5.SelectedValue > 10) Then
                dvf2.RowFilter = "Pannello = 81001"
            Else
                dvf2.RowFilter = "Pannello = 81000"
            End If
            dvf2.Sort = "ID"
        End If

        If details.lblUABC.Text = "0042" Then
            iLimite = 0
            Dim iStart As Integer
            ' For type 0042 only channel 1 filters on panel 81004, and only channel 1 binds this
            ' view below.
            dvf = dViewFunz(channel)
            dvf = New DataView(myDBf)
            If channel = 1 Then
                dvf.RowFilter = "Pannello = 81004"
            End If
            dvf.Sort = "ID"
        End If

        ' Offset into comboParams: channel 1 uses combos 1 to 6, and channel 2 uses 7 to 12.
        idx = (channel - 1) * 6
        ' cicla per il numero di parametri e imposta la combo
        For j = 1 To 6
            ' All six combos are cleared and disabled first, so a slot not reloaded below stays
            ' disabled.
            combo = comboParams(j + idx)
            combo.Enabled = False
            combo.Text = ""
            combo.SelectedIndex = -1
        Next

        check2 = checkNoFunz(channel)
        check = checkBroad(channel)
        ' Campo indirizzamento broadcast true/false da tabella panels sul database
        check.Checked = False

        ' tabella panels numero dei parametri che carica le combo
        ' imposta le combo box visibili
        For j = 1 To 6
            ' Only slots up to the panel's NrParametri are considered; with 3, slots 1 to 3.
            If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString()) >= j Then
                combo = comboParams(j + idx)
                ' Decides per panel type which slots may hold data. For example, 0031 allows slots
                ' 1 and 2, and 0020 allows slots below NrParametri. Types outside the listed codes
                ' pass for every slot.
                If (details.lblUABC.Text = "0411") _
                 Or (details.lblUABC.Text = "0042") _
                 Or (details.lblUABC.Text = "8012" And (j < 3 Or channel = 1)) _
                 Or (details.lblUABC.Text = "8412" And (j < 3 Or channel = 1)) _
                 Or (details.lblUABC.Text = "0021" And j = 1) _
                 Or (details.lblUABC.Text = "0031" And j <= 2) _
                 Or (details.lblUABC.Text = "0032" And j <= 3) _
                 Or (details.lblUABC.Text = "0420" And j < 6) _
                 Or (details.lblUABC.Text <> "0420" And details.lblUABC.Text <> "0020" And details.lblUABC.Text <> "8012" And details.lblUABC.Text <> "8412" And
                     details.lblUABC.Text <> "0021" And details.lblUABC.Text <> "0031" And
                     details.lblUABC.Text <> "0021" And details.lblUABC.Text <> "0032") _
                 Or (details.lblUABC.Text = "0020" And j < CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString())) Then
                    ' imposta la combo con i parametri del DB
                    If (details.lblUABC.Text = "0042" And (j = 1 Or channel = 1)) _
                       Or (details.lblUABC.Text = "8414" And j <= 2) _
                       Or (details.lblUABC.Text = "0031" And j <= 2) _
                       Or (details.lblUABC.Text = "0032" And j <= 3) _
                       Or (details.lblUABC.Text = "8014" And j <= 2) _
                       Or (details.lblUABC.Text = "8411" And j <= 2) _
                       Or (details.lblUABC.Text = "8410" And j <= 2) _
                       Or (details.lblUABC.Text <> "8414" And details.lblUABC.Text <> "8014" And details.lblUABC.Text <> "8411" And details.lblUABC.Text <> "8410" And details.lblUABC.Text <> "002F" And details.lblUABC.Text <> "0042") _
                       Or (details.lblUABC.Text = "0411") Then
                        ' A new view over myDBp replaces the one from dViewParams, filtered by
                        ' panel ID and parameter number.
                        dvp = dViewParams(j + idx)
                        dvp = New DataView(myDBp)
                        ' For type 0042 on channels 2 and 3, parameter 10 is loaded instead of j.
                        ' Because j is the loop variable, this also ends the loop after this pass.
                        If details.lblUABC.Text = "0042" And (channel = 2 Or channel = 3) Then
                            j = 10
                        End If
                        dvp.RowFilter = "Pannello = " & modules.dgwPanels.CurrentRow.Cells("ID").FormattedValue.ToString & " AND Parametro = " & j
                        dvp.Sort = "ID"
                        ' The display column is chosen by iLanguage, so the table needs a
                        ' DescrParametroL column for each language value.
                        combo.DataSource = dvp
                        combo.DisplayMember = "DescrParametroL" & iLanguage
                        combo.Enabled = True
                        combo.ValueMember = "ValoreParametro"

                    Else
                        ' Slots the panel type does not load are unbound and emptied.
                        combo.Enabled = False
                        combo.DataSource = Nothing
                        combo.SelectedText = ""
                        combo.Text = ""
                        combo.SelectedIndex = -1
                    End If
                Else
                    combo.Enabled = False
                    combo.DataSource = Nothing
                    combo.SelectedText = ""
                    combo.Text = ""
                    combo.SelectedIndex = -1
                End If
            End If
        Next

        combo = comboFunzioni(channel)

        ' Binds the special function views chosen above. Every other case uses the panel's own
        ' function list.
        If (details.lblUABC.Text = "8015" Or details.lblUABC.Text = "8409" Or details.lblUABC.Text = "0413") And (channel = 2 Or channel = 4 Or channel = 6) Then
            combo.DataSource = dvf2
            combo.DisplayMember = "DescrFunzioneL" & iLanguage
            combo.ValueMember = "CodFunzione"
        ElseIf (details.lblUABC.Text = "0042" And channel = 1) Then
            combo.DataSource = dvf
            combo.DisplayMember = "DescrFunzioneL" & iLanguage
            combo.ValueMember = "CodFunzione"
        Else
            combo.DataSource = dv
            combo.DisplayMember = "DescrFunzioneL" & iLanguage
            combo.ValueMember = "CodFunzione"
        End If

        If details.lblUABC.Text = "8015" Or details.lblUABC.Text = "8409" Or details.lblUABC.Text = "0413" Then
            Select Case channel
                Case 1
                    ' The change handler is called directly with Nothing as event args, so
                    ' controls that depend on the newly bound function list are updated.
                    modules.cmbFunzioneCh1_SelectedIndexChanged(Me, Nothing)
                Case 2
                    modules.cmbFunzioneCh2_SelectedIndexChanged(Me, Nothing)
                Case 3
                    modules.cmbFunzioneCh3_SelectedIndexChanged(Me, Nothing)
                Case 4
                    modules.cmbFunzioneCh4_SelectedIndexChanged(Me, Nothing)
                Case 5
                    modules.cmbFunzioneCh5_SelectedIndexChanged(Me, Nothing)
                Case 6
                    modules.cmbFunzioneCh6_SelectedIndexChanged(Me, Nothing)
            End Select
        End If

        ' imposta indirizzo in base al tipo
        up = comboAddH(channel)
        down = comboAddL(channel)

        ' For these three types, the spinners keep their current enabled state.
        If details.lblUABC.Text <> "8015" And details.lblUABC.Text <> "8409" And details.lblUABC.Text <> "0413" Then
            up.Enabled = True
            down.Enabled = True
        End If

        ' Minimum and Maximum are set before Value so the new value is in range. LimiteIndirizzo 1
        ' gives 0 to 15 on both spinners, starts at 0/1 and blocks broadcast. Value 2 gives 1 to
        ' 15 and 0 to 9, starts at 1/0 and also blocks broadcast. Any other value gives 0 to 15,
        ' starts at 0/1 and allows broadcast.
        If CInt(modules.dgwPanels.CurrentRow.Cells("LimiteIndirizzo").Value) = 1 Then
            up.Minimum = 0
            up.Maximum = 15
            down.Minimum = 0
            down.Maximum = 15
            check.Enabled = False
            up.Value = 0
            down.Value = 1
        ElseIf (CInt(modules.dgwPanels.CurrentRow.Cells("LimiteIndirizzo").Value)) = 2 Then
            check.Enabled = False
            up.Minimum = 1
            up.Maximum = 15
            down.Minimum = 0
            down.Maximum = 9
            up.Value = 1
            down.Value = 0
        Else
            ' LimiteIndirizzo = 0
            up.Minimum = 0
            up.Maximum = 15
            down.Minimum = 0
            down.Maximum = 15
            up.Value = 0
            down.Value = 1
            check.Enabled = True
        End If

        ' With several functions, the first is selected. With exactly one, it is selected and the
        ' no-function box is ticked. With none, the combo is emptied and disabled.
        If combo.Items.Count > 1 Then
            combo.SelectedIndex = 0
            combo.Enabled = True
            check2.Checked = False
        ElseIf combo.Items.Count = 1 Then
            combo.SelectedIndex = 0
            combo.Enabled = True
            check2.Checked = True
        Else
            ' DataSource is cleared first because Items cannot be changed while the combo is
            ' data-bound.
            combo.DataSource = Nothing
            combo.Items.Clear()
            combo.Text = ""
            combo.SelectedIndex = -1
            combo.Enabled = False
            check2.Checked = False
        End If
        combo.Refresh()
    End Sub
End Class
