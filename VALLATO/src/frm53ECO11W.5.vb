' Builds the byte frames that this form sends on the RS-485 bus for an IoT economizer: 13-byte
' requests that read three data sets, and program frames that write those sets back from the
' form's combobox selections. Every frame has the same header: 0x78, the frame's last index, the
' hex address from the address label, constant 1, the type value moved into the high nibble, a
' two-letter command, two zero bytes, and the two-byte code parsed from the Uabc label. In the
' program frames, that code also sets the frame length and how the selections are packed. Each
' method closes its frame with the two bytes returned by SupportFunctionsClass.crcCalc. The
' methods share no state beyond reading the form's controls, so call order does not matter, but
' the labels must already hold valid hex.
Imports System.Globalization

Partial Public Class frm53ECO11W
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Builds the "L","C" program frame from the combobox collections. The code in bytes 9-10
    ''' selects one of two layouts: one-bit type flags for 0040/0033, or two-bit type fields for
    ''' 0041.
    ''' </summary>
    Public Function createIotEconomizerAdrProgramFrame() As Byte()
        Dim dataRequestFrame() As Byte
        Dim crcResult As Byte()
        Dim responseLenght As Integer = 0

        ' The label must read exactly "0040", "0033" or "0041". Any other text leaves the length
        ' at 0, so the one-element array makes the write to index 9 throw
        ' IndexOutOfRangeException.
        If lbl53ECO11WUabcValue.Text = "0040" Or lbl53ECO11WUabcValue.Text = "0033" Then
            responseLenght = 26
        Else
            If lbl53ECO11WUabcValue.Text = "0041" Then
                responseLenght = 31
            End If
        End If
        ' ReDim takes an upper bound, not a count. A length of 26 gives 27 bytes (indices 0-26),
        ' and the last two of those hold the CRC.
        ReDim dataRequestFrame(responseLenght)
        ' The label is parsed as hex. For example, "0041" gives 0x41 = 65, so byte 9 = 65 >> 8 = 0
        ' and byte 10 = 65 And 255 = 0x41.
        dataRequestFrame(9) = Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) >> 8
        dataRequestFrame(10) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) And 255)
        dataRequestFrame(0) = &H78


        ' Byte 1 stores the frame's last index (26 or 31), one less than its byte count. The read
        ' requests follow the same rule with 12.
        If dataRequestFrame(9) = 0 And (dataRequestFrame(10) = &H40 Or dataRequestFrame(10) = &H33) Then
            dataRequestFrame(1) = 26
        Else
            If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H41 Then
                dataRequestFrame(1) = 31
            End If

        End If

        ' The address label must be hex no larger than FF, or Convert.ToByte throws
        ' OverflowException.
        dataRequestFrame(2) = Convert.ToByte(Int32.Parse(lbl53ECO11WAveAddressValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier))
        dataRequestFrame(3) = (&H1)
        ' The type value goes into the high nibble. For example, "3" becomes 0x30. Any value above
        ' F overflows the byte, and Convert.ToByte throws.
        dataRequestFrame(4) = Convert.ToByte(Int32.Parse(frmMainMDI.details.lblTypeVal.Text, System.Globalization.NumberStyles.AllowHexSpecifier) << 4)
        dataRequestFrame(5) = &H4C '"L"
        dataRequestFrame(6) = &H43 '"C"
        dataRequestFrame(7) = &H0
        dataRequestFrame(8) = &H0 'form type

        If dataRequestFrame(9) = 0 And (dataRequestFrame(10) = &H40 Or dataRequestFrame(10) = &H33) Then
            ' The bound Count - 4 copies all but the last three combos. With 15 combos, indices
            ' 0-11 fill bytes 11-22, which ends just before the packed byte 23.
            For index As Integer = 0 To myIotEconomizerAdrComboboxCollection.Count - 4
                dataRequestFrame(11 + index) = myIotEconomizerAdrComboboxCollection(index).SelectedValue
            Next
        Else
            If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H41 Then
                ' In the 0041 layout every combo is copied, starting at byte 11, one selected
                ' value per byte.
                For index As Integer = 0 To myIotEconomizerAdrComboboxCollection.Count - 1
                    dataRequestFrame(11 + index) = myIotEconomizerAdrComboboxCollection(index).SelectedValue
                Next
            End If
        End If

        If dataRequestFrame(9) = 0 And (dataRequestFrame(10) = &H40 Or dataRequestFrame(10) = &H33) Then
            For index As Integer = 0 To 7
                ' Subtraction binds tighter than <<, so combo n lands on bit 7 - n. Combo 0 is the
                ' MSB and combo 7 is bit 0. New arrays are zero-filled, so the Or accumulation
                ' starts from 0.
                dataRequestFrame(23) = dataRequestFrame(23) Or myIotEconomizzerTypeComboboxCollection(index).SelectedValue << 7 - index
            Next
            For index As Integer = 0 To 3
                ' Combos 8-11 fill bits 7-4 of byte 24, and the low nibble stays zero. For
                ' example, selections 1,0,1,1 give 0xB0.
                dataRequestFrame(24) = dataRequestFrame(24) Or myIotEconomizzerTypeComboboxCollection(8 + index).SelectedValue << 7 - index
            Next
        Else
            If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H41 Then
                ' Four two-bit fields per byte, with the first combo highest. For example, values
                ' 2,1,0,3 give 128 + 16 + 0 + 3 = 147 (0x93). Each value must fit in two bits or
                ' it spills into the neighbouring field.
                dataRequestFrame(26) = (myIotEconomizzerTypeTriComboboxCollection(0).SelectedValue << 6) Or _
                                       (myIotEconomizzerTypeTriComboboxCollection(1).SelectedValue << 4) Or _
                                       (myIotEconomizzerTypeTriComboboxCollection(2).SelectedValue << 2) Or _
                                       (myIotEconomizzerTypeTriComboboxCollection(3).SelectedValue)
                dataRequestFrame(27) = (myIotEconomizzerTypeTriComboboxCollection(4).SelectedValue << 6) Or _
                     (myIotEconomizzerTypeTriComboboxCollection(5).SelectedValue << 4) Or _
                     (myIotEconomizzerTypeTriComboboxCollection(6).SelectedValue << 2) Or _
                     (myIotEconomizzerTypeTriComboboxCollection(7).SelectedValue)
                dataRequestFrame(28) = (myIotEconomizzerTypeTriComboboxCollection(8).SelectedValue << 6) Or _
                     (myIotEconomizzerTypeTriComboboxCollection(9).SelectedValue << 4) Or _
                     (myIotEconomizzerTypeTriComboboxCollection(10).SelectedValue << 2) Or _
                     (myIotEconomizzerTypeTriComboboxCollection(11).SelectedValue)
                ' Only three fields go into byte 29, so its lowest two bits stay zero.
                dataRequestFrame(29) = (myIotEconomizzerTypeTriComboboxCollection(12).SelectedValue << 6) Or _
                                       (myIotEconomizzerTypeTriComboboxCollection(13).SelectedValue << 4) Or _
                                       (myIotEconomizzerTypeTriComboboxCollection(14).SelectedValue << 2)
            End If

        End If

        ' The CRC slots are still zero when crcCalc runs. Its two result bytes go into the final
        ' two indices: 25-26 for the 0040/0033 layout and 30-31 for 0041.
        crcResult = SupportFunctionsClass.crcCalc(dataRequestFrame, 0)
        dataRequestFrame(responseLenght - 1) = crcResult(0)
        dataRequestFrame(responseLenght) = crcResult(1)

        Return dataRequestFrame
    End Function

    ''' <summary>
    ''' Builds the "P","C" program frame. It copies one selected value per byte from whichever
    ''' nominal power collection matches the code and packs no bit fields.
    ''' </summary>
    Public Function createIotEconomizerNominalPowerProgramFrame() As Byte()
        Dim dataRequestFrame() As Byte
        Dim crcResult As Byte()
        Dim responseLenght As Integer = 0

        ' The 0040/0033 layout is shorter here than in the Adr frame: upper bound 24, so 25 bytes
        ' with the CRC at 23-24. Any other label text leaves the length at 0 and the write to
        ' index 9 throws.
        If lbl53ECO11WUabcValue.Text = "0040" Or lbl53ECO11WUabcValue.Text = "0033" Then
            responseLenght = 24
        Else
            If lbl53ECO11WUabcValue.Text = "0041" Then
                responseLenght = 31
            End If
        End If
        ReDim dataRequestFrame(responseLenght)
        dataRequestFrame(9) = Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) >> 8
        dataRequestFrame(10) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) And 255)
        dataRequestFrame(0) = &H78


        If dataRequestFrame(9) = 0 And (dataRequestFrame(10) = &H40 Or dataRequestFrame(10) = &H33) Then
            dataRequestFrame(1) = 24
        Else
            If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H41 Then
                dataRequestFrame(1) = 31
            End If

        End If

        dataRequestFrame(2) = Convert.ToByte(Int32.Parse(lbl53ECO11WAveAddressValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier))
        dataRequestFrame(3) = (&H1)
        dataRequestFrame(4) = Convert.ToByte(Int32.Parse(frmMainMDI.details.lblTypeVal.Text, System.Globalization.NumberStyles.AllowHexSpecifier) << 4)
        dataRequestFrame(5) = &H50 '"P"
        dataRequestFrame(6) = &H43 '"C"
        dataRequestFrame(7) = &H0
        dataRequestFrame(8) = &H0 'form type

        If dataRequestFrame(9) = 0 And (dataRequestFrame(10) = &H40 Or dataRequestFrame(10) = &H33) Then
            ' Bytes 11 onward take the values in collection order. The collection has to fit
            ' before index 23, where the CRC starts.
            For index As Integer = 0 To myIotEconomizzerNominalPowerComboboxCollection.Count - 1
                dataRequestFrame(11 + index) = myIotEconomizzerNominalPowerComboboxCollection(index).SelectedValue
            Next
        Else
            If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H41 Then
                ' The 0041 layout reads a separate collection, and it must end before index 30.
                For index As Integer = 0 To myIotEconomizzerNominalPowerTriComboboxCollection.Count - 1
                    dataRequestFrame(11 + index) = myIotEconomizzerNominalPowerTriComboboxCollection(index).SelectedValue
                Next
            End If
        End If

        ' The CRC goes at responseLenght - 1 and responseLenght, which are the array's last two
        ' bytes.
        crcResult = SupportFunctionsClass.crcCalc(dataRequestFrame, 0)
        dataRequestFrame(responseLenght - 1) = crcResult(0)
        dataRequestFrame(responseLenght) = crcResult(1)

        Return dataRequestFrame
    End Function

    ''' <summary>
    ''' creates data request frame readed on RS-485 BUS. Reads program of Iot Economizer Adr Data
    ''' </summary>
    Public Function createIotEconomizerAdrInfoDataRequestFrame() As Byte()
        ' Upper bound 12 gives 13 bytes: an 11-byte header with no payload, then the CRC at
        ' indices 11-12.
        Dim dataRequestFrame(12) As Byte
        Dim crcResult As Byte()

        dataRequestFrame(0) = &H78
        dataRequestFrame(1) = 12
        dataRequestFrame(2) = Convert.ToByte(Int32.Parse(lbl53ECO11WAveAddressValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier))
        dataRequestFrame(3) = (&H1)
        dataRequestFrame(4) = Convert.ToByte(Int32.Parse(frmMainMDI.details.lblTypeVal.Text, System.Globalization.NumberStyles.AllowHexSpecifier) << 4)
        ' The second command letter is "R" in these read requests. The program frames for the same
        ' data set use "C".
        dataRequestFrame(5) = &H4C '"L"
        dataRequestFrame(6) = &H52 '"R"
        dataRequestFrame(7) = &H0
        dataRequestFrame(8) = &H0 'form type
        dataRequestFrame(9) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) >> 8)
        dataRequestFrame(10) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) And 255)

        ' The length is fixed, so the CRC position is taken from Length rather than a computed
        ' bound.
        crcResult = SupportFunctionsClass.crcCalc(dataRequestFrame, 0)
        dataRequestFrame(dataRequestFrame.Length - 2) = crcResult(0)
        dataRequestFrame(dataRequestFrame.Length - 1) = crcResult(1)

        Return dataRequestFrame
    End Function

    ''' <summary>
    ''' creates data request frame readed on RS-485 BUS. Reads program of IoT Economizrr Nominal Power Info Data
    ''' </summary>
    Public Function createIotEconomizerNominalPowerInfoDataRequestFrame() As Byte()
        ' Same layout as the Adr read request, with "P" as the first command letter.
        Dim dataRequestFrame(12) As Byte
        Dim crcResult As Byte()

        dataRequestFrame(0) = &H78
        dataRequestFrame(1) = 12
        dataRequestFrame(2) = Convert.ToByte(Int32.Parse(lbl53ECO11WAveAddressValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier))
        dataRequestFrame(3) = (&H1)
        dataRequestFrame(4) = Convert.ToByte(Int32.Parse(frmMainMDI.details.lblTypeVal.Text, System.Globalization.NumberStyles.AllowHexSpecifier) << 4)
        dataRequestFrame(5) = &H50 '"P"
        dataRequestFrame(6) = &H52 '"R"
        dataRequestFrame(7) = &H0
        dataRequestFrame(8) = &H0 'form type
        dataRequestFrame(9) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) >> 8)
        dataRequestFrame(10) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) And 255)

        crcResult = SupportFunctionsClass.crcCalc(dataRequestFrame, 0)
        dataRequestFrame(dataRequestFrame.Length - 2) = crcResult(0)
        dataRequestFrame(dataRequestFrame.Length - 1) = crcResult(1)

        Return dataRequestFrame
    End Function

    ''' <summary>
    ''' creates data request frame readed on RS-485 BUS. Reads program of Iot Economizzer Autoconsumo Info Data
    ''' </summary>
    Public Function createIotEconomizerAutoconsumoInfoDataRequestFrame() As Byte()
        ' Same 13-byte read request, with "A" as the first command letter.
        Dim dataRequestFrame(12) As Byte
        Dim crcResult As Byte()

        dataRequestFrame(0) = &H78
        dataRequestFrame(1) = 12
        dataRequestFrame(2) = Convert.ToByte(Int32.Parse(lbl53ECO11WAveAddressValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier))
        dataRequestFrame(3) = (&H1)
        dataRequestFrame(4) = Convert.ToByte(Int32.Parse(frmMainMDI.details.lblTypeVal.Text, System.Globalization.NumberStyles.AllowHexSpecifier) << 4)
        dataRequestFrame(5) = &H41 '"A"
        dataRequestFrame(6) = &H52 '"R"
        dataRequestFrame(7) = &H0
        dataRequestFrame(8) = &H0 'form type
        dataRequestFrame(9) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) >> 8)
        dataRequestFrame(10) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) And 255)

        crcResult = SupportFunctionsClass.crcCalc(dataRequestFrame, 0)
        dataRequestFrame(dataRequestFrame.Length - 2) = crcResult(0)
        dataRequestFrame(dataRequestFrame.Length - 1) = crcResult(1)

        Return dataRequestFrame
    End Function

    ''' <summary>
    ''' creates data request frame sent on RS-485 BUS. Program of Iot Economizer Autoconsumo
    ''' </summary>
    Public Function createIotEconomizerAutoconsumoProgramFrame() As Byte()
        ' Builds the "A","C" program frame from named comboboxes rather than collections.
        Dim dataRequestFrame() As Byte
        Dim crcResult As Byte()
        Dim responseLenght As Integer = 0

        ' Only "0040" and "0041" are handled here. "0033" leaves the length at 0, and the write to
        ' index 9 then throws IndexOutOfRangeException.
        If lbl53ECO11WUabcValue.Text = "0040" Then
            responseLenght = 29
        Else : If lbl53ECO11WUabcValue.Text = "0041" Then
                responseLenght = 31
            End If
        End If
        ReDim dataRequestFrame(responseLenght)

        dataRequestFrame(9) = Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) >> 8
        dataRequestFrame(10) = (Int32.Parse(lbl53ECO11WUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) And 255)
        dataRequestFrame(0) = &H78

        ' This re-sets responseLenght to the same value already chosen from the label text,
        ' because both tests decode the same code.
        If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H40 Then
            dataRequestFrame(1) = (29)
            responseLenght = 29
        Else : If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H41 Then
                dataRequestFrame(1) = (31)
                responseLenght = 31
            End If
        End If

        dataRequestFrame(2) = Convert.ToByte(Int32.Parse(lbl53ECO11WAveAddressValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier))
        dataRequestFrame(3) = (&H1)
        dataRequestFrame(4) = Convert.ToByte(Int32.Parse(frmMainMDI.details.lblTypeVal.Text, System.Globalization.NumberStyles.AllowHexSpecifier) << 4)
        dataRequestFrame(5) = &H41 '"A"
        dataRequestFrame(6) = &H43 '"C"
        dataRequestFrame(7) = &H0
        dataRequestFrame(8) = &H0 'form types


        ' Bytes 11-16 hold the six Adr selections and bytes 17-22 the six Pow selections. CByte
        ' throws if a value exceeds 255.
        dataRequestFrame(11) = CByte(cmb53ECO11WAdr1Autoconsumo.SelectedValue)
        dataRequestFrame(12) = CByte(cmb53ECO11WAdr2Autoconsumo.SelectedValue)
        dataRequestFrame(13) = CByte(cmb53ECO11WAdr3Autoconsumo.SelectedValue)
        dataRequestFrame(14) = CByte(cmb53ECO11WAdr4Autoconsumo.SelectedValue)
        dataRequestFrame(15) = CByte(cmb53ECO11WAdr5Autoconsumo.SelectedValue)
        dataRequestFrame(16) = CByte(cmb53ECO11WAdr6Autoconsumo.SelectedValue)
        dataRequestFrame(17) = CByte(cmb53ECO11WPow1Autoconsumo.SelectedValue)
        dataRequestFrame(18) = CByte(cmb53ECO11WPow2Autoconsumo.SelectedValue)
        dataRequestFrame(19) = CByte(cmb53ECO11WPow3Autoconsumo.SelectedValue)
        dataRequestFrame(20) = CByte(cmb53ECO11WPow4Autoconsumo.SelectedValue)
        dataRequestFrame(21) = CByte(cmb53ECO11WPow5Autoconsumo.SelectedValue)
        dataRequestFrame(22) = CByte(cmb53ECO11WPow6Autoconsumo.SelectedValue)
        ' Two minimum times share each byte, with the odd-numbered one in the high nibble. For
        ' example, 3 and 5 give 0x35. Because the values are added, a low value above 15 carries
        ' into the high nibble.
        dataRequestFrame(23) = CByte((cmb53ECO11WMinTime1Autoconsumo.SelectedValue << 4) + cmb53ECO11WMinTime2Autoconsumo.SelectedValue)
        dataRequestFrame(24) = CByte((cmb53ECO11WMinTime3Autoconsumo.SelectedValue << 4) + cmb53ECO11WMinTime4Autoconsumo.SelectedValue)
        dataRequestFrame(25) = CByte((cmb53ECO11WMinTime5Autoconsumo.SelectedValue << 4) + cmb53ECO11WMinTime6Autoconsumo.SelectedValue)

        If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H40 Then
            ' For 0040, Type1-Type6 set bits 7 down to 2 and the two low bits stay zero. For
            ' example, Type1 = 1 and Type3 = 1 give 0x80 + 0x20 = 0xA0.
            dataRequestFrame(26) = CByte((cmb53ECO11WType1Autoconsumo.SelectedValue << 7) + _
                                         (cmb53ECO11WType2Autoconsumo.SelectedValue << 6) + _
                                         (cmb53ECO11WType3Autoconsumo.SelectedValue << 5) + _
                                         (cmb53ECO11WType4Autoconsumo.SelectedValue << 4) + _
                                         (cmb53ECO11WType5Autoconsumo.SelectedValue << 3) + _
                                         (cmb53ECO11WType6Autoconsumo.SelectedValue << 2))
            ' Byte 27 is the last data byte in the 29 layout. The CRC then fills indices 28-29.
            dataRequestFrame(27) = Convert.ToByte(0)
        Else
            If dataRequestFrame(9) = 0 And dataRequestFrame(10) = &H41 Then
                ' For 0041, each type takes two bits, four per byte. For example, 1,2,0,3 give 64
                ' + 32 + 0 + 3 = 99 (0x63).
                dataRequestFrame(26) = CByte((cmb53ECO11WType1AutoconsumoTri.SelectedValue << 6) + _
                                             (cmb53ECO11WType2AutoconsumoTri.SelectedValue << 4) + _
                                             (cmb53ECO11WType3AutoconsumoTri.SelectedValue << 2) + _
                                             (cmb53ECO11WType4AutoconsumoTri.SelectedValue))
                ' Type5 and Type6 use the top four bits of byte 27, and the low four bits stay
                ' zero.
                dataRequestFrame(27) = CByte((cmb53ECO11WType5AutoconsumoTri.SelectedValue << 6) + _
                                             (cmb53ECO11WType6AutoconsumoTri.SelectedValue << 4))
                ' Bytes 28-29 are zero padding before the CRC at 30-31.
                dataRequestFrame(28) = Convert.ToByte(0)
                dataRequestFrame(29) = Convert.ToByte(0)
            End If
        End If

        ' The CRC is placed at responseLenght - 1 and responseLenght, the final two indices of the
        ' array sized above.
        crcResult = SupportFunctionsClass.crcCalc(dataRequestFrame, 0)
        dataRequestFrame(responseLenght - 1) = crcResult(0)
        dataRequestFrame(responseLenght) = crcResult(1)

        Return dataRequestFrame
    End Function

End Class
