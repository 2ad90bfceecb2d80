Public Class frmCardWizard

    ''' <summary>
    ''' Step shown: 1 read the card, 2 change its words, 3 write them back.
    ''' </summary>
    Private iStep As Integer = 1
    ''' <summary>
    ''' True once a card's 32 words are in dgvWords.
    ''' </summary>
    Private bCardRead As Boolean = False

    ''' <summary>
    ''' The field each word holds, after the map frmGestioneCard writes (btnWriteCard_Click). Only the
    ''' words named here can be changed; the others go back to the card as they were read.
    ''' </summary>
    Private ReadOnly wordFields() As String = {"", "", "", "Room number / plant code", "Type / sub-plant / guest number",
        "Valid until (or area counts)", "Valid from", "", "", "", "", "", "", "Floors", "", "", "", "",
        "Service rooms / common areas", "", "", "", "", "", "Pay area 1", "Pay area 2", "Pay area 3",
        "Pay area 4", "Pay area 5", "Pay area 6", "Pay area 7", "Pay area 8"}

#Region "Steps"

    Private Sub frmCardWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To 31
            dgvWords.Rows.Add(i.ToString("D2"), wordFields(i), "")
            If wordFields(i) = "" Then
                dgvWords.Rows(i).ReadOnly = True
                dgvWords.Rows(i).DefaultCellStyle.ForeColor = Color.Gray
            End If
        Next
        showStep(1)
    End Sub

    Private Sub showStep(ByVal stepNr As Integer)
        iStep = stepNr
        grpStep1.Visible = (iStep = 1)
        grpStep2.Visible = (iStep = 2)
        grpStep3.Visible = (iStep = 3)
        btnBack.Enabled = (iStep > 1)
        ' The steps after the first need the words of a card.
        btnNext.Enabled = (iStep < 3 And bCardRead)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        showStep(iStep - 1)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        showStep(iStep + 1)
    End Sub

    Private Sub btnCloseW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseW.Click
        ' Hide keeps the form, so the reader callbacks from frmSerial always find it.
        Me.Hide()
    End Sub

#End Region

#Region "Read and write"

    Private Sub btnReadCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCard.Click
        ' The answer comes back through frmSerial: fillPage, then showCardReadOkEvent or
        ' showErrorFromScralb.
        If frmMainMDI.serial.chkSerialeALB.Checked Then
            lblCardProgrammingStatus.ForeColor = Color.DarkOrange
            lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(899, 255)
            frmMainMDI.scralbManager.readAllcardMemory()
        Else
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(834, 255), " ", My.Resources.iTools, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Writes the 32 words shown back to the card in one write, as frmGestioneCard does. The reader
    ''' answers through showCardProgramOkEvent or showCardProgramKoEvent.
    ''' </summary>
    Private Sub btnWriteCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteCard.Click
        If Not frmMainMDI.serial.chkSerialeALB.Checked Then
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(834, 255), " ", My.Resources.iTools, False, False)
            Exit Sub
        End If
        Dim words(31) As UInt32
        For i As Integer = 0 To 31
            words(i) = Convert.ToUInt32(CStr(dgvWords.Rows(i).Cells(colValue.Index).Value), 16)
        Next
        lblCardProgrammingStatus.ForeColor = Color.DarkOrange
        lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(899, 255)
        frmMainMDI.scralbManager.scralbWriteRowMap(words)
    End Sub

    Private Sub btnWriteCard_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWriteCard.EnabledChanged
        ' Only the service login (FrmPassword) enables the write; the icon follows.
        If btnWriteCard.Enabled Then
            btnWriteCard.BackgroundImage = My.Resources.CheckOutRed
        Else
            btnWriteCard.BackgroundImage = My.Resources.CheckOutGray
        End If
    End Sub

    Private Sub dgvWords_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvWords.CellValidating
        ' A changed word must stay a hex number of at most eight digits, so the write can read it
        ' back.
        Dim word As UInt32
        If e.ColumnIndex = colValue.Index And bCardRead Then
            e.Cancel = Not UInt32.TryParse(CStr(e.FormattedValue), Globalization.NumberStyles.AllowHexSpecifier, Nothing, word)
        End If
    End Sub

#End Region

#Region "Reader callbacks (called by frmSerial on the form's thread)"

    ''' <summary>
    ''' Shows the 32 words of the card just read. Data that arrives while the wizard is hidden is
    ''' dropped, as frmGestioneCard does.
    ''' </summary>
    Public Sub fillPage(ByVal words As UInt32())
        If Not Me.Visible Then Exit Sub
        For i As Integer = 0 To 31
            dgvWords.Rows(i).Cells(colValue.Index).Value = words(i).ToString("X8")
        Next
        bCardRead = True
    End Sub

    Public Sub cardPresentEvent()
        lblCardProgrammingStatus.ForeColor = Color.Lime
        lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(892, 255)
        imgCardPresenceStatus.Image = My.Resources.CARD_trasp
        btnReadCard.Enabled = True
        btnReadCard.BackgroundImage = My.Resources.CheckInGreen
    End Sub

    Public Sub cardRemovedEvent()
        lblCardProgrammingStatus.ForeColor = Color.DarkGray
        lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(893, 255)
        imgCardPresenceStatus.Image = My.Resources.CARD_trasp_disabled
        btnReadCard.Enabled = False
        btnReadCard.BackgroundImage = My.Resources.CheckInGrey
    End Sub

    Public Sub showCardReadOkEvent()
        ' A read that frmGestioneCard asked for ends here too; the wizard moves on only once it shows
        ' a card's words.
        If Not bCardRead Then Exit Sub
        lblCardProgrammingStatus.ForeColor = Color.DarkGreen
        lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(895, 255)
        If iStep = 1 Then showStep(2)
    End Sub

    Public Sub showErrorFromScralb()
        lblCardProgrammingStatus.ForeColor = Color.Red
        lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(896, 255)
    End Sub

    Public Sub showCardProgramOkEvent()
        lblCardProgrammingStatus.ForeColor = Color.DarkGreen
        lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(898, 255)
    End Sub

    Public Sub showCardProgramKoEvent()
        lblCardProgrammingStatus.ForeColor = Color.Red
        lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(896, 255)
    End Sub

#End Region

End Class
