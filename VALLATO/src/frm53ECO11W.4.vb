' Drives the device page of a form that reads and programs load settings in two modes, chosen by
' the rdbCarichiControllati and rdbAutoconsumo radio buttons, each with its own comboboxes. A
' command or request first resets or validates the comboboxes and builds the outgoing frames. It
' then locks the page with economizerDisablePageElements and sends the first frame through
' iotEconomizerSendMessage. Next it sets a waiting flag and starts a thread that polls that flag
' every 100 ms. When something clears the flag, the controlled-load paths send a second prebuilt
' frame and wait again, while the self-consumption paths finish at once. On timeout the thread
' passes a result code to iotEconomizerProgDrawResult, and every ending path unlocks the page
' through economizerEnablePageElements, which moves itself onto the window's thread.
Imports System.Threading
Imports AquaGauge
Imports System.Net.Mail


Partial Public Class frm53ECO11W
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the page into controlled-load mode with all comboboxes at 0: the controlled-load panel
    ''' is shown, the self-consumption panel is hidden, the group gets language text 618 as its
    ''' title and the matching radio button is checked. Setting Checked from code does not raise the
    ''' Click events that cmb53ECO11WInfoDataReq_Click handles, so this does not start a device
    ''' read.
    ''' </summary>
    Public Sub fillComboboxesDefaultValuesForSelectedDevice()
        initComboboxes()
        btn53ECO11WCommand.Image = My.Resources.Program
        pnlCarichiAutoconsumo.Visible = False
        pnlCarichiControllati.Visible = True
        btn53ECO11WCommand.ForeColor = Color.LimeGreen
        grpRoutineMap.ForeColor = Color.LimeGreen

        grpRoutineMap.ForeColor = Color.LimeGreen

        btn53ECO11WCommand.Image = My.Resources.Program
        grpRoutineMap.Text = frmMainMDI.getLanguageText(618, 255)
        rdbCarichiControllati.Checked = True
        rdbAutoconsumo.Checked = False

    End Sub
    ''' <summary>
    ''' Sets SelectedValue to 0 on every address, power, type and minimum-time combobox of both
    ''' modes. 0 is the value that chekAdrDuplicate and chekAdrDuplicateAutoconsumo skip, so after
    ''' this reset no address counts as duplicated. The read paths call it before sending a request,
    ''' so the boxes do not keep values from an earlier read while the reply is awaited.
    ''' </summary>
    Public Sub initComboboxes()
        cmb53ECO11WAdr1.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr2.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr3.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr4.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr5.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr6.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr7.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr8.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr9.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr10.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr11.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr12.SelectedValue = CType(0, Integer)


        cmb53ECO11WAdr10.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr11.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr12.SelectedValue = CType(0, Integer)

        cmb53ECO11WAdr13.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr14.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr15.SelectedValue = CType(0, Integer)


        ' The plain power and type boxes run from 1 to 12, while the Tri type and power boxes and
        ' the address boxes run from 1 to 15.
        cmb53ECO11WPow1.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow2.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow3.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow4.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow5.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow6.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow7.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow8.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow9.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow10.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow11.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow12.SelectedValue = CType(0, Integer)

        cmb53ECO11WType1.SelectedValue = CType(0, Integer)
        cmb53ECO11WType2.SelectedValue = CType(0, Integer)
        cmb53ECO11WType3.SelectedValue = CType(0, Integer)
        cmb53ECO11WType4.SelectedValue = CType(0, Integer)
        cmb53ECO11WType5.SelectedValue = CType(0, Integer)
        cmb53ECO11WType6.SelectedValue = CType(0, Integer)
        cmb53ECO11WType7.SelectedValue = CType(0, Integer)
        cmb53ECO11WType8.SelectedValue = CType(0, Integer)
        cmb53ECO11WType9.SelectedValue = CType(0, Integer)
        cmb53ECO11WType10.SelectedValue = CType(0, Integer)
        cmb53ECO11WType11.SelectedValue = CType(0, Integer)
        cmb53ECO11WType12.SelectedValue = CType(0, Integer)

        cmb53ECO11WType1Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType2Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType3Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType4Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType5Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType6Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType7Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType8Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType9Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType10Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType11Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType12Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType13Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType14Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WType15Tri.SelectedValue = CType(0, Integer)

        ' Self-consumption mode has six rows, each with an address, power, minimum-time and type
        ' box.
        cmb53ECO11WAdr1Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr2Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr3Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr4Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr5Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WAdr6Autoconsumo.SelectedValue = CType(0, Integer)

        cmb53ECO11WPow1Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow2Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow3Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow4Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow5Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow6Autoconsumo.SelectedValue = CType(0, Integer)

        cmb53ECO11WMinTime1Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WMinTime2Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WMinTime3Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WMinTime4Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WMinTime5Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WMinTime6Autoconsumo.SelectedValue = CType(0, Integer)

        cmb53ECO11WType1Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WType2Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WType3Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WType4Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WType5Autoconsumo.SelectedValue = CType(0, Integer)
        cmb53ECO11WType6Autoconsumo.SelectedValue = CType(0, Integer)

        cmb53ECO11WPow1Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow2Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow3Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow4Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow5Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow6Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow7Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow8Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow9Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow10Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow11Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow12Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow13Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow14Tri.SelectedValue = CType(0, Integer)
        cmb53ECO11WPow15Tri.SelectedValue = CType(0, Integer)
    End Sub
    ''' <summary>
    ''' Programs the device for whichever mode is selected, but only after the address check for
    ''' that mode passes. On a duplicate, the mode's own error label shows language text 626 and
    ''' nothing is sent. If neither radio button is checked, the click does nothing.
    ''' </summary>
    Private Sub btnIotEconomizzerCommand_Click(sender As Object, e As EventArgs) Handles btn53ECO11WCommand.Click
        If (rdbCarichiControllati.Checked = True) Then
            If (Not chekAdrDuplicate()) Then
                ' Clearing the label removes an earlier duplicate warning once the user has
                ' corrected the addresses.
                lblErrorIndirizziDoppi.Text = ""
                programIotEconomizerCommand()
            Else
                lblErrorIndirizziDoppi.Text = frmMainMDI.getLanguageText(626, 255) 'duplicated address selected, please check
            End If

        ElseIf (rdbAutoconsumo.Checked = True) Then
            If (Not chekAdrDuplicateAutoconsumo()) Then
                lblErrorIndirizziDoppiAutoconsumo.Text = ""
                programIotEconomizerAutoconsumoCommand()
            Else
                lblErrorIndirizziDoppiAutoconsumo.Text = frmMainMDI.getLanguageText(626, 255) ' duplicated address selected, please check
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the current settings of the selected mode from the device. No duplicate check is
    ''' needed here, because both read paths reset the comboboxes to 0 before sending.
    ''' </summary>
    Private Sub btn53ECO11WInfoDataReq_Click(sender As Object, e As EventArgs) Handles btn53ECO11WInfoDataReq.Click
        If (rdbCarichiControllati.Checked = True) Then
            iotEconomizerCommandInfoDataReq()
        ElseIf (rdbAutoconsumo.Checked = True) Then
            iotEconomizerCommandAutoconsumoInfoDataReq()
        End If
    End Sub


    ''' <summary>
    ''' This handler is wired to the radio buttons, so switching mode rereads the device when
    ''' frmMainMDI.modules.loadMode is 1. The request button is handled by btn53ECO11WInfoDataReq_Click
    ''' alone, so one click sends one request.
    ''' </summary>
    Private Sub cmb53ECO11WInfoDataReq_Click(sender As Object, e As EventArgs) Handles rdbAutoconsumo.Click, rdbCarichiControllati.Click
        ' Click is raised after the radio button has checked itself, so this test already sees the
        ' newly chosen mode.
        If (rdbCarichiControllati.Checked = True) Then
            If (frmMainMDI.modules.loadMode = 1) Then
                iotEconomizerCommandInfoDataReq()
            End If
        ElseIf (rdbAutoconsumo.Checked = True) Then
            If (frmMainMDI.modules.loadMode = 1) Then
                iotEconomizerCommandAutoconsumoInfoDataReq()
            End If
        End If
    End Sub

    Private Sub btnIotEconomizzerPageExit_Click(sender As Object, e As EventArgs) Handles btn53ECO11WPageExit.Click
        closeIotEconomizerPage()
    End Sub

    ''' <summary>
    ''' Hides the form rather than closing it, so the same instance, with its comboboxes and
    ''' buffers, stays alive and can be shown again.
    ''' </summary>
    Public Sub closeIotEconomizerPage()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Locks every control that could start another exchange or change a value while a request is
    ''' in flight, then shows WAIT... in the result label. It touches controls without an
    ''' InvokeRequired check, so it must run on the window's thread, as it does when called from the
    ''' button and radio handlers here. Keeping the buttons and radio buttons disabled stops a
    ''' second wait thread from starting and sharing timeoutCounter and the flags with the first.
    ''' </summary>
    Private Sub economizerDisablePageElements()

        Dim i As Integer

        'disable elements when writing on device
        lblEconomizerProgResult.Visible = False
        btn53ECO11WInfoDataReq.Enabled = False
        btn53ECO11WCommand.Enabled = False
        btn53ECO11WPageExit.Enabled = False
        rdbCarichiControllati.Enabled = False
        rdbAutoconsumo.Enabled = False
        ' Each collection groups one column of comboboxes, so disabling by collection covers both
        ' modes whichever panel is visible; an empty collection simply skips its loop.
        For i = 0 To myIotEconomizerAdrComboboxCollection.Count - 1 Step 1
            myIotEconomizerAdrComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizzerNominalPowerComboboxCollection.Count - 1 Step 1
            myIotEconomizzerNominalPowerComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizzerTypeComboboxCollection.Count - 1 Step 1
            myIotEconomizzerTypeComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizzerNominalPowerTriComboboxCollection.Count - 1 Step 1
            myIotEconomizzerNominalPowerTriComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizzerTypeTriComboboxCollection.Count - 1 Step 1
            myIotEconomizzerTypeTriComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizerAdrAutoconsumoComboboxCollection.Count - 1 Step 1
            myIotEconomizerAdrAutoconsumoComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizzerNominalPowerAutoconsumoComboboxCollection.Count - 1 Step 1
            myIotEconomizzerNominalPowerAutoconsumoComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizzerTypeAutoconsumoComboboxCollection.Count - 1 Step 1
            myIotEconomizzerTypeAutoconsumoComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizzerTypeAutoconsumoTriComboboxCollection.Count - 1 Step 1
            myIotEconomizzerTypeAutoconsumoTriComboboxCollection(i).enabled = False
        Next
        For i = 0 To myIotEconomizzerMinTimeAutoconsumoComboboxCollection.Count - 1 Step 1
            myIotEconomizzerMinTimeAutoconsumoComboboxCollection(i).enabled = False
        Next
        lblEconomizerProgResult.ForeColor = Color.Beige
        lblEconomizerProgResult.Text = "WAIT..."
        lblEconomizerProgResult.Visible = True

    End Sub
    ''' <summary>
    ''' Undoes economizerDisablePageElements for every combobox collection and control, but leaves
    ''' the result label untouched, so whatever it last showed stays visible.
    ''' </summary>
    Private Sub economizerEnablePageElements()
        ' The waiting threads enable the page on the window's thread.
        If InvokeRequired Then
            ' BeginInvoke queues the call on the window's thread and returns at once, so the wait
            ' thread can end without blocking on the UI. The queued call then finds InvokeRequired
            ' False and runs the body.
            BeginInvoke(New MethodInvoker(AddressOf economizerEnablePageElements))
            Exit Sub
        End If
        Dim i As Integer

        For i = 0 To myIotEconomizerAdrComboboxCollection.Count - 1 Step 1
            myIotEconomizerAdrComboboxCollection(i).enabled = True
        Next
        For i = 0 To myIotEconomizerAdrAutoconsumoComboboxCollection.Count - 1 Step 1
            myIotEconomizerAdrAutoconsumoComboboxCollection(i).enabled = True
        Next
        For i = 0 To myIotEconomizzerNominalPowerAutoconsumoComboboxCollection.Count - 1 Step 1
            myIotEconomizzerNominalPowerAutoconsumoComboboxCollection(i).enabled = True
        Next
        For i = 0 To myIotEconomizzerTypeAutoconsumoComboboxCollection.Count - 1 Step 1
            myIotEconomizzerTypeAutoconsumoComboboxCollection(i).enabled = True
        Next
        For i = 0 To myIotEconomizzerTypeAutoconsumoTriComboboxCollection.Count - 1 Step 1
            myIotEconomizzerTypeAutoconsumoTriComboboxCollection(i).enabled = True
        Next

        For i = 0 To myIotEconomizzerTypeComboboxCollection.Count - 1 Step 1
            myIotEconomizzerTypeComboboxCollection(i).enabled = True
        Next

        For i = 0 To myIotEconomizzerNominalPowerComboboxCollection.Count - 1 Step 1
            myIotEconomizzerNominalPowerComboboxCollection(i).enabled = True
        Next
        For i = 0 To myIotEconomizzerTypeTriComboboxCollection.Count - 1 Step 1
            myIotEconomizzerTypeTriComboboxCollection(i).enabled = True
        Next
        For i = 0 To myIotEconomizzerNominalPowerTriComboboxCollection.Count - 1 Step 1
            myIotEconomizzerNominalPowerTriComboboxCollection(i).enabled = True
        Next
        For i = 0 To myIotEconomizzerMinTimeAutoconsumoComboboxCollection.Count - 1 Step 1
            myIotEconomizzerMinTimeAutoconsumoComboboxCollection(i).enabled = True
        Next

        btn53ECO11WInfoDataReq.Enabled = True
        btn53ECO11WCommand.Enabled = True
        btn53ECO11WPageExit.Enabled = True
        rdbCarichiControllati.Enabled = True
        rdbAutoconsumo.Enabled = True

    End Sub

    'konntrolla address duplicati nella combobox
    Private Function chekAdrDuplicate() As Boolean
        ' Compares every address combobox with every box in the collection, itself included, so a
        ' value seen once gives nd = 1 and only nd > 1 marks a duplicate. Address 0 never counts,
        ' so any number of unused boxes may stay at 0. Example: values 3, 0, 3 give nd = 2 for the
        ' first box, and True is returned at once; values 0, 0, 5 give nd of 0, 0 and 1, and the
        ' result is False.
        Dim i, j, adr, nd As Integer
        For i = 0 To myIotEconomizerAdrComboboxCollection.Count - 1 Step 1
            adr = CType(myIotEconomizerAdrComboboxCollection(i).SelectedValue, Integer)
            nd = 0
            For j = 0 To myIotEconomizerAdrComboboxCollection.Count - 1 Step 1
                ' And evaluates both sides, so the zero test does not skip the comparison; it only
                ' keeps zeros from being counted.
                If (adr = myIotEconomizerAdrComboboxCollection(j).SelectedValue And adr <> 0) Then
                    nd = nd + 1
                End If
            Next
            If (nd > 1) Then
                Return True
            End If
        Next
        Return False
    End Function
    'konntrolla address duplicati nella combobox Autoconsumo
    Private Function chekAdrDuplicateAutoconsumo() As Boolean
        ' Same pairwise count as chekAdrDuplicate, applied to the self-consumption address
        ' collection, with 0 again ignored.
        Dim i, j, adr, nd As Integer
        For i = 0 To myIotEconomizerAdrAutoconsumoComboboxCollection.Count - 1 Step 1
            adr = CType(myIotEconomizerAdrAutoconsumoComboboxCollection(i).SelectedValue, Integer)
            nd = 0
            For j = 0 To myIotEconomizerAdrAutoconsumoComboboxCollection.Count - 1 Step 1
                If (adr = myIotEconomizerAdrAutoconsumoComboboxCollection(j).SelectedValue And adr <> 0) Then
                    nd = nd + 1
                End If
            Next
            If (nd > 1) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Builds both the address frame and the nominal power frame before locking the page, so the
    ''' second frame, sent later from the wait thread, holds the values that were on screen at click
    ''' time. Only the address frame is sent here. The wait thread sends the power frame once
    ''' iotEconomizerAdrProgramAckWaitingFlag has been cleared.
    ''' </summary>
    Public Sub programIotEconomizerCommand()
        ' Array.Clear throws on Nothing, so both frame arrays must already exist before the first
        ' call; the fields are then reassigned from the create functions.
        Array.Clear(iotEconomizerAdrProgramFrame, 0, iotEconomizerAdrProgramFrame.Length)
        Array.Clear(iotEconomizerNominalPowerProgramFrame, 0, iotEconomizerNominalPowerProgramFrame.Length)

        iotEconomizerAdrProgramFrame = createIotEconomizerAdrProgramFrame()
        iotEconomizerNominalPowerProgramFrame = createIotEconomizerNominalPowerProgramFrame()

        economizerDisablePageElements()

        'send data to device
        iotEconomizerSendMessage(iotEconomizerAdrProgramFrame)

        ' This flag is the handshake with the thread started below: it stays True until it is
        ' cleared elsewhere or by the thread's own timeout.
        iotEconomizerAdrProgramAckWaitingFlag = True

        ' A new Thread is a foreground thread by default, so a pending wait keeps the process
        ' alive until it ends, which the timeout bounds.
        Dim myThreadDelegate As New ThreadStart(AddressOf _threadiotEconomizerProgramming)
        Dim myThread As New Thread(myThreadDelegate)
        myThread.Start()
    End Sub

    ''' <summary>
    ''' Reads the controlled-load settings with two requests. The address request goes out now, and
    ''' _threadIotEconomizerDataResponseWaiting sends the nominal power request after
    ''' iotEconomizerAdrInfoDataResponsWaitingFlag is cleared. The scratch buffers and comboboxes
    ''' are reset first, so values from an earlier read cannot show through if this one times out.
    ''' </summary>
    Public Sub iotEconomizerCommandInfoDataReq()
        Array.Clear(iotEconomizerAdrInfoDataRequestFrame, 0, iotEconomizerAdrInfoDataRequestFrame.Length)
        Array.Clear(myIotEconomizerAdrBufferAppo, 0, myIotEconomizerAdrBufferAppo.Length)
        Array.Clear(myIotEconomizerTypeBufferAppo, 0, myIotEconomizerTypeBufferAppo.Length)

        initComboboxes()

        ' Both request frames are built here, so the wait thread can send the second one without
        ' reading any control.
        iotEconomizerAdrInfoDataRequestFrame = createIotEconomizerAdrInfoDataRequestFrame()
        iotEconomizerNominalPowerInfoDataRequestFrame = createIotEconomizerNominalPowerInfoDataRequestFrame()

        economizerDisablePageElements()

        iotEconomizerSendMessage(iotEconomizerAdrInfoDataRequestFrame)

        iotEconomizerAdrInfoDataResponsWaitingFlag = True

        Dim myThreadDelegate As New ThreadStart(AddressOf _threadIotEconomizerDataResponseWaiting)
        Dim myThread As New Thread(myThreadDelegate)
        myThread.Start()
    End Sub
    ''' <summary>
    ''' Self-consumption reads use a single request and a single wait, so only one frame is built
    ''' and the thread has no second stage.
    ''' </summary>
    Public Sub iotEconomizerCommandAutoconsumoInfoDataReq()
        Array.Clear(iotEconomizerAutoconsumoInfoDataRequestFrame, 0, iotEconomizerAutoconsumoInfoDataRequestFrame.Length)
        Array.Clear(myIotEconomizerAutoconsumoBufferAppo, 0, myIotEconomizerAutoconsumoBufferAppo.Length)
        Array.Clear(myIotEconomizerAdrAutoconsumoBufferAppo, 0, myIotEconomizerAdrAutoconsumoBufferAppo.Length)
        Array.Clear(myIotEconomizerTypeAutoconsumoBufferAppo, 0, myIotEconomizerTypeAutoconsumoBufferAppo.Length)
        Array.Clear(myIotEconomizerMinTimeOnAutoconsumoBufferAppo, 0, myIotEconomizerMinTimeOnAutoconsumoBufferAppo.Length)

        initComboboxes()

        iotEconomizerAutoconsumoInfoDataRequestFrame = createIotEconomizerAutoconsumoInfoDataRequestFrame()

        economizerDisablePageElements()

        iotEconomizerSendMessage(iotEconomizerAutoconsumoInfoDataRequestFrame)

        iotEconomizerAutoconsumoInfoDataResponsWaitingFlag = True

        Dim myThreadDelegate As New ThreadStart(AddressOf _threadIotEconomizerSelfConsumeResponseWaiting)
        Dim myThread As New Thread(myThreadDelegate)
        myThread.Start()
    End Sub
    ''' <summary>
    ''' Clears the self-consumption scratch buffers before building the program frame. Unlike the
    ''' read path, it does not reset the comboboxes, so they keep the values the user chose.
    ''' </summary>
    Public Sub programIotEconomizerAutoconsumoCommand()
        Array.Clear(myIotEconomizerAutoconsumoBufferAppo, 0, myIotEconomizerAutoconsumoBufferAppo.Length)
        Array.Clear(myIotEconomizerAdrAutoconsumoBufferAppo, 0, myIotEconomizerAdrAutoconsumoBufferAppo.Length)
        Array.Clear(myIotEconomizerTypeAutoconsumoBufferAppo, 0, myIotEconomizerTypeAutoconsumoBufferAppo.Length)
        Array.Clear(myIotEconomizerMinTimeOnAutoconsumoBufferAppo, 0, myIotEconomizerMinTimeOnAutoconsumoBufferAppo.Length)

        iotEconomizerAutoconsumoProgramFrame = createIotEconomizerAutoconsumoProgramFrame()

        economizerDisablePageElements()

        'send data to device
        iotEconomizerSendMessage(iotEconomizerAutoconsumoProgramFrame)
        iotEconomizerAutoconsumoProgramAckWaitingFlag = True

        Dim myThreadDelegate As New ThreadStart(AddressOf _threadiotEconomizerAutoconsumoProgramming)
        Dim myThread As New Thread(myThreadDelegate)
        myThread.Start()
    End Sub

    ''' <summary>
    ''' Runs off the window's thread in two stages that share timeoutCounter. Stage one polls
    ''' iotEconomizerAdrProgramAckWaitingFlag every 100 ms; when the flag is cleared, it sends the
    ''' nominal power frame and sets iotEconomizerNominalPowerAckWaitingFlag. Stage two runs only
    ''' while that flag is True and polls it the same way. A timeout in either stage passes result 1
    ''' and unlocks the page.
    ''' </summary>
    Private Sub _threadiotEconomizerProgramming()
        timeoutCounter = 0
        While (True)
            Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1
            ' The test is strictly greater than, so a timeout fires after timerOverflow + 1
            ' sleeps; for example, a timerOverflow of 30 gives about 3.1 seconds.
            If (timeoutCounter > timerOverflow) Then
                Console.WriteLine("Frm: TIME OUT IOT ECONIMIZZER ADDRESSS ACK")
                iotEconomizerAdrProgramAckWaitingFlag = False
                'write fail
                iotEconomizerProgDrawResult(1)
                economizerEnablePageElements()
                ' Every exit resets the shared counter to 0, which the self-consumption waits rely
                ' on because they do not zero it on entry.
                timeoutCounter = 0
                Exit While
            End If
            If (iotEconomizerAdrProgramAckWaitingFlag = False) Then
                timeoutCounter = 0
                'send iot msg nominal power
                iotEconomizerSendMessage(iotEconomizerNominalPowerProgramFrame)
                ' This True value is what lets the second stage below run; after a stage-one
                ' timeout it is not set here.
                iotEconomizerNominalPowerAckWaitingFlag = True
                Exit While
            End If
        End While

        'optima
        If (iotEconomizerNominalPowerAckWaitingFlag = True) Then
            'optima reset timeout counter
            timeoutCounter = 0
            While (True)
                Thread.Sleep(100)
                timeoutCounter = timeoutCounter + 1
                If (timeoutCounter > timerOverflow) Then
                    Console.WriteLine("Frm: TIME OUT IOT ECONOMIZZER NOMINAL POWER ACK")
                    iotEconomizerNominalPowerAckWaitingFlag = False
                    'write fail
                    iotEconomizerProgDrawResult(1)
                    economizerEnablePageElements()
                    timeoutCounter = 0
                    Exit While
                End If
                If (iotEconomizerNominalPowerAckWaitingFlag = False) Then
                    ' On acknowledgement the page is unlocked without any result being drawn in
                    ' this method.
                    economizerEnablePageElements()
                    timeoutCounter = 0
                    Exit While
                End If
            End While
        End If
        'fine optima
    End Sub

    ''' <summary>
    ''' Same two-stage wait as _threadiotEconomizerProgramming, but for the read replies. It waits
    ''' for the address reply first, then sends the nominal power request and waits for that reply.
    ''' Timeouts in this wait pass result 4 instead of 1.
    ''' </summary>
    Private Sub _threadIotEconomizerDataResponseWaiting()
        timeoutCounter = 0
        While (True)
            Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1
            If (timeoutCounter > timerOverflow) Then
                Console.WriteLine("Frm: TIME OUT IOT ECONIMIZZER ADDRESSS DATA RESPONSE")
                iotEconomizerAdrInfoDataResponsWaitingFlag = False
                'read fail
                iotEconomizerProgDrawResult(4)
                economizerEnablePageElements()
                timeoutCounter = 0
                Exit While
            End If
            ' Once the address reply has cleared the flag, the power request goes out from this
            ' thread, using the frame built before the thread started.
            If (iotEconomizerAdrInfoDataResponsWaitingFlag = False) Then
                timeoutCounter = 0
                'send iot msg nominal power
                iotEconomizerSendMessage(iotEconomizerNominalPowerInfoDataRequestFrame)
                iotEconomizerNominalPowerDataResponsWaitingFlag = True
                Exit While
            End If
        End While

        'optima
        If (iotEconomizerNominalPowerDataResponsWaitingFlag = True) Then
            'optima reset timeout counter
            timeoutCounter = 0
            While (True)
                Thread.Sleep(100)
                timeoutCounter = timeoutCounter + 1
                If (timeoutCounter > timerOverflow) Then
                    Console.WriteLine("Frm: TIME OUT IOT ECONOMIZZER NOMINAL POWER DATA RESPONSE")
                    iotEconomizerNominalPowerDataResponsWaitingFlag = False
                    'read fail
                    iotEconomizerProgDrawResult(4)
                    economizerEnablePageElements()
                    timeoutCounter = 0
                    Exit While
                End If
                If (iotEconomizerNominalPowerDataResponsWaitingFlag = False) Then
                    economizerEnablePageElements()
                    timeoutCounter = 0
                    Exit While
                End If
            End While
        End If
        'fine optima
    End Sub

    ''' <summary>
    ''' Single-stage wait for the self-consumption read reply. timeoutCounter is not zeroed here, so
    ''' the wait counts from the 0 left by the last exit path of any wait in this file; a higher
    ''' starting value would shorten the timeout.
    ''' </summary>
    Private Sub _threadIotEconomizerSelfConsumeResponseWaiting()
        While (True)
            Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1
            If (timeoutCounter > timerOverflow) Then
                Console.WriteLine("Frm: TIME OUT IOT ECONOMIZZER SELF-CONSUMPTION DATA RESPONSE")
                iotEconomizerAutoconsumoInfoDataResponsWaitingFlag = False
                'fail
                iotEconomizerProgDrawResult(4)
                economizerEnablePageElements()
                timeoutCounter = 0
                Exit While
            End If
            If (iotEconomizerAutoconsumoInfoDataResponsWaitingFlag = False) Then
                economizerEnablePageElements()
                timeoutCounter = 0
                Exit While
            End If
        End While
    End Sub

    ''' <summary>
    ''' Single-stage wait for the self-consumption program acknowledgement, relying in the same way
    ''' on timeoutCounter already being 0. Its timeout passes result 4, the code the read waits use,
    ''' while the controlled-load programming wait passes 1.
    ''' </summary>
    Private Sub _threadiotEconomizerAutoconsumoProgramming()
        While (True)
            Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1
            If (timeoutCounter > timerOverflow) Then
                Console.WriteLine("Frm: TIME OUT IOT ECONOMIZZER SELF-CONSUMPTION PROGRAM ACK")
                iotEconomizerAutoconsumoProgramAckWaitingFlag = False
                'fail
                iotEconomizerProgDrawResult(4)
                economizerEnablePageElements()
                timeoutCounter = 0
                Exit While
            End If
            ' When the acknowledgement clears the flag, the page is simply unlocked and no result
            ' code is drawn here.
            If (iotEconomizerAutoconsumoProgramAckWaitingFlag = False) Then
                economizerEnablePageElements()
                timeoutCounter = 0
                Exit While
            End If
        End While
    End Sub

End Class
