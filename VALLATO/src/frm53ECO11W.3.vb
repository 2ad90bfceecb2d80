Partial Class frm53ECO11W
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one DataTable per drop-down, fills it and binds it. The meters get 15 address lists,
    ''' 12 single-phase power lists, 15 three-phase power lists, 12 measurement-type lists and 15
    ''' phase lists. Each of the six self-consumption loads gets an address, power, type, phase and
    ''' minimum-time list. The tables are fields filled here with Columns.Add, so they must have no
    ''' columns yet when this runs; calling it again on the same tables throws
    ''' DuplicateNameException for the repeated column names. In every table built here a row's
    ''' value equals its row position, so SelectedIndex and SelectedValue give the same number as
    ''' long as rows keep this order.
    ''' </summary>
    Public Sub iotEconomizzerPosFormInit()
        ' The Value column is Integer, so SelectedValue gives a number to compare and store, while
        ' Text holds only what the user sees.
        tb1.Columns.Add("Text1", GetType(String))
        ' Rows.Add with an object array fills columns by position, so the first item goes to Text1
        ' and the second to Value1. Swapping these two Adds would send the label text into the
        ' Integer column, and the first Rows.Add would fail to convert it.
        tb1.Columns.Add("Value1", GetType(Integer))
        ' Entry 0 carries a localized label instead of an address, so value 0 never appears as a
        ' hex address and this label is the first item of the list.
        tb1.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        ' Addresses 1 to 239 are offered with 240 rows in all. The stored value stays the plain
        ' integer and only the display is hex: 10 shows "A", 171 shows "AB", 239 shows "EF". Hex
        ' gives upper case with no leading zero, so 1 to 15 show as a single digit.
        For index As Integer = 1 To 239
            ' Row 0 is taken by the label, so each row's position equals its index. Address 171
            ' sits at row 171, and a SelectedIndex of 171 means the entry shown as AB.
            tb1.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' DisplayMember and ValueMember are set before DataSource, which is assigned near the end
        ' of the method, so the first binding already uses these columns. With DataSource set
        ' first, SelectedValue would return the DataRowView itself until ValueMember was set.
        cmb53ECO11WAdr1.DisplayMember = "Text1"
        ' ValueMember names the Integer column, so SelectedValue here is a boxed Integer such as
        ' 171, never the hex string. Code that stores it has to convert it from Object.
        cmb53ECO11WAdr1.ValueMember = "Value1"


        ' This uses the same layout as tb1 but a separate table. Two ComboBoxes bound to one table
        ' on the same form share one CurrencyManager, so choosing an entry in one would move the
        ' selection in the other.
        tb2.Columns.Add("Text2", GetType(String))
        ' tb2 has its own column names, Text2 and Value2. The DisplayMember and ValueMember set
        ' below are looked up by name in this table, so each must match its column exactly.
        tb2.Columns.Add("Value2", GetType(Integer))
        ' The label row for slot 2 fetches text 617 again, in a separate call. All 15 meter
        ' address lists therefore start with the same label, read when this method runs.
        tb2.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' Hex output for 1 to 9 looks the same as decimal, so only from 10 (shown as A) does
            ' the displayed text differ from the stored value.
            tb2.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' The members are set on an empty drop-down. Until the DataSource assignments near the end
        ' of the method, slot 2 lists nothing.
        cmb53ECO11WAdr2.DisplayMember = "Text2"
        ' Value2 is the Integer column of tb2, so slot 2 yields the same kind of number as slot 1.
        cmb53ECO11WAdr2.ValueMember = "Value2"

        ' Column names only have to be unique within one table. The slot digit in each name ties
        ' the table to the members set on its own drop-down.
        tb3.Columns.Add("Text3", GetType(String))
        ' The Integer type matches tb1 and tb2, so all address slots return values on the same 0
        ' to 239 scale.
        tb3.Columns.Add("Value3", GetType(Integer))
        ' Slot 3's label row again holds value 0, so 0 never shows as a hex digit in any address
        ' list.
        tb3.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' The row that shows "10" carries value 16, because the display is hex. Reading the
            ' Text column back as a decimal number would give the wrong address.
            tb3.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' DisplayMember Text3 makes the drop-down show the hex string, or the label for row 0.
        cmb53ECO11WAdr3.DisplayMember = "Text3"
        cmb53ECO11WAdr3.ValueMember = "Value3"

        ' Slot 4 repeats the layout: a String column first, then an Integer column, in the order
        ' Rows.Add expects below.
        tb4.Columns.Add("Text4", GetType(String))
        tb4.Columns.Add("Value4", GetType(Integer))
        ' Value 0 here is the label row, selected right after binding, so a fresh slot 4 reads as
        ' 0 until the user picks an address.
        tb4.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' After this loop tb4 holds 240 rows, positions 0 to 239. The highest entry shown is
            ' EF, and 240 to 255 are not offered.
            tb4.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Slot 4 is bound to tb4 only at the end of the method, with the other address lists.
        cmb53ECO11WAdr4.DisplayMember = "Text4"
        cmb53ECO11WAdr4.ValueMember = "Value4"


        ' Slot 5 starts a new DataTable. Giving two slots the same table would tie their
        ' selections together, as explained for tb2.
        tb5.Columns.Add("Text5", GetType(String))
        tb5.Columns.Add("Value5", GetType(Integer))
        ' The label comes from frmMainMDI's language texts at build time. A later language change
        ' does not reach these rows, and calling this method again to refresh them would throw on
        ' the duplicate columns.
        tb5.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' Value 239 is the last row added, shown as EF.
            tb5.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Text5 and Value5 must match the names given to tb5's columns a few lines above.
        cmb53ECO11WAdr5.DisplayMember = "Text5"
        cmb53ECO11WAdr5.ValueMember = "Value5"

        ' tb6 follows the same two-column layout. Its ValueMember Value6 yields Integer addresses
        ' 0 to 239.
        tb6.Columns.Add("Text6", GetType(String))
        tb6.Columns.Add("Value6", GetType(Integer))
        ' Row 0 is again the label with value 0.
        tb6.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' The same 239 hex rows follow the label, so tb6 ends with 240 rows like the other
            ' address tables.
            tb6.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' The member names are set before binding, as for every slot in this method.
        cmb53ECO11WAdr6.DisplayMember = "Text6"
        cmb53ECO11WAdr6.ValueMember = "Value6"


        ' Slot 7 repeats the address table. Only the column names change with the slot number.
        tb7.Columns.Add("Text7", GetType(String))
        tb7.Columns.Add("Value7", GetType(Integer))
        ' Label row 0 keeps position and value equal for the rows that follow.
        tb7.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' As in every address loop, index 1 is shown as "1" and index 239 as "EF".
            tb7.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' The members for slot 7 name tb7's columns exactly.
        cmb53ECO11WAdr7.DisplayMember = "Text7"
        cmb53ECO11WAdr7.ValueMember = "Value7"

        ' Slot 8 uses columns Text8 and Value8.
        tb8.Columns.Add("Text8", GetType(String))
        tb8.Columns.Add("Value8", GetType(Integer))
        tb8.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' Each Rows.Add passes the text first and the value second, matching the order of the
            ' column Adds.
            tb8.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Slot 8's drop-down is bound to tb8 at the end of the method, in slot order.
        cmb53ECO11WAdr8.DisplayMember = "Text8"
        cmb53ECO11WAdr8.ValueMember = "Value8"

        ' Slot 9 builds its own table with the same 240 rows.
        tb9.Columns.Add("Text9", GetType(String))
        tb9.Columns.Add("Value9", GetType(Integer))
        tb9.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' The hex display means the entry shown as 1F carries value 31.
            tb9.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Text9 is shown, and Value9 is returned as SelectedValue.
        cmb53ECO11WAdr9.DisplayMember = "Text9"
        cmb53ECO11WAdr9.ValueMember = "Value9"

        ' From slot 10 on, the column names carry two digits, for example Text10 and Value10. They
        ' must still match the member strings exactly.
        tb10.Columns.Add("Text10", GetType(String))
        tb10.Columns.Add("Value10", GetType(Integer))
        tb10.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' Rows 1 to 239 show hex text and store the plain integer, as in the earlier address
            ' tables.
            tb10.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' These are set before tb10 is assigned as DataSource further down.
        cmb53ECO11WAdr10.DisplayMember = "Text10"
        cmb53ECO11WAdr10.ValueMember = "Value10"

        ' Slot 11 repeats the address layout with columns Text11 and Value11.
        tb11.Columns.Add("Text11", GetType(String))
        tb11.Columns.Add("Value11", GetType(Integer))
        tb11.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' Row position equals the stored value in tb11 as well.
            tb11.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' A misspelled member name here would not pick up the intended column.
        cmb53ECO11WAdr11.DisplayMember = "Text11"
        cmb53ECO11WAdr11.ValueMember = "Value11"

        ' Slot 12 is the last slot that also has single-phase power and type lists. Slots 13 to 15
        ' have only address, phase and three-phase power lists.
        tb12.Columns.Add("Text12", GetType(String))
        tb12.Columns.Add("Value12", GetType(Integer))
        tb12.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' Slot 12 uses the same 1 to 239 range as every other address slot.
            tb12.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Members for slot 12 name tb12's columns.
        cmb53ECO11WAdr12.DisplayMember = "Text12"
        cmb53ECO11WAdr12.ValueMember = "Value12"

        ' Slot 13 builds its address table the same way, although it has no single-phase power or
        ' type drop-down.
        tb13.Columns.Add("Text13", GetType(String))
        tb13.Columns.Add("Value13", GetType(Integer))
        tb13.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' Entry AB is value 171 here too, so addresses are comparable across slots.
            tb13.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Slot 13's drop-down is bound to tb13 in the binding block below.
        cmb53ECO11WAdr13.DisplayMember = "Text13"
        cmb53ECO11WAdr13.ValueMember = "Value13"

        ' Slot 14 uses columns Text14 and Value14.
        tb14.Columns.Add("Text14", GetType(String))
        tb14.Columns.Add("Value14", GetType(Integer))
        tb14.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' The loop adds 239 rows after the label row.
            tb14.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Slot 14 has its members set before it gets a DataSource.
        cmb53ECO11WAdr14.DisplayMember = "Text14"
        cmb53ECO11WAdr14.ValueMember = "Value14"

        ' Slot 15 is the last meter address slot, and its drop-down is the last one added to the
        ' address collection.
        tb15.Columns.Add("Text15", GetType(String))
        tb15.Columns.Add("Value15", GetType(Integer))
        ' Index 1 to 239 again, so slot 15 offers the same addresses as slot 1.
        tb15.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' Each row stores the index as the value and its hex form as the text.
            tb15.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Text15 is the display column of tb15.
        cmb53ECO11WAdr15.DisplayMember = "Text15"
        ' Value15 is the value column of tb15. This ends the 15 meter address tables.
        cmb53ECO11WAdr15.ValueMember = "Value15"

        ' Valori Potenze Nominali impianto 
        tb1Pow.Columns.Add("Text1Pow", GetType(String))
        ' The Text column is String while the row supplies an Integer, so the DataTable stores its
        ' text form: 2500 becomes "2500", with no unit or separator.
        tb1Pow.Columns.Add("Value1Pow", GetType(Integer))
        ' The value is the step index 0 to 100, not the power itself; the display is 100 times it,
        ' so index 25 shows 2500 and index 100 shows 10000. Code reading SelectedValue gets the
        ' index, not the displayed figure. There is no label row here, so value 0 is a real entry
        ' shown as "0", and each list has 101 rows.
        For index As Integer = 0 To 100
            ' Index 0 shows "0" and is a real power step, so "nothing chosen" cannot be told apart
            ' from zero power. Index 100 shows 10000.
            tb1Pow.Rows.Add(New Object() {100 * index, index})
        Next
        ' The members are set on slot 1's power drop-down before it is bound to tb1Pow.
        cmb53ECO11WPow1.DisplayMember = "Text1Pow"
        ' SelectedValue therefore returns the step index (for example 25), not the displayed 2500.
        cmb53ECO11WPow1.ValueMember = "Value1Pow"

        ' Single-phase power lists exist for slots 1 to 12 only, while the address lists run to
        ' 15.
        tb2Pow.Columns.Add("Text2Pow", GetType(String))
        ' tb2Pow has 101 rows like tb1Pow, value 0 to 100 and text 0 to 10000.
        tb2Pow.Columns.Add("Value2Pow", GetType(Integer))
        For index As Integer = 0 To 100
            ' The product 100 * index peaks at 10000, and its text is stored without a unit.
            tb2Pow.Rows.Add(New Object() {100 * index, index})
        Next
        ' Slot 2 shows the power text but returns the index.
        cmb53ECO11WPow2.DisplayMember = "Text2Pow"
        cmb53ECO11WPow2.ValueMember = "Value2Pow"

        ' Slot 3 repeats the single-phase power table.
        tb3Pow.Columns.Add("Text3Pow", GetType(String))
        tb3Pow.Columns.Add("Value3Pow", GetType(Integer))
        For index As Integer = 0 To 100
            ' Row position equals the index, so SelectedIndex and SelectedValue agree here.
            tb3Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow3.DisplayMember = "Text3Pow"
        cmb53ECO11WPow3.ValueMember = "Value3Pow"

        ' Slot 4's power table uses columns Text4Pow and Value4Pow.
        tb4Pow.Columns.Add("Text4Pow", GetType(String))
        tb4Pow.Columns.Add("Value4Pow", GetType(Integer))
        For index As Integer = 0 To 100
            ' The display steps by 100: row 1 shows 100 and row 2 shows 200.
            tb4Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow4.DisplayMember = "Text4Pow"
        cmb53ECO11WPow4.ValueMember = "Value4Pow"


        ' Slot 5 gets its own power table with the same 101 rows.
        tb5Pow.Columns.Add("Text5Pow", GetType(String))
        tb5Pow.Columns.Add("Value5Pow", GetType(Integer))
        For index As Integer = 0 To 100
            ' Index 50 shows 5000.
            tb5Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow5.DisplayMember = "Text5Pow"
        cmb53ECO11WPow5.ValueMember = "Value5Pow"

        ' Slot 6 repeats the 0 to 100 step table.
        tb6Pow.Columns.Add("Text6Pow", GetType(String))
        tb6Pow.Columns.Add("Value6Pow", GetType(Integer))
        For index As Integer = 0 To 100
            tb6Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow6.DisplayMember = "Text6Pow"
        cmb53ECO11WPow6.ValueMember = "Value6Pow"


        ' Slot 7 power table, same layout.
        tb7Pow.Columns.Add("Text7Pow", GetType(String))
        tb7Pow.Columns.Add("Value7Pow", GetType(Integer))
        For index As Integer = 0 To 100
            tb7Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow7.DisplayMember = "Text7Pow"
        cmb53ECO11WPow7.ValueMember = "Value7Pow"

        ' Slot 8 power table, same layout.
        tb8Pow.Columns.Add("Text8Pow", GetType(String))
        tb8Pow.Columns.Add("Value8Pow", GetType(Integer))
        For index As Integer = 0 To 100
            tb8Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow8.DisplayMember = "Text8Pow"
        cmb53ECO11WPow8.ValueMember = "Value8Pow"

        ' Slot 9 power table, same layout.
        tb9Pow.Columns.Add("Text9Pow", GetType(String))
        tb9Pow.Columns.Add("Value9Pow", GetType(Integer))
        For index As Integer = 0 To 100
            tb9Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow9.DisplayMember = "Text9Pow"
        cmb53ECO11WPow9.ValueMember = "Value9Pow"

        ' Slot 10 power table, with two-digit column names Text10Pow and Value10Pow.
        tb10Pow.Columns.Add("Text10Pow", GetType(String))
        tb10Pow.Columns.Add("Value10Pow", GetType(Integer))
        For index As Integer = 0 To 100
            tb10Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow10.DisplayMember = "Text10Pow"
        cmb53ECO11WPow10.ValueMember = "Value10Pow"

        ' Slot 11 power table, same layout.
        tb11Pow.Columns.Add("Text11Pow", GetType(String))
        tb11Pow.Columns.Add("Value11Pow", GetType(Integer))
        For index As Integer = 0 To 100
            tb11Pow.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow11.DisplayMember = "Text11Pow"
        cmb53ECO11WPow11.ValueMember = "Value11Pow"

        ' Slot 12 power table, the last single-phase one. There are no tb13Pow to tb15Pow.
        tb12Pow.Columns.Add("Text12Pow", GetType(String))
        tb12Pow.Columns.Add("Value12Pow", GetType(Integer))
        For index As Integer = 0 To 100
            ' Index 100 gives the top row, shown as 10000.
            tb12Pow.Rows.Add(New Object() {100 * index, index})
        Next
        ' After this the single-phase power lists are complete, 12 tables of 101 rows each.
        cmb53ECO11WPow12.DisplayMember = "Text12Pow"
        cmb53ECO11WPow12.ValueMember = "Value12Pow"


        ' Determinazione Tipo di misura 
        tb1Typ.Columns.Add("Text1Typ", GetType(String))
        ' The type value is an Integer, 0 or 1, read back through SelectedValue.
        tb1Typ.Columns.Add("Value1Typ", GetType(Integer))
        ' There are two measurement types. Value 0 is the fixed text "IoT", which is not
        ' localized; value 1 takes its label from language text 624.
        tb1Typ.Rows.Add(New Object() {"IoT", 0})
        ' Row order fixes the values: "IoT" at position 0 and text 624 at position 1. A
        ' SelectedIndex of 1 selects the translated label.
        tb1Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        ' Slot 1's type drop-down shows "IoT" or the text 624 and returns 0 or 1.
        cmb53ECO11WType1.DisplayMember = "Text1Typ"
        cmb53ECO11WType1.ValueMember = "Value1Typ"


        ' Slot 2's type table has two rows, like slot 1.
        tb2Typ.Columns.Add("Text2Typ", GetType(String))
        tb2Typ.Columns.Add("Value2Typ", GetType(Integer))
        tb2Typ.Rows.Add(New Object() {"IoT", 0})
        ' Text 624 is fetched once for each table, 12 times for the meter type lists.
        tb2Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType2.DisplayMember = "Text2Typ"
        cmb53ECO11WType2.ValueMember = "Value2Typ"


        ' Slot 3 type table, same two rows.
        tb3Typ.Columns.Add("Text3Typ", GetType(String))
        tb3Typ.Columns.Add("Value3Typ", GetType(Integer))
        tb3Typ.Rows.Add(New Object() {"IoT", 0})
        tb3Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType3.DisplayMember = "Text3Typ"
        cmb53ECO11WType3.ValueMember = "Value3Typ"


        ' Slot 4 type table, same two rows.
        tb4Typ.Columns.Add("Text4Typ", GetType(String))
        tb4Typ.Columns.Add("Value4Typ", GetType(Integer))
        tb4Typ.Rows.Add(New Object() {"IoT", 0})
        tb4Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType4.DisplayMember = "Text4Typ"
        cmb53ECO11WType4.ValueMember = "Value4Typ"


        ' Slot 5 type table, same two rows.
        tb5Typ.Columns.Add("Text5Typ", GetType(String))
        tb5Typ.Columns.Add("Value5Typ", GetType(Integer))
        tb5Typ.Rows.Add(New Object() {"IoT", 0})
        tb5Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType5.DisplayMember = "Text5Typ"
        cmb53ECO11WType5.ValueMember = "Value5Typ"


        ' Slot 6 type table, same two rows.
        tb6Typ.Columns.Add("Text6Typ", GetType(String))
        tb6Typ.Columns.Add("Value6Typ", GetType(Integer))
        tb6Typ.Rows.Add(New Object() {"IoT", 0})
        tb6Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType6.DisplayMember = "Text6Typ"
        cmb53ECO11WType6.ValueMember = "Value6Typ"


        ' Slot 7 type table, same two rows.
        tb7Typ.Columns.Add("Text7Typ", GetType(String))
        tb7Typ.Columns.Add("Value7Typ", GetType(Integer))
        tb7Typ.Rows.Add(New Object() {"IoT", 0})
        tb7Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType7.DisplayMember = "Text7Typ"
        cmb53ECO11WType7.ValueMember = "Value7Typ"


        ' Slot 8 type table, same two rows.
        tb8Typ.Columns.Add("Text8Typ", GetType(String))
        tb8Typ.Columns.Add("Value8Typ", GetType(Integer))
        tb8Typ.Rows.Add(New Object() {"IoT", 0})
        tb8Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType8.DisplayMember = "Text8Typ"
        cmb53ECO11WType8.ValueMember = "Value8Typ"

        ' Slot 9 type table, same two rows.
        tb9Typ.Columns.Add("Text9Typ", GetType(String))
        tb9Typ.Columns.Add("Value9Typ", GetType(Integer))
        tb9Typ.Rows.Add(New Object() {"IoT", 0})
        tb9Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType9.DisplayMember = "Text9Typ"
        cmb53ECO11WType9.ValueMember = "Value9Typ"


        ' Slot 10 type table, same two rows.
        tb10Typ.Columns.Add("Text10Typ", GetType(String))
        tb10Typ.Columns.Add("Value10Typ", GetType(Integer))
        tb10Typ.Rows.Add(New Object() {"IoT", 0})
        tb10Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType10.DisplayMember = "Text10Typ"
        cmb53ECO11WType10.ValueMember = "Value10Typ"


        ' Slot 11 type table, same two rows.
        tb11Typ.Columns.Add("Text11Typ", GetType(String))
        tb11Typ.Columns.Add("Value11Typ", GetType(Integer))
        tb11Typ.Rows.Add(New Object() {"IoT", 0})
        tb11Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType11.DisplayMember = "Text11Typ"
        cmb53ECO11WType11.ValueMember = "Value11Typ"


        ' Slot 12 type table, the last meter type table.
        tb12Typ.Columns.Add("Text12Typ", GetType(String))
        tb12Typ.Columns.Add("Value12Typ", GetType(Integer))
        tb12Typ.Rows.Add(New Object() {"IoT", 0})
        ' Value 1 again carries the localized text, while value 0 stays "IoT" in every language.
        tb12Typ.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType12.DisplayMember = "Text12Typ"
        ' This ends the 12 type tables. The phase tables that follow run to 15.
        cmb53ECO11WType12.ValueMember = "Value12Typ"
        ' Determinazione Tipo di misura 
        tb1TypTri.Columns.Add("Text1TypTri", GetType(String))
        ' Phase values are Integers 0 to 3, returned through SelectedValue.
        tb1TypTri.Columns.Add("Value1TypTri", GetType(Integer))
        ' Phase selection: value 0 means all three phases together, and 1 to 3 select the single
        ' phase L1, L2 or L3. Type lists stop at 12 slots while phase lists run to 15.
        tb1TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        ' Each single phase gets its number as its value: L1 is 1.
        tb1TypTri.Rows.Add(New Object() {"L1", 1})
        ' L2 is 2.
        tb1TypTri.Rows.Add(New Object() {"L2", 2})
        ' L3 is 3. These labels are not localized.
        tb1TypTri.Rows.Add(New Object() {"L3", 3})
        ' After binding, slot 1's phase drop-down starts on L1+L2+L3, value 0.
        cmb53ECO11WType1Tri.DisplayMember = "Text1TypTri"
        cmb53ECO11WType1Tri.ValueMember = "Value1TypTri"

        ' Slot 2's phase table has the same four rows.
        tb2TypTri.Columns.Add("Text2TypTri", GetType(String))
        tb2TypTri.Columns.Add("Value2TypTri", GetType(Integer))
        tb2TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb2TypTri.Rows.Add(New Object() {"L1", 1})
        tb2TypTri.Rows.Add(New Object() {"L2", 2})
        tb2TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType2Tri.DisplayMember = "Text2TypTri"
        cmb53ECO11WType2Tri.ValueMember = "Value2TypTri"

        ' Slot 3 phase table, same four rows.
        tb3TypTri.Columns.Add("Text3TypTri", GetType(String))
        tb3TypTri.Columns.Add("Value3TypTri", GetType(Integer))
        tb3TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb3TypTri.Rows.Add(New Object() {"L1", 1})
        tb3TypTri.Rows.Add(New Object() {"L2", 2})
        tb3TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType3Tri.DisplayMember = "Text3TypTri"
        cmb53ECO11WType3Tri.ValueMember = "Value3TypTri"

        ' Slot 4 phase table, same four rows.
        tb4TypTri.Columns.Add("Text4TypTri", GetType(String))
        tb4TypTri.Columns.Add("Value4TypTri", GetType(Integer))
        tb4TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb4TypTri.Rows.Add(New Object() {"L1", 1})
        tb4TypTri.Rows.Add(New Object() {"L2", 2})
        tb4TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType4Tri.DisplayMember = "Text4TypTri"
        cmb53ECO11WType4Tri.ValueMember = "Value4TypTri"

        ' Slot 5 phase table, same four rows.
        tb5TypTri.Columns.Add("Text5TypTri", GetType(String))
        tb5TypTri.Columns.Add("Value5TypTri", GetType(Integer))
        tb5TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb5TypTri.Rows.Add(New Object() {"L1", 1})
        tb5TypTri.Rows.Add(New Object() {"L2", 2})
        tb5TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType5Tri.DisplayMember = "Text5TypTri"
        cmb53ECO11WType5Tri.ValueMember = "Value5TypTri"

        ' Slot 6 phase table, same four rows.
        tb6TypTri.Columns.Add("Text6TypTri", GetType(String))
        tb6TypTri.Columns.Add("Value6TypTri", GetType(Integer))
        tb6TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb6TypTri.Rows.Add(New Object() {"L1", 1})
        tb6TypTri.Rows.Add(New Object() {"L2", 2})
        tb6TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType6Tri.DisplayMember = "Text6TypTri"
        cmb53ECO11WType6Tri.ValueMember = "Value6TypTri"

        ' Slot 7 phase table, same four rows.
        tb7TypTri.Columns.Add("Text7TypTri", GetType(String))
        tb7TypTri.Columns.Add("Value7TypTri", GetType(Integer))
        tb7TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb7TypTri.Rows.Add(New Object() {"L1", 1})
        tb7TypTri.Rows.Add(New Object() {"L2", 2})
        tb7TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType7Tri.DisplayMember = "Text7TypTri"
        cmb53ECO11WType7Tri.ValueMember = "Value7TypTri"

        ' Slot 8 phase table, same four rows.
        tb8TypTri.Columns.Add("Text8TypTri", GetType(String))
        tb8TypTri.Columns.Add("Value8TypTri", GetType(Integer))
        tb8TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb8TypTri.Rows.Add(New Object() {"L1", 1})
        tb8TypTri.Rows.Add(New Object() {"L2", 2})
        tb8TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType8Tri.DisplayMember = "Text8TypTri"
        cmb53ECO11WType8Tri.ValueMember = "Value8TypTri"

        ' Slot 9 phase table, same four rows.
        tb9TypTri.Columns.Add("Text9TypTri", GetType(String))
        tb9TypTri.Columns.Add("Value9TypTri", GetType(Integer))
        tb9TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb9TypTri.Rows.Add(New Object() {"L1", 1})
        tb9TypTri.Rows.Add(New Object() {"L2", 2})
        tb9TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType9Tri.DisplayMember = "Text9TypTri"
        cmb53ECO11WType9Tri.ValueMember = "Value9TypTri"

        ' Slot 10 phase table, same four rows.
        tb10TypTri.Columns.Add("Text10TypTri", GetType(String))
        tb10TypTri.Columns.Add("Value10TypTri", GetType(Integer))
        tb10TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb10TypTri.Rows.Add(New Object() {"L1", 1})
        tb10TypTri.Rows.Add(New Object() {"L2", 2})
        tb10TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType10Tri.DisplayMember = "Text10TypTri"
        cmb53ECO11WType10Tri.ValueMember = "Value10TypTri"

        ' Slot 11 phase table, same four rows.
        tb11TypTri.Columns.Add("Text11TypTri", GetType(String))
        tb11TypTri.Columns.Add("Value11TypTri", GetType(Integer))
        tb11TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb11TypTri.Rows.Add(New Object() {"L1", 1})
        tb11TypTri.Rows.Add(New Object() {"L2", 2})
        tb11TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType11Tri.DisplayMember = "Text11TypTri"
        cmb53ECO11WType11Tri.ValueMember = "Value11TypTri"

        ' Slot 12 phase table, same four rows.
        tb12TypTri.Columns.Add("Text12TypTri", GetType(String))
        tb12TypTri.Columns.Add("Value12TypTri", GetType(Integer))
        tb12TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb12TypTri.Rows.Add(New Object() {"L1", 1})
        tb12TypTri.Rows.Add(New Object() {"L2", 2})
        tb12TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType12Tri.DisplayMember = "Text12TypTri"
        cmb53ECO11WType12Tri.ValueMember = "Value12TypTri"

        ' Slot 13 has a phase table, though it has no single-phase type table.
        tb13TypTri.Columns.Add("Text13TypTri", GetType(String))
        tb13TypTri.Columns.Add("Value13TypTri", GetType(Integer))
        tb13TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb13TypTri.Rows.Add(New Object() {"L1", 1})
        tb13TypTri.Rows.Add(New Object() {"L2", 2})
        tb13TypTri.Rows.Add(New Object() {"L3", 3})
        ' The member names for slot 13 match the columns Text13TypTri and Value13TypTri.
        cmb53ECO11WType13Tri.DisplayMember = "Text13TypTri"
        cmb53ECO11WType13Tri.ValueMember = "Value13TypTri"

        ' Slot 14 phase table, same four rows.
        tb14TypTri.Columns.Add("Text14TypTri", GetType(String))
        tb14TypTri.Columns.Add("Value14TypTri", GetType(Integer))
        tb14TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb14TypTri.Rows.Add(New Object() {"L1", 1})
        tb14TypTri.Rows.Add(New Object() {"L2", 2})
        tb14TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType14Tri.DisplayMember = "Text14TypTri"
        cmb53ECO11WType14Tri.ValueMember = "Value14TypTri"

        ' Slot 15 phase table, the last of the 15.
        tb15TypTri.Columns.Add("Text15TypTri", GetType(String))
        tb15TypTri.Columns.Add("Value15TypTri", GetType(Integer))
        tb15TypTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb15TypTri.Rows.Add(New Object() {"L1", 1})
        tb15TypTri.Rows.Add(New Object() {"L2", 2})
        tb15TypTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType15Tri.DisplayMember = "Text15TypTri"
        ' This ends the meter phase tables. The self-consumption tables follow.
        cmb53ECO11WType15Tri.ValueMember = "Value15TypTri"
        ' Determinazione Indirizzamento
        tb1a.Columns.Add("Text1a", GetType(String))
        ' The self-consumption address lists use the same layout as the meter lists, a localized
        ' label at value 0 plus hex 1 to 239, for six slots.
        tb1a.Columns.Add("Value1a", GetType(Integer))
        ' Text 617 is fetched for each of the six self-consumption tables as well, 21 calls in all
        ' with the meter lists.
        tb1a.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            ' As for the meters, a row's position equals its address, so position 171 shows AB.
            tb1a.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' The self-consumption members end in "a", for example Text1a, matching tb1a's columns.
        cmb53ECO11WAdr1Autoconsumo.DisplayMember = "Text1a"
        cmb53ECO11WAdr1Autoconsumo.ValueMember = "Value1a"

        ' Self-consumption slot 2 repeats the address layout.
        tb2a.Columns.Add("Text2a", GetType(String))
        tb2a.Columns.Add("Value2a", GetType(Integer))
        tb2a.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            tb2a.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        cmb53ECO11WAdr2Autoconsumo.DisplayMember = "Text2a"
        cmb53ECO11WAdr2Autoconsumo.ValueMember = "Value2a"

        ' Self-consumption slot 3, same layout.
        tb3a.Columns.Add("Text3a", GetType(String))
        tb3a.Columns.Add("Value3a", GetType(Integer))
        tb3a.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            tb3a.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        cmb53ECO11WAdr3Autoconsumo.DisplayMember = "Text3a"
        cmb53ECO11WAdr3Autoconsumo.ValueMember = "Value3a"

        ' Self-consumption slot 4, same layout.
        tb4a.Columns.Add("Text4a", GetType(String))
        tb4a.Columns.Add("Value4a", GetType(Integer))
        tb4a.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            tb4a.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        cmb53ECO11WAdr4Autoconsumo.DisplayMember = "Text4a"
        cmb53ECO11WAdr4Autoconsumo.ValueMember = "Value4a"

        ' Self-consumption slot 5, same layout.
        tb5a.Columns.Add("Text5a", GetType(String))
        tb5a.Columns.Add("Value5a", GetType(Integer))
        tb5a.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            tb5a.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        cmb53ECO11WAdr5Autoconsumo.DisplayMember = "Text5a"
        cmb53ECO11WAdr5Autoconsumo.ValueMember = "Value5a"

        ' Self-consumption slot 6, the last one. There are six self-consumption slots against
        ' fifteen meter slots.
        tb6a.Columns.Add("Text6a", GetType(String))
        tb6a.Columns.Add("Value6a", GetType(Integer))
        tb6a.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(617, 255), 0})
        For index As Integer = 1 To 239
            tb6a.Rows.Add(New Object() {Hex(index).ToString(), index})
        Next
        ' Text6a shows the hex address or the label.
        cmb53ECO11WAdr6Autoconsumo.DisplayMember = "Text6a"
        ' Value6a returns the Integer address. This ends the six self-consumption address tables.
        cmb53ECO11WAdr6Autoconsumo.ValueMember = "Value6a"

        ' Determinazioni Potenze nominali 
        tb1Powa.Columns.Add("Text1Powa", GetType(String))
        ' The power value column is Integer, as in the meter power tables.
        tb1Powa.Columns.Add("Value1Powa", GetType(Integer))
        ' Self-consumption power uses the same 0 to 100 step index as single-phase meters,
        ' displayed as 100 times the index.
        For index As Integer = 0 To 100
            ' Index 30 shows 3000. Its row position is 30.
            tb1Powa.Rows.Add(New Object() {100 * index, index})
        Next
        ' Slot 1's self-consumption power drop-down shows the text and returns the index.
        cmb53ECO11WPow1Autoconsumo.DisplayMember = "Text1Powa"
        cmb53ECO11WPow1Autoconsumo.ValueMember = "Value1Powa"

        ' Slot 2 self-consumption power table, 101 rows.
        tb2Powa.Columns.Add("Text2Powa", GetType(String))
        tb2Powa.Columns.Add("Value2Powa", GetType(Integer))
        For index As Integer = 0 To 100
            tb2Powa.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow2Autoconsumo.DisplayMember = "Text2Powa"
        cmb53ECO11WPow2Autoconsumo.ValueMember = "Value2Powa"

        ' Slot 3 self-consumption power table, 101 rows.
        tb3Powa.Columns.Add("Text3Powa", GetType(String))
        tb3Powa.Columns.Add("Value3Powa", GetType(Integer))
        For index As Integer = 0 To 100
            tb3Powa.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow3Autoconsumo.DisplayMember = "Text3Powa"
        cmb53ECO11WPow3Autoconsumo.ValueMember = "Value3Powa"

        ' Slot 4 self-consumption power table, 101 rows.
        tb4Powa.Columns.Add("Text4Powa", GetType(String))
        tb4Powa.Columns.Add("Value4Powa", GetType(Integer))
        For index As Integer = 0 To 100
            tb4Powa.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow4Autoconsumo.DisplayMember = "Text4Powa"
        cmb53ECO11WPow4Autoconsumo.ValueMember = "Value4Powa"


        ' Slot 5 self-consumption power table, 101 rows.
        tb5Powa.Columns.Add("Text5Powa", GetType(String))
        tb5Powa.Columns.Add("Value5Powa", GetType(Integer))
        For index As Integer = 0 To 100
            tb5Powa.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow5Autoconsumo.DisplayMember = "Text5Powa"
        cmb53ECO11WPow5Autoconsumo.ValueMember = "Value5Powa"


        ' Slot 6 self-consumption power table, 101 rows.
        tb6Powa.Columns.Add("Text6Powa", GetType(String))
        tb6Powa.Columns.Add("Value6Powa", GetType(Integer))
        For index As Integer = 0 To 100
            tb6Powa.Rows.Add(New Object() {100 * index, index})
        Next
        ' Slot 6's power members are set. This ends the self-consumption power tables.
        cmb53ECO11WPow6Autoconsumo.DisplayMember = "Text6Powa"
        cmb53ECO11WPow6Autoconsumo.ValueMember = "Value6Powa"

        ' Determinazione Tipo
        tb1Typa.Columns.Add("Text1Typa", GetType(String))
        ' The type value column again holds 0 or 1.
        tb1Typa.Columns.Add("Value1Typa", GetType(Integer))
        ' Same type codes as the meter lists: 0 is "IoT", 1 is language text 624.
        tb1Typa.Rows.Add(New Object() {"IoT", 0})
        ' Text 624 is fetched six more times here, once for each self-consumption type table.
        tb1Typa.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType1Autoconsumo.DisplayMember = "Text1Typa"
        cmb53ECO11WType1Autoconsumo.ValueMember = "Value1Typa"

        ' Slot 2 self-consumption type table, two rows.
        tb2Typa.Columns.Add("Text2Typa", GetType(String))
        tb2Typa.Columns.Add("Value2Typa", GetType(Integer))
        tb2Typa.Rows.Add(New Object() {"IoT", 0})
        tb2Typa.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType2Autoconsumo.DisplayMember = "Text2Typa"
        cmb53ECO11WType2Autoconsumo.ValueMember = "Value2Typa"

        ' Slot 3 self-consumption type table, two rows.
        tb3Typa.Columns.Add("Text3Typa", GetType(String))
        tb3Typa.Columns.Add("Value3Typa", GetType(Integer))
        tb3Typa.Rows.Add(New Object() {"IoT", 0})
        tb3Typa.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType3Autoconsumo.DisplayMember = "Text3Typa"
        cmb53ECO11WType3Autoconsumo.ValueMember = "Value3Typa"

        ' Slot 4 self-consumption type table, two rows.
        tb4Typa.Columns.Add("Text4Typa", GetType(String))
        tb4Typa.Columns.Add("Value4Typa", GetType(Integer))
        tb4Typa.Rows.Add(New Object() {"IoT", 0})
        tb4Typa.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType4Autoconsumo.DisplayMember = "Text4Typa"
        cmb53ECO11WType4Autoconsumo.ValueMember = "Value4Typa"

        ' Slot 5 self-consumption type table, two rows.
        tb5Typa.Columns.Add("Text5Typa", GetType(String))
        tb5Typa.Columns.Add("Value5Typa", GetType(Integer))
        tb5Typa.Rows.Add(New Object() {"IoT", 0})
        tb5Typa.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType5Autoconsumo.DisplayMember = "Text5Typa"
        cmb53ECO11WType5Autoconsumo.ValueMember = "Value5Typa"

        ' Slot 6 self-consumption type table, two rows.
        tb6Typa.Columns.Add("Text6Typa", GetType(String))
        tb6Typa.Columns.Add("Value6Typa", GetType(Integer))
        tb6Typa.Rows.Add(New Object() {"IoT", 0})
        tb6Typa.Rows.Add(New Object() {My.Forms.frmMainMDI.getLanguageText(624, 255), 1})
        cmb53ECO11WType6Autoconsumo.DisplayMember = "Text6Typa"
        ' Slot 6's type members are set. Each self-consumption slot also gets a phase table and a
        ' time table below.
        cmb53ECO11WType6Autoconsumo.ValueMember = "Value6Typa"

        ' Determinazione Tipo di misura triphased
        tb1TypaTri.Columns.Add("Text1TypaTri", GetType(String))
        ' Phase values 0 to 3 are Integers, as in the meter phase tables.
        tb1TypaTri.Columns.Add("Value1TypaTri", GetType(Integer))
        ' Same phase codes as the meter lists: 0 is L1+L2+L3, 1 to 3 a single phase.
        tb1TypaTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        ' L1 is 1, L2 is 2 and L3 is 3, as for the meters.
        tb1TypaTri.Rows.Add(New Object() {"L1", 1})
        tb1TypaTri.Rows.Add(New Object() {"L2", 2})
        tb1TypaTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType1AutoconsumoTri.DisplayMember = "Text1TypaTri"
        cmb53ECO11WType1AutoconsumoTri.ValueMember = "Value1TypaTri"

        ' Self-consumption slot 2 phase table, four rows.
        tb2TypaTri.Columns.Add("Text2TypaTri", GetType(String))
        tb2TypaTri.Columns.Add("Value2TypaTri", GetType(Integer))
        tb2TypaTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb2TypaTri.Rows.Add(New Object() {"L1", 1})
        tb2TypaTri.Rows.Add(New Object() {"L2", 2})
        tb2TypaTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType2AutoconsumoTri.DisplayMember = "Text2TypaTri"
        cmb53ECO11WType2AutoconsumoTri.ValueMember = "Value2TypaTri"

        ' Self-consumption slot 3 phase table, four rows.
        tb3TypaTri.Columns.Add("Text3TypaTri", GetType(String))
        tb3TypaTri.Columns.Add("Value3TypaTri", GetType(Integer))
        tb3TypaTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb3TypaTri.Rows.Add(New Object() {"L1", 1})
        tb3TypaTri.Rows.Add(New Object() {"L2", 2})
        tb3TypaTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType3AutoconsumoTri.DisplayMember = "Text3TypaTri"
        cmb53ECO11WType3AutoconsumoTri.ValueMember = "Value3TypaTri"

        ' Self-consumption slot 4 phase table, four rows.
        tb4TypaTri.Columns.Add("Text4TypaTri", GetType(String))
        tb4TypaTri.Columns.Add("Value4TypaTri", GetType(Integer))
        tb4TypaTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb4TypaTri.Rows.Add(New Object() {"L1", 1})
        tb4TypaTri.Rows.Add(New Object() {"L2", 2})
        tb4TypaTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType4AutoconsumoTri.DisplayMember = "Text4TypaTri"
        cmb53ECO11WType4AutoconsumoTri.ValueMember = "Value4TypaTri"

        ' Self-consumption slot 5 phase table, four rows.
        tb5TypaTri.Columns.Add("Text5TypaTri", GetType(String))
        tb5TypaTri.Columns.Add("Value5TypaTri", GetType(Integer))
        tb5TypaTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb5TypaTri.Rows.Add(New Object() {"L1", 1})
        tb5TypaTri.Rows.Add(New Object() {"L2", 2})
        tb5TypaTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType5AutoconsumoTri.DisplayMember = "Text5TypaTri"
        cmb53ECO11WType5AutoconsumoTri.ValueMember = "Value5TypaTri"

        ' Self-consumption slot 6 phase table, four rows.
        tb6TypaTri.Columns.Add("Text6TypaTri", GetType(String))
        tb6TypaTri.Columns.Add("Value6TypaTri", GetType(Integer))
        tb6TypaTri.Rows.Add(New Object() {"L1+L2+L3", 0})
        tb6TypaTri.Rows.Add(New Object() {"L1", 1})
        tb6TypaTri.Rows.Add(New Object() {"L2", 2})
        tb6TypaTri.Rows.Add(New Object() {"L3", 3})
        cmb53ECO11WType6AutoconsumoTri.DisplayMember = "Text6TypaTri"
        ' This ends the self-consumption phase tables.
        cmb53ECO11WType6AutoconsumoTri.ValueMember = "Value6TypaTri"


        ' The table fields are named TypTime, but their columns are named TMina. The members set
        ' below use the TMina names.
        tb1TypTime.Columns.Add("Text1TMina", GetType(String))
        ' The Integer value is the time code 0 to 15, not a duration.
        tb1TypTime.Columns.Add("Value1TMina", GetType(Integer))
        ' The minimum on-time value is a code from 0 to 15, not minutes, and the steps are uneven,
        ' so no single factor turns the code into a time. Code 1 is 5 min, 5 is 30 min, 7 is 1 h,
        ' 11 is 2 h 30 min and 15 is 5 h. The 16 codes fit in four bits.
        tb1TypTime.Rows.Add(New Object() {"0 min", 0})
        ' Code 1 shows "5 min". Codes 1 to 4 step by 5 minutes, then 5 jumps to 30 minutes.
        tb1TypTime.Rows.Add(New Object() {"5 min", 1})
        tb1TypTime.Rows.Add(New Object() {"10 min", 2})
        tb1TypTime.Rows.Add(New Object() {"15 min", 3})
        tb1TypTime.Rows.Add(New Object() {"20 min", 4})
        tb1TypTime.Rows.Add(New Object() {"30 min", 5})
        tb1TypTime.Rows.Add(New Object() {"45 min", 6})
        ' From code 7 the labels switch to hours: 7 is 60 minutes, 8 is 75, 9 is 90 and 10 is 120.
        tb1TypTime.Rows.Add(New Object() {"1 h", 7})
        tb1TypTime.Rows.Add(New Object() {"1 h 15 min", 8})
        tb1TypTime.Rows.Add(New Object() {"1 h 30 min", 9})
        ' Code 10 shows "2 h". The step from 9 is 30 minutes, while codes 7 to 9 step by 15.
        tb1TypTime.Rows.Add(New Object() {"2 h", 10})
        tb1TypTime.Rows.Add(New Object() {"2h 30 min", 11})
        ' Codes 12 to 15 are 180, 210, 240 and 300 minutes. The last step is a full hour.
        tb1TypTime.Rows.Add(New Object() {"3 h", 12})
        tb1TypTime.Rows.Add(New Object() {"3h 30 min", 13})
        tb1TypTime.Rows.Add(New Object() {"4 h", 14})
        ' Code 15 is the last row, at position 15. It is the top value that fits in four bits.
        tb1TypTime.Rows.Add(New Object() {"5 h", 15})
        ' Text1TMina holds the label such as "1 h 15 min".
        cmb53ECO11WMinTime1Autoconsumo.DisplayMember = "Text1TMina"
        cmb53ECO11WMinTime1Autoconsumo.ValueMember = "Value1TMina"

        ' Slot 2's time table has the same 16 rows and codes.
        tb2TypTime.Columns.Add("Text2TMina", GetType(String))
        tb2TypTime.Columns.Add("Value2TMina", GetType(Integer))
        tb2TypTime.Rows.Add(New Object() {"0 min", 0})
        tb2TypTime.Rows.Add(New Object() {"5 min", 1})
        tb2TypTime.Rows.Add(New Object() {"10 min", 2})
        tb2TypTime.Rows.Add(New Object() {"15 min", 3})
        tb2TypTime.Rows.Add(New Object() {"20 min", 4})
        tb2TypTime.Rows.Add(New Object() {"30 min", 5})
        tb2TypTime.Rows.Add(New Object() {"45 min", 6})
        tb2TypTime.Rows.Add(New Object() {"1 h", 7})
        tb2TypTime.Rows.Add(New Object() {"1 h 15 min", 8})
        tb2TypTime.Rows.Add(New Object() {"1 h 30 min", 9})
        tb2TypTime.Rows.Add(New Object() {"2 h", 10})
        tb2TypTime.Rows.Add(New Object() {"2h 30 min", 11})
        tb2TypTime.Rows.Add(New Object() {"3 h", 12})
        tb2TypTime.Rows.Add(New Object() {"3h 30 min", 13})
        tb2TypTime.Rows.Add(New Object() {"4 h", 14})
        tb2TypTime.Rows.Add(New Object() {"5 h", 15})
        cmb53ECO11WMinTime2Autoconsumo.DisplayMember = "Text2TMina"
        cmb53ECO11WMinTime2Autoconsumo.ValueMember = "Value2TMina"

        ' Slot 3 time table, same 16 rows.
        tb3TypTime.Columns.Add("Text3TMina", GetType(String))
        tb3TypTime.Columns.Add("Value3TMina", GetType(Integer))
        tb3TypTime.Rows.Add(New Object() {"0 min", 0})
        tb3TypTime.Rows.Add(New Object() {"5 min", 1})
        tb3TypTime.Rows.Add(New Object() {"10 min", 2})
        tb3TypTime.Rows.Add(New Object() {"15 min", 3})
        tb3TypTime.Rows.Add(New Object() {"20 min", 4})
        tb3TypTime.Rows.Add(New Object() {"30 min", 5})
        tb3TypTime.Rows.Add(New Object() {"45 min", 6})
        tb3TypTime.Rows.Add(New Object() {"1 h", 7})
        tb3TypTime.Rows.Add(New Object() {"1 h 15 min", 8})
        tb3TypTime.Rows.Add(New Object() {"1 h 30 min", 9})
        tb3TypTime.Rows.Add(New Object() {"2 h", 10})
        tb3TypTime.Rows.Add(New Object() {"2h 30 min", 11})
        tb3TypTime.Rows.Add(New Object() {"3 h", 12})
        tb3TypTime.Rows.Add(New Object() {"3h 30 min", 13})
        tb3TypTime.Rows.Add(New Object() {"4 h", 14})
        tb3TypTime.Rows.Add(New Object() {"5 h", 15})
        cmb53ECO11WMinTime3Autoconsumo.DisplayMember = "Text3TMina"
        cmb53ECO11WMinTime3Autoconsumo.ValueMember = "Value3TMina"

        ' Slot 4 time table, same 16 rows.
        tb4TypTime.Columns.Add("Text4TMina", GetType(String))
        tb4TypTime.Columns.Add("Value4TMina", GetType(Integer))
        tb4TypTime.Rows.Add(New Object() {"0 min", 0})
        tb4TypTime.Rows.Add(New Object() {"5 min", 1})
        tb4TypTime.Rows.Add(New Object() {"10 min", 2})
        tb4TypTime.Rows.Add(New Object() {"15 min", 3})
        tb4TypTime.Rows.Add(New Object() {"20 min", 4})
        tb4TypTime.Rows.Add(New Object() {"30 min", 5})
        tb4TypTime.Rows.Add(New Object() {"45 min", 6})
        tb4TypTime.Rows.Add(New Object() {"1 h", 7})
        tb4TypTime.Rows.Add(New Object() {"1 h 15 min", 8})
        tb4TypTime.Rows.Add(New Object() {"1 h 30 min", 9})
        tb4TypTime.Rows.Add(New Object() {"2 h", 10})
        tb4TypTime.Rows.Add(New Object() {"2h 30 min", 11})
        tb4TypTime.Rows.Add(New Object() {"3 h", 12})
        tb4TypTime.Rows.Add(New Object() {"3h 30 min", 13})
        tb4TypTime.Rows.Add(New Object() {"4 h", 14})
        tb4TypTime.Rows.Add(New Object() {"5 h", 15})
        cmb53ECO11WMinTime4Autoconsumo.DisplayMember = "Text4TMina"
        cmb53ECO11WMinTime4Autoconsumo.ValueMember = "Value4TMina"

        ' Slot 5 time table, same 16 rows.
        tb5TypTime.Columns.Add("Text5TMina", GetType(String))
        tb5TypTime.Columns.Add("Value5TMina", GetType(Integer))
        tb5TypTime.Rows.Add(New Object() {"0 min", 0})
        tb5TypTime.Rows.Add(New Object() {"5 min", 1})
        tb5TypTime.Rows.Add(New Object() {"10 min", 2})
        tb5TypTime.Rows.Add(New Object() {"15 min", 3})
        tb5TypTime.Rows.Add(New Object() {"20 min", 4})
        tb5TypTime.Rows.Add(New Object() {"30 min", 5})
        tb5TypTime.Rows.Add(New Object() {"45 min", 6})
        tb5TypTime.Rows.Add(New Object() {"1 h", 7})
        tb5TypTime.Rows.Add(New Object() {"1 h 15 min", 8})
        tb5TypTime.Rows.Add(New Object() {"1 h 30 min", 9})
        tb5TypTime.Rows.Add(New Object() {"2 h", 10})
        tb5TypTime.Rows.Add(New Object() {"2h 30 min", 11})
        tb5TypTime.Rows.Add(New Object() {"3 h", 12})
        tb5TypTime.Rows.Add(New Object() {"3h 30 min", 13})
        tb5TypTime.Rows.Add(New Object() {"4 h", 14})
        tb5TypTime.Rows.Add(New Object() {"5 h", 15})
        cmb53ECO11WMinTime5Autoconsumo.DisplayMember = "Text5TMina"
        cmb53ECO11WMinTime5Autoconsumo.ValueMember = "Value5TMina"

        ' Slot 6 time table, the last one.
        tb6TypTime.Columns.Add("Text6TMina", GetType(String))
        tb6TypTime.Columns.Add("Value6TMina", GetType(Integer))
        tb6TypTime.Rows.Add(New Object() {"0 min", 0})
        tb6TypTime.Rows.Add(New Object() {"5 min", 1})
        tb6TypTime.Rows.Add(New Object() {"10 min", 2})
        tb6TypTime.Rows.Add(New Object() {"15 min", 3})
        tb6TypTime.Rows.Add(New Object() {"20 min", 4})
        tb6TypTime.Rows.Add(New Object() {"30 min", 5})
        tb6TypTime.Rows.Add(New Object() {"45 min", 6})
        tb6TypTime.Rows.Add(New Object() {"1 h", 7})
        tb6TypTime.Rows.Add(New Object() {"1 h 15 min", 8})
        tb6TypTime.Rows.Add(New Object() {"1 h 30 min", 9})
        tb6TypTime.Rows.Add(New Object() {"2 h", 10})
        tb6TypTime.Rows.Add(New Object() {"2h 30 min", 11})
        tb6TypTime.Rows.Add(New Object() {"3 h", 12})
        tb6TypTime.Rows.Add(New Object() {"3h 30 min", 13})
        tb6TypTime.Rows.Add(New Object() {"4 h", 14})
        ' Code 15 again shows "5 h".
        tb6TypTime.Rows.Add(New Object() {"5 h", 15})
        cmb53ECO11WMinTime6Autoconsumo.DisplayMember = "Text6TMina"
        ' This ends the time tables. Only self-consumption slots have a minimum-time list.
        cmb53ECO11WMinTime6Autoconsumo.ValueMember = "Value6TMina"

        ' Valori Potenze Nominali impianto Tri  triphased
        tb1PowTri.Columns.Add("Text1PowTri", GetType(String))
        ' This value column is also Integer, and it holds the index 0 to 255.
        tb1PowTri.Columns.Add("Value1PowTri", GetType(Integer))
        ' Three-phase power lists run the index from 0 to 255, the whole range of one unsigned
        ' byte, with 256 rows each. The largest displayed value is 25500, against 10000 for the
        ' single-phase lists.
        For index As Integer = 0 To 255
            ' The top product is 100 * 255 = 25500, stored as the text "25500". Row position
            ' equals the index, so row 128 shows 12800.
            tb1PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        ' Slot 1's three-phase power drop-down shows the product and returns the index.
        cmb53ECO11WPow1Tri.DisplayMember = "Text1PowTri"
        cmb53ECO11WPow1Tri.ValueMember = "Value1PowTri"

        ' Slot 2 three-phase power table, 256 rows.
        tb2PowTri.Columns.Add("Text2PowTri", GetType(String))
        tb2PowTri.Columns.Add("Value2PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb2PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow2Tri.DisplayMember = "Text2PowTri"
        cmb53ECO11WPow2Tri.ValueMember = "Value2PowTri"

        ' Slot 3 three-phase power table, 256 rows.
        tb3PowTri.Columns.Add("Text3PowTri", GetType(String))
        tb3PowTri.Columns.Add("Value3PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb3PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow3Tri.DisplayMember = "Text3PowTri"
        cmb53ECO11WPow3Tri.ValueMember = "Value3PowTri"

        ' Slot 4 three-phase power table, 256 rows.
        tb4PowTri.Columns.Add("Text4PowTri", GetType(String))
        tb4PowTri.Columns.Add("Value4PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb4PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow4Tri.DisplayMember = "Text4PowTri"
        cmb53ECO11WPow4Tri.ValueMember = "Value4PowTri"


        ' Slot 5 three-phase power table, 256 rows.
        tb5PowTri.Columns.Add("Text5PowTri", GetType(String))
        tb5PowTri.Columns.Add("Value5PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb5PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow5Tri.DisplayMember = "Text5PowTri"
        cmb53ECO11WPow5Tri.ValueMember = "Value5PowTri"

        ' Slot 6 three-phase power table, 256 rows.
        tb6PowTri.Columns.Add("Text6PowTri", GetType(String))
        tb6PowTri.Columns.Add("Value6PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb6PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow6Tri.DisplayMember = "Text6PowTri"
        cmb53ECO11WPow6Tri.ValueMember = "Value6PowTri"


        ' Slot 7 three-phase power table, 256 rows.
        tb7PowTri.Columns.Add("Text7PowTri", GetType(String))
        tb7PowTri.Columns.Add("Value7PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb7PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow7Tri.DisplayMember = "Text7PowTri"
        cmb53ECO11WPow7Tri.ValueMember = "Value7PowTri"

        ' Slot 8 three-phase power table, 256 rows.
        tb8PowTri.Columns.Add("Text8PowTri", GetType(String))
        tb8PowTri.Columns.Add("Value8PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb8PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow8Tri.DisplayMember = "Text8PowTri"
        cmb53ECO11WPow8Tri.ValueMember = "Value8PowTri"

        ' Slot 9 three-phase power table, 256 rows.
        tb9PowTri.Columns.Add("Text9PowTri", GetType(String))
        tb9PowTri.Columns.Add("Value9PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb9PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow9Tri.DisplayMember = "Text9PowTri"
        cmb53ECO11WPow9Tri.ValueMember = "Value9PowTri"

        ' Slot 10 three-phase power table, 256 rows.
        tb10PowTri.Columns.Add("Text10PowTri", GetType(String))
        tb10PowTri.Columns.Add("Value10PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb10PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow10Tri.DisplayMember = "Text10PowTri"
        cmb53ECO11WPow10Tri.ValueMember = "Value10PowTri"

        ' Slot 11 three-phase power table, 256 rows.
        tb11PowTri.Columns.Add("Text11PowTri", GetType(String))
        tb11PowTri.Columns.Add("Value11PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb11PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow11Tri.DisplayMember = "Text11PowTri"
        cmb53ECO11WPow11Tri.ValueMember = "Value11PowTri"

        ' Slot 12 three-phase power table, 256 rows.
        tb12PowTri.Columns.Add("Text12PowTri", GetType(String))
        tb12PowTri.Columns.Add("Value12PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb12PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow12Tri.DisplayMember = "Text12PowTri"
        cmb53ECO11WPow12Tri.ValueMember = "Value12PowTri"

        ' Slot 13 three-phase power table. Unlike the single-phase lists, these reach slot 15.
        tb13PowTri.Columns.Add("Text13PowTri", GetType(String))
        tb13PowTri.Columns.Add("Value13PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb13PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow13Tri.DisplayMember = "Text13PowTri"
        cmb53ECO11WPow13Tri.ValueMember = "Value13PowTri"


        ' Slot 14 three-phase power table, 256 rows.
        tb14PowTri.Columns.Add("Text14PowTri", GetType(String))
        tb14PowTri.Columns.Add("Value14PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            tb14PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow14Tri.DisplayMember = "Text14PowTri"
        cmb53ECO11WPow14Tri.ValueMember = "Value14PowTri"

        ' Slot 15 three-phase power table, the last table built before binding.
        tb15PowTri.Columns.Add("Text15PowTri", GetType(String))
        tb15PowTri.Columns.Add("Value15PowTri", GetType(Integer))
        For index As Integer = 0 To 255
            ' After this loop each of the 15 three-phase tables holds 256 rows.
            tb15PowTri.Rows.Add(New Object() {100 * index, index})
        Next
        cmb53ECO11WPow15Tri.DisplayMember = "Text15PowTri"
        ' The last member assignment. The binding block follows.
        cmb53ECO11WPow15Tri.ValueMember = "Value15PowTri"

        ' Binding happens only here, after every table is filled, so each drop-down receives its
        ' complete list at once. Setting DataSource positions the list on row 0, which for the
        ' address lists is the localized label with value 0.
        cmb53ECO11WAdr1.DataSource = tb1
        ' The drop-down lists the table through its DefaultView, so rows added to tb2 later would
        ' still appear without rebinding.
        cmb53ECO11WAdr2.DataSource = tb2
        cmb53ECO11WAdr3.DataSource = tb3
        cmb53ECO11WAdr4.DataSource = tb4
        cmb53ECO11WAdr5.DataSource = tb5
        cmb53ECO11WAdr6.DataSource = tb6
        cmb53ECO11WAdr7.DataSource = tb7
        cmb53ECO11WAdr8.DataSource = tb8
        cmb53ECO11WAdr9.DataSource = tb9
        ' Assigning DataSource raises the selection-change events, so any handler attached to them
        ' runs here, once per drop-down.
        cmb53ECO11WAdr10.DataSource = tb10
        cmb53ECO11WAdr11.DataSource = tb11
        cmb53ECO11WAdr12.DataSource = tb12
        cmb53ECO11WAdr13.DataSource = tb13
        cmb53ECO11WAdr14.DataSource = tb14
        ' Slot 15 is bound last, and every meter address drop-down now shows its label row.
        cmb53ECO11WAdr15.DataSource = tb15

        ' Drop-downs are added in slot order 1 to 15, so a position in this collection follows the
        ' number in the control name. Code walking the collection by position relies on this
        ' order.
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr1)
        ' Adding cmb53ECO11WAdr2 second keeps it next after slot 1, in the slot order the
        ' collection depends on.
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr2)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr3)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr4)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr5)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr6)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr7)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr8)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr9)
        ' Slot 10 follows slot 9, keeping the slot order.
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr10)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr11)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr12)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr13)
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr14)
        ' This method adds 15 address drop-downs to the collection. A second run would not get
        ' this far, since the column Adds throw first.
        myIotEconomizerAdrComboboxCollection.Add(cmb53ECO11WAdr15)

        ' Only the 12 single-phase power drop-downs are bound and collected, matching the 12
        ' tables built above.
        cmb53ECO11WPow1.DataSource = tb1Pow
        ' Binding positions slot 2's power list on row 0, shown as "0" with value 0.
        cmb53ECO11WPow2.DataSource = tb2Pow
        cmb53ECO11WPow3.DataSource = tb3Pow
        cmb53ECO11WPow4.DataSource = tb4Pow
        cmb53ECO11WPow5.DataSource = tb5Pow
        cmb53ECO11WPow6.DataSource = tb6Pow
        cmb53ECO11WPow7.DataSource = tb7Pow
        cmb53ECO11WPow8.DataSource = tb8Pow
        cmb53ECO11WPow9.DataSource = tb9Pow
        cmb53ECO11WPow10.DataSource = tb10Pow
        cmb53ECO11WPow11.DataSource = tb11Pow
        ' Slot 12 is the last single-phase power drop-down bound.
        cmb53ECO11WPow12.DataSource = tb12Pow


        ' The power drop-downs are added in slot order, so the first entry is slot 1.
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow1)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow2)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow3)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow4)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow5)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow6)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow7)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow8)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow9)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow10)
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow11)
        ' This method adds 12 entries here, one for each single-phase power slot.
        myIotEconomizzerNominalPowerComboboxCollection.Add(cmb53ECO11WPow12)


        ' The 15 three-phase power drop-downs are bound to their 0 to 255 tables and collected in
        ' slot order.
        cmb53ECO11WPow1Tri.DataSource = tb1PowTri
        ' Slot 2's three-phase power list also starts on index 0, shown as "0".
        cmb53ECO11WPow2Tri.DataSource = tb2PowTri
        cmb53ECO11WPow3Tri.DataSource = tb3PowTri
        cmb53ECO11WPow4Tri.DataSource = tb4PowTri
        cmb53ECO11WPow5Tri.DataSource = tb5PowTri
        cmb53ECO11WPow6Tri.DataSource = tb6PowTri
        cmb53ECO11WPow7Tri.DataSource = tb7PowTri
        cmb53ECO11WPow8Tri.DataSource = tb8PowTri
        cmb53ECO11WPow9Tri.DataSource = tb9PowTri
        cmb53ECO11WPow10Tri.DataSource = tb10PowTri
        cmb53ECO11WPow11Tri.DataSource = tb11PowTri
        cmb53ECO11WPow12Tri.DataSource = tb12PowTri
        cmb53ECO11WPow13Tri.DataSource = tb13PowTri
        cmb53ECO11WPow14Tri.DataSource = tb14PowTri
        ' Slot 15 is the last three-phase power drop-down bound.
        cmb53ECO11WPow15Tri.DataSource = tb15PowTri

        ' The three-phase power collection follows slot order 1 to 15.
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow1Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow2Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow3Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow4Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow5Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow6Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow7Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow8Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow9Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow10Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow11Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow12Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow13Tri)
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow14Tri)
        ' This method adds 15 three-phase power entries, unlike the 12 single-phase ones.
        myIotEconomizzerNominalPowerTriComboboxCollection.Add(cmb53ECO11WPow15Tri)


        ' The 12 type drop-downs are bound and collected in slot order, while the phase drop-downs
        ' that follow number 15.
        cmb53ECO11WType1.DataSource = tb1Typ
        ' Slot 2's type list starts on "IoT", value 0, after binding.
        cmb53ECO11WType2.DataSource = tb2Typ
        cmb53ECO11WType3.DataSource = tb3Typ
        cmb53ECO11WType4.DataSource = tb4Typ
        cmb53ECO11WType5.DataSource = tb5Typ
        cmb53ECO11WType6.DataSource = tb6Typ
        cmb53ECO11WType7.DataSource = tb7Typ
        cmb53ECO11WType8.DataSource = tb8Typ
        cmb53ECO11WType9.DataSource = tb9Typ
        cmb53ECO11WType10.DataSource = tb10Typ
        cmb53ECO11WType11.DataSource = tb11Typ
        ' Slot 12 is the last type drop-down bound.
        cmb53ECO11WType12.DataSource = tb12Typ

        ' The type drop-downs are collected in slot order.
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType1)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType2)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType3)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType4)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType5)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType6)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType7)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType8)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType9)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType10)
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType11)
        ' This method adds 12 entries here, one for each type slot.
        myIotEconomizzerTypeComboboxCollection.Add(cmb53ECO11WType12)


        ' Slot 1's phase list starts on L1+L2+L3, value 0, after binding.
        cmb53ECO11WType1Tri.DataSource = tb1TypTri
        cmb53ECO11WType2Tri.DataSource = tb2TypTri
        cmb53ECO11WType3Tri.DataSource = tb3TypTri
        cmb53ECO11WType4Tri.DataSource = tb4TypTri
        cmb53ECO11WType5Tri.DataSource = tb5TypTri
        cmb53ECO11WType6Tri.DataSource = tb6TypTri
        cmb53ECO11WType7Tri.DataSource = tb7TypTri
        cmb53ECO11WType8Tri.DataSource = tb8TypTri
        cmb53ECO11WType9Tri.DataSource = tb9TypTri
        cmb53ECO11WType10Tri.DataSource = tb10TypTri
        cmb53ECO11WType11Tri.DataSource = tb11TypTri
        cmb53ECO11WType12Tri.DataSource = tb12TypTri
        cmb53ECO11WType13Tri.DataSource = tb13TypTri
        cmb53ECO11WType14Tri.DataSource = tb14TypTri
        ' Slot 15 is the last meter phase drop-down bound.
        cmb53ECO11WType15Tri.DataSource = tb15TypTri

        ' The phase drop-downs are collected in slot order 1 to 15.
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType1Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType2Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType3Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType4Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType5Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType6Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType7Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType8Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType9Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType10Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType11Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType12Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType13Tri)
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType14Tri)
        ' This method adds 15 meter phase entries.
        myIotEconomizzerTypeTriComboboxCollection.Add(cmb53ECO11WType15Tri)

        ' Inizializzazione Combobox
        cmb53ECO11WAdr1Autoconsumo.DataSource = tb1a
        ' The six self-consumption address drop-downs get their own collection, separate from the
        ' meter addresses.
        cmb53ECO11WAdr2Autoconsumo.DataSource = tb2a
        ' Each self-consumption address drop-down starts on its label row, value 0.
        cmb53ECO11WAdr3Autoconsumo.DataSource = tb3a
        cmb53ECO11WAdr4Autoconsumo.DataSource = tb4a
        cmb53ECO11WAdr5Autoconsumo.DataSource = tb5a
        ' Slot 6 is the last self-consumption address drop-down bound.
        cmb53ECO11WAdr6Autoconsumo.DataSource = tb6a

        ' The self-consumption addresses are collected in slot order 1 to 6.
        myIotEconomizerAdrAutoconsumoComboboxCollection.Add(cmb53ECO11WAdr1Autoconsumo)
        myIotEconomizerAdrAutoconsumoComboboxCollection.Add(cmb53ECO11WAdr2Autoconsumo)
        myIotEconomizerAdrAutoconsumoComboboxCollection.Add(cmb53ECO11WAdr3Autoconsumo)
        myIotEconomizerAdrAutoconsumoComboboxCollection.Add(cmb53ECO11WAdr4Autoconsumo)
        myIotEconomizerAdrAutoconsumoComboboxCollection.Add(cmb53ECO11WAdr5Autoconsumo)
        ' This method adds six entries to the self-consumption address collection.
        myIotEconomizerAdrAutoconsumoComboboxCollection.Add(cmb53ECO11WAdr6Autoconsumo)

        ' Self-consumption power drop-downs 1 to 6 are bound and collected in slot order.
        cmb53ECO11WPow1Autoconsumo.DataSource = tb1Powa
        ' The self-consumption power lists start on index 0, shown as "0".
        cmb53ECO11WPow2Autoconsumo.DataSource = tb2Powa
        cmb53ECO11WPow3Autoconsumo.DataSource = tb3Powa
        cmb53ECO11WPow4Autoconsumo.DataSource = tb4Powa
        cmb53ECO11WPow5Autoconsumo.DataSource = tb5Powa
        ' Slot 6 is the last self-consumption power drop-down bound.
        cmb53ECO11WPow6Autoconsumo.DataSource = tb6Powa

        ' The self-consumption power drop-downs are collected in slot order.
        myIotEconomizzerNominalPowerAutoconsumoComboboxCollection.Add(cmb53ECO11WPow1Autoconsumo)
        myIotEconomizzerNominalPowerAutoconsumoComboboxCollection.Add(cmb53ECO11WPow2Autoconsumo)
        myIotEconomizzerNominalPowerAutoconsumoComboboxCollection.Add(cmb53ECO11WPow3Autoconsumo)
        myIotEconomizzerNominalPowerAutoconsumoComboboxCollection.Add(cmb53ECO11WPow4Autoconsumo)
        myIotEconomizzerNominalPowerAutoconsumoComboboxCollection.Add(cmb53ECO11WPow5Autoconsumo)
        ' This method adds six self-consumption power entries.
        myIotEconomizzerNominalPowerAutoconsumoComboboxCollection.Add(cmb53ECO11WPow6Autoconsumo)

        ' Self-consumption type drop-downs 1 to 6 are bound and collected in slot order.
        cmb53ECO11WType1Autoconsumo.DataSource = tb1Typa
        ' The self-consumption type lists start on "IoT", value 0.
        cmb53ECO11WType2Autoconsumo.DataSource = tb2Typa
        cmb53ECO11WType3Autoconsumo.DataSource = tb3Typa
        cmb53ECO11WType4Autoconsumo.DataSource = tb4Typa
        cmb53ECO11WType5Autoconsumo.DataSource = tb5Typa
        ' Slot 6 is the last self-consumption type drop-down bound.
        cmb53ECO11WType6Autoconsumo.DataSource = tb6Typa

        ' The self-consumption type drop-downs are collected in slot order.
        myIotEconomizzerTypeAutoconsumoComboboxCollection.Add(cmb53ECO11WType1Autoconsumo)
        myIotEconomizzerTypeAutoconsumoComboboxCollection.Add(cmb53ECO11WType2Autoconsumo)
        myIotEconomizzerTypeAutoconsumoComboboxCollection.Add(cmb53ECO11WType3Autoconsumo)
        myIotEconomizzerTypeAutoconsumoComboboxCollection.Add(cmb53ECO11WType4Autoconsumo)
        myIotEconomizzerTypeAutoconsumoComboboxCollection.Add(cmb53ECO11WType5Autoconsumo)
        ' This method adds six self-consumption type entries.
        myIotEconomizzerTypeAutoconsumoComboboxCollection.Add(cmb53ECO11WType6Autoconsumo)

        ' Inizializzazione Tipo di misura 
        cmb53ECO11WType1AutoconsumoTri.DataSource = tb1TypaTri
        ' The self-consumption phase lists start on L1+L2+L3, value 0.
        cmb53ECO11WType2AutoconsumoTri.DataSource = tb2TypaTri
        cmb53ECO11WType3AutoconsumoTri.DataSource = tb3TypaTri
        cmb53ECO11WType4AutoconsumoTri.DataSource = tb4TypaTri
        cmb53ECO11WType5AutoconsumoTri.DataSource = tb5TypaTri
        ' Slot 6 is the last self-consumption phase drop-down bound.
        cmb53ECO11WType6AutoconsumoTri.DataSource = tb6TypaTri

        ' The self-consumption phase drop-downs are collected in slot order.
        myIotEconomizzerTypeAutoconsumoTriComboboxCollection.Add(cmb53ECO11WType1AutoconsumoTri)
        myIotEconomizzerTypeAutoconsumoTriComboboxCollection.Add(cmb53ECO11WType2AutoconsumoTri)
        myIotEconomizzerTypeAutoconsumoTriComboboxCollection.Add(cmb53ECO11WType3AutoconsumoTri)
        myIotEconomizzerTypeAutoconsumoTriComboboxCollection.Add(cmb53ECO11WType4AutoconsumoTri)
        myIotEconomizzerTypeAutoconsumoTriComboboxCollection.Add(cmb53ECO11WType5AutoconsumoTri)
        ' This method adds six self-consumption phase entries.
        myIotEconomizzerTypeAutoconsumoTriComboboxCollection.Add(cmb53ECO11WType6AutoconsumoTri)
        ' Inizializzazione Tipo di Tempo Display Out minuti 
        cmb53ECO11WMinTime1Autoconsumo.DataSource = tb1TypTime
        ' The minimum-time drop-downs are bound here, so SelectedValue gives the code from 0 to
        ' 15, not minutes.
        cmb53ECO11WMinTime2Autoconsumo.DataSource = tb2TypTime
        ' Each minimum-time list starts on row 0, "0 min", code 0.
        cmb53ECO11WMinTime3Autoconsumo.DataSource = tb3TypTime
        cmb53ECO11WMinTime4Autoconsumo.DataSource = tb4TypTime
        cmb53ECO11WMinTime5Autoconsumo.DataSource = tb5TypTime
        ' Slot 6 is the last drop-down bound in this method.
        cmb53ECO11WMinTime6Autoconsumo.DataSource = tb6TypTime

        ' The minimum-time drop-downs are collected in slot order 1 to 6.
        myIotEconomizzerMinTimeAutoconsumoComboboxCollection.Add(cmb53ECO11WMinTime1Autoconsumo)
        myIotEconomizzerMinTimeAutoconsumoComboboxCollection.Add(cmb53ECO11WMinTime2Autoconsumo)
        myIotEconomizzerMinTimeAutoconsumoComboboxCollection.Add(cmb53ECO11WMinTime3Autoconsumo)
        myIotEconomizzerMinTimeAutoconsumoComboboxCollection.Add(cmb53ECO11WMinTime4Autoconsumo)
        myIotEconomizzerMinTimeAutoconsumoComboboxCollection.Add(cmb53ECO11WMinTime5Autoconsumo)
        ' The last collection Add. This method adds six minimum-time entries, and after it every
        ' drop-down built here is bound and collected.
        myIotEconomizzerMinTimeAutoconsumoComboboxCollection.Add(cmb53ECO11WMinTime6Autoconsumo)

    End Sub


End Class
