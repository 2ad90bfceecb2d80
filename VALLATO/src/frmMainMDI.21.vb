' Provides part of the main MDI window: it exports the rows of the shared DataView myView to
' fixed-width text tables, checks whether devices answer a programming message within a time
' limit, switches message storage on and off, and reloads saved sniffer rows into the message
' viewer. It also runs the custom title-bar buttons, drag-to-move, the opening of child tool forms
' with their labels reset, and a keep-alive timer. Both exports need dlgSave.FileName to be chosen
' and myView to hold the wanted rows before they are called. The three mouse handlers share
' IsFormBeingDragged, MouseDownX and MouseDownY, so a drag only works as the sequence down, move,
' up.
#Region "DICHIARAZIONE DELLE LIBRERIE"
Imports System.IO.Stream
Imports System.Net.Sockets
Imports System.IO
Imports System.Threading
Imports System.Reflection
Imports fwBSAmdi
Imports myBSAfunctions
Imports AveTCP
Imports AveWEB
Imports WebSocketSharp
#End Region

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

#Region "DICHIARAZIONE DEI COMPONENTI LOCALI"

#End Region

#Region "CONTROLLI DELLA MASCHERA"

#End Region

#Region "VARIABILI INTERNE USATE DALLA PROCEDURA DI PROGRAMMAZIONE"

#End Region


#Region "MODULE VARIABLES"

#End Region

#Region "MENU' FILE"

#Region "APRI/CHIUDI PORTS COM"

#Region "ESPORTA"

    ''' <summary>
    ''' Esporta il Log dispositivi
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub esportaLogDispositivi()
        ' Writes myView as a text table: a border, the header, another border, one line per row
        ' and a closing border. Each cell is padded by appending spaces and then cut with
        ' Strings.Left to its column width, so short values are filled out and long ones are
        ' truncated; for example a Send value of "5" becomes "5 " in its 2-character column.
        Dim fileouput As Integer, i As Integer
        Dim sTitle As String
        Dim sArray(), c As String
        Dim nrec As Integer()

        ' FreeFile returns a file number not in use, and OpenMode.Output creates the file or
        ' overwrites it. The open happens before the Try, so a failure to open the file is not
        ' handled here and goes to the caller.
        fileouput = FreeFile()

        FileOpen(fileouput, dlgSave.FileName, OpenMode.Output)

        Try

            sTitle = "+---------------------+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+"
            PrintLine(fileouput, sTitle)
            sTitle = "| Data Programmazione | Mittente e Destinatario del messaggio                        | Messaggio completo (Senza CRC)                                   |Send|SAdd|Dest|DAdd| UABC |MTyp| Indirizzi canali | Funzioni canali  | Parametro 1      | Parametro 2      | Parametro 3      | Parametro 4      | Parametro 5      | Parametro 6      | ID |"
            PrintLine(fileouput, sTitle)
            sTitle = "+---------------------+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+"
            PrintLine(fileouput, sTitle)

            ' The loop counts from 1 while rows are read at i - 1. When it ends, i is one past the
            ' row count, and the final message relies on that.
            For i = 1 To myView.Count

                ' The date is cut to 19 characters so that it fills the "Data Programmazione"
                ' column between its separators.
                sTitle = "| " & Strings.Left(myView(i - 1)("dataProg").ToString & Space(20), 19) & " | "

                ' The description and message columns are built with String.Concat, and their
                ' widths come from the constants UABC_DIMMER_IOT and UABC_53ABC3S_MONO.
                sArray = {sTitle, Strings.Left(myView(i - 1)("Descrizione").ToString() & Space(80), UABC_DIMMER_IOT), " | ", Strings.Left(myView(i - 1)("Messaggio").ToString() & Space(UABC_53ABC3S_MONO), UABC_53ABC3S_MONO), " | "}

                sTitle = String.Concat(sArray)

                sTitle = sTitle & Strings.Left(myView(i - 1)("Send").ToString & Space(2), 2) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("SendAdd").ToString & Space(2), 2) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Dest").ToString & Space(2), 2) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("DestAdd").ToString & Space(2), 2) & " | "
                ' AVECode gets 4 characters, matching the 6-character UABC header cell once the
                ' surrounding spaces are counted.
                sTitle = sTitle & Strings.Left(myView(i - 1)("AVECode").ToString & Space(4), 4) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Type").ToString & Space(2), 2) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("IndirizzoCh").ToString & Space(16), 16) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("FunzioneCh").ToString & Space(16), 16) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Param1").ToString & Space(16), 16) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Param2").ToString & Space(16), 16) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Param3").ToString & Space(16), 16) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Param4").ToString & Space(16), 16) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Param5").ToString & Space(16), 16) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Param6").ToString & Space(16), 16) & " | "

                ' PannID is trimmed, prefixed with "00" and cut to its last two characters, so "7"
                ' becomes "07" and "123" becomes "23".
                sTitle = sTitle & Strings.Right("00" & Trim(myView(i - 1)("PannID").ToString), 2) & " |"
                PrintLine(fileouput, sTitle)

            Next

            sTitle = "+---------------------+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+"
            PrintLine(fileouput, sTitle)

            ' FileClose takes a list of file numbers, so the single number is wrapped in an array.
            nrec = {fileouput}
            FileClose(nrec)

            ' completa la somministrazione dei messaggi
            My.Application.DoEvents()

            ' The reported count is i - 1, which equals myView.Count; with 3 rows the loop stops
            ' at i = 4 and the message shows 3.
            newMsgBox(Color.SteelBlue, getLanguageText(31, 255), getLanguageText(115, 255) & " " & dlgSave.FileName & " " & getLanguageText(116, 255) & " " & getLanguageText(117, 255) & " " & i - 1 & " " & getLanguageText(156, 255) & " " & getLanguageText(182, 255), My.Resources.Info, False, False)

        Catch ex As Exception

            ' The file is closed before the error is shown so the number is released. Lines
            ' already written stay in the file.
            nrec = {fileouput}
            FileClose(nrec)
            newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(114, 255) & " " & getLanguageText(24, 255) & " " & ex.Message.ToString(), My.Resources.iCancel, False, False)

        End Try

    End Sub

    ''' <summary>
    ''' Esporta i log dell'impianto
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub esportaLogImpianto()
        ' Follows the same steps as the device log export, with plant log columns: short fixed
        ' widths for the identifiers, 80 characters for each parameter and for the programming
        ' string, and UABC_ABR8_LUCI for the two description columns.
        Dim fileouput As Integer, i As Integer
        Dim sTitle As String
        Dim sProg As String, sArray As String()

        fileouput = FreeFile()

        FileOpen(fileouput, dlgSave.FileName, OpenMode.Output)

        Try

            sTitle = "+-------+---------------------+-------------+-----+-----+-----+------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+------------------------------------------+----------------------------------------------------------------------------------+"
            PrintLine(fileouput, sTitle)

            sTitle = "| IDLog | Data Programmazione | Dispositivo | Ind | Can | Fun | Descrizione Funzione                     | Parametro 1                                                                      | Parametro 2                                                                      | Parametro 3                                                                      | Parametro 4                                                                      | Parametro 5                                                                      | Parametro 6                                                                      | Descrizione Modalità Uso                 | Stringa di programmazione completa                                               |"
            PrintLine(fileouput, sTitle)

            sTitle = "+-------+---------------------+-------------+-----+-----+-----+------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+------------------------------------------+----------------------------------------------------------------------------------+"
            PrintLine(fileouput, sTitle)

            For i = 1 To myView.Count

                sTitle = "| " & Strings.Left(myView(i - 1)("IDLog").ToString & Space(5), 5) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("dataProg").ToString & Space(19), 19) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Dispositivo").ToString & Space(11), 11) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Indirizzo").ToString & Space(3), 3) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Canale").ToString & Space(3), 3) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("iFunzione").ToString & Space(3), 3) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("sFunzione").ToString & Space(UABC_ABR8_LUCI), UABC_ABR8_LUCI) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Parametro1").ToString & Space(80), 80) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Parametro2").ToString & Space(80), 80) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Parametro3").ToString & Space(80), 80) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Parametro4").ToString & Space(80), 80) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Parametro5").ToString & Space(80), 80) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("Parametro6").ToString & Space(80), 80) & " | "
                sTitle = sTitle & Strings.Left(myView(i - 1)("DescrizioneUso").ToString & Space(UABC_ABR8_LUCI), UABC_ABR8_LUCI) & " | "

                ' The full programming string is read separately and, like the parameters, cut to
                ' 80 characters.
                sProg = (myView(i - 1)("sProgMsg").ToString)
                sTitle = sTitle & Strings.Left(sProg & Space(80), 80) & " |"
                PrintLine(fileouput, sTitle)

            Next

            sTitle = "+-------+---------------------+-------------+-----+-----+-----+------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+----------------------------------------------------------------------------------+------------------------------------------+----------------------------------------------------------------------------------+"
            PrintLine(fileouput, sTitle)

            ' Closed inside the Try so the success message only appears once the file has been
            ' written out.
            FileClose({fileouput})

            ' completa la somministrazione dei messaggi
            My.Application.DoEvents()

            ' As in the device export, i - 1 is the number of rows written.
            newMsgBox(Color.SteelBlue, getLanguageText(31, 255), getLanguageText(115, 255) & " " & dlgSave.FileName & " " & getLanguageText(116, 255) & " " & getLanguageText(117, 255) & " " & i - 1 & " " & getLanguageText(187, 255) & " " & getLanguageText(183, 255), My.Resources.Info, False, False)

        Catch ex As Exception

            FileClose({fileouput})
            newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(114, 255) & " " & getLanguageText(24, 255) & " " & ex.Message.ToString(), My.Resources.iCancel, False, False)

        End Try

    End Sub

#End Region

#End Region

#End Region

    ''' <summary>
    ''' Enables or disables the three report menu items together, so they always share the same
    ''' state.
    ''' </summary>
    Public Sub manageReportMenu(ByVal status As Boolean)
        DispositiviProgrammatiMnu.Enabled = status
        MessaggiIntercettatiMnu.Enabled = status
        RiassuntivoImpiantoMnu.Enabled = status
    End Sub

    ''' <summary>
    ''' Sends buf on BRALANOR232 and waits up to 3 seconds for a reply in AveAnswerPrgMsg. It
    ''' returns True only if the reply is longer than 6 characters.
    ''' </summary>
    Public Function chkDevicesInProgMode(ByVal buf() As Byte, ByVal msg As String) As Boolean

        Dim chkDevicesInProgTicks As New Stopwatch

        chkDevicesInProgMode = False
        ' A fresh StructAveMsg clears any earlier reply, so an old answer cannot end the wait. The
        ' loop only watches this field, so the reply has to be stored from outside this method
        ' while messages are pumped.
        AveAnswerPrgMsg = New StructAveMsg

        ' The byte count assumes three characters per byte in msg with no trailing separator. An
        ' 8-character msg gives (8 + 1) / 3 = 3 bytes.
        BRALANOR232_Write(buf, 0, (Len(msg) + 1) / 3, False, True)
        chkDevicesInProgTicks.Restart()
        ' DoEvents keeps the UI and its event handling running during the wait. In VB a String
        ' compared with Nothing counts as empty, so an empty reply does not stop the loop and only
        ' a non-empty string or the 3000 ms limit does.
        Do
            ' completa la somministrazione dei messaggi
            My.Application.DoEvents()
            ' per evitare il loop infinito uscire se è passato TimeOut
        Loop Until chkDevicesInProgTicks.ElapsedMilliseconds >= 3000 Or AveAnswerPrgMsg.msgString <> Nothing

        ' A timeout leaves msgString empty, so the result stays False. A reply of 6 characters or
        ' fewer also gives False.
        If Len(AveAnswerPrgMsg.msgString) > 6 Then chkDevicesInProgMode = True

    End Function


#Region "FUNZIONALITA' DEL LOG DEI MESSAGGI"

    ''' <summary>
    ''' The label's current text serves as the on/off state. If it shows text 190 the click turns
    ''' storing on and shows text 189; any other text turns it off. bSaveMsg follows the label.
    ''' </summary>
    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StripLabel2.Click

        ' memorizzazione dei messaggi nel database infrastruttura

        If StripLabel2.Text = getLanguageText(190, 255) Then

            ' memorizzazione dei messaggi nel database infrastruttura
            bSaveMsg = True
            StripLabel2.ForeColor = Color.Lime
            StripLabel2.Image = My.Resources.storeMsgYES
            StripLabel2.Text = getLanguageText(189, 255)

        Else

            StripLabel2.Image = My.Resources.storeMsgNO
            StripLabel2.ForeColor = Color.Red
            StripLabel2.Text = getLanguageText(190, 255)
            bSaveMsg = False

        End If

    End Sub

#End Region

    ' importazione messaggi salvati
    Private Sub ImportaMessaggiMnu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImportaMessaggiMnu.Click

        ' crea la tabella temporanea
        myViewM = New DataView(AveBusDataSet.Sniffer)
        ' An empty RowFilter shows every row of the Sniffer table.
        myViewM.RowFilter = ""
        ' If there are no saved messages, a warning is shown and the viewer is left unchanged.
        If myViewM.Count = 0 Then
            newMsgBox(Color.Orange, getLanguageText(107, 255), getLanguageText(194, 255), My.Resources.iAlert, False, False)
            Exit Sub
        End If

        ' The viewer list and its counter are cleared first so the imported messages are not mixed
        ' with the ones already shown.
        messages.lstMsgV.Items.Clear()
        messages.clearMsgCounter()
        ' Each row is listed with its device and timestamp as the label and the stored string as
        ' the message, with False as the last argument.
        For i As Integer = 1 To myViewM.Count
            ' visualizza il messaggio inviato
            addMessageToList(myViewM(i - 1)("Dispositivo").ToString() & " (" & myViewM(i - 1)("DataOra").ToString() & ")", myViewM(i - 1)("Stringa").ToString(), False)
        Next

    End Sub
    ''' <summary>
    ''' Also runs on MouseHover, so icons are set again whenever the menu is pointed at. Items from
    ''' index 2 onward get the window icon, and the first two keep theirs; with fewer than three
    ''' items the loop does nothing.
    ''' </summary>
    Private Sub FinestreAttiveMnu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FinestreAttiveMnu.Click, FinestreAttiveMnu.MouseHover

        Dim i As Integer
        For i = 2 To FinestreAttiveMnu.DropDownItems.Count - 1
            FinestreAttiveMnu.DropDownItems(i).Image = My.Resources.finestra
        Next
    End Sub

#Region "TIMER PER LA GESTIONE DEL COLORE DEL LABEL3"

    ''' <summary>
    ''' riprendere ad aggiornare il messaggio del Label3
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tmrLabel3_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrLabel3.Tick

        ' The timer works as a one-shot: each tick lets Label3 refresh again and then turns the
        ' timer off, so it fires once each time it is enabled.
        bRefreshLabel3 = True
        tmrLabel3.Enabled = False

    End Sub

#End Region

#Region "MENU' DIAGNOSTICA"

#Region "GESTIONE LOG"

    ''' <summary>
    ''' gestione dei log da database
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GestisciLOGmnu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GestisciLOGmnu.Click

        ' The log window stays on top and takes its title from GestioneLOGMnu. Its data is
        ' refreshed before it is shown, so it opens with current rows.
        logmanage.TopMost = True
        logmanage.Text = GestioneLOGMnu.Text
        logmanage.refreshData()
        logmanage.Show()

    End Sub


#End Region

#End Region

#Region "GESTIONE DEI PULSANTI IN ALTO DELLA MAPSCHERA MDI"


    Private Sub pbxMaximize_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pbxMaximize.MouseLeave

        ' The window counts as restored when its size equals MinimumSize, and the inactive image
        ' is chosen on that basis.
        If Me.Size = Me.MinimumSize Then
            pbxMaximize.BackgroundImage = My.Resources.maximizeInactive
        Else
            pbxMaximize.BackgroundImage = My.Resources.restoreInactive
        End If

    End Sub

    Private Sub pbxMaximize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxMaximize.MouseEnter

        ' Uses the same size test as MouseLeave so the active image matches the button's current
        ' meaning.
        If Me.Size = Me.MinimumSize Then
            pbxMaximize.BackgroundImage = My.Resources.maximizeActive
        Else
            pbxMaximize.BackgroundImage = My.Resources.restoreActive
        End If

    End Sub

    Private Sub pbxClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbxClose.Click

        ' The serial port is closed only if it is open. If closing fails, GC.SuppressFinalize is
        ' called on openedPortStream and the program still ends.
        If BRALANOR232.IsOpen Then

            Try


                ' The port is closed before End because End stops the process at once, without the
                ' usual form closing events.
                BRALANOR232.Close()


            Catch ex As Exception
                GC.SuppressFinalize(openedPortStream)

            End Try
        End If

        End

    End Sub

    Private Sub pbxClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxClose.MouseEnter

        pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxClose.MouseLeave

        pbxClose.BackgroundImage = My.Resources.closeInactive

    End Sub

    Private Sub pbxMaximize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbxMaximize.Click

        ' The size test here uses meDimension, while the hover handlers compare with MinimumSize.
        ' Restoring always brings the window back to meDimension, and centering follows either
        ' change.
        If Me.Size = meDimension Then

            ' maximize
            WindowState = FormWindowState.Maximized
            pbxMaximize.BackgroundImage = My.Resources.restoreActive

            CenterToScreen()

        Else

            ' unmaximize
            WindowState = FormWindowState.Normal
            Me.Size = meDimension
            pbxMaximize.BackgroundImage = My.Resources.maximizeActive

            CenterToScreen()

        End If


    End Sub

    Private Sub pbxMinimize_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pbxMinimize.MouseEnter

        pbxMinimize.BackgroundImage = My.Resources.minimizeActive

    End Sub

    Private Sub pbxMinimize_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pbxMinimize.MouseLeave

        pbxMinimize.BackgroundImage = My.Resources.minimizeInactive

    End Sub

    Private Sub pbxMinimize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbxMinimize.Click

        ' Minimizing is done only through WindowState because the form draws its own title
        ' buttons.
        WindowState = FormWindowState.Minimized

    End Sub

    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, lblTitle.MouseDown

        ' Stores where the left button was pressed inside the form or title label. MouseMove uses
        ' it as the anchor for the drag.
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If

    End Sub

    Private Sub frmMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp, lblTitle.MouseUp

        If e.Button = MouseButtons.Left Then
            ' Releasing the left button ends the drag, so later moves no longer reposition the
            ' window.
            IsFormBeingDragged = False
        End If

    End Sub

    Private Sub frmMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, lblTitle.MouseMove

        ' The window moves by the cursor's change from its pressed point, so the cursor stays on
        ' the same spot. Pressed at X = 50 and moved to X = 60, the form shifts 10 pixels right.
        If IsFormBeingDragged Then

            Dim temp As Point = New Point() With {.X = 0, .Y = 0}

            ' Dragging a maximized window first restores it to meDimension and centers it, then
            ' applies the move offset.
            If Me.WindowState = FormWindowState.Maximized Then

                ' unmaximize
                Me.WindowState = FormWindowState.Normal
                Me.Size = meDimension
                pbxMaximize.BackgroundImage = My.Resources.maximizeInactive

                CenterToScreen()

            End If

            temp.X = Me.Location.X + (e.X - MouseDownX)
            temp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = temp

            temp = Nothing

        End If

    End Sub


#End Region


#Region "MENU NUOVO"

#Region "VISUALIZZATORE MESSAGGI"
    Private Sub FrameCircolantiMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameCircolantiMnu.Click

        ' Setting MdiParent before Show makes the viewer open inside this window.
        messages.MdiParent = Me
        messages.Show()

    End Sub


#End Region

#Region "COMPOSITORE FRAME"
    Private Sub CompositoreFrameMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompositoreFrameMnu.Click

        ' The composer is opened as an MDI child in the same way.
        commands.MdiParent = Me
        commands.Show()

    End Sub

#End Region

#Region "SEQUENZIATORE FRAME"
    Private Sub SequenziatoreFrameMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SequenziatoreFrameMnu.Click

        sequencer.MdiParent = Me
        ' The sequencer is made a child and also kept on top.
        sequencer.TopMost = True
        sequencer.Show()

    End Sub

#End Region

#Region "DISPOSITIVI"

    Private Sub Art53ABECOMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Art53ABECOMnu.Click

        ' Every economizer reading label is reset to "---" before the form is shown, so values
        ' from earlier use are not displayed.
        economizer.lblP1.Text = "---"
        economizer.lblP2.Text = "---"
        economizer.lblE1.Text = "---"
        economizer.lblE2.Text = "---"
        economizer.lblE3.Text = "---"
        economizer.lblT1.Text = "---"
        economizer.lblT2.Text = "---"
        economizer.lblC1.Text = "---"
        economizer.lblC2.Text = "---"
        economizer.lblC3.Text = "---"
        economizer.lblC4.Text = "---"

        economizer.MdiParent = Me
        economizer.Show()

    End Sub
    Private Sub Art53ABAN02Mnu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Art53ABAN02Mnu.Click

        ' The analog input labels are emptied before loadAnalogParams runs and the form is shown.
        analog.lblaInput1.Text = ""
        analog.lblaInput2.Text = ""
        analog.lbliInput1.Text = ""
        analog.lbliInput2.Text = ""
        analog.lblvInput1.Text = ""
        analog.lblvInput2.Text = ""

        analog.lblpInput1.Text = ""
        analog.lblpInput2.Text = ""
        analog.lbldInput1.Text = ""
        analog.lbldInput2.Text = ""
        analog.lblfInput1.Text = ""
        analog.lblfInput2.Text = ""
        analog.lbltInput1.Text = ""
        analog.lbltInput2.Text = ""

        analog.lblrawIn1.Text = ""
        analog.lblrawIn2.Text = ""
        analog.lblpercentIn1.Text = ""
        analog.lblpercentIn2.Text = ""
        analog.lblfunc1.Text = ""
        analog.lblfunc2.Text = ""

        analog.loadAnalogParams()

        analog.MdiParent = Me
        analog.Show()

    End Sub

    Private Sub Art44xABIRMnu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Art44xABIRMnu.Click

        ' The remote's status is reset to a red "Unknown" each time its form is opened.
        remote.lblStatus.ForeColor = Color.Red
        remote.lblStatus.Text = "Unknown"

        remote.MdiParent = Me
        remote.Show()

    End Sub

    Private Sub Art53ABLIGHTMnu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Art53ABLIGHTMnu.Click

        ' The lights lists are cleared, the first list entry is selected and the DALI search
        ' progress bar is set up. No MdiParent is set, so this form opens as a separate window.
        lights.lstConf.Items.Clear()
        lights.lblResult.Items.Clear()
        lights.lstGroups.Items.Clear()

        lights.cmbList.SelectedIndex = 0

        lights.setDaliSearchProgressBar()

        ' inizio
        lights.Show()

    End Sub

#End Region

#End Region

#Region "PONG"
    ''' <summary>
    ''' Sends the "PONG" keep-alive according to connectType. Type 2 sends through TCP and lights
    ''' the TX LED on the serial form; type 3 sends through the WebSocket; any other value sends
    ''' nothing.
    ''' </summary>
    Private Sub tmrPONG_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrPONG.Tick

        If connectType = 2 Then

            sendTCPstream("PONG", Nothing, 0, 0, False, False)
            serial.pboxBSAtx.BackgroundImage = My.Resources.LedGialloOn.ToBitmap
            serial.lblBSAtx.Text = getLanguageText(379, 255)
            ' ledTX is set to 15 together with the yellow LED image.
            serial.ledTX = 15

        ElseIf connectType = 3 Then

            sendWebSocketMessage("PONG", Nothing, 0, 0, False, False)

        End If

    End Sub

#End Region

    Public Sub setTCPTick(ByVal tick As Integer)

        ' Sets the TCP timer's period in milliseconds. A WinForms Timer rejects values below 1.
        tmrTCP.Interval = tick

    End Sub


End Class
