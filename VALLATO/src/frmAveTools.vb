''' <summary>
''' Builds a firmware upgrade file by merging two partition images chosen through file dialogs. Each
''' browse handler stores its chosen path in a form field and shows it in a label. The create
''' handler then passes those paths, the destination dialog's file name and the version fields to
''' LibFileFirmwareMerge.AVEFirmwareCreator.mergeFiles. Its integer result is shown as a coloured
''' status text. The partitions and destination can be picked in any order before creating, but
''' unpicked partitions are passed as empty strings.
''' </summary>
Public Class frmAveTools
    Dim aveToolsFwUpgradePartition1 As New OpenFileDialog
    Dim aveToolsFwUpgradePartition2 As New OpenFileDialog
    Dim aveToolsFwUpgradeDestinationFile As New OpenFileDialog

    Dim partition1FileName As String = ""
    Dim partition2FileName As String = ""
    Dim destinationFilePathName As String = ""

    Private Sub bttAveToolsExit_Click(sender As Object, e As EventArgs) Handles bttAveToolsExit.Click
        ' Hiding instead of closing keeps the form and its chosen paths alive, so they are still
        ' set when it is shown again.
        Me.Visible = False
    End Sub

    Private Sub bttAveToolsFwUpgradePartition1_Click(sender As Object, e As EventArgs) Handles bttAveToolsFwUpgradePartition1.Click
        If aveToolsFwUpgradePartition1.ShowDialog() = DialogResult.OK Then
            partition1FileName = aveToolsFwUpgradePartition1.FileName
            lblAveToolsFwFile1Path.Text = "File selected: " & partition1FileName
        End If
    End Sub

    Private Sub bttAveToolsFwUpgradePartition2_Click(sender As Object, e As EventArgs) Handles bttAveToolsFwUpgradePartition2.Click
        If aveToolsFwUpgradePartition2.ShowDialog() = DialogResult.OK Then
            partition2FileName = aveToolsFwUpgradePartition2.FileName
            lblAveToolsFwFile2Path.Text = "File selected: " & partition2FileName
        End If
    End Sub

    Private Sub bttAveToolsFwUpgradeDestinationPath_Click(sender As Object, e As EventArgs) Handles bttAveToolsFwUpgradeDestinationPath.Click
        ' These settings let an open dialog accept a file name that does not exist yet, while
        ' still requiring an existing folder.
        aveToolsFwUpgradeDestinationFile.ValidateNames = False
        aveToolsFwUpgradeDestinationFile.CheckFileExists = False
        aveToolsFwUpgradeDestinationFile.CheckPathExists = True
        aveToolsFwUpgradeDestinationFile.FileName = "firmwareUpgrade.bin"
        If aveToolsFwUpgradeDestinationFile.ShowDialog() = DialogResult.OK Then
            destinationFilePathName = IO.Path.GetDirectoryName(aveToolsFwUpgradeDestinationFile.FileName)
        End If
        ' This runs even when the dialog is cancelled, so the label shows the dialog's current
        ' FileName, such as the preset "firmwareUpgrade.bin".
        lblAveToolsFwFileDestPath.Text = "File selected: " & aveToolsFwUpgradeDestinationFile.FileName
    End Sub

    Private Sub bttAveToolsCreateUpgradeFile_Click(sender As Object, e As EventArgs) Handles bttAveToolsCreateUpgradeFile.Click
        Dim mergeResult As Integer
        mergeResult = LibFileFirmwareMerge.AVEFirmwareCreator.mergeFiles(txbAveToolsUABC.Text, txbAveToolsFwVersionMajor.Text, txbAveToolsFwVersionMinor.Text, 2, partition1FileName, partition2FileName, aveToolsFwUpgradeDestinationFile.FileName, CInt(upDownAveToolsHwVersion.Value))
        ' Codes other than 0 to 4 match no case below, so the label keeps this number and its
        ' previous colour.
        lblAveToolsFwCreationResult.Text = mergeResult.ToString
        Select Case mergeResult
            Case Is = 0  'OK
                lblAveToolsFwCreationResult.ForeColor = Color.Green
                lblAveToolsFwCreationResult.Text = "OK"
            Case Is = 1
                lblAveToolsFwCreationResult.ForeColor = Color.Red
                lblAveToolsFwCreationResult.Text = "FILEFW1 MISSING"
            Case Is = 2
                lblAveToolsFwCreationResult.ForeColor = Color.Red
                lblAveToolsFwCreationResult.Text = "FILEFW2 MISSING"
            Case Is = 3
                lblAveToolsFwCreationResult.ForeColor = Color.Red
                lblAveToolsFwCreationResult.Text = "HEADER CREATION ERROR"
            Case Is = 4
                lblAveToolsFwCreationResult.ForeColor = Color.Red
                lblAveToolsFwCreationResult.Text = "FILE FWCOMPLETE CREATION ERROR"
        End Select

    End Sub
End Class
