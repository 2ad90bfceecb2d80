' Turns one report message, read as fixed hex fields, into a line in the plant devices list,
' naming the device type from the panel table and showing repeated UIDs in red.
Imports System.Globalization
Imports System.Net.Sockets

Partial Public Class frmDiscover
    Inherits System.Windows.Forms.Form

#Region "dev del mio quadro"

#End Region
    Public Sub UidDiagnosticReportUid(ByVal msg As String)
        Dim TipoAve As String

        'Ricavo l'indirizzo maC (uint8)
        Dim mac As String = Mid(msg, 7, 2)
        'ricavo l'uid
        Dim uid As String = Mid(msg, 13, 4)
        'Ricavo Uabc (uint16)
        Dim Uabc As String = Mid(msg, 17, 4)

        ' Hex to decimal for the row filter, e.g. "00FF" becomes "255".
        Dim UabcDec As String = Convert.ToInt32(Uabc, 16).ToString
        Dim Revisione As String = Mid(msg, 21, 2)
        Dim sMacImposto As String = "--"


        'Verifico UID duplicato
        Dim Duplicated As Boolean
        Dim ue As Byte
        ue = Byte.Parse(Mid(msg, 10, 1), NumberStyles.AllowHexSpecifier)
        ' Checking before storing keeps the uid from matching itself; it is stored even when the
        ' report is dropped below.
        Duplicated = uidDuplicateCheckFunct(uid)
        uidBufferForDuplicateCheck(uidbufferForDuplicateCheckPos) = uid
        uidbufferForDuplicateCheckPos += 1


        Dim _Messaggio = ""
        Dim qPannelli As DataTable = frmMainMDI.modules.AveBus.qPannelli

        Dim dv As New DataView(qPannelli)
        dv.RowFilter = "CodAVEBusDec = " & UabcDec
        If dv.Count > 0 Then TipoAve = CStr(dv(0)("CodiceAVE")) Else TipoAve = "--"
        ' Reports whose hex digit at position 10 differs from dev are discarded.
        If ue <> Integer.Parse(dev, NumberStyles.AllowHexSpecifier) Then Exit Sub
        _Messaggio = "+-- [ ADD: " & mac & " ] [ UABC: " & Uabc.PadRight(4) & " ] [ TYPE: " & TipoAve.PadRight(18) & " ][ UID: " & uid & " ] [ REV. " & CInt("&H" & Revisione) & " ] "
        If _Messaggio.Length > 1 _
            Then
            lstPlantDevices.Items.Add(_Messaggio)
            iDiscoveredUid = iDiscoveredUid + 1
            rowIdx = lstPlantDevices.Items.Count - 1
            ' rowIdx points at the line just added.
            If Duplicated = True _
            Then
                lstPlantDevices.Items(rowIdx).ForeColor = Color.Red
            Else
                lstPlantDevices.Items(rowIdx).ForeColor = Color.LemonChiffon

            End If
        End If

    End Sub
End Class
