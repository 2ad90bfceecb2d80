' Drives a form that talks to a remote-control receiver device over the main window's serial link
' and shows its 32 button slots. searchDevice and btnUpload_Click build space-separated hex
' commands, append the calcoloCRC checksum, invert each byte and send it, then pump events for up
' to 3000 ms until msgArrived turns true. deviceAnswer sets that flag for any nonempty reply,
' updates the address and status labels, and hands replies that start with 78 and carry 0A 3C to
' parseMessage, which fills one button row. decodeRemoteControlData separately shows live IR codes
' and works out whether the toggle bit changes between presses.
Partial Public Class frmRemote
    Inherits System.Windows.Forms.Form

    ''''SUB FORM LIBERI
    Sub clearFields(ByVal bNew As Boolean)
        Dim ck As CheckBox
        Dim pb As PictureBox
        Dim tb As TextBox
        Dim tbMsg As TextBox
        Dim cnt As Integer


        ' When bNew is False nothing is reset. Otherwise all 32 rows are reset to mode 3, blank
        ' and disabled, with the mode index also stored in AccessibleDescription as parseMessage
        ' does.
        If bNew Then 'Svuota tutti i campi
            For cnt = 1 To 32
                pb = aImgMode.Item(cnt)
                pb.AccessibleDescription = 3
                pb.BackgroundImage = imgMode.Images(3)
                tbMsg = aMsgString.Item(cnt)
                tbMsg.Text = ""
                tb = aBtnCode.Item(cnt)
                tb.Text = ""
                ck = aWrite.Item(cnt)
                ck.Checked = False
                tb.Enabled = False
                tbMsg.Enabled = False
            Next
        End If


    End Sub

    ''' <summary>
    ''' Sets the captions in the current language and rebuilds the dToggle and dStatus tables, whose
    ''' entries 1 and 2 are later indexed by iToggle and iStatus, so both must already hold 1 or 2
    ''' here.
    ''' </summary>
    Public Sub updateLanguage()
        Me.Text = frmMainMDI.getLanguageText(283, 255)
        Label64.Text = frmMainMDI.getLanguageText(284, 255) 'Remote
        Label1.Text = frmMainMDI.getLanguageText(279, 255)
        Label2.Text = frmMainMDI.getLanguageText(280, 255)
        Label3.Text = frmMainMDI.getLanguageText(101, 255)
        Label5.Text = frmMainMDI.getLanguageText(272, 255)
        Label7.Text = frmMainMDI.getLanguageText(271, 255)
        dToggle(1) = frmMainMDI.getLanguageText(274, 255) 'Normale
        dToggle(2) = frmMainMDI.getLanguageText(273, 255) 'Ripetuto
        dStatus(1) = frmMainMDI.getLanguageText(281, 255) 'No
        dStatus(2) = frmMainMDI.getLanguageText(282, 255) 'Si
        dField = frmMainMDI.getLanguageText(285, 255)  'Field
        Me.tooltip.IsBalloon = True
        Me.tooltip.ToolTipTitle = frmMainMDI.getLanguageText(76, 255)
        Me.tooltip.SetToolTip(Me.btnUpload, frmMainMDI.getLanguageText(275, 255))
        Me.tooltip.SetToolTip(Me.btnDownload, frmMainMDI.getLanguageText(276, 255))
        Me.tooltip.SetToolTip(Me.btnSearch, frmMainMDI.getLanguageText(277, 255))
        Me.tooltip.SetToolTip(Me.btnExit, frmMainMDI.getLanguageText(278, 255))
        lblStatus.Text = dStatus(iStatus)
        lblIRtgl.Text = dToggle(iToggle)


    End Sub

    Sub decodeRemoteControlData(ByVal msg As String)
        Dim iToggleRcvd As Integer

        ' Starts the LED timer and shows the IR indicator on every received code.
        tmrLed.Interval = 200
        tmrLed.Enabled = True
        pboxIR.Visible = True

        'Dispatcro the device answer                       '78 08 D7 01 A0 78 01 01 5F AC
        msg = Replace(msg, " ", "")                         '78 08 D7 01 A0 78 01 01 5F AC
        ' For the first three codes, the toggle values seen are recorded and the label switches to
        ' repeated as soon as both 0 and 1 have appeared. The fourth call sets the final toggle
        ' mode from those flags, then clears the counter and flags for the next round.
        If Me.count < 3 Then
            iToggleRcvd = Integer.Parse(Mid(msg, 13, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
            If iToggleRcvd = 0 Then Me.bToggle0 = True
            If iToggleRcvd = 1 Then Me.bToggle1 = True
            If Me.bToggle0 And Me.bToggle1 Then
                Me.iToggle = 2
                lblIRtgl.Text = dToggle(Me.iToggle)
            End If
            Me.count += 1
        Else ' reset everything
            If Me.bToggle0 And Me.bToggle1 Then Me.iToggle = 2 Else Me.iToggle = 1
            lblIRtgl.Text = dToggle(Me.iToggle)
            count = 0
            Me.bToggle0 = False
            Me.bToggle1 = False
        End If
        lblIRadd.Text = Mid(msg, 15, 2)
        lblIRbtn.Text = Mid(msg, 17, 2)
    End Sub

    Sub deviceAnswer(ByVal msg As String)
        ' An empty message is treated as no device. Red status and "?" address also block
        ' btnUpload_Click.
        If (Len(msg) > 0) Then
            rcvdMsg = msg
            ' In the spaced format byte n starts at 3n-2, so position 10 is the fourth byte, the
            ' device address, and 13..17 spans bytes five and six.
            lblAdd.Text = Mid(rcvdMsg, 10, 2)
            lblStatus.ForeColor = Color.Green
            iStatus = 2
            lblStatus.Text = dStatus(iStatus)

            If Strings.Left(rcvdMsg, 2) = "78" And Mid(rcvdMsg, 13, 5) = "0A 3C" Then
                parseMessage(rcvdMsg)
            End If
            ' Set for any nonempty reply so the wait loops in searchDevice and btnUpload_Click
            ' end.
            msgArrived = True
        Else
            lblAdd.Text = "?"
            lblStatus.ForeColor = Color.Red
            iStatus = 1
            lblStatus.Text = dStatus(iStatus)
        End If

    End Sub

    'Close the form
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Hiding keeps the form instance and its field values for the next time it is shown.
        Me.Hide()
    End Sub

    Private Function searchDevice() As Boolean
        Dim c As Integer
        Dim c1, c2 As Byte
        Dim msg As String
        Dim aloc(32) As Byte
        Dim msgLen As Integer

        ' With connectType 0 nothing is sent and the search simply fails.
        If frmMainMDI.connectType = 0 Then Return False
        msg = "20 07 FF 01 A0 " 'BROADCAST MSG
        msg += "01 " 'SEARCH RELAY (1)
        msgLen = (Len(msg) + 1) \ 3
        msg += calcoloCRC(msg)

        ' Turns each two-character pair into a byte: digits minus 48 give 0..9, and uppercase A..F
        ' minus 48 minus 7 give 10..15. Each byte is then bit-inverted, and c \ 3 maps positions
        ' 1, 4, 7… to indexes 0, 1, 2…; the hex must be uppercase.
        For c = 1 To Len(msg) Step 3
            c1 = Asc(Mid(msg, c, 1)) - 48
            If (c1 > 9) Then c1 = c1 - 7
            c1 = c1 * 16
            c2 = Asc(Mid(msg, c + 1, 1)) - 48
            If (c2 > 9) Then c2 = c2 - 7
            aloc(c \ 3) = (Not (c1 + c2))
        Next

        msgArrived = False
        ' The length sent is the number of pairs, e.g. 23 characters with the CRC gives 8 bytes.
        frmMainMDI.BRALANOR232_Write(aloc, 0, (Len(msg) + 1) / 3, False, True) 'last param to avoid cmd assignement
        tmr.Restart()
        ' Busy-waits while pumping window messages so deviceAnswer can run and set msgArrived.
        ' After 3000 ms without a reply it gives up and locks the transfer buttons.
        Do
            My.Application.DoEvents()
        Loop Until ((tmr.ElapsedMilliseconds > 3000) Or msgArrived)
        If msgArrived Then
            msgArrived = False
            btnDownload.Enabled = True
            btnUpload.Enabled = True
            Return True
        Else
            lblAdd.Text = "?"
            lblStatus.ForeColor = Color.Red
            iStatus = 1
            lblStatus.Text = dStatus(iStatus)
            btnDownload.Enabled = False
            btnUpload.Enabled = False
            Return False
        End If

    End Function

    'SEARCH A DEVICE
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        searchDevice()
    End Sub

    'Ritorna i CRC a due cifre esadecimali
    Private Function calcoloCRC(ByVal msg As String) As String
        Dim c As Integer
        c = 0
        For idx As Integer = 1 To Len(msg) Step 3
            c += 255 - Integer.Parse(Mid(msg, idx, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
        Next
        c = &HFFFF - c
        Dim rslt As String
        rslt = Strings.Right("0000" & Hex(c), 4)
        calcoloCRC = Strings.Left(rslt, 2) & " " & Strings.Right(rslt, 2)
    End Function

    'ANALIZE AND SHOW THE MESSAGE ARRIVED
    Public Sub parseMessage(ByVal msg As String)
        Dim row As Integer
        Dim bmode As Integer
        Dim data As String
        Dim lb As TextBox
        Dim img As PictureBox
        Dim str As TextBox


        ' The seventh byte packs the row and the mode: its low 5 bits plus 1 give the row 1..32,
        ' and bits 2..3 of its high hex digit give the mode 0..3. For C5 that is row 6 with mode
        ' 3.
        row = (Integer.Parse(Mid(msg, 19, 2), System.Globalization.NumberStyles.AllowHexSpecifier) And 31) + 1
        bmode = (Integer.Parse(Mid(msg, 19, 1), System.Globalization.NumberStyles.AllowHexSpecifier) And 12)
        bmode >>= 2

        lb = aBtnCode.Item(row)
        img = aImgMode.Item(row)
        str = aMsgString.Item(row)

        img.BackgroundImage = imgMode.Images(bmode)
        img.AccessibleDescription = bmode

        ' Mode 0 disables the row's text fields.
        str.Enabled = (bmode <> 0)
        lb.Enabled = (bmode <> 0)

        data = Mid(msg, 22, 2)
        ' An eighth byte of FF marks an empty slot. Otherwise it is the button code, and the text
        ' from the ninth byte on, minus its last six characters, is shown without spaces.
        If data = "FF" Then
            lb.Text = "-"
            str.Text = dField
        Else
            lb.Text = data
            data = Mid(msg, 25)
            data = Strings.Left(data, Len(data) - 6) 'Remove the CRC and tail
            data = Replace(data, " ", "")
            str.Text = data
        End If

    End Sub

    'Upload configuration message
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Dim c As Integer
        Dim c1, c2, counter As Integer
        Dim c1b, c2b As Byte
        Dim msg As String
        Dim aloc(32) As Byte
        Dim txtdata As TextBox
        Dim chkWrite As CheckBox
        Dim lb As Label

        ' Needs a prior successful search, and searchDevice is repeated before reading to confirm
        ' the device still answers.
        If lblAdd.Text = "?" Then Exit Sub
        If frmMainMDI.connectType = 0 Then Exit Sub 'NOT offline
        If Not searchDevice() Then Exit Sub

        btnUpload.Enabled = False
        btnDownload.Enabled = False
        pbarWait.Value = 1
        pbarWait.Visible = True
        pbarWait.Focus()

        Try
            ' Asks the device for each of the 32 button slots in turn, blanking the row first. The
            ' reply reaches parseMessage through deviceAnswer during the wait loop.
            For c = 0 To 31

                txtdata = aMsgString.Item(c + 1)
                txtdata.Text = ""
                txtdata = aBtnCode.Item(c + 1)
                txtdata.Text = ""

                chkWrite = aWrite.Item(c + 1)
                chkWrite.Checked = False

                lb = aBtnLabel.Item(c + 1)
                lb.BackColor = Color.Black
                My.Application.DoEvents()

                'SET REMOTE CONFIGURATION
                msg = "78 08 " & lblAdd.Text & " 01 A0 1C " '78 08 ID 01 A0 1C block
                ' The slot index 0..31 is sent as two hex digits, 00..1F.
                msg = msg & Strings.Right("00" & Hex(c), 2) & " " 'Number of the remote button
                counter = (Len(msg) + 1) \ 3
                msg = msg & calcoloCRC(msg)

                For counter = 1 To Len(msg) Step 3
                    c1b = Asc(Mid(msg, counter, 1)) - 48
                    If (c1b > 9) Then c1b = c1b - 7
                    c1b = c1b * 16
                    c2b = Asc(Mid(msg, counter + 1, 1)) - 48
                    If (c2b > 9) Then c2b = c2b - 7
                    aloc(counter \ 3) = (Not (c1b + c2b))

                Next

                'Send Message
                msgArrived = False
                frmMainMDI.BRALANOR232_Write(aloc, 0, ((Len(msg) + 1) / 3), False, True) 'last param to avoid cmd assignement
                pbarWait.Value += 1

                My.Application.DoEvents()

                tmr.Restart()
                Do
                    My.Application.DoEvents()
                Loop Until ((tmr.ElapsedMilliseconds > 3000) Or msgArrived)
                ' A missing reply marks the device lost and stops the loop, skipping the remaining
                ' slots.
                If msgArrived Then
                    msgArrived = False
                Else
                    lblAdd.Text = "?"
                    lblStatus.ForeColor = Color.Red
                    iStatus = 1
                    lblStatus.Text = dStatus(iStatus)
                    Exit For
                End If
            Next
        Catch ex As Exception
            frmMainMDI.newMsgBox(Color.Orange, "ECCEZIONE", ex.ToString, My.Resources.iAlert, False, False)
        Finally
            ' Runs after success, timeout or exception, so the buttons are always re-enabled and
            ' the progress bar hidden.
            btnUpload.Enabled = True
            btnDownload.Enabled = True
            pbarWait.Visible = False
        End Try

    End Sub

End Class
