' Colors one row of the lstPlantDevices list by a one-character type code, with unknown codes
' getting Beige, either as the background under black text or, reversed, as the text over black.
Partial Public Class frmDiscover
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' rowIdx must index an existing item; type matches case-sensitively, so "a" gets Beige.
    ''' </summary>
    Public Sub setRowColor(ByVal type As String, ByVal rowIdx As Integer, ByVal bReverse As Boolean)
        Dim color, fgColor, bgColr As System.Drawing.Color
        Select Case type
            Case "0" : color = System.Drawing.Color.Aqua
            Case "3" : color = System.Drawing.Color.GreenYellow
            Case "4" : color = System.Drawing.Color.Yellow
            Case "5" : color = System.Drawing.Color.DeepSkyBlue
            Case "6" : color = System.Drawing.Color.Orange
            Case "7" : color = System.Drawing.Color.Lime
            Case "8" : color = System.Drawing.Color.LightBlue
            Case "A" : color = System.Drawing.Color.Chocolate
            ' Shares DeepSkyBlue with "5", so both codes look alike.
            Case "B" : color = System.Drawing.Color.DeepSkyBlue
            Case "C" : color = System.Drawing.Color.Violet
            Case "D" : color = System.Drawing.Color.Pink
            Case "E" : color = System.Drawing.Color.Red
            Case Else
                color = System.Drawing.Color.Beige
        End Select

        ' Example: "E" reversed gives red text on black; otherwise black text on red.
        If bReverse Then
            fgColor = color
            bgColr = System.Drawing.Color.Black
        Else
            bgColr = color
            fgColor = System.Drawing.Color.Black
        End If

        Me.lstPlantDevices.Items(rowIdx).BackColor = bgColr
        Me.lstPlantDevices.Items(rowIdx).ForeColor = fgColor

    End Sub

End Class
