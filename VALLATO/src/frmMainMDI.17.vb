' Reads the startup configuration rows from InitConfBindingSource by ID and applies them to the
' five language menu items. It also copies the multilingual text table from
' LinguaMenuBindingSource into the sLingua array. Each lookup moves the binding source's Position
' to the row found by ID and reads its Parametro column through the shared myRow field, so myRow
' holds the last row read. loadConfParams sets iLanguage and sDBVersion, useConfParams sets the
' menu captions and images, and loadDbLanguage fills sLingua.
Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    Private Sub loadConfParams()
        ' legge valori della configurazione iniziale 
        InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 1)
        myRow = InitConfBindingSource.Current
        iLanguage = CInt(myRow("Parametro"))
        ' For each value from 1 to 5 exactly one item ends up checked; for example, 3 checks only
        ' TerzaLinguaMnu and clears the other four.
        If iLanguage = 1 Then
            ItaMnu.Checked = True
            EngMnu.Checked = False
            TerzaLinguaMnu.Checked = False
            QuartaLinguaMnu.Checked = False
            QuintaLinguaMnu.Checked = False
        ElseIf iLanguage = 2 Then
            ItaMnu.Checked = False
            EngMnu.Checked = True
            TerzaLinguaMnu.Checked = False
            QuartaLinguaMnu.Checked = False
            QuintaLinguaMnu.Checked = False
        ElseIf iLanguage = 3 Then
            ItaMnu.Checked = False
            EngMnu.Checked = False
            TerzaLinguaMnu.Checked = True
            QuartaLinguaMnu.Checked = False
            QuintaLinguaMnu.Checked = False
        ElseIf iLanguage = 4 Then
            ItaMnu.Checked = False
            EngMnu.Checked = False
            TerzaLinguaMnu.Checked = False
            QuartaLinguaMnu.Checked = True
            QuintaLinguaMnu.Checked = False
        ElseIf iLanguage = 5 Then
            ItaMnu.Checked = False
            EngMnu.Checked = False
            TerzaLinguaMnu.Checked = False
            QuartaLinguaMnu.Checked = False
            QuintaLinguaMnu.Checked = True
        End If

        ' Row ID 8 is kept as text in sDBVersion, and because it is read after the language row,
        ' myRow is left on this row.
        InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 8)
        myRow = InitConfBindingSource.Current
        sDBVersion = myRow("Parametro").ToString()

    End Sub

    Private Sub useConfParams()

        updateLanguage(False)
        ' carica testo menu util
        InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 2)
        myRow = InitConfBindingSource.Current
        ItaMnu.Text = CStr(myRow("Parametro"))
        InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 3)
        myRow = InitConfBindingSource.Current
        EngMnu.Text = CStr(myRow("Parametro"))
        InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 4)
        myRow = InitConfBindingSource.Current
        TerzaLinguaMnu.Text = CStr(myRow("Parametro"))
        InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 9)
        myRow = InitConfBindingSource.Current
        QuartaLinguaMnu.Text = CStr(myRow("Parametro"))
        InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 11)
        myRow = InitConfBindingSource.Current
        QuintaLinguaMnu.Text = CStr(myRow("Parametro"))

        ' Any exception, such as a missing icon file, ends image loading at that point: items set
        ' before it keep their images, later ones get none, and nothing is reported.
        Try
            Dim Ico As Icon
            Dim Bmp As Bitmap

            ' carica immagini menu util
            InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 5)
            myRow = InitConfBindingSource.Current
            ' Each Parametro is a file name inside the resources folder next to the executable,
            ' and the icon is converted to a bitmap because a menu item's Image property takes an
            ' image.
            Ico = New Icon(My.Application.Info.DirectoryPath & "\resources\" & CStr(myRow("Parametro")))
            Bmp = Ico.ToBitmap()
            ItaMnu.Image = Bmp
            InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 6)
            myRow = InitConfBindingSource.Current
            Ico = New Icon(My.Application.Info.DirectoryPath & "\resources\" & CStr(myRow("Parametro")))
            Bmp = Ico.ToBitmap()
            EngMnu.Image = Bmp
            InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 7)
            myRow = InitConfBindingSource.Current
            Ico = New Icon(My.Application.Info.DirectoryPath & "\resources\" & CStr(myRow("Parametro")))
            Bmp = Ico.ToBitmap()
            TerzaLinguaMnu.Image = Bmp
            InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 10)
            myRow = InitConfBindingSource.Current
            Ico = New Icon(My.Application.Info.DirectoryPath & "\resources\" & CStr(myRow("Parametro")))
            Bmp = Ico.ToBitmap()
            QuartaLinguaMnu.Image = Bmp
            InitConfBindingSource.Position = InitConfBindingSource.Find("ID", 12)
            myRow = InitConfBindingSource.Current
            Ico = New Icon(My.Application.Info.DirectoryPath & "\resources\" & CStr(myRow("Parametro")))
            Bmp = Ico.ToBitmap()
            QuintaLinguaMnu.Image = Bmp
        Catch ex As Exception

        End Try

    End Sub


    Public Sub loadDbLanguage()
        ' carica la tabella con i testi multilingua 
        Dim e As Integer

        ' The first index is the language (0 to 4) and the second is the text row (0 to 1087), so
        ' at most 1088 rows fit, the highest text index the program reads being 1087. A longer
        ' table throws inside the Try, which keeps the rows already copied and shows the message.
        ReDim sLingua(4, 1087)
        Try
            ' The loop is driven by the row count and MoveNext rather than by ID, so text index a
            ' is the row's position in the binding source's current order.
            e = LinguaMenuBindingSource.Count
            LinguaMenuBindingSource.MoveFirst()
            For a As Integer = 0 To e - 1
                myRow = LinguaMenuBindingSource.Current
                ' Every language slot starts as "-" so that a DBNull column yields a dash instead
                ' of Nothing; columns TestoL1 to TestoL5 fill first indices 0 to 4.
                sLingua(0, a) = "-"
                sLingua(1, a) = "-"
                sLingua(2, a) = "-"
                sLingua(3, a) = "-"
                sLingua(4, a) = "-"
                If Not (IsDBNull(myRow("TestoL1"))) Then sLingua(0, a) = myRow("TestoL1")
                If Not (IsDBNull(myRow("TestoL2"))) Then sLingua(1, a) = myRow("TestoL2")
                If Not (IsDBNull(myRow("TestoL3"))) Then sLingua(2, a) = myRow("TestoL3")
                If Not (IsDBNull(myRow("TestoL4"))) Then sLingua(3, a) = myRow("TestoL4")
                If Not (IsDBNull(myRow("TestoL5"))) Then sLingua(4, a) = myRow("TestoL5")
                LinguaMenuBindingSource.MoveNext()
            Next a
        Catch ex As Exception
            ' The error message is assembled from text entries 25, UABC_44XABR1S and 24, followed
            ' by the exception's own message.
            newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(UABC_44XABR1S, 255) & " " & getLanguageText(24, 255) & " " & ex.Message, My.Resources.iCancel, False, False)
        End Try
    End Sub

End Class
