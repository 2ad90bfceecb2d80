Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

#Region "Canali accoppiati"
    ''' <summary>
    ''' 8015, 8409 and 0413 pair channel 1 with 2, 3 with 4 and 5 with 6: a function code above 10 on
    ''' the odd channel takes its even channel along (the rule setCanaleNum loads the lists by). While
    ''' paired, the even channel keeps the odd channel's address and its address can't be edited;
    ''' btnCloseFrame_Click enables it again.
    ''' </summary>
    Private Sub followOddChannel(ByVal numCanale As Integer, ByVal funzione As ComboBox, ByVal refillFunz As Boolean)
        Dim uabc As String = frmMainMDI.getUABC()
        ' While setCanaleNum binds the combo, SelectedValue is still the row and not CodFunzione.
        If Not (uabc = "8015" Or uabc = "8409" Or uabc = "0413") Or Not IsNumeric(funzione.SelectedValue) Then Exit Sub

        Dim accoppiato As Boolean = CInt(funzione.SelectedValue) > 10
        If refillFunz Then
            refillFunzBoxesEvenChan(numCanale + 1, If(accoppiato, "81001", "81000"))
        End If

        Dim up As NumericUpDown = DirectCast(addHColl.Item(numCanale + 1), NumericUpDown)
        Dim down As NumericUpDown = DirectCast(addLColl.Item(numCanale + 1), NumericUpDown)
        If accoppiato Then
            ' Clamped as AddHCh1_KeyPress does: while channels load, the even channel may still have
            ' the limits of the previous device.
            up.Value = Math.Min(Math.Max(DirectCast(addHColl.Item(numCanale), NumericUpDown).Value, up.Minimum), up.Maximum)
            down.Value = Math.Min(Math.Max(DirectCast(addLColl.Item(numCanale), NumericUpDown).Value, down.Minimum), down.Maximum)
        End If
        up.Enabled = Not accoppiato
        down.Enabled = Not accoppiato
    End Sub

    Public Sub cmbFunzioneCh1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFunzioneCh1.SelectedIndexChanged
        followOddChannel(1, cmbFunzioneCh1, True)
    End Sub

    Public Sub cmbFunzioneCh2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFunzioneCh2.SelectedIndexChanged
        followOddChannel(1, cmbFunzioneCh1, False)
    End Sub

    Public Sub cmbFunzioneCh3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFunzioneCh3.SelectedIndexChanged
        followOddChannel(3, cmbFunzioneCh3, True)
    End Sub

    Public Sub cmbFunzioneCh4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFunzioneCh4.SelectedIndexChanged
        followOddChannel(3, cmbFunzioneCh3, False)
    End Sub

    Public Sub cmbFunzioneCh5_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFunzioneCh5.SelectedIndexChanged
        followOddChannel(5, cmbFunzioneCh5, True)
    End Sub

    Public Sub cmbFunzioneCh6_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFunzioneCh6.SelectedIndexChanged
        followOddChannel(5, cmbFunzioneCh5, False)
    End Sub

    ''' <summary>
    ''' Leaving the odd channel's function or address after an edit brings the paired even channel up
    ''' to date.
    ''' </summary>
    Private Sub AddHCh1_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles AddHCh1.Leave, AddLCh1.Leave, cmbFunzioneCh1.Leave
        followOddChannel(1, cmbFunzioneCh1, False)
    End Sub

    Private Sub AddHCh3_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles AddHCh3.Leave, AddLCh3.Leave, cmbFunzioneCh3.Leave
        followOddChannel(3, cmbFunzioneCh3, False)
    End Sub

    Private Sub AddHCh5_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles AddHCh5.Leave, AddLCh5.Leave, cmbFunzioneCh5.Leave
        followOddChannel(5, cmbFunzioneCh5, False)
    End Sub
#End Region

    ''' <summary>
    ''' Every 750 ms the warning label of each channel whose address AddHCh8_ValueChanged flagged
    ''' ("True" in AccessibleDescription) blinks; the others stay hidden.
    ''' </summary>
    Private Sub tmrWarning_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrWarning.Tick
        For Each lblWarningLocal As Label In lblWarningColl
            lblWarningLocal.Visible = (lblWarningLocal.AccessibleDescription = "True") And Not lblWarningLocal.Visible
        Next
    End Sub

    Private Sub btnRoutinePageEntry_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRoutinePageEntry.Click

        frmMainMDI.routine.fillRoutinePageDeviceInfo()
        frmMainMDI.routine.fillComboboxesDefaultValuesForSelectedDevice()

        ' As for the load-settings page: the routines are requested only from a device read from the
        ' field (loadMode 1).
        If loadMode = 1 Then
            frmMainMDI.routine.btnRoutineCommand.ForeColor = Color.LimeGreen
            frmMainMDI.routine.btnRoutineCommand.Image = My.Resources.Resources.Program
            frmMainMDI.routine.routineInfoDataReq()
        End If

        frmMainMDI.routine.Visible = True

    End Sub

End Class
