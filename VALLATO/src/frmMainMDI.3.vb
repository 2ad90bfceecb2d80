' Gives other windows access to the main form's state: read-only values taken from labels on the
' details window, a custom message box, and DALI popup windows centred over the lights window.
' Most members pass straight through to those child forms, so the forms must already exist before
' any call. The last routine resets the serial-port controls and state, and it ignores any error.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Deployment.Application
Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

#Region "VARIABILI"
    '
    'public data
    '
    Public Property bDiscover As Boolean
        Get
            Return bDiscoverPlant
        End Get
        Set(ByVal value As Boolean)
            bDiscoverPlant = value
        End Set
    End Property

    Public Property askDummyProg As Integer
        Get
            Return askForDummyProgram
        End Get
        Set(ByVal value As Integer)
            askForDummyProgram = value
        End Set
    End Property
    ''' <summary>
    ''' Reads the type label on the details window, and returns Nothing when details is Nothing; the
    ''' setter discards its value.
    ''' </summary>
    Public Property selectedType As String
        Get
            If (Not (details Is Nothing)) Then
                Return details.lblTypeVal.Text
            Else
            End If
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Returns Nothing when details is Nothing; "0" comes back only when reading the label throws.
    ''' </summary>
    Public Function getUABC() As String
        Try
            If Not details Is Nothing Then
                Return details.lblUABC.Text
            End If
        Catch ex As Exception
            Return "0"
        End Try
    End Function
    ''' <summary>
    ''' Parses the firmware label as an integer, so "12" gives 12 while "1.2" or an empty label
    ''' throws and gives 0; 0 also comes back when details is Nothing.
    ''' </summary>
    Public Function getVersion() As Integer
        Try
            If Not details Is Nothing Then
                Return Integer.Parse(details.lblFwVal.Text)
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Public Function getAbirtAbil()
        Return abirtAbil
    End Function
    Public Function getNumberOfFuntionForThisDevice() As String
        Return details.lblFunzioni.Text
    End Function


    Public Function getNumberOfParamsForThisDevice() As String
        Return details.lblParametri.Text
    End Function

    ''' <summary>
    ''' CInt on a Boolean gives -1 for True and 0 for False, so that is what details receives.
    ''' </summary>
    Public Sub show53ABAN02par(ByVal chan As Integer, Optional ByVal bWait As Boolean = False)
        details.show53ABAN02params(chan, CInt(bWait))
    End Sub

    ''' <summary>
    ''' Clears the box first so text or buttons from an earlier message don't carry over; the first
    ''' button is always shown, and status(True) comes last so the box appears only after it is
    ''' fully set.
    ''' </summary>
    Public Sub newMsgBox(ByVal bkCol As Color, ByVal title As String, ByVal msg As String, ByVal img As Image, Optional ByVal btnCancel As Boolean = False, Optional ByVal btnOption As Boolean = False)
        MsgBox1.clearVal()
        MsgBox1.title(title)
        MsgBox1.message(msg)
        MsgBox1.buttons(True, btnCancel, btnOption)
        MsgBox1.icon(img)
        MsgBox1.bckGround(bkCol)
        MsgBox1.status(True)
    End Sub

    Public Sub newMessageBoxClose()
        MsgBox1.status(False)
    End Sub


    Public Function getDALIscenesSize() As Size
        Return scenesDALI.fSize
    End Function
    Public Sub changeActiveMeas(ByVal ch1 As Integer, ByVal ch2 As Integer)
        details.activeMeas(ch1, ch2)
    End Sub
    Public Sub updateDALIscenes(ByVal sAVEadd As String)
        scenesDALI.updateScenes(sAVEadd)
    End Sub
    Public Sub close53ABLIGHTwindow(ByVal sender As Object, ByVal e As System.EventArgs)
        scenesDALI.btnCloseW_Click(sender, e)
    End Sub

    Public Sub showDALIscenes()
        ' Mid is 1-based, so this takes characters 14 and 15 of the selected list entry as the
        ' two-digit address.
        scenesDALI.add = CInt(Mid(lights.lstConf.Items(lights.lstConf.SelectedIndex).ToString(), 14, 2))
        ' Swaps the last two characters of indirizzo for the zero-padded address, e.g. add 5 turns
        ' "AB12" into "AB05".
        scenesDALI.indirizzo = Strings.Left(scenesDALI.indirizzo, scenesDALI.indirizzo.Length - 2) & Strings.Right("00" & scenesDALI.add.ToString(), 2)
        Dim polsPos As Point = lights.Location
        Dim tmpPos As Point
        Dim polsSize As Size = lights.Size
        Dim tmpSize As Size = scenesDALI.Size

        ' Centres the popup over lights; with lights at X 100, width 400 and popup width 200, X
        ' becomes 100 + 200 - 100 = 200, and the Double result is rounded into the Integer.
        tmpPos.X = polsPos.X + polsSize.Width / 2 - tmpSize.Width / 2
        tmpPos.Y = polsPos.Y + polsSize.Height / 2 - tmpSize.Height / 2
        scenesDALI.Location = tmpPos

        scenesDALI.Refresh()
        scenesDALI.TopMost = True
        scenesDALI.Show()
        ' Handles pending messages so the popup paints at once instead of after the caller
        ' returns.
        My.Application.DoEvents()
    End Sub

    Public Sub showDALIDimmer()
        Dim polsPos As Point = lights.Location
        Dim tmpPos As Point
        Dim polsSize As Size = lights.Size
        Dim tmpSize As Size = DALIdimmerRGBW.Size

        ' Same centring over lights as the scenes window.
        tmpPos.X = polsPos.X + polsSize.Width / 2 - tmpSize.Width / 2
        tmpPos.Y = polsPos.Y + polsSize.Height / 2 - tmpSize.Height / 2
        DALIdimmerRGBW.Location = tmpPos

        DALIdimmerRGBW.Refresh()
        DALIdimmerRGBW.TopMost = True
        DALIdimmerRGBW.Show()
        My.Application.DoEvents()
    End Sub

    Public Sub showDALIDimmerConf()
        Dim tmpPos As Point
        Dim polsPos As Point = lights.Location
        Dim polsSize As Size = lights.Size
        Dim tmpSize As Size = DALIDimmerConf.Size
        ' Same centring over lights as the scenes window.
        tmpPos.X = polsPos.X + polsSize.Width / 2 - tmpSize.Width / 2
        tmpPos.Y = polsPos.Y + polsSize.Height / 2 - tmpSize.Height / 2
        DALIDimmerConf.Location = tmpPos
        DALIDimmerConf.Refresh()
        DALIDimmerConf.TopMost = True
        DALIDimmerConf.Show()
        My.Application.DoEvents()
    End Sub


    Public Sub showDALIFadeRate()
        Dim polsPos As Point = lights.Location
        Dim tmpPos As Point
        Dim polsSize As Size = lights.Size
        Dim tmpSize As Size = DALIfadeRate.Size
        ' Same centring over lights as the scenes window.
        tmpPos.X = polsPos.X + polsSize.Width / 2 - tmpSize.Width / 2
        tmpPos.Y = polsPos.Y + polsSize.Height / 2 - tmpSize.Height / 2
        DALIfadeRate.Location = tmpPos
        DALIfadeRate.Refresh()
        DALIfadeRate.TopMost = True
        DALIfadeRate.Show()
        My.Application.DoEvents()
    End Sub
    '
    '
    'private functions
    '
    '
    Private Sub destroyCOMsettings()
        ' Any exception ends the remaining steps silently, so later resets such as clearing the
        ' crash flag may not run.
        Try
            serial.chkSeriale.Checked = False
            ' Rescans the ports after unticking the box so the list matches the ports now present.
            serial.searchSerialPorts()
            serial.btnSearch.Enabled = True
            bSerialCrash = False
            If Not openedPortStream.Equals(Nothing) Then GC.SuppressFinalize(openedPortStream)
            openedPortStream = Nothing
        Catch ex As Exception

        End Try

    End Sub

#End Region


End Class
