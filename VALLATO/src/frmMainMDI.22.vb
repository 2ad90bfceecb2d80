' Polls the network link on a timer, collects incoming text in sPackGlobale and cuts it into
' STX…EOT frames. Each frame is routed by the tag before its first 0x1D separator: hex-encoded bus
' messages go into the rxMessage ring buffer at idxPtrIN, ping frames refresh the link indicator,
' and ota/iot frames go to iotNet. On the TCP link, text after the last complete frame stays in
' sPackGlobale and is joined with the next read. The other handlers open or reveal child forms and
' controls from the main MDI menu, creating some forms on first use and reusing them afterwards.
Imports System.Data
Imports System.Net.Sockets
Imports System.Text
Imports System.IO.File
Imports System.IO.Ports
Imports System.Management
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class frmMainMDI
    Inherits Form



    Private Delegate Sub DelegateDoEvents()
    Public Delegate Function Delegato(ByVal myBuff() As Byte, ByVal offset As Integer, ByVal buffLen As Integer, ByVal isProg As Boolean) As Boolean

    ''' <summary>
    ''' Groups one bus message's header fields, its payload in text and byte form, per-channel
    ''' function, address and parameter arrays, and the lenOK/crcOK check results.
    ''' </summary>
    Public Structure StructAveMsg
        Dim msgText As String
        Dim msgString As String
        Dim msg As Integer
        Dim level As Byte
        Dim rout As Byte
        Dim ext As Integer
        Dim dest As Integer
        Dim emet As Integer
        Dim destA As Integer
        Dim emetA As Integer
        Dim msgLen As Integer
        Dim myData As String
        Dim crc As String
        Dim dataBytes() As Byte
        Dim AVECode As Long
        Dim NrChan As Byte
        Dim NrFunct As Byte
        Dim NrParam As Byte
        Dim NrByteParam As Byte
        Dim ChFunction() As Byte
        Dim ChAddress() As Byte
        Dim ChParam(,) As Byte
        Dim IntChParam(,) As Long
        Dim lenOK As Boolean
        Dim crcOK As Boolean
        Dim time As System.DateTime
        Dim PannID As Integer
        Dim destAdd() As Byte
        Dim pwrActuator() As Byte
    End Structure

    ''' <summary>
    ''' States named after the successive parts of a received frame.
    ''' </summary>
    Public Enum driverStatus As Byte
        CONNECTED = 0
        RX_TYPE = 1
        RX_LENGTH = 2
        RX_SENDADD = 3
        RX_DESTADD = 4
        RX_DEST_SEND_TYPE = 5
        RX_DATA_PACKET = 6
        RX_CRC = 7
    End Enum

    ''' <summary>
    ''' Values 2 and 3 match the connectType branches in tmrTCP_Tick: 2 reads the TCP client stream
    ''' and 3 takes the web-socket receive buffer, while any other value makes the tick do nothing.
    ''' </summary>
    Public Enum communicationType As Byte
        NONE = 0
        SERIAL = 1
        LAN_TCP = 2
        WEB_SOCKET = 3
    End Enum

    Public Enum loadMode As Byte
        DEFAULT_VALUES = 0
        PANEL_VALUES = 1
    End Enum

    Public Structure StructLogMsg
        Dim iIDLog As Integer
        Dim sDevice As String
        Dim iCanale As Integer
        Dim iFunzione As Integer
        Dim sFunzione As String
        Dim sIndirizzo As String
        Dim sParametro1 As String
        Dim sParametro2 As String
        Dim sParametro3 As String
        Dim sParametro4 As String
        Dim sParametro5 As String
        Dim sParametro6 As String
        Dim sOptDescrizione As String
        Dim sMsgProg As String
    End Structure

#Region "Client functions"

    ''' <summary>
    ''' Each tick drains whatever has arrived and parses every complete frame in the buffer. Because
    ''' myBuff(5000) has indices 0..5000, at most 5001 bytes are read per tick.
    ''' </summary>
    Private Sub tmrTCP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTCP.Tick
        Dim iStart1, iStart2, iStartTemp As Integer 'Posizione di STX e separatore in package
        Dim myBuff(5000) As Byte 'Allocazione buffer ricezione
        Dim bExit As Boolean
        Dim myData(35) As Byte
        Dim folder As String
        Dim i, len, nBit As Integer
        Dim messaggio As String
        Dim messaggioTemp As String


        bExit = False


        If connectType = 2 Or connectType = 3 Then
            Try

                ' check if device is connected
                If connectType = 2 Then
                    If serial.client.Connected Then

                        Dim ns As NetworkStream = serial.client.GetStream()
                        Dim nBdaLeggere As Integer

                        ' Available counts bytes already buffered, so the Read below takes only
                        ' what is pending and is skipped when nothing has arrived.
                        nBdaLeggere = serial.client.Available

                        Dim currentDateTime As Date
                        currentDateTime = DateTime.UtcNow
                        Dim dayZeroTime As DateTime
                        dayZeroTime = New DateTime(1970, 1, 1)
                        Dim timeStampToMs As Int64
                        timeStampToMs = currentDateTime.Subtract(dayZeroTime).TotalMilliseconds()

                        If nBdaLeggere > 0 Then
                            Dim numBytesRead As Integer = ns.Read(myBuff, 0, Math.Min(nBdaLeggere, myBuff.Length))
                            Dim chars As Char()
                            Dim encoder As ASCIIEncoding = New ASCIIEncoding()
                            chars = encoder.GetChars(myBuff)
                            Dim s3 As String = New String(chars)
                            ' The whole 5001-byte array is decoded, so Left trims the text to the
                            ' bytes read in this call; ASCII gives one character per byte, keeping
                            ' string positions equal to byte offsets.
                            Dim msg As String = Microsoft.VisualBasic.Left(s3, numBytesRead)

                            Console.ForegroundColor = ConsoleColor.Green
                            Dim sTime As String
                            sTime = DateTime.UtcNow.ToString("yyyy-MM-dd HH:mm:ss.fff ", CultureInfo.InvariantCulture)
                            Console.ForegroundColor = ConsoleColor.White

                            ' Appending lets a frame split across two reads be completed on a
                            ' later tick.
                            sPackGlobale = sPackGlobale & msg

                        Else
                        End If

                    End If
                ElseIf connectType = 3 Then
                    If serial.wsConnectionStatus And serial.wsNewData Then
                        ' The web-socket text replaces sPackGlobale instead of being appended, and
                        ' it is taken only when the connection flag and the new-data flag are both
                        ' set.
                        sPackGlobale = serial.getWsRXBuffer()
                    End If
                End If
                'Parsing dei messaggi in ingresso

                Do
                    ' InStr is 1-based and returns 0 when nothing is found. GS and EOT are
                    ' searched only after the STX, so a frame counts as complete once an EOT
                    ' follows an STX; without an STX the test below fails and the loop ends.
                    iStart2 = InStr(sPackGlobale, ChrW(2), CompareMethod.Binary)
                    iStartTemp = InStr(iStart2 + 1, sPackGlobale, ChrW(&H1D), CompareMethod.Binary)
                    iStart1 = InStr(iStart2 + 1, sPackGlobale, ChrW(4), CompareMethod.Binary)
                    If iStart2 > 0 And iStart1 > iStart2 Then

                        'presente STX e EOT aggiunto nel buffer
                        '-------------------------------------

                        If iStartTemp > 0 Then
                            ' The tag is the text between STX and the first GS; a frame with no GS
                            ' gets an empty tag and is dropped after being cut out.
                            folder = Mid(sPackGlobale, iStart2 + 1, iStartTemp - iStart2 - 1)
                        Else
                            folder = ""
                        End If

                        ' Example: 'xx<STX>ping<GS><EOT>yy' gives iStart2 3, iStartTemp 8, iStart1
                        ' 9, tag 'ping' and a 7-character messaggioTemp, and leaves 'yy' in
                        ' sPackGlobale; the leading 'xx' is discarded.
                        messaggioTemp = Mid(sPackGlobale, iStart2, iStart1 - iStart2 + 1)

                        sPackGlobale = Mid(sPackGlobale, iStart1 + 1)
                        If folder.Length > 0 Then

                            If folder = "abp" Or folder = "abm" Then

                                'Numero di messaggi dopo il separatore
                                nBit = 0
                                ' i starts at the GS position inside messaggioTemp, whose STX is
                                ' at position 1. The loop reads the characters up to the next GS
                                ' as a count, multiplying by 10 each step and adding the character
                                ' code minus UABC_442053STW.
                                i = iStartTemp - iStart2 + 1
                                Do
                                    i = i + 1
                                    nBit = nBit * 10
                                    nBit = nBit + Asc(Mid(messaggioTemp, i, 1)) - UABC_442053STW
                                Loop While Asc(Mid(messaggioTemp, i + 1, 1)) <> &H1D

                                ' Skips past the second GS so that messaggioTemp starts at the
                                ' first hex-encoded message.
                                messaggioTemp = Mid(messaggioTemp, i + 2)

                                Do While nBit > 0

                                    ' The length in hex characters comes from the second byte
                                    ' (characters 3-4): its low five bits plus one give the byte
                                    ' count, which is then doubled. For example, '25' is 0x25, And
                                    ' 0x1F gives 5, so the message has 6 bytes and len is 12.
                                    len = ((CInt((Int32.Parse(Mid(messaggioTemp, 3, 2), System.Globalization.NumberStyles.AllowHexSpecifier)) And &H1F) + 1) * 2)

                                    ' Stops when the text is shorter than the announced length or
                                    ' when the highest slot written below, (len-1)\2+2, would fall
                                    ' outside the rxMessage row.
                                    If messaggioTemp.Length < len OrElse (len - 1) \ 2 + 2 > rxMessage.GetUpperBound(1) Then Exit Do

                                    messaggio = Microsoft.VisualBasic.Left(messaggioTemp, len)

                                    rxMessage(idxPtrIN, 0) = &H0
                                    ' Slot 0 is cleared and slot 1 holds the byte count; the bytes
                                    ' themselves go from slot 2 on.
                                    rxMessage(idxPtrIN, 1) = len \ 2

                                    ' i moves one character at a time. Each even i writes a pair
                                    ' that straddles two bytes, and the next odd i overwrites it,
                                    ' so after the loop slot k+2 holds characters 2k+1..2k+2. With
                                    ' len 12, the last pass (i 11) writes slot 7 from characters
                                    ' 11-12.
                                    For i = 1 To len - 1
                                        rxMessage(idxPtrIN, i \ 2 + 2) = Int32.Parse((Mid(messaggio, i, 2)), System.Globalization.NumberStyles.AllowHexSpecifier)
                                    Next
                                    iTCPmsgCount = iTCPmsgCount + 1

                                    nBit = nBit - 1

                                    idxPtrIN = idxPtrIN + 1

                                    serial.pboxBSArx.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
                                    serial.lblBSArx.Text = getLanguageText(381, 255) 'RX

                                    serial.ledRX = 15
                                    ' idxPtrIN wraps to 0 after passing UABC_44xABTMSO, so
                                    ' rxMessage is a ring whose rows are reused from the start.
                                    If idxPtrIN > UABC_44xABTMSO Then idxPtrIN = 0

                                    ' The next message begins after the current len characters
                                    ' plus three separator characters; when nothing longer than
                                    ' that remains, the frame is finished.
                                    If messaggioTemp.Length > len + 4 Then
                                        messaggioTemp = Mid(messaggioTemp, len + 4)
                                    Else
                                        Exit Do
                                    End If

                                Loop

                            ElseIf Microsoft.VisualBasic.Left(folder, 4) = "ping" Then

                                ' Only the first four characters of the tag are compared, so any
                                ' tag beginning with 'ping' lands here; it sets ledLINK to 25 and
                                ' shows the link-OK label without reading the frame contents.
                                serial.ledLINK = 25
                                serial.pboxBSAlink.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
                                serial.lblBSAlink.Text = getLanguageText(423, 255) 'Link OK

                            ElseIf folder = "ota" Or folder = "iot" Then
                                ' The whole frame, STX through EOT, is passed on unchanged.
                                iotNet.AVEbusParseDplusCommand(messaggioTemp)

                            End If

                        End If

                    Else
                        ' No complete frame is left, and any remaining text waits in sPackGlobale.
                        bExit = True
                    End If

                Loop While bExit = False

            Catch
                ' Any exception during reading or parsing, such as a non-hex character reaching
                ' Int32.Parse, ends parsing for this tick, switches the network LED image and
                ' unchecks chkRete. A frame already cut from sPackGlobale is not put back.
                serial.pBoxRete.BackgroundImage = My.Resources.SmallLedGialloOff.ToBitmap
                serial.chkRete.Checked = False
                Console.WriteLine("Errore nel parsing messaggio ricevuto" & messaggioTemp & " lunghezza non coerenete o altro ")
            End Try

        End If

    End Sub


#End Region

    Private Sub VerificaAttuatoriMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerificaAttuatoriMnu.Click


        testOut.Show()
        ' Selects the first device entry once the form is shown.
        testOut.cmbDevice.SelectedIndex = 0


    End Sub

    Private Sub ListaImpiantoMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListaImpiantoMnu.Click

        discover.Show()

    End Sub

    Private Sub GestioneGruppi53ABDIMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestioneGruppi53ABDIMToolStripMenuItem.Click
        ' Clears the check boxes and resets the master/slave choice to its first entry before
        ' every show.
        ABDIMgroups.clearCheckBoxes()
        ABDIMgroups.cmbMasterSlave.SelectedIndex = 0
        ABDIMgroups.Show()
    End Sub

    Private Sub ProgrammazioneSemplificataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammazioneSemplificataToolStripMenuItem.Click
        ' The form is created once and kept in progSemplificata, with its first location saved in
        ' progSemplificataPos; later clicks only show the same instance.
        If progSemplificata Is Nothing Then
            progSemplificata = New frmProgSemplificata()
            colorsAsOnWindows(progSemplificata)
            progSemplificata.MdiParent = Me
            progSemplificataPos = progSemplificata.Location
        End If
        progSemplificata.Show()
    End Sub

    Private Sub AveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AveToolStripMenuItem.Click


        ' The first click creates the form at (300,300), stores that point in advpos and takes the
        ' title from sLingua entry 505. iLanguage is 1-based while the array's first index is
        ' 0-based.
        If advancedFunctions Is Nothing Then
            advancedFunctions = New frmAdvancedFunctions()
            advancedFunctions.MdiParent = Me
            advancedFunctions.Location = New Point(300, 300)
            advpos = advancedFunctions.Location
            advancedFunctions.Text = sLingua(iLanguage - 1, 505)
            advancedFunctions.Show()
        End If
        advancedFunctions.Show()

    End Sub

    Private Sub FunzioniAvanzateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunzioniAvanzateToolStripMenuItem.Click
        ' Language 1 gets the Italian caption and every other value gets the English one.
        If iLanguage = 1 Then
            ProgrammazioneSemplificataToolStripMenuItem.Text = "Integrazione EasyConfig"
        Else
            ProgrammazioneSemplificataToolStripMenuItem.Text = "EasyConfig integration"
        End If

    End Sub


    Private Sub IotMeshConfiguratorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IotMeshConfiguratorToolStripMenuItem.Click
        ' Loads the device manager data before making iotNet visible.
        iotNet.frmIotDevManagerLoad()
        iotNet.Visible = True

    End Sub


    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsrCercaDispositivi.Click
        Dim sFind = tbxSearchDevice.Text

        ' Runs a case-insensitive substring search on the CodiceAve column, and only the first
        ' matching row is selected.
        For Each myRow As DataGridViewRow In modules.dgwPanels.Rows
            ' An empty search matches the first row.
            If myRow.Cells("CodiceAve").FormattedValue.ToString().ToUpper().Contains(sFind.ToUpper()) Then

                Console.WriteLine(modules.dgwPanels.CurrentRow)

                modules.dgwPanels.CurrentCell = modules.dgwPanels(myRow.Cells("CodiceAve").ColumnIndex, myRow.Index)

                ' After moving CurrentCell, the selection handler is also called directly with the
                ' grid as sender.
                modules.dgwPanels_SelectionChanged(modules.dgwPanels, New EventArgs())
                Console.WriteLine(modules.dgwPanels.CurrentRow)
                Exit For
            End If
        Next

    End Sub

    Private Sub ConsoleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsoleToolStripMenuItem.Click

        ' Without a logged-in user only the password form appears; once logged in, the same click
        ' reveals the hidden group box, the IoT label, the tools menu item and the economizer
        ' panel.
        If LoggedAveUser = False Then
            password.Visible = True
        Else
            serial.GroupBox2.Visible = True
            serial.lblReteIOT.Visible = True
            AveToolsToolStripMenuItem.Visible = True
            iotEconomizer.PanelAntizio.Visible = True

        End If

    End Sub

    Private Sub AveToolsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AveToolsToolStripMenuItem.Click
        aveTools.Visible = True
    End Sub

    Private Sub RapportiMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RapportiMnu.Click
    End Sub

    Private Sub GestioneCartaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestioneCartaToolStripMenuItem.Click
        ' The card form is brought to the front and then shown, so repeated clicks reuse the same
        ' instance.
        gestioneCard.BringToFront()
        gestioneCard.Show()
    End Sub

    Private Sub CardWizardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardWizardToolStripMenuItem.Click
        cardWizard.Show()
        cardWizard.BringToFront()
    End Sub


    Private Sub lblTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTitle.Click

    End Sub


End Class
