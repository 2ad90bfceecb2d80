' Builds the drop-down lists on this options page, pairing each ComboBox with its own two-column
' DataTable. For each pair the method names the display and value columns, adds a String "Text"
' column and an Integer "Value" column, fills in the rows and then binds the table as the
' ComboBox's DataSource. The relay lists run from 0 to 3, the remote command lists from 0 to 6,
' and the delay lists from 0 to 7, where each value is the position of a time label. Code that
' reads a selection gets the Integer from the "Value" column, not the label. The tables must exist
' before the call, and the method can run only once per set of tables.
Partial Class frmReaderOptionsPage
    Inherits Form

    ''' <summary>
    ''' Each block follows the same order: set the member names, add the columns, add the rows, then
    ''' bind. A second call on the same tables would throw, because DataTable.Columns.Add rejects a
    ''' column name the table already has.
    ''' </summary>
    Public Sub optionsPageFormInit()
        '**************** RELE + REMOTE COMMAND SELECTION COMBO BOX SETTTINGS **************************

        '******** COMBO BOX CARTA PRESENTE RELE 1 ************
        cmbCardPresenceRel1.DisplayMember = "Text"
        cmbCardPresenceRel1.ValueMember = "Value"
        ' The table must already be created, or this call throws a NullReferenceException. The
        ' column order matters, because Rows.Add fills the values by position: the label goes
        ' first and the number second.
        tbCardPresenceRel1.Columns.Add("Text", GetType(String))
        tbCardPresenceRel1.Columns.Add("Value", GetType(Integer))
        ' The first row is "-" with value 0, so a freshly bound combo shows "-" until another item
        ' is chosen.
        tbCardPresenceRel1.Rows.Add("-", 0)
        tbCardPresenceRel1.Rows.Add("OFF", 1)
        tbCardPresenceRel1.Rows.Add("ON", 2)
        ' Relay lists stop at TOGGLE, so their selected value is always in the range 0 to 3. For
        ' example, picking "ON" gives SelectedValue 2.
        tbCardPresenceRel1.Rows.Add("TOGGLE", 3)
        ' Each combo gets its own table. On one form, two combos bound to the same DataTable share
        ' one position through the BindingContext and would change together.
        cmbCardPresenceRel1.DataSource = tbCardPresenceRel1

        '******** COMBO BOX CARTA PRESENTE RELE 2 ************
        cmbCardPresenceRel2.DisplayMember = "Text"
        cmbCardPresenceRel2.ValueMember = "Value"
        tbCardPresenceRel2.Columns.Add("Text", GetType(String))
        tbCardPresenceRel2.Columns.Add("Value", GetType(Integer))
        tbCardPresenceRel2.Rows.Add("-", 0)
        tbCardPresenceRel2.Rows.Add("OFF", 1)
        tbCardPresenceRel2.Rows.Add("ON", 2)
        tbCardPresenceRel2.Rows.Add("TOGGLE", 3)
        ' This block is the same as the relay 1 list, but it uses separate objects so that the two
        ' selections stay independent.
        cmbCardPresenceRel2.DataSource = tbCardPresenceRel2

        '******** COMBO BOX CARTA PRESENTE REMOTE COMMAND 1 ************
        cmbCardPresenceRemCom1.DisplayMember = "Text"
        cmbCardPresenceRemCom1.ValueMember = "Value"
        tbCardPresenceRemCom1.Columns.Add("Text", GetType(String))
        tbCardPresenceRemCom1.Columns.Add("Value", GetType(Integer))
        tbCardPresenceRemCom1.Rows.Add("-", 0)
        tbCardPresenceRemCom1.Rows.Add("OFF", 1)
        tbCardPresenceRemCom1.Rows.Add("ON", 2)
        tbCardPresenceRemCom1.Rows.Add("TOGGLE", 3)
        ' Remote command lists add three entries after TOGGLE, so their values run from 0 to 6.
        ' For example, "ON + OFF" gives 6.
        tbCardPresenceRemCom1.Rows.Add("ALM OFF", 4)
        tbCardPresenceRemCom1.Rows.Add("ALM ON", 5)
        tbCardPresenceRemCom1.Rows.Add("ON + OFF", 6)
        ' The remote command 1 selection for the card-present case is read from here as an Integer
        ' from 0 to 6.
        cmbCardPresenceRemCom1.DataSource = tbCardPresenceRemCom1

        '******** COMBO BOX CARTA PRESENTE REMOTE COMMAND 2 ************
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

        '******** COMBO BOX BELL REL 1 AND BELL CARD LAST CLOSED REL 1 ************
        cmbBellOrCardExtractedRemCom1.DisplayMember = "Text"
        cmbBellOrCardExtractedRemCom1.ValueMember = "Value"
        tbBellOrCardExtracteDRemCom1.Columns.Add("Text", GetType(String))
        tbBellOrCardExtracteDRemCom1.Columns.Add("Value", GetType(Integer))
        tbBellOrCardExtracteDRemCom1.Rows.Add("-", 0)
        tbBellOrCardExtracteDRemCom1.Rows.Add("OFF", 1)
        tbBellOrCardExtracteDRemCom1.Rows.Add("ON", 2)
        tbBellOrCardExtracteDRemCom1.Rows.Add("TOGGLE", 3)
        tbBellOrCardExtracteDRemCom1.Rows.Add("ALM OFF", 4)
        tbBellOrCardExtracteDRemCom1.Rows.Add("ALM ON ", 5)
        tbBellOrCardExtracteDRemCom1.Rows.Add("ON + OFF", 6)
        cmbBellOrCardExtractedRemCom1.DataSource = tbBellOrCardExtracteDRemCom1

        '******** COMBO BOX *BELL REL 2 AND BELL CARD LAST CLOSED REL 2 ************

        cmbBellOrCardExtractedRemCom2.DisplayMember = "Text"
        cmbBellOrCardExtractedRemCom2.ValueMember = "Value"
        tbBellOrCardExtracteDRemCom2.Columns.Add("Text", GetType(String))
        tbBellOrCardExtracteDRemCom2.Columns.Add("Value", GetType(Integer))
        tbBellOrCardExtracteDRemCom2.Rows.Add("-", 0)
        tbBellOrCardExtracteDRemCom2.Rows.Add("OFF", 1)
        tbBellOrCardExtracteDRemCom2.Rows.Add("ON", 2)
        tbBellOrCardExtracteDRemCom2.Rows.Add("TOGGLE", 3)
        tbBellOrCardExtracteDRemCom2.Rows.Add("ALM OFF ", 4)
        tbBellOrCardExtracteDRemCom2.Rows.Add("ALM ON ", 5)
        tbBellOrCardExtracteDRemCom2.Rows.Add("ON + OFF", 6)
        cmbBellOrCardExtractedRemCom2.DataSource = tbBellOrCardExtracteDRemCom2

        '******** COMBO BOX INPUT 1 REMOTE COMMAND 1 ************
        cmbInput1RemCom1.DisplayMember = "Text"
        cmbInput1RemCom1.ValueMember = "Value"
        tbInput1RemCom1.Columns.Add("Text", GetType(String))
        tbInput1RemCom1.Columns.Add("Value", GetType(Integer))
        tbInput1RemCom1.Rows.Add("-", 0)
        tbInput1RemCom1.Rows.Add("OFF", 1)
        tbInput1RemCom1.Rows.Add("ON", 2)
        tbInput1RemCom1.Rows.Add("TOGGLE", 3)
        tbInput1RemCom1.Rows.Add("ALM OFF", 4)
        tbInput1RemCom1.Rows.Add("ALM ON", 5)
        tbInput1RemCom1.Rows.Add("ON + OFF", 6)
        cmbInput1RemCom1.DataSource = tbInput1RemCom1

        '******** COMBO BOX INPUT 1 REMOTE COMMAND 2 ************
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

        '******** COMBO BOX INPUT 2 REMOTE COMMAND 1 ************
        cmbInput2RemCom1.DisplayMember = "Text"
        cmbInput2RemCom1.ValueMember = "Value"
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

        '******** COMBO BOX INPUT 2 REMOTE COMMAND 2 ************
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

        '******** COMBO BOX MSG ON RESET REL. 1 - THIS RELE' COMMAND WILL BE ACTIVATED AT MSG ON RESET ************
        cmbMsgOnRel1.DisplayMember = "Text"
        cmbMsgOnRel1.ValueMember = "Value"
        tbMsgOnRel1.Columns.Add("Text", GetType(String))
        tbMsgOnRel1.Columns.Add("Value", GetType(Integer))
        tbMsgOnRel1.Rows.Add("-", 0)
        tbMsgOnRel1.Rows.Add("OFF", 1)
        tbMsgOnRel1.Rows.Add("ON", 2)
        tbMsgOnRel1.Rows.Add("TOGGLE", 3)
        cmbMsgOnRel1.DataSource = tbMsgOnRel1

        '******** COMBO BOX MSG ON RESET REL. 2 - THIS RELE' COMMAND WILL BE ACTIVATED AT MSG ON RESET ************
        cmbMsgOnRel2.DisplayMember = "Text"
        cmbMsgOnRel2.ValueMember = "Value"
        tbMsgOnRel2.Columns.Add("Text", GetType(String))
        tbMsgOnRel2.Columns.Add("Value", GetType(Integer))
        tbMsgOnRel2.Rows.Add("-", 0)
        tbMsgOnRel2.Rows.Add("OFF", 1)
        tbMsgOnRel2.Rows.Add("ON", 2)
        tbMsgOnRel2.Rows.Add("TOGGLE", 3)
        cmbMsgOnRel2.DataSource = tbMsgOnRel2

        '******** COMBO BOX MSG ON RESET REMOTE COMMAND 1 ************
        cmbMsgOnRemCom1.DisplayMember = "Text"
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

        '******** COMBO BOX MSG ON RESET REMOTE COMMAND 2 ************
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

        '******** COMBO BOX MSG OFF RESET REL. 1 - THIS RELE' COMMAND WILL BE ACTIVATED AT MSG Off RESET ************
        cmbMsgOffRel1.DisplayMember = "Text"
        cmbMsgOffRel1.ValueMember = "Value"
        tbMsgOffRel1.Columns.Add("Text", GetType(String))
        tbMsgOffRel1.Columns.Add("Value", GetType(Integer))
        tbMsgOffRel1.Rows.Add("-", 0)
        tbMsgOffRel1.Rows.Add("OFF", 1)
        tbMsgOffRel1.Rows.Add("ON", 2)
        tbMsgOffRel1.Rows.Add("TOGGLE", 3)
        cmbMsgOffRel1.DataSource = tbMsgOffRel1

        '******** COMBO BOX MSG OFF RESET REL. 2 - THIS RELE' COMMAND WILL BE ACTIVATED AT MSG Off RESET ************

        cmbMsgOffRel2.DisplayMember = "Text"
        cmbMsgOffRel2.ValueMember = "Value"
        tbMsgOffRel2.Columns.Add("Text", GetType(String))
        tbMsgOffRel2.Columns.Add("Value", GetType(Integer))
        tbMsgOffRel2.Rows.Add("-", 0)
        tbMsgOffRel2.Rows.Add("OFF", 1)
        tbMsgOffRel2.Rows.Add("ON", 2)
        tbMsgOffRel2.Rows.Add("TOGGLE", 3)
        cmbMsgOffRel2.DataSource = tbMsgOffRel2

        '******** COMBO BOX MSG OFF RESET REMOTE COMMAND 1 ************
        cmbMsgOffRemCom1.DisplayMember = "Text"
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

        '******** COMBO BOX  MSG OFF RESET REMOTE COMMAND 2 ************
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

        '************************************* COMOX BOX TEMPORIZZATORE CARTA PRESENTE DELAY TIME ********************************
        cmbCartaPresenteDelay.DisplayMember = "Text"
        cmbCartaPresenteDelay.ValueMember = "Value"
        tbCartaPresenteDelay.Columns.Add("Text", GetType(String))
        tbCartaPresenteDelay.Columns.Add("Value", GetType(Integer))
        ' The shortest time sits at position 0, so a freshly bound delay combo shows "2 s".
        tbCartaPresenteDelay.Rows.Add("2 s", 0)
        tbCartaPresenteDelay.Rows.Add("5 s", 1)
        tbCartaPresenteDelay.Rows.Add("10 s", 2)
        tbCartaPresenteDelay.Rows.Add("30 s", 3)
        tbCartaPresenteDelay.Rows.Add("60s", 4)
        tbCartaPresenteDelay.Rows.Add("120 s", 5)
        tbCartaPresenteDelay.Rows.Add("300 s", 6)
        ' Position 7 is the last entry, so values from these lists run from 0 to 7.
        tbCartaPresenteDelay.Rows.Add("600 s", 7)
        cmbCartaPresenteDelay.DataSource = tbCartaPresenteDelay
        '************************************ COMOX BOX TEMPORIZZATORE CAMPANELLO DELAY TIME *************************************
        cmbCampanelloDelay.DisplayMember = "Text"
        cmbCampanelloDelay.ValueMember = "Value"
        tbCampanelloDelay.Columns.Add("Text", GetType(String))
        tbCampanelloDelay.Columns.Add("Value", GetType(Integer))
        tbCampanelloDelay.Rows.Add("2 s", 0)
        tbCampanelloDelay.Rows.Add("5 s", 1)
        tbCampanelloDelay.Rows.Add("10 s", 2)
        tbCampanelloDelay.Rows.Add("30 s", 3)
        tbCampanelloDelay.Rows.Add("60s", 4)
        tbCampanelloDelay.Rows.Add("120 s", 5)
        tbCampanelloDelay.Rows.Add("300 s", 6)
        tbCampanelloDelay.Rows.Add("600 s", 7)
        cmbCampanelloDelay.DataSource = tbCampanelloDelay
        '*********************** COMBO BOX TEMPORIZZATORE OSPITE PRESENTE AVE DELAY ON TIME *******************
        cmbOspitePresAveOnDelay.DisplayMember = "Text"
        cmbOspitePresAveOnDelay.ValueMember = "Value"
        tbOspitePresAveOnDelay.Columns.Add("Text", GetType(String))
        tbOspitePresAveOnDelay.Columns.Add("Value", GetType(Integer))
        tbOspitePresAveOnDelay.Rows.Add("2 s", 0)
        tbOspitePresAveOnDelay.Rows.Add("5 s", 1)
        tbOspitePresAveOnDelay.Rows.Add("10 s", 2)
        tbOspitePresAveOnDelay.Rows.Add("30 s", 3)
        tbOspitePresAveOnDelay.Rows.Add("60s", 4)
        tbOspitePresAveOnDelay.Rows.Add("120 s", 5)
        tbOspitePresAveOnDelay.Rows.Add("300 s", 6)
        tbOspitePresAveOnDelay.Rows.Add("600 s", 7)
        cmbOspitePresAveOnDelay.DataSource = tbOspitePresAveOnDelay
        '*********************** COMBO BOX TEMPORIZZATORE OSPITE PRESENTE AVE OFF TIME *******************
        cmbOspitePresAveOffDelay.DisplayMember = "Text"
        cmbOspitePresAveOffDelay.ValueMember = "Value"
        tbOspitePresAveOffDelay.Columns.Add("Text", GetType(String))
        tbOspitePresAveOffDelay.Columns.Add("Value", GetType(Integer))
        tbOspitePresAveOffDelay.Rows.Add("2 s", 0)
        tbOspitePresAveOffDelay.Rows.Add("5 s", 1)
        tbOspitePresAveOffDelay.Rows.Add("10 s", 2)
        tbOspitePresAveOffDelay.Rows.Add("30 s", 3)
        tbOspitePresAveOffDelay.Rows.Add("60s", 4)
        tbOspitePresAveOffDelay.Rows.Add("120 s", 5)
        tbOspitePresAveOffDelay.Rows.Add("300 s", 6)
        tbOspitePresAveOffDelay.Rows.Add("600 s", 7)
        cmbOspitePresAveOffDelay.DataSource = tbOspitePresAveOffDelay

        '*********************** COMBO BOX TEMPORIZZATORE OSPITE PRESENTE IN 1  *******************
        cmbOspitePresIn1Delay.DisplayMember = "Text"
        cmbOspitePresIn1Delay.ValueMember = "Value"
        tbOspitePresIn1Delay.Columns.Add("Text", GetType(String))
        tbOspitePresIn1Delay.Columns.Add("Value", GetType(Integer))
        tbOspitePresIn1Delay.Rows.Add("2 s", 0)
        tbOspitePresIn1Delay.Rows.Add("5 s", 1)
        tbOspitePresIn1Delay.Rows.Add("10 s", 2)
        tbOspitePresIn1Delay.Rows.Add("30 s", 3)
        tbOspitePresIn1Delay.Rows.Add("60s", 4)
        tbOspitePresIn1Delay.Rows.Add("120 s", 5)
        tbOspitePresIn1Delay.Rows.Add("300 s", 6)
        tbOspitePresIn1Delay.Rows.Add("600 s", 7)
        cmbOspitePresIn1Delay.DataSource = tbOspitePresIn1Delay
        '*********************** COMBO BOX TEMPORIZZATORE OSPITE PRESENTE IN 2  *******************
        cmbOspitePresIn2Delay.DisplayMember = "Text"
        cmbOspitePresIn2Delay.ValueMember = "Value"
        tbOspitePresIn2Delay.Columns.Add("Text", GetType(String))
        tbOspitePresIn2Delay.Columns.Add("Value", GetType(Integer))
        tbOspitePresIn2Delay.Rows.Add("2 s", 0)
        tbOspitePresIn2Delay.Rows.Add("5 s", 1)
        tbOspitePresIn2Delay.Rows.Add("10 s", 2)
        tbOspitePresIn2Delay.Rows.Add("30 s", 3)
        tbOspitePresIn2Delay.Rows.Add("60s", 4)
        tbOspitePresIn2Delay.Rows.Add("120 s", 5)
        tbOspitePresIn2Delay.Rows.Add("300 s", 6)
        tbOspitePresIn2Delay.Rows.Add("600 s", 7)
        cmbOspitePresIn2Delay.DataSource = tbOspitePresIn2Delay

        '******** COMBO BOX BELL REL 1  ************

        cmbBellOrCardExtractedRel1.DisplayMember = "Text"
        cmbBellOrCardExtractedRel1.ValueMember = "Value"
        tbBellOrCardExtracteDRel1.Columns.Add("Text", GetType(String))
        tbBellOrCardExtracteDRel1.Columns.Add("Value", GetType(Integer))


        '******** COMBO BOX BELL REL 2 ************

        cmbBellOrCardExtractedRel2.DisplayMember = "Text"
        cmbBellOrCardExtractedRel2.ValueMember = "Value"
        tbBellOrCardExtracteDRel2.Columns.Add("Text", GetType(String))
        tbBellOrCardExtracteDRel2.Columns.Add("Value", GetType(Integer))

        '******** COMBO BOX INPUT 1 REL 1 ************
        cmbInput1Rel1.DisplayMember = "Text"
        cmbInput1Rel1.ValueMember = "Value"
        tbInput1Rel1.Columns.Add("Text", GetType(String))
        tbInput1Rel1.Columns.Add("Value", GetType(Integer))


        '******** COMBO BOX INPUT 1 REL 2 ************
        cmbInput1Rel2.DisplayMember = "Text"
        cmbInput1Rel2.ValueMember = "Value"
        tbInput1Rel2.Columns.Add("Text", GetType(String))
        tbInput1Rel2.Columns.Add("Value", GetType(Integer))


        '******** COMBO BOX INPUT 2 RELE 1 ************
        cmbInput2Rel1.DisplayMember = "Text"
        cmbInput2Rel1.ValueMember = "Value"
        tbInput2Rel1.Columns.Add("Text", GetType(String))
        tbInput2Rel1.Columns.Add("Value", GetType(Integer))


        '******** COMBO BOX INPUT 2 RELE 2 ************
        cmbInput2Rel2.DisplayMember = "Text"
        cmbInput2Rel2.ValueMember = "Value"
        tbInput2Rel2.Columns.Add("Text", GetType(String))
        tbInput2Rel2.Columns.Add("Value", GetType(Integer))

    End Sub
End Class
