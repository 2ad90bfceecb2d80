''' <summary>
''' Dialog with up to five lines of text and up to three buttons. The caller fills it with
''' configureCustomMessageBox, opens it with ShowDialog, and each button runs the handler passed
''' for it; the handlers close the dialog with Hide.
''' </summary>
Public Class frmCustomMessageBox

    Public Delegate Sub ButtonEventHandler()

    Private button1Handler As ButtonEventHandler
    Private button2Handler As ButtonEventHandler
    Private button3Handler As ButtonEventHandler

    ''' <summary>
    ''' Sets text, colour and font of the five lines and text, visibility and handler of the three
    ''' buttons. A font passed as Nothing keeps the dialog's font. A button without a handler just
    ''' closes the dialog.
    ''' </summary>
    Public Sub configureCustomMessageBox(ByVal line1 As String, ByVal line2 As String, ByVal line3 As String, ByVal line4 As String, ByVal line5 As String,
                                         ByVal btn1Visible As Boolean, ByVal btn2Visible As Boolean, ByVal btn3Visible As Boolean,
                                         ByVal btn1Text As String, ByVal btn2Text As String, ByVal btn3Text As String,
                                         ByVal color1 As Color, ByVal color2 As Color, ByVal color3 As Color, ByVal color4 As Color, ByVal color5 As Color,
                                         ByVal btn1Handler As ButtonEventHandler, ByVal btn2Handler As ButtonEventHandler, ByVal btn3Handler As ButtonEventHandler,
                                         ByVal font1 As Font, ByVal font2 As Font, ByVal font3 As Font, ByVal font4 As Font, ByVal font5 As Font)
        lblLine1.Text = line1
        lblLine2.Text = line2
        lblLine3.Text = line3
        lblLine4.Text = line4
        lblLine5.Text = line5

        lblLine1.ForeColor = color1
        lblLine2.ForeColor = color2
        lblLine3.ForeColor = color3
        lblLine4.ForeColor = color4
        lblLine5.ForeColor = color5

        lblLine1.Font = If(font1, Me.Font)
        lblLine2.Font = If(font2, Me.Font)
        lblLine3.Font = If(font3, Me.Font)
        lblLine4.Font = If(font4, Me.Font)
        lblLine5.Font = If(font5, Me.Font)

        btnCustom1.Visible = btn1Visible
        btnCustom2.Visible = btn2Visible
        btnCustom3.Visible = btn3Visible

        btnCustom1.Text = btn1Text
        btnCustom2.Text = btn2Text
        btnCustom3.Text = btn3Text

        button1Handler = btn1Handler
        button2Handler = btn2Handler
        button3Handler = btn3Handler
    End Sub

    Private Sub btnCustom1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustom1.Click
        runHandler(button1Handler)
    End Sub

    Private Sub btnCustom2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustom2.Click
        runHandler(button2Handler)
    End Sub

    Private Sub btnCustom3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustom3.Click
        runHandler(button3Handler)
    End Sub

    ''' <summary>
    ''' The handlers close the dialog with Hide. Mono leaves the modal state open after a Hide
    ''' (the program then cannot end), so a hidden modal dialog also gets its DialogResult.
    ''' </summary>
    Private Sub runHandler(ByVal handler As ButtonEventHandler)
        If handler Is Nothing Then
            Me.Hide()
        Else
            handler.Invoke()
        End If
        If Me.Modal AndAlso Not Me.Visible Then Me.DialogResult = DialogResult.OK
    End Sub

End Class
