Public Class FrmPassword
    Private Sub btnPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPassword.Click
        If txPassWrd.Text = My.Settings.AveUserPassword Then
            My.Forms.frmMainMDI.LoggedAlblUser = True
            My.Forms.frmMainMDI.LoggedAveUser = True
            My.Forms.frmMainMDI.serial.GroupBox2.Visible = True
            My.Forms.frmMainMDI.serial.lblReteIOT.Visible = True
            My.Forms.frmMainMDI.AveToolsToolStripMenuItem.Visible = True
            My.Forms.frmMainMDI.IotMeshConfiguratorToolStripMenuItem.Visible = True
            My.Forms.frmMainMDI.GestisciLOGmnu.Visible = True
            My.Forms.frmMainMDI.EsportaLOGMnu.Visible = True
            My.Forms.frmMainMDI.ImportaLOGMnu.Visible = True
            My.Forms.frmMainMDI.CancellaLOGMnu.Visible = True
            My.Forms.frmMainMDI.ImportaMessaggiMnu.Visible = True
            My.Forms.frmMainMDI.RapportiMnu.Visible = True
            ' Mono measures a menu item it has just shown without its picture, until the strip is laid out again.
            My.Forms.frmMainMDI.Mnu.PerformLayout()
            My.Forms.frmMainMDI.iotEconomizer.PanelAntizio.Visible = True
            My.Forms.frmMainMDI.cardWizard.btnWriteCard.Enabled = True
            My.Forms.frmMainMDI.fwUpgrade.chkFirmwareUpgradeUnsafeModeAbil.Visible = True
            My.Forms.frmMainMDI.fwUpgrade.lblHWRev.Visible = True
            My.Forms.frmMainMDI.fwUpgrade.chkFirmwareUpgradeUnsafeModeAbil.Visible = True
            My.Forms.frmMainMDI.fwUpgrade.cboHWRev.Visible = True
            ' Each accepted AveUserPassword entry toggles the console, so entering it a second time
            ' hides it again; bConsoleVisible must stay in step with the window.
            If Not My.Forms.frmMainMDI.bConsoleVisible Then
                Win32.ShowWindow(My.Forms.frmMainMDI.hWndConsole, Win32.SW_SHOWNORMAL)
                My.Forms.frmMainMDI.bConsoleVisible = True
            Else
                Win32.ShowWindow(My.Forms.frmMainMDI.hWndConsole, Win32.SW_HIDE)
                My.Forms.frmMainMDI.bConsoleVisible = False
            End If

        End If

        ' This is a subset of the AveUserPassword branch above, which also sets LoggedAlblUser and
        ' enables card writing.
        If txPassWrd.Text = My.Settings.AlblUserPassword Then
            My.Forms.frmMainMDI.LoggedAlblUser = True
            My.Forms.frmMainMDI.cardWizard.btnWriteCard.Enabled = True
        End If

        ' Runs for any text, matching or not, with no message for a wrong entry.
        My.Forms.frmMainMDI.password.Visible = False
    End Sub

    Private Sub txPassWrd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPassWrd.KeyPress
        If e.KeyChar = Chr(13) Then 'Check if the key pressed is the carriage return
            ' The handler ignores its arguments, so passing Nothing is fine.
            btnPassword_Click(Nothing, Nothing)
        End If
    End Sub
End Class
