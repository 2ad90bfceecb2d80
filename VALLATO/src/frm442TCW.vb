''' <summary>
''' A settings form whose init fills two combo boxes with the same sixteen localized preset-position
''' entries, and whose trackbar handlers copy each trackbar value into its label, scaling some
''' readings by 10 or 100. iotTouchFormInit has to run before the combos show anything. The exit
''' button only hides the form, so the instance and its tables stay alive for later reuse.
''' </summary>
Public Class frm442TCW
    Dim tb1PresetPos As New DataTable
    Dim tb2PresetPos As New DataTable

    Private Sub btn53ECO11WPageExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn53ECO11WPageExit.Click
        ' Hiding instead of closing keeps the bound DataTables and the current control values.
        Me.Hide()
    End Sub

    Public Sub iotTouchFormInit()

        tb1PresetPos.Columns.Add("Text1", GetType(String))
        tb1PresetPos.Columns.Add("Value1", GetType(Integer))
        ' Text ids 631 to 646 supply the display strings, and the loop index becomes the value.
        ' For example, index 3 shows text 634 and has value 3.
        For index = 0 To 15
            tb1PresetPos.Rows.Add(frmMainMDI.getLanguageText(631 + index, 255), index)
        Next

        ' The display and value members are set before the DataSource assignments at the end of
        ' this method.
        Me.cmb1PresetPos442TCW.DisplayMember = "Text1"
        Me.cmb1PresetPos442TCW.ValueMember = "Value1"

        tb2PresetPos.Columns.Add("Text2", GetType(String))
        tb2PresetPos.Columns.Add("Value2", GetType(Integer))
        For index = 0 To 15
            ' Each combo gets its own table, so the two lists keep independent selections instead
            ' of sharing one binding position.
            tb2PresetPos.Rows.Add(frmMainMDI.getLanguageText(631 + index, 255), index)
        Next

        Me.cmb2PresetPos442TCW.DisplayMember = "Text2"
        Me.cmb2PresetPos442TCW.ValueMember = "Value2"

        Me.cmb1PresetPos442TCW.DataSource = tb1PresetPos
        Me.cmb2PresetPos442TCW.DataSource = tb2PresetPos
    End Sub

    Private Sub tbOpenTime442TCW_ValueChanged(sender As Object, e As EventArgs) Handles tbOpenTime442TCW.ValueChanged
        lblOpenTime442TCWVal.Text = tbOpenTime442TCW.Value.ToString()
    End Sub

    Private Sub tbCloseTime442TCW_ValueChanged(sender As Object, e As EventArgs) Handles tbCloseTime442TCW.ValueChanged
        lblCloseTime442TCWVal.Text = tbCloseTime442TCW.Value.ToString()
    End Sub

    Private Sub tbStartDelay442TCW_ValueChanged(sender As Object, e As EventArgs) Handles tbStartDelay442TCW.ValueChanged
        ' The label shows the value times 100, so a trackbar value of 5 displays 500.
        lblStartDelay442TCWVal.Text = (tbStartDelay442TCW.Value * 100).ToString()
    End Sub

    Private Sub tbShutterStepOnTime442TCW_ValueChanged(sender As Object, e As EventArgs) Handles tbShutterStepOnTime442TCW.ValueChanged
        ' The label shows the value times 10, so a trackbar value of 7 displays 70.
        lblShutterStepOnTime442TCWVal.Text = (tbShutterStepOnTime442TCW.Value * 10).ToString()
    End Sub

    Private Sub tbShutterStepOffTime442TCW_ValueChanged(sender As Object, e As EventArgs) Handles tbShutterStepOffTime442TCW.ValueChanged
        lblShutterStepOffTime442TCWVal.Text = (tbShutterStepOffTime442TCW.Value * 10).ToString()
    End Sub

    Private Sub tbShutterStepInAccompainedMode442TCW_ValueChanged(sender As Object, e As EventArgs) Handles tbShutterStepInAccompainedMode442TCW.ValueChanged
        lblshutterStepInAccompainedMode442TCWVal.Text = tbShutterStepInAccompainedMode442TCW.Value.ToString()
    End Sub

    Private Sub tbShutterReturnTimeOnClosing442TCW_ValueChanged(sender As Object, e As EventArgs) Handles tbShutterReturnTimeOnClosing442TCW.ValueChanged
        ' Uses the same ×100 scaling as the start delay.
        lblShutterReturnTimeOnClosing442TCWVal.Text = (tbShutterReturnTimeOnClosing442TCW.Value * 100).ToString()
    End Sub
End Class
