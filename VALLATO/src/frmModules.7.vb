' Each channel's third parameter box drives a delayed refresh of that channel's dependent
' controls, shown here for channels 3 and 4. A selection change starts a background thread that
' waits 300 ms and then posts the matching refresh routine back to the UI thread. Only when
' getUABC returns "0420" does a refresh act. Index 0 in the third box resets and locks the first
' and fifth boxes and refills with 102; any other index unlocks them and refills with 81102.
' Around the refill, each routine saves and restores the channel's function box index on the
' shared global modules form, so the user's function choice is kept.
Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Channel 2 version. Unlike channels 3 and 4, the function index is saved and restored only
    ''' inside the "0420" check.
    ''' </summary>
    Public Sub refreshLabels1()
        If My.Forms.frmMainMDI.getUABC() = "0420" Then
            Dim backupFunz As Integer
            backupFunz = MyGlobalVariables.globalForm.modules.cmbFunzioneCh2.SelectedIndex
            If cmbParam3Ch2.SelectedIndex = 0 Then
                ' With nothing selected in the first box (-1), the index-0 branch changes nothing
                ' and does not refill.
                If cmbParam1Ch2.SelectedIndex <> -1 Then
                    cmbParam1Ch2.SelectedIndex = 0
                    cmbParam1Ch2.Enabled = False
                    cmbParam5Ch2.SelectedIndex = 0
                    cmbParam5Ch2.Enabled = False
                    refillFunzBoxesEvenChan(2, 102)
                End If

            Else
                cmbParam5Ch2.Enabled = True
                cmbParam1Ch2.Enabled = True
                refillFunzBoxesEvenChan(2, 81102)
            End If
            MyGlobalVariables.globalForm.modules.cmbFunzioneCh2.SelectedIndex = backupFunz
        End If

    End Sub

    Private Sub cmbParam3Ch3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A new thread is started for every selection change, so the handler returns at once
        ' without blocking the UI.
        Dim thread As New System.Threading.Thread(AddressOf _threadUpdateGUI2)
        thread.Start()
    End Sub

    Private Sub _threadUpdateGUI2()
        ' The wait happens on the worker thread, so the form stays responsive during it.
        Threading.Thread.Sleep(300)
        Try
            ' BeginInvoke queues the refresh on the thread that owns the controls. The two
            ' swallowed exceptions cover the form being disposed or its handle not being available
            ' when the delay ends.
            Me.BeginInvoke(New UpdateGUI(AddressOf refreshLabels2))
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException
        End Try
    End Sub

    Public Sub refreshLabels2()
        Dim backupFunz As Integer
        backupFunz = MyGlobalVariables.globalForm.modules.cmbFunzioneCh3.SelectedIndex

        If My.Forms.frmMainMDI.getUABC() = "0420" Then
            If cmbParam3Ch3.SelectedIndex = 0 Then
                If cmbParam1Ch3.SelectedIndex <> -1 Then
                    cmbParam1Ch3.SelectedIndex = 0
                    cmbParam1Ch3.Enabled = False
                    cmbParam5Ch3.SelectedIndex = 0
                    cmbParam5Ch3.Enabled = False
                    refillFunzBoxesEvenChan(3, 102)
                End If

            Else
                cmbParam5Ch3.Enabled = True
                cmbParam1Ch3.Enabled = True
                refillFunzBoxesEvenChan(3, 81102)
            End If
        End If
        ' This runs whether or not the "0420" check passed, so it can also reassign an unchanged
        ' index.
        MyGlobalVariables.globalForm.modules.cmbFunzioneCh3.SelectedIndex = backupFunz
    End Sub

    Private Sub cmbParam3Ch4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim thread As New System.Threading.Thread(AddressOf _threadUpdateGUI3)
        thread.Start()
    End Sub

    Private Sub _threadUpdateGUI3()
        Threading.Thread.Sleep(300)
        Try
            Me.BeginInvoke(New UpdateGUI(AddressOf refreshLabels3))
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException
        End Try
    End Sub

    Public Sub refreshLabels3()
        Dim backupFunz As Integer
        backupFunz = MyGlobalVariables.globalForm.modules.cmbFunzioneCh4.SelectedIndex

        If My.Forms.frmMainMDI.getUABC() = "0420" Then
            If cmbParam3Ch4.SelectedIndex = 0 Then
                If cmbParam1Ch4.SelectedIndex <> -1 Then
                    cmbParam1Ch4.SelectedIndex = 0
                    cmbParam1Ch4.Enabled = False
                    cmbParam5Ch4.SelectedIndex = 0
                    cmbParam5Ch4.Enabled = False
                    refillFunzBoxesEvenChan(4, 102)
                End If

            Else
                cmbParam5Ch4.Enabled = True
                cmbParam1Ch4.Enabled = True
                refillFunzBoxesEvenChan(4, 81102)
            End If
        End If
        MyGlobalVariables.globalForm.modules.cmbFunzioneCh4.SelectedIndex = backupFunz

    End Sub

    ''' <summary>
    ''' UpdateGUI is the parameterless delegate type that both worker threads pass to BeginInvoke.
    ''' </summary>
    Public Delegate Sub UpdateGUI()
    Public Delegate Sub UpdateGUI1()
    Public Delegate Sub UpdateGUI2()
    Public Delegate Sub UpdateGUI3()

End Class
