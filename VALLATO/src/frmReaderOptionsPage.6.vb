' Enables each delay combo box on the form only while at least one of the four check boxes in its
' group is ticked. There are four handlers, one per group. Each is wired to all four boxes in its
' group, so toggling any one of them re-checks the whole group and sets the combo's Enabled from
' their combined OR. The Byte-backed enum lists result codes for program, request and set-time
' operations, plus a wait state.
Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    Delegate Sub extendedMatrixVisible()
    Delegate Sub extendedMatrixInvisible()

    Public Enum readerOptionsPageResult As Byte

        PRG_OK = 0
        PRG_TIMEOUT = 1
        WAIT = 2
        REQ_OK = 3
        REQ_TIMEOUT = 4
        SET_TIME_OK = 5


    End Enum

    Private Sub ckbDelayAveOnRel1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbDelayAveOnAvebusCom1.CheckedChanged, ckbDelayAveOnAvebusCom2.CheckedChanged, ckbDelayAveOnRel1.CheckedChanged, ckbDelayAveOnRel2.CheckedChanged
        ' Re-reads all four boxes rather than trusting the sender, so unticking one box still
        ' leaves the combo enabled while another box stays ticked.
        If (ckbDelayAveOnRel2.Checked Or ckbDelayAveOnRel1.Checked Or ckbDelayAveOnAvebusCom2.Checked Or ckbDelayAveOnAvebusCom1.Checked) Then

            cmbOspitePresAveOnDelay.Enabled = True

        Else
            ' Reached only when all four boxes are clear, e.g. right after the last ticked box is
            ' unticked.
            cmbOspitePresAveOnDelay.Enabled = False
        End If

    End Sub

    Private Sub ckbDelayAveOffRel1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbDelayOffAvebusCom2.CheckedChanged, ckbDelayAveOffRel2.CheckedChanged, ckbDelayAveOffRel1.CheckedChanged, ckbDelayAveOffAvebusCom1.CheckedChanged
        ' ckbDelayOffAvebusCom2 breaks the naming pattern but belongs to the Off group.
        If (ckbDelayOffAvebusCom2.Checked Or ckbDelayAveOffRel2.Checked Or ckbDelayAveOffRel1.Checked Or ckbDelayAveOffAvebusCom1.Checked) Then

            cmbOspitePresAveOffDelay.Enabled = True

        Else
            cmbOspitePresAveOffDelay.Enabled = False
        End If
    End Sub

    Private Sub ckbDelayIn1Rel1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbDelayIn1AvebusCom1.CheckedChanged, ckbDelayIn1AvebusCom2.CheckedChanged, ckbDelayIn1Rel1.CheckedChanged, ckbDelayIn1Rel2.CheckedChanged
        If (ckbDelayIn1Rel2.Checked Or ckbDelayIn1Rel1.Checked Or ckbDelayIn1AvebusCom2.Checked Or ckbDelayIn1AvebusCom1.Checked) Then

            cmbOspitePresIn1Delay.Enabled = True

        Else
            cmbOspitePresIn1Delay.Enabled = False
        End If
    End Sub

    Private Sub ckbDelayIn2Rel1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckDelayIn2AvebusCom2.CheckedChanged, ckbDelayIn2Rel1.CheckedChanged, ckbDelayIn2Rel2.CheckedChanged, ckbDelayIn2AvebusCom1.CheckedChanged
        ' ckDelayIn2AvebusCom2, despite its different prefix, counts toward the In2 group.
        If (ckDelayIn2AvebusCom2.Checked Or ckbDelayIn2Rel2.Checked Or ckbDelayIn2Rel1.Checked Or ckbDelayIn2AvebusCom1.Checked) Then

            cmbOspitePresIn2Delay.Enabled = True

        Else
            cmbOspitePresIn2Delay.Enabled = False
        End If
    End Sub

End Class
