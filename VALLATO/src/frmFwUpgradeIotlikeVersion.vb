' Moves the main window's shared connection controls from their current state to a network
' connection at the address saved in settings, then hands over to the main window's device
' manager. The Continue handler first unticks both connection boxes, waits, sets the address,
' ticks the network box again and waits. It then checks whether the network box stayed ticked.
Option Explicit On
Imports GarnoBex
Imports System.Threading
Imports System.Drawing.Drawing2D

Imports System.Drawing.Printing

Imports System.Drawing.Imaging

Public Class frmFwUpgradeIotlikeVersion

    Dim timeoutCounter As Integer = 0
    ''' <summary>
    ''' Counted in 100 ms sleeps: the loops exit once timeoutCounter exceeds this value, so 10 gives
    ''' 11 sleeps, about 1.1 s, on the calling thread.
    ''' </summary>
    Dim waitTime As Integer = 10


    Public Sub frmFwUpgradeIotLikeManagerPageOpen()
        lblIotLikeVersionTxt.Visible = False
        Me.Location = frmMainMDI.fwUpgradeIotLikePos
        Me.Height = 542
        Me.Width = 791

    End Sub



    Private Sub btnFwUplgradeIotLikeVersionDevProgExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFwUplgradeIotLikeVersionDevProgExit.Click
        Me.Visible = False

    End Sub


    Private Sub btnIotLikeVersionPageContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIotLikeVersionPageContinue.Click

        lblIotLikeVersionTxt.Visible = False

        frmMainMDI.serial.chkRete.Checked = False

        frmMainMDI.serial.chkSeriale.Checked = False

        ' Wait for the last port to be closed
        timeoutCounter = 0
        While True
            Threading.Thread.Sleep(100)
            timeoutCounter += 1
            If timeoutCounter > waitTime Then
                Exit While
            End If
        End While

        ' Selects the second tab before the address is written and the network box ticked.
        frmMainMDI.serial.tbCommunication.SelectedIndex = 1
        frmMainMDI.serial.txtIPAddress.Text = My.Settings.IotLikeApAddress
        frmMainMDI.serial.chkRete.Checked = True

        timeoutCounter = 0
        While True
            Threading.Thread.Sleep(100)
            timeoutCounter += 1
            If timeoutCounter > waitTime Then
                Exit While
            End If
        End While

        ' If the tick did not hold, the form stays open with the message. Otherwise the device
        ' list is requested by a simulated click before its buttons are hidden.
        If Not frmMainMDI.serial.chkRete.Checked = True Then
            lblIotLikeVersionTxt.Text = "Impossibile collegarsi alla rete Wi-Fi AVEbus_THnn_xxxx"
            lblIotLikeVersionTxt.Visible = True
            Exit Sub
        Else
            Me.Visible = False
            frmMainMDI.iotNet.frmIotDevManagerLoad()
            frmMainMDI.iotNet.Visible = True
            frmMainMDI.iotNet.btnGetIotList.PerformClick()
            frmMainMDI.iotNet.btnRNSearch.Visible = False
            frmMainMDI.iotNet.btnGetIotList.Visible = False
        End If

    End Sub


End Class
