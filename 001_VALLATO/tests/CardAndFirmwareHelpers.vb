Imports System.IO

''' <summary>
''' What the card tests do the way a user does: the card on the reader stand-in and the
''' reader's port.
''' </summary>
Public Module CardAndFirmwareHelpers

    ''' <summary>The card on the LibScralb stand-in's reader (it reads LIBSCRALB_CARD_FILE at every access).</summary>
    Public ReadOnly CardFile As String = Path.Combine(TestFiles, "VALLATO.Tests.card.txt")

    ''' <summary>A card of 32 words, given as index/value pairs; the other words are 0.</summary>
    Public Function Card(ParamArray indexAndValue() As UInteger) As UInteger()
        Dim words(31) As UInteger
        For i As Integer = 0 To indexAndValue.Length - 1 Step 2
            words(CInt(indexAndValue(i))) = indexAndValue(i + 1)
        Next
        Return words
    End Function

    Public Sub PutCard(ByVal words As UInteger())
        File.WriteAllLines(CardFile, Array.ConvertAll(words, Function(word) word.ToString("X8")))
    End Sub

    Public Function CardOnReader() As UInteger()
        Return Array.ConvertAll(File.ReadAllLines(CardFile), Function(line) Convert.ToUInt32(line, 16))
    End Function

    ''' <summary>Chooses the reader's USB port on the ALB tab and ticks it; waits for the port to open.</summary>
    Public Sub ConnectCardReader()
        Environment.SetEnvironmentVariable("LIBSCRALB_CARD_FILE", CardFile)
        Dim serial As VALLATO.frmSerial = TheProgram.Main().serial
        Run(Sub()
                For i As Integer = 1 To serial.cmbPortALB.Items.Count - 1
                    If serial.cmbPortALB.Items(i).ToString().StartsWith("COM5") Then serial.cmbPortALB.SelectedIndex = i
                Next
                serial.chkSerialeALB.Checked = True
            End Sub)
        Assert.True(WaitUntil(Function() Not serial.cmbPortALB.Enabled), "the card reader's port did not open")
    End Sub

    ''' <summary>
    ''' Presses the card page's read button and waits until the read has ended: the page is filled
    ''' when the card's words come, and the reader's notice that the read went well (a line on the
    ''' program's console) follows on its own thread; coming after a write, it would put back the
    ''' status of a read.
    ''' </summary>
    Public Sub ReadCard(ByVal page As VALLATO.frmGestioneCard)
        Dim before As Integer = TimesOnConsole("OK NELLA PROGRAMMAZIONE DELLE CARD")
        Click(page.btnReadCard)
        Assert.True(WaitUntil(Function() TimesOnConsole("OK NELLA PROGRAMMAZIONE DELLE CARD") > before), "the card was not read")
    End Sub

    Public Sub DisconnectCardReader()
        Dim serial As VALLATO.frmSerial = TheProgram.Main().serial
        Run(Sub() serial.chkSerialeALB.Checked = False)
        WaitUntil(Function() serial.cmbPortALB.Enabled)
    End Sub

End Module
