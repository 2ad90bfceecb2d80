''' <summary>
''' Helpers shared by the forms: the AVEbus checksum, the compare of two byte arrays and the
''' updates of controls from a worker thread. Every member is Shared, so it is called as
''' SupportFunctionsClass.X (or unqualified where the file imports the class).
''' </summary>
Public Class SupportFunctionsClass

#Region "CRC AVEBUS"

    ''' <summary>
    ''' AVEbus checksum, high byte first: &amp;HFFFF minus the sum of the one's complements of the
    ''' bytes before the two CRC bytes. length 0 takes the whole buffer as the frame, whose last
    ''' two bytes are the CRC slots; any other length is the frame length including the two CRC
    ''' bytes (e.g. msgLen of a received frame). Example: 68 07 FF 00 F0 89 gives FC EC.
    ''' </summary>
    Public Shared Function crcCalc(ByVal _aveBusByteBuffer() As Byte, ByVal length As Integer) As Byte()
        Dim crc As Integer = 0
        Dim crcBytes(1) As Byte

        If length = 0 Then length = _aveBusByteBuffer.Length

        For i As Integer = 0 To length - 3
            crc += Not _aveBusByteBuffer(i)                     ' accumulo come complemento a 1
        Next

        crcBytes(0) = Not CByte((crc >> 8) And &HFF)
        crcBytes(1) = Not CByte(crc And &HFF)
        Return crcBytes
    End Function

    ''' <summary>
    ''' True when both arrays have the same length and the same bytes.
    ''' </summary>
    Public Shared Function byteArrayEqualCheck(ByVal firstArray() As Byte, ByVal secondArray() As Byte) As Boolean
        If firstArray.Length <> secondArray.Length Then Return False
        For i As Integer = 0 To firstArray.Length - 1
            If firstArray(i) <> secondArray(i) Then Return False
        Next
        Return True
    End Function

#End Region

#Region "REFRESH DI CONTROLLI DA ALTRI THREAD"

    Private Delegate Sub RefreshLabelDelegate(ByVal lbl As Label, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean)
    Private Delegate Sub RefreshButtonDelegate(ByVal btn As Button, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean)
    Private Delegate Sub RefreshTxBoxDelegate(ByVal txb As TextBox, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean, ByVal enabledFlag As Boolean)
    Private Delegate Sub RefreshCheckBoxDelegate(ByVal chk As CheckBox, ByVal checkedState As Integer, ByVal visibleFlag As Boolean)
    Private Delegate Sub RefreshListViewDelegate(ByVal LV As ListView, ByVal index As Integer, ByVal str As String, ByVal foreColor As Color)
    Private Delegate Sub RefreshProgressBarDelegate(ByVal PB As ProgressBar, ByVal value As Integer, ByVal visibleFlag As Boolean)
    Private Delegate Sub ChangeCursorDelegate(ByVal ctrl As Control, ByVal newCursor As Cursor)

    ''' <summary>
    ''' True on any thread but the window's. Mono answers InvokeRequired False for a control that
    ''' has no window yet (a label still hidden), so the form holding it is asked instead.
    ''' </summary>
    Private Shared Function OffUiThread(ByVal ctrl As Control) As Boolean
        Return If(ctrl.TopLevelControl, ctrl).InvokeRequired
    End Function

    ''' <summary>
    ''' From a worker thread the change is queued with BeginInvoke on the control's UI thread and
    ''' the call returns at once; calls from one thread run in the order they were queued. On the
    ''' UI thread the change is applied directly.
    ''' </summary>
    Public Shared Sub IndirectRefreshLabel(ByVal lbl As Label, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean)
        If OffUiThread(lbl) Then
            lbl.BeginInvoke(New RefreshLabelDelegate(AddressOf IndirectRefreshLabel), New Object() {lbl, text, foreColor, visibleFlag})
            Exit Sub
        End If
        lbl.Text = text
        lbl.ForeColor = foreColor
        lbl.Visible = visibleFlag
    End Sub

    Public Shared Sub IndirectRefreshButton(ByVal btn As Button, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean)
        If OffUiThread(btn) Then
            btn.BeginInvoke(New RefreshButtonDelegate(AddressOf IndirectRefreshButton), New Object() {btn, text, foreColor, visibleFlag})
            Exit Sub
        End If
        btn.Text = text
        btn.ForeColor = foreColor
        btn.Visible = visibleFlag
    End Sub

    Public Shared Sub IndirectRefreshTxBox(ByVal txb As TextBox, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean, ByVal enabledFlag As Boolean)
        If OffUiThread(txb) Then
            txb.BeginInvoke(New RefreshTxBoxDelegate(AddressOf IndirectRefreshTxBox), New Object() {txb, text, foreColor, visibleFlag, enabledFlag})
            Exit Sub
        End If
        txb.Text = text
        txb.ForeColor = foreColor
        txb.Visible = visibleFlag
        txb.Enabled = enabledFlag
    End Sub

    ''' <summary>
    ''' checkedState is a CheckState value: 0 unchecked, 1 checked, 2 indeterminate.
    ''' </summary>
    Public Shared Sub IndirectRefreshCheckBox(ByVal chk As CheckBox, ByVal checkedState As Integer, ByVal visibleFlag As Boolean)
        If OffUiThread(chk) Then
            chk.BeginInvoke(New RefreshCheckBoxDelegate(AddressOf IndirectRefreshCheckBox), New Object() {chk, checkedState, visibleFlag})
            Exit Sub
        End If
        chk.CheckState = CType(checkedState, CheckState)
        chk.Visible = visibleFlag
    End Sub

    ''' <summary>
    ''' Inserts str as row index of the list. The callers raise their index before each call, so
    ''' index must not exceed the current item count.
    ''' </summary>
    Public Shared Sub IndirectRefreshListView(ByVal LV As ListView, ByVal index As Integer, ByVal str As String, ByVal foreColor As Color)
        If OffUiThread(LV) Then
            LV.BeginInvoke(New RefreshListViewDelegate(AddressOf IndirectRefreshListView), New Object() {LV, index, str, foreColor})
            Exit Sub
        End If
        LV.Items.Insert(index, str)
        LV.Items(index).ForeColor = foreColor
    End Sub

    Public Shared Sub IndirectRefreshProgressBar(ByVal PB As ProgressBar, ByVal value As Integer, ByVal visibleFlag As Boolean)
        If OffUiThread(PB) Then
            PB.BeginInvoke(New RefreshProgressBarDelegate(AddressOf IndirectRefreshProgressBar), New Object() {PB, value, visibleFlag})
            Exit Sub
        End If
        PB.Value = value
        PB.Visible = visibleFlag
    End Sub

    Public Shared Sub IndirectChangeCursor(ByVal ctrl As Control, ByVal newCursor As Cursor)
        If OffUiThread(ctrl) Then
            ctrl.BeginInvoke(New ChangeCursorDelegate(AddressOf IndirectChangeCursor), New Object() {ctrl, newCursor})
            Exit Sub
        End If
        ctrl.Cursor = newCursor
    End Sub

#End Region

End Class
