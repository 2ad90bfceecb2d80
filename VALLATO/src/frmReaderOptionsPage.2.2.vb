' Sets up the drop-down lists on a reader options form, where each relay or remote-command output
' gets an action code for events such as card presence, a bell or card extraction, two inputs, and
' message on or off. optionsPageFormInit pairs each combo box with its own DataTable of display
' text and integer code, fills the table and binds it. Relay combos offer four codes, 0 to 3.
' Remote-command combos offer seven, 0 to 6. Each table must already exist with no columns, so the
' method can run only once per set of tables.
Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calling this a second time on the same tables makes Columns.Add throw a
    ''' DuplicateNameException, because DataTable column names must be unique.
    ''' </summary>
    Public Sub optionsPageFormInit()
        '-----------------------------------------------
        '   Card Presence LED Enable
        '-----------------------------------------------


        cmbCardPresenceRel1.DisplayMember = "Text"
        ' The combo shows the Text column and returns the Value column as SelectedValue. Both
        ' strings must match the column names added below exactly.
        cmbCardPresenceRel1.ValueMember = "Value"
        ' Columns are added as Text first, then Value. Rows.Add fills columns by position, so
        ' every row below is given as a (text, code) pair in that order.
        tbCardPresenceRel1.Columns.Add("Text", GetType(String))
        tbCardPresenceRel1.Columns.Add("Value", GetType(Integer))

        ' The "-" row with code 0 comes first. Once bound, the combo selects index 0, so a new
        ' form shows "-" and reports SelectedValue 0 until the user picks another entry.
        tbCardPresenceRel1.Rows.Add("-", 0)
        tbCardPresenceRel1.Rows.Add("OFF", 1)
        tbCardPresenceRel1.Rows.Add("ON", 2)
        ' Example: picking "TOGGLE" shows that text and makes SelectedValue return 3.
        tbCardPresenceRel1.Rows.Add("TOGGLE", 3)

        ' DataSource is set after DisplayMember, ValueMember and all rows, so the list binds to a
        ' complete table.
        cmbCardPresenceRel1.DataSource = tbCardPresenceRel1

        ' Each combo gets its own table. Two combos bound to one DataTable would share one binding
        ' position, and changing one would change the other.
        cmbCardPresenceRel2.DisplayMember = "Text"
        cmbCardPresenceRel2.ValueMember = "Value"
        tbCardPresenceRel2.Columns.Add("Text", GetType(String))
        tbCardPresenceRel2.Columns.Add("Value", GetType(Integer))

        tbCardPresenceRel2.Rows.Add("-", 0)
        tbCardPresenceRel2.Rows.Add("OFF", 1)
        tbCardPresenceRel2.Rows.Add("ON", 2)
        tbCardPresenceRel2.Rows.Add("TOGGLE", 3)

        cmbCardPresenceRel2.DataSource = tbCardPresenceRel2

        '--------------------------------------------------------------------
        cmbCardPresenceRemCom1.DisplayMember = "Text"
        ' Remote-command combos carry seven codes, where relay combos carry four.
        cmbCardPresenceRemCom1.ValueMember = "Value"
        tbCardPresenceRemCom1.Columns.Add("Text", GetType(String))
        tbCardPresenceRemCom1.Columns.Add("Value", GetType(Integer))

        tbCardPresenceRemCom1.Rows.Add("-", 0)
        tbCardPresenceRemCom1.Rows.Add("OFF", 1)
        tbCardPresenceRemCom1.Rows.Add("ON", 2)
        tbCardPresenceRemCom1.Rows.Add("TOGGLE", 3)
        ' Codes 4 to 6 appear only in the remote-command lists. A relay combo can never return a
        ' value above 3.
        tbCardPresenceRemCom1.Rows.Add("ALM OFF", 4)
        tbCardPresenceRemCom1.Rows.Add("ALM ON", 5)
        tbCardPresenceRemCom1.Rows.Add("ON + OFF", 6)

        ' In every list here, each code equals its row index: "-" is 0, "OFF" is 1, and so on up
        ' to "ON + OFF" at 6. SelectedIndex and SelectedValue therefore agree, and reordering or
        ' removing rows would make them differ.
        cmbCardPresenceRemCom1.DataSource = tbCardPresenceRemCom1

        cmbCardPresenceRemCom2.DisplayMember = "Text"
        cmbCardPresenceRemCom2.ValueMember = "Value"
        tbCardPresenceRemCom2.Columns.Add("Text", GetType(String))
        tbCardPresenceRemCom2.Columns.Add("Value", GetType(Integer))

        tbCardPresenceRemCom2.Rows.Add("-", 0)
        tbCardPresenceRemCom2.Rows.Add("OFF", 1)
        tbCardPresenceRemCom2.Rows.Add("ON", 2)
        tbCardPresenceRemCom2.Rows.Add("TOGGLE", 3)
        tbCardPresenceRemCom2.Rows.Add("ALM OFF", 4)
        tbCardPresenceRemCom2.Rows.Add("ALM ON", 5)
        tbCardPresenceRemCom2.Rows.Add("ON + OFF", 6)

        cmbCardPresenceRemCom2.DataSource = tbCardPresenceRemCom2

        '-----------------------------------------------
        '   Bell Wired to SPEAKER OUT/or Card Extracted
        '-----------------------------------------------

        cmbBellOrCardExtractedRemCom1.DisplayMember = "Text"
        cmbBellOrCardExtractedRemCom1.ValueMember = "Value"
        tbBellOrCardExtracteDRemCom1.Columns.Add("Text", GetType(String))
        tbBellOrCardExtracteDRemCom1.Columns.Add("Value", GetType(Integer))

        tbBellOrCardExtracteDRemCom1.Rows.Add("-", 0)
        tbBellOrCardExtracteDRemCom1.Rows.Add("OFF", 1)
        tbBellOrCardExtracteDRemCom1.Rows.Add("ON", 2)
        tbBellOrCardExtracteDRemCom1.Rows.Add("TOGGLE", 3)
        tbBellOrCardExtracteDRemCom1.Rows.Add("ALM OFF", 4)
        ' The trailing space in "ALM ON " changes only the displayed text. SelectedValue still
        ' returns 5 from the Value column.
        tbBellOrCardExtracteDRemCom1.Rows.Add("ALM ON ", 5)
        tbBellOrCardExtracteDRemCom1.Rows.Add("ON + OFF", 6)

        cmbBellOrCardExtractedRemCom1.DataSource = tbBellOrCardExtracteDRemCom1

        '---------------------

        cmbBellOrCardExtractedRemCom2.DisplayMember = "Text"
        cmbBellOrCardExtractedRemCom2.ValueMember = "Value"
        tbBellOrCardExtracteDRemCom2.Columns.Add("Text", GetType(String))
        tbBellOrCardExtracteDRemCom2.Columns.Add("Value", GetType(Integer))

        tbBellOrCardExtracteDRemCom2.Rows.Add("-", 0)
        tbBellOrCardExtracteDRemCom2.Rows.Add("OFF", 1)
        tbBellOrCardExtracteDRemCom2.Rows.Add("ON", 2)
        tbBellOrCardExtracteDRemCom2.Rows.Add("TOGGLE", 3)
        ' "ALM OFF " keeps code 4 despite its trailing space, because the combo reports the Value
        ' column.
        tbBellOrCardExtracteDRemCom2.Rows.Add("ALM OFF ", 4)
        tbBellOrCardExtracteDRemCom2.Rows.Add("ALM ON ", 5)
        tbBellOrCardExtracteDRemCom2.Rows.Add("ON + OFF", 6)

        cmbBellOrCardExtractedRemCom2.DataSource = tbBellOrCardExtracteDRemCom2

        '-----------------------------------------------
        '   Input 1
        '-----------------------------------------------

        cmbInput1RemCom1.DisplayMember = "Text"
        cmbInput1RemCom1.ValueMember = "Value"
        tbInput1RemCom1.Columns.Add("Text", GetType(String))
        tbInput1RemCom1.Columns.Add("Value", GetType(Integer))

        ' The Input 1 list repeats the same seven code and text pairs in the same order as the
        ' card-presence and bell lists.
        tbInput1RemCom1.Rows.Add("-", 0)
        tbInput1RemCom1.Rows.Add("OFF", 1)
        tbInput1RemCom1.Rows.Add("ON", 2)
        tbInput1RemCom1.Rows.Add("TOGGLE", 3)
        tbInput1RemCom1.Rows.Add("ALM OFF", 4)
        tbInput1RemCom1.Rows.Add("ALM ON", 5)
        tbInput1RemCom1.Rows.Add("ON + OFF", 6)

        cmbInput1RemCom1.DataSource = tbInput1RemCom1

        '---

        cmbInput1RemCom2.DisplayMember = "Text"
        cmbInput1RemCom2.ValueMember = "Value"
        tbInput1RemCom2.Columns.Add("Text", GetType(String))
        tbInput1RemCom2.Columns.Add("Value", GetType(Integer))

        tbInput1RemCom2.Rows.Add("-", 0)
        tbInput1RemCom2.Rows.Add("OFF", 1)
        tbInput1RemCom2.Rows.Add("ON", 2)
        tbInput1RemCom2.Rows.Add("TOGGLE", 3)
        tbInput1RemCom2.Rows.Add("ALM OFF", 4)
        tbInput1RemCom2.Rows.Add("ALM ON", 5)
        tbInput1RemCom2.Rows.Add("ON + OFF", 6)

        cmbInput1RemCom2.DataSource = tbInput1RemCom2

        '-----------------------------------------------
        '   Input 2
        '-----------------------------------------------
        cmbInput2RemCom1.DisplayMember = "Text"
        cmbInput2RemCom1.ValueMember = "Value"
        ' The Input 2 table is separate from the Input 1 tables, so each combo keeps its own
        ' selection.
        tbInput2RemCom1.Columns.Add("Text", GetType(String))
        tbInput2RemCom1.Columns.Add("Value", GetType(Integer))

        tbInput2RemCom1.Rows.Add("-", 0)
        tbInput2RemCom1.Rows.Add("OFF", 1)
        tbInput2RemCom1.Rows.Add("ON", 2)
        tbInput2RemCom1.Rows.Add("TOGGLE", 3)
        tbInput2RemCom1.Rows.Add("ALM OFF", 4)
        tbInput2RemCom1.Rows.Add("ALM ON", 5)
        tbInput2RemCom1.Rows.Add("ON + OFF", 6)

        cmbInput2RemCom1.DataSource = tbInput2RemCom1

        '--
        cmbInput2RemCom2.DisplayMember = "Text"
        cmbInput2RemCom2.ValueMember = "Value"
        tbInput2RemCom2.Columns.Add("Text", GetType(String))
        tbInput2RemCom2.Columns.Add("Value", GetType(Integer))

        tbInput2RemCom2.Rows.Add("-", 0)
        tbInput2RemCom2.Rows.Add("OFF", 1)
        tbInput2RemCom2.Rows.Add("ON", 2)
        tbInput2RemCom2.Rows.Add("TOGGLE", 3)
        tbInput2RemCom2.Rows.Add("ALM OFF", 4)
        tbInput2RemCom2.Rows.Add("ALM ON", 5)
        tbInput2RemCom2.Rows.Add("ON + OFF", 6)

        cmbInput2RemCom2.DataSource = tbInput2RemCom2

        '----------------------------------------------
        'MESSAGE ON 
        '---------------------------------------------
        cmbMsgOnRel1.DisplayMember = "Text"
        ' The message-on relay lists use the four-entry relay set, 0 to 3.
        cmbMsgOnRel1.ValueMember = "Value"
        tbMsgOnRel1.Columns.Add("Text", GetType(String))
        tbMsgOnRel1.Columns.Add("Value", GetType(Integer))

        tbMsgOnRel1.Rows.Add("-", 0)
        tbMsgOnRel1.Rows.Add("OFF", 1)
        tbMsgOnRel1.Rows.Add("ON", 2)
        tbMsgOnRel1.Rows.Add("TOGGLE", 3)

        cmbMsgOnRel1.DataSource = tbMsgOnRel1


        cmbMsgOnRel2.DisplayMember = "Text"
        cmbMsgOnRel2.ValueMember = "Value"
        tbMsgOnRel2.Columns.Add("Text", GetType(String))
        tbMsgOnRel2.Columns.Add("Value", GetType(Integer))

        tbMsgOnRel2.Rows.Add("-", 0)
        tbMsgOnRel2.Rows.Add("OFF", 1)
        tbMsgOnRel2.Rows.Add("ON", 2)
        tbMsgOnRel2.Rows.Add("TOGGLE", 3)

        cmbMsgOnRel2.DataSource = tbMsgOnRel2


        '--

        cmbMsgOnRemCom1.DisplayMember = "Text"
        ' The message-on remote-command lists use the full seven-entry set, 0 to 6.
        cmbMsgOnRemCom1.ValueMember = "Value"
        tbMsgOnRemCom1.Columns.Add("Text", GetType(String))
        tbMsgOnRemCom1.Columns.Add("Value", GetType(Integer))

        tbMsgOnRemCom1.Rows.Add("-", 0)
        tbMsgOnRemCom1.Rows.Add("OFF", 1)
        tbMsgOnRemCom1.Rows.Add("ON", 2)
        tbMsgOnRemCom1.Rows.Add("TOGGLE", 3)
        tbMsgOnRemCom1.Rows.Add("ALM OFF", 4)
        tbMsgOnRemCom1.Rows.Add("ALM ON", 5)
        tbMsgOnRemCom1.Rows.Add("ON + OFF", 6)

        cmbMsgOnRemCom1.DataSource = tbMsgOnRemCom1

        cmbMsgOnRemCom2.DisplayMember = "Text"
        cmbMsgOnRemCom2.ValueMember = "Value"
        tbMsgOnRemCom2.Columns.Add("Text", GetType(String))
        tbMsgOnRemCom2.Columns.Add("Value", GetType(Integer))

        tbMsgOnRemCom2.Rows.Add("-", 0)
        tbMsgOnRemCom2.Rows.Add("OFF", 1)
        tbMsgOnRemCom2.Rows.Add("ON", 2)
        tbMsgOnRemCom2.Rows.Add("TOGGLE", 3)
        tbMsgOnRemCom2.Rows.Add("ALM OFF", 4)
        tbMsgOnRemCom2.Rows.Add("ALM ON", 5)
        tbMsgOnRemCom2.Rows.Add("ON + OFF", 6)

        cmbMsgOnRemCom2.DataSource = tbMsgOnRemCom2


        '----------------------------------------------
        'MESSAGE OFF 
        '---------------------------------------------
        cmbMsgOffRel1.DisplayMember = "Text"
        ' The message-off relay lists mirror the message-on relay lists, with codes 0 to 3.
        cmbMsgOffRel1.ValueMember = "Value"
        tbMsgOffRel1.Columns.Add("Text", GetType(String))
        tbMsgOffRel1.Columns.Add("Value", GetType(Integer))

        tbMsgOffRel1.Rows.Add("-", 0)
        tbMsgOffRel1.Rows.Add("OFF", 1)
        tbMsgOffRel1.Rows.Add("ON", 2)
        tbMsgOffRel1.Rows.Add("TOGGLE", 3)

        cmbMsgOffRel1.DataSource = tbMsgOffRel1
        '---
        cmbMsgOffRel2.DisplayMember = "Text"
        cmbMsgOffRel2.ValueMember = "Value"
        tbMsgOffRel2.Columns.Add("Text", GetType(String))
        tbMsgOffRel2.Columns.Add("Value", GetType(Integer))

        tbMsgOffRel2.Rows.Add("-", 0)
        tbMsgOffRel2.Rows.Add("OFF", 1)
        tbMsgOffRel2.Rows.Add("ON", 2)
        tbMsgOffRel2.Rows.Add("TOGGLE", 3)

        cmbMsgOffRel2.DataSource = tbMsgOffRel2

        '-
        cmbMsgOffRemCom1.DisplayMember = "Text"
        ' The message-off remote-command lists mirror the message-on remote-command lists, with
        ' codes 0 to 6.
        cmbMsgOffRemCom1.ValueMember = "Value"
        tbMsgOffRemCom1.Columns.Add("Text", GetType(String))
        tbMsgOffRemCom1.Columns.Add("Value", GetType(Integer))

        tbMsgOffRemCom1.Rows.Add("-", 0)
        tbMsgOffRemCom1.Rows.Add("OFF", 1)
        tbMsgOffRemCom1.Rows.Add("ON", 2)
        tbMsgOffRemCom1.Rows.Add("TOGGLE", 3)
        tbMsgOffRemCom1.Rows.Add("ALM OFF", 4)
        tbMsgOffRemCom1.Rows.Add("ALM ON", 5)
        tbMsgOffRemCom1.Rows.Add("ON + OFF", 6)

        cmbMsgOffRemCom1.DataSource = tbMsgOffRemCom1

        '-
        cmbMsgOffRemCom2.DisplayMember = "Text"
        cmbMsgOffRemCom2.ValueMember = "Value"
        tbMsgOffRemCom2.Columns.Add("Text", GetType(String))
        tbMsgOffRemCom2.Columns.Add("Value", GetType(Integer))

        tbMsgOffRemCom2.Rows.Add("-", 0)
        tbMsgOffRemCom2.Rows.Add("OFF", 1)
        tbMsgOffRemCom2.Rows.Add("ON", 2)
        tbMsgOffRemCom2.Rows.Add("TOGGLE", 3)
        tbMsgOffRemCom2.Rows.Add("ALM OFF", 4)
        tbMsgOffRemCom2.Rows.Add("ALM ON", 5)
        tbMsgOffRemCom2.Rows.Add("ON + OFF", 6)

        cmbMsgOffRemCom2.DataSource = tbMsgOffRemCom2


        '----------------------------------------------
        'cmbBellOrCardExtractedRel1
        '---------------------------------------------
        cmbBellOrCardExtractedRel1.DisplayMember = "Text"
        ' The display and value mapping and the Text/Value schema match the other lists, so any
        ' row placed in this table must be a (String, Integer) pair in that order.
        cmbBellOrCardExtractedRel1.ValueMember = "Value"
        ' The table name is spelled tbBellOrCardExtracteDRel1, and the combo name is spelled
        ' differently. Only the table name must match the field it refers to.
        tbBellOrCardExtracteDRel1.Columns.Add("Text", GetType(String))
        tbBellOrCardExtracteDRel1.Columns.Add("Value", GetType(Integer))


        ' The second relay combo for the bell or card-extracted event gets its own table for the
        ' same shared-position reason as above.
        cmbBellOrCardExtractedRel2.DisplayMember = "Text"
        cmbBellOrCardExtractedRel2.ValueMember = "Value"
        tbBellOrCardExtracteDRel2.Columns.Add("Text", GetType(String))
        tbBellOrCardExtracteDRel2.Columns.Add("Value", GetType(Integer))


        '----------------------------------------------
        'Input 1 
        '---------------------------------------------
        cmbInput1Rel1.DisplayMember = "Text"
        ' The Input 1 relay combos get the same display and value mapping and two-column schema as
        ' the relay lists above.
        cmbInput1Rel1.ValueMember = "Value"
        tbInput1Rel1.Columns.Add("Text", GetType(String))
        tbInput1Rel1.Columns.Add("Value", GetType(Integer))


        ' Columns on tbInput1Rel2 are added once here, so it follows the same call-once rule as
        ' every other table.
        cmbInput1Rel2.DisplayMember = "Text"
        cmbInput1Rel2.ValueMember = "Value"
        tbInput1Rel2.Columns.Add("Text", GetType(String))
        tbInput1Rel2.Columns.Add("Value", GetType(Integer))


        '----------------------------------------------
        'Input 2 
        '---------------------------------------------
        cmbInput2Rel1.DisplayMember = "Text"
        ' The Input 2 relay combos receive the same mapping and schema as the Input 1 relay
        ' combos.
        cmbInput2Rel1.ValueMember = "Value"
        tbInput2Rel1.Columns.Add("Text", GetType(String))
        tbInput2Rel1.Columns.Add("Value", GetType(Integer))


        cmbInput2Rel2.DisplayMember = "Text"
        cmbInput2Rel2.ValueMember = "Value"
        tbInput2Rel2.Columns.Add("Text", GetType(String))
        ' This is the last table set up. Every table touched in this method now has exactly the
        ' Text and Value columns.
        tbInput2Rel2.Columns.Add("Value", GetType(Integer))

    End Sub

End Class
