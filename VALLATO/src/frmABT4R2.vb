''' <summary>
''' Fills the form's title and two info labels with language text when it loads, and sets the image
''' tooltip each time the pointer enters the image panel, choosing its text from the code shown in
''' the main form's details label.
''' </summary>
Public Class frmABT4R2

    Private Sub frmABT4R2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Initialize the language
        ABT4R2Title.Text = frmMainMDI.getLanguageText(558, 255)
        lblABT4R2InfoLine1.Text = frmMainMDI.getLanguageText(559, 255)
        lblABT4R2InfoLine2.Text = frmMainMDI.getLanguageText(560, 255)
    End Sub

    Private Sub pnlImageABT4R2_MouseEnter(sender As Object, e As System.EventArgs) Handles pnlImageABT4R2.MouseEnter
        Me.ToolTip1.ToolTipTitle = frmMainMDI.getLanguageText(76, 255)
        ' Only the codes "0425" and "0424" set tooltip text, and the title above is set either
        ' way; any other code keeps whatever tooltip text was set before.
        If frmMainMDI.details.lblUABC.Text = "0425" Then
            Me.ToolTip1.SetToolTip(pboxImageABT4R2, frmMainMDI.getLanguageText(555, 255))
        ElseIf frmMainMDI.details.lblUABC.Text = "0424" Then
            Me.ToolTip1.SetToolTip(pboxImageABT4R2, frmMainMDI.getLanguageText(554, 255))
        End If

    End Sub

    Private Sub pnlImageABT4R2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles pnlImageABT4R2.Paint

    End Sub

End Class
