' Keeps the parameter combo boxes of several channel rows consistent with each other and with a
' details form, depending on the code returned by frmMainMDI.getUABC(). Channel 1's Param2 is
' handled at once. For channels 2 to 4, a Param3 change starts a worker thread that waits 300 ms
' and then uses BeginInvoke to run the matching refreshLabels method on the UI thread. Each
' refresh saves that channel's cmbFunzione index on globalForm.modules, toggles Param1 and Param5,
' calls refillFunzBoxesEvenChan, and then restores the saved index.
Imports System.Threading

Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    Private Sub cmbParam2Ch1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam2Ch1.SelectedIndexChanged
        ' The details combo can be locked only under code "0032". Any other code enables it again,
        ' so an earlier lock is released the next time this handler fires.
        If frmMainMDI.getUABC() = "0032" Then
            '-----------------------
            ' d384_8at            :: 0032 => ABT() | MSO() :: 0 | 1
            ' d898_8xxnn    :: 0032 => QUASI() :: 00 | 01
            '-----------------------
            If cmbParam2Ch1.SelectedIndex > 0 Then
                ' escludi ABT() | MSO() | QUASI() | per accensioni circuitali
                frmMainMDI.details.cmbAbilSonde44xABTMSO.SelectedIndex = 0
                ' Index 0 is forced before the combo is disabled, so a locked box cannot keep a
                ' non-zero choice.
                frmMainMDI.details.cmbAbilSonde44xABTMSO.Enabled = False
            Else
                frmMainMDI.details.cmbAbilSonde44xABTMSO.Enabled = True
            End If
        Else
            frmMainMDI.details.cmbAbilSonde44xABTMSO.Enabled = True
        End If


    End Sub

    Public Delegate Sub UpdateGUI()
    ''' <summary>
    ''' Every selection change starts a new thread, so rapid changes queue several refreshes, each
    ''' about 300 ms after its change.
    ''' </summary>
    Private Sub cmbParam3Ch2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam3Ch2.SelectedIndexChanged
        ' aggiorna la GUI solo quando la thread-call è stata completata
        Dim UpdateLabels As New Thread(AddressOf _threadUpdateGUI1)
        UpdateLabels.Start()
    End Sub

    Public Delegate Sub UpdateGUI1()
    Private Sub _threadUpdateGUI1()
        ' The delay lets the selection change finish before the refresh reads the combos.
        ' BeginInvoke then hands the work to the UI thread, because controls must not be touched
        ' from this worker thread.
        System.Threading.Thread.Sleep(300)
        Me.BeginInvoke(New UpdateGUI(AddressOf refreshLabels1), Nothing)
    End Sub
    Public Sub refreshLabels1()
        Dim indiceSalvato As Integer
        ' The index is saved and restored only inside this branch, so under other codes channel 2
        ' is left untouched.
        If frmMainMDI.getUABC() = "0420" Then
            ' salva l'indice di procedura selezionato
            indiceSalvato = globalForm.modules.cmbFunzioneCh2.SelectedIndex
            If cmbParam3Ch2.SelectedIndex = 0 Then
                ' With no Param1 selection (index -1), nothing is reset or refilled.
                If cmbParam1Ch2.SelectedIndex <> -1 Then
                    cmbParam1Ch2.SelectedIndex = 0
                    cmbParam1Ch2.Enabled = False
                    cmbParam5Ch2.SelectedIndex = 0
                    cmbParam5Ch2.Enabled = False
                    ' This path passes the channel number with "102", while a non-zero Param3
                    ' passes "81102".
                    refillFunzBoxesEvenChan(2, "102")
                End If
            Else
                ' Any non-zero Param3 re-enables both boxes without changing what they have
                ' selected.
                cmbParam5Ch2.Enabled = True
                cmbParam1Ch2.Enabled = True
                refillFunzBoxesEvenChan(2, "81102")
            End If
            ' setta l'indice di procedura selezionato
            globalForm.modules.cmbFunzioneCh2.SelectedIndex = indiceSalvato
        End If
    End Sub

    Public Delegate Sub UpdateGUI2()
    Private Sub cmbParam3Ch3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam3Ch3.SelectedIndexChanged
        ' aggiorna la GUI solo quando la thread-call è stata completata
        Dim UpdateLabels As New Thread(AddressOf _threadUpdateGUI2)
        UpdateLabels.Start()
    End Sub

    Public Delegate Sub UpdateGUI3()
    Private Sub _threadUpdateGUI2()
        System.Threading.Thread.Sleep(300)
        Try
            ' The catches drop the refresh if the form was disposed or has no window handle during
            ' the wait.
            Me.BeginInvoke(New UpdateGUI(AddressOf refreshLabels2), Nothing)
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException
        End Try
    End Sub
    Public Sub refreshLabels2()
        ' salvo l'indice di procedura selezionato
        Dim indiceSalvato As Integer = globalForm.modules.cmbFunzioneCh3.SelectedIndex

        If frmMainMDI.getUABC() = "0420" Then
            If cmbParam3Ch3.SelectedIndex = 0 Then
                If cmbParam1Ch3.SelectedIndex <> -1 Then
                    cmbParam1Ch3.SelectedIndex = 0
                    cmbParam1Ch3.Enabled = False
                    cmbParam5Ch3.SelectedIndex = 0
                    cmbParam5Ch3.Enabled = False
                    refillFunzBoxesEvenChan(3, "102")
                End If
            Else
                cmbParam5Ch3.Enabled = True
                cmbParam1Ch3.Enabled = True
                refillFunzBoxesEvenChan(3, "81102")
            End If
        End If
        ' setto l'indice per la procedura corretta
        globalForm.modules.cmbFunzioneCh3.SelectedIndex = indiceSalvato
    End Sub

    Private Sub cmbParam3Ch4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam3Ch4.SelectedIndexChanged
        ' aggiorna la GUI solo quando la thread-call è stata completata
        Dim UpdateLabels As New Thread(AddressOf _threadUpdateGUI3)
        UpdateLabels.Start()
    End Sub

    Private Sub _threadUpdateGUI3()
        System.Threading.Thread.Sleep(300)
        Try
            Me.BeginInvoke(New UpdateGUI(AddressOf refreshLabels3), Nothing)
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException
        End Try
    End Sub
    Public Sub refreshLabels3()
        ' salvo l'indice di procedura selezionato
        Dim indiceSalvato As Integer = globalForm.modules.cmbFunzioneCh4.SelectedIndex
        If frmMainMDI.getUABC() = "0420" Then
            If cmbParam3Ch4.SelectedIndex = 0 Then
                If cmbParam1Ch4.SelectedIndex <> -1 Then
                    cmbParam1Ch4.SelectedIndex = 0
                    cmbParam1Ch4.Enabled = False
                    cmbParam5Ch4.SelectedIndex = 0
                    cmbParam5Ch4.Enabled = False
                    refillFunzBoxesEvenChan(4, "102")
                End If
            Else
                cmbParam5Ch4.Enabled = True
                cmbParam1Ch4.Enabled = True
                refillFunzBoxesEvenChan(4, "81102")
            End If
        End If
        ' setto l'indice per la procedura corretta
        globalForm.modules.cmbFunzioneCh4.SelectedIndex = indiceSalvato
    End Sub

End Class
