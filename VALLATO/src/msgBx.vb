''' <summary>
''' Message box drawn inside the main window (frmMainMDI.MsgBox1), filled and shown by
''' frmMainMDI.newMsgBox. Each button records its answer and hides the box; retValWait returns
''' that answer to a caller that needs it.
''' </summary>
Public Class msgBx

    ''' <summary>
    ''' Answer of the last button pressed. clearVal sets Cancel, the answer of a box closed by
    ''' status(False) without any button.
    ''' </summary>
    Private answer As MsgBoxResult = MsgBoxResult.Cancel
    Private bShown As Boolean = False

    Public Sub clearVal()
        lblTitle.Text = ""
        lblMessage.Text = ""
        picIcon.Image = Nothing
        answer = MsgBoxResult.Cancel
    End Sub

    Public Sub title(ByVal text As String)
        lblTitle.Text = text
    End Sub

    Public Sub message(ByVal text As String)
        lblMessage.Text = text
    End Sub

    ''' <summary>
    ''' Shows or hides each button: OK answers Ok, Cancel answers Cancel, the option button
    ''' answers No.
    ''' </summary>
    Public Sub buttons(ByVal okVisible As Boolean, ByVal cancelVisible As Boolean, ByVal optionVisible As Boolean)
        btnOk.Visible = okVisible
        btnCancel.Visible = cancelVisible
        btnOption.Visible = optionVisible
    End Sub

    Public Sub icon(ByVal img As Image)
        picIcon.Image = img
    End Sub

    Public Sub bckGround(ByVal backgroundColor As Color)
        Me.BackColor = backgroundColor
    End Sub

    ''' <summary>
    ''' True shows the box above the MDI children, False hides it.
    ''' </summary>
    Public Sub status(ByVal visibleFlag As Boolean)
        bShown = visibleFlag
        Me.Visible = visibleFlag
        If visibleFlag Then Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Waits until the box is hidden, by a button or by status(False), and returns the answer.
    ''' The window's messages keep being processed meanwhile, so the program stays responsive.
    ''' </summary>
    Public Function retValWait() As MsgBoxResult
        Do While bShown AndAlso Not Me.IsDisposed
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return answer
    End Function

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        answer = MsgBoxResult.Ok
        status(False)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        answer = MsgBoxResult.Cancel
        status(False)
    End Sub

    Private Sub btnOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOption.Click
        answer = MsgBoxResult.No
        status(False)
    End Sub

End Class
