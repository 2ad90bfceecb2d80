Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares everything the rest of the program reads but never sets: the global form, the
    ''' details panel, the tables of the database, the language texts, the console window and the
    ''' start positions that Riposiziona puts the windows back to.
    ''' </summary>
    Private Sub frmMainMDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MyGlobalVariables.globalForm = Me
        details = New frmDetails()

        Me.LogMessaggiTableAdapter.Fill(Me.AveBusDataSet.LogMessaggi)
        Me.FunzPannelliTableAdapter.Fill(Me.AveBusDataSet.FunzPannelli)
        Me.ParamPannelliTableAdapter.Fill(Me.AveBusDataSet.ParamPannelli)
        Me.RoutineTableAdapter.Fill(Me.AveBusDataSet.Routine)
        Me.InitConfTableAdapter.Fill(Me.AveBusDataSet.InitConf)
        Me.LinguaMenuTableAdapter.Fill(Me.AveBusDataSet.LinguaMenu)
        Me.SnifferTableAdapter.Fill(Me.AveBusDataSet.Sniffer)
        Me.LogImpiantoTableAdapter.Fill(Me.AveBusDataSet.LogImpianto)
        bLoadedDB = True

        loadConfParams()
        loadDbLanguage()

        ' The channel controls of the catalogue, 1-based in channel order, six parameter combos a
        ' channel; the views are replaced when a channel is loaded.
        With modules
            comboFunzioni.Add(.cmbFunzioneCh1)
            comboAddH.Add(.AddHCh1)
            comboAddL.Add(.AddLCh1)
            checkBroad.Add(.chkBroadCh1)
            checkNoFunz.Add(.chkNoFunzioni1)
            comboParams.Add(.cmbParam1Ch1)
            comboParams.Add(.cmbParam2Ch1)
            comboParams.Add(.cmbParam3Ch1)
            comboParams.Add(.cmbParam4Ch1)
            comboParams.Add(.cmbParam5Ch1)
            comboParams.Add(.cmbParam6Ch1)
            comboFunzioni.Add(.cmbFunzioneCh2)
            comboAddH.Add(.AddHCh2)
            comboAddL.Add(.AddLCh2)
            checkBroad.Add(.chkBroadCh2)
            checkNoFunz.Add(.chkNoFunzioni2)
            comboParams.Add(.cmbParam1Ch2)
            comboParams.Add(.cmbParam2Ch2)
            comboParams.Add(.cmbParam3Ch2)
            comboParams.Add(.cmbParam4Ch2)
            comboParams.Add(.cmbParam5Ch2)
            comboParams.Add(.cmbParam6Ch2)
            comboFunzioni.Add(.cmbFunzioneCh3)
            comboAddH.Add(.AddHCh3)
            comboAddL.Add(.AddLCh3)
            checkBroad.Add(.chkBroadCh3)
            checkNoFunz.Add(.chkNoFunzioni3)
            comboParams.Add(.cmbParam1Ch3)
            comboParams.Add(.cmbParam2Ch3)
            comboParams.Add(.cmbParam3Ch3)
            comboParams.Add(.cmbParam4Ch3)
            comboParams.Add(.cmbParam5Ch3)
            comboParams.Add(.cmbParam6Ch3)
            comboFunzioni.Add(.cmbFunzioneCh4)
            comboAddH.Add(.AddHCh4)
            comboAddL.Add(.AddLCh4)
            checkBroad.Add(.chkBroadCh4)
            checkNoFunz.Add(.chkNoFunzioni4)
            comboParams.Add(.cmbParam1Ch4)
            comboParams.Add(.cmbParam2Ch4)
            comboParams.Add(.cmbParam3Ch4)
            comboParams.Add(.cmbParam4Ch4)
            comboParams.Add(.cmbParam5Ch4)
            comboParams.Add(.cmbParam6Ch4)
            comboFunzioni.Add(.cmbFunzioneCh5)
            comboAddH.Add(.AddHCh5)
            comboAddL.Add(.AddLCh5)
            checkBroad.Add(.chkBroadCh5)
            checkNoFunz.Add(.chkNoFunzioni5)
            comboParams.Add(.cmbParam1Ch5)
            comboParams.Add(.cmbParam2Ch5)
            comboParams.Add(.cmbParam3Ch5)
            comboParams.Add(.cmbParam4Ch5)
            comboParams.Add(.cmbParam5Ch5)
            comboParams.Add(.cmbParam6Ch5)
            comboFunzioni.Add(.cmbFunzioneCh6)
            comboAddH.Add(.AddHCh6)
            comboAddL.Add(.AddLCh6)
            checkBroad.Add(.chkBroadCh6)
            checkNoFunz.Add(.chkNoFunzioni6)
            comboParams.Add(.cmbParam1Ch6)
            comboParams.Add(.cmbParam2Ch6)
            comboParams.Add(.cmbParam3Ch6)
            comboParams.Add(.cmbParam4Ch6)
            comboParams.Add(.cmbParam5Ch6)
            comboParams.Add(.cmbParam6Ch6)
            comboFunzioni.Add(.cmbFunzioneCh7)
            comboAddH.Add(.AddHCh7)
            comboAddL.Add(.AddLCh7)
            checkBroad.Add(.chkBroadCh7)
            checkNoFunz.Add(.chkNoFunzioni7)
            comboParams.Add(.cmbParam1Ch7)
            comboParams.Add(.cmbParam2Ch7)
            comboParams.Add(.cmbParam3Ch7)
            comboParams.Add(.cmbParam4Ch7)
            comboParams.Add(.cmbParam5Ch7)
            comboParams.Add(.cmbParam6Ch7)
            comboFunzioni.Add(.cmbFunzioneCh8)
            comboAddH.Add(.AddHCh8)
            comboAddL.Add(.AddLCh8)
            checkBroad.Add(.chkBroadCh8)
            checkNoFunz.Add(.chkNoFunzioni8)
            comboParams.Add(.cmbParam1Ch8)
            comboParams.Add(.cmbParam2Ch8)
            comboParams.Add(.cmbParam3Ch8)
            comboParams.Add(.cmbParam4Ch8)
            comboParams.Add(.cmbParam5Ch8)
            comboParams.Add(.cmbParam6Ch8)
        End With
        For i As Integer = 1 To 8
            dViewFunz.Add(New DataView(AveBusDataSet.FunzPannelli))
            For j As Integer = 1 To 6
                dViewParams.Add(New DataView(AveBusDataSet.ParamPannelli))
            Next
        Next
        ' The economizer's actuator addresses and powers on the details panel, the dimmer's 16 groups.
        With details
            AB_ECOadd.Add(.numAdd1)
            AB_ECOadd.Add(.numAdd2)
            AB_ECOadd.Add(.numAdd3)
            AB_ECOadd.Add(.numAdd4)
            AB_ECOadd.Add(.numAdd5)
            AB_ECOadd.Add(.numAdd6)
            AB_ECOadd.Add(.numAdd7)
            AB_ECOadd.Add(.numAdd8)
            AB_ECOpwr.Add(.numPot1)
            AB_ECOpwr.Add(.numPot2)
            AB_ECOpwr.Add(.numPot3)
            AB_ECOpwr.Add(.numPot4)
            AB_ECOpwr.Add(.numPot5)
            AB_ECOpwr.Add(.numPot6)
        End With
        With ABDIMgroups
            dimGroups.Add(.CheckBox01)
            dimGroups.Add(.CheckBox02)
            dimGroups.Add(.CheckBox03)
            dimGroups.Add(.CheckBox04)
            dimGroups.Add(.CheckBox05)
            dimGroups.Add(.CheckBox06)
            dimGroups.Add(.CheckBox07)
            dimGroups.Add(.CheckBox08)
            dimGroups.Add(.CheckBox09)
            dimGroups.Add(.CheckBox10)
            dimGroups.Add(.CheckBox11)
            dimGroups.Add(.CheckBox12)
            dimGroups.Add(.CheckBox13)
            dimGroups.Add(.CheckBox14)
            dimGroups.Add(.CheckBox15)
            dimGroups.Add(.CheckBox16)
        End With

        ' Each page fills its option lists once, from the texts just loaded.
        iotTouchShutter.iotTouchFormInit()
        iotEconomizer.iotEconomizzerPosFormInit()
        Ab001rplLoads.AB001RPLFormInit()
        DALIdimmerRGBW.DALIdimmerFormInit()
        DALIfadeRate.DALIfadeRateFormInit()
        dataAccessConfPage.accesParamDataPageFormInit()
        gestioneCard.frmGestioneCardInit()
        readerOptionsPage.optionsPageFormInit()
        routine.routineFormInit()
        thermoIotOptionsPage.thermoIotOptionsPageFormInit()

        ' The catalogue is shown first: its rows and selection feed the texts of the details panel.
        serial.MdiParent = Me
        serial.Show()
        modules.MdiParent = Me
        modules.Show()
        ' The device types the sniffer names the destination of a frame by, as it names the sender.
        mydbTipo = modules.AveBus.TipoDispositivi
        details.MdiParent = Me
        details.Show()

        useConfParams()
        setControlText()

        ' The console stays hidden until the service login shows it.
        Win32.AllocConsole()
        hWndConsole = Win32.GetConsoleWindow()
        Win32.ShowWindow(hWndConsole, Win32.SW_HIDE)

        ' Only the service login shows the IoT connection and the economizer's anti-freeze panel.
        serial.GroupBox2.Visible = False
        serial.lblReteIOT.Visible = False
        iotEconomizer.PanelAntizio.Visible = False

        serpos = serial.Location
        modpos = modules.Location
        detpos = details.Location
        msgpos = messages.Location
        cmdpos = commands.Location
        anapos = analog.Location
        ecopos = economizer.Location
        prgoffpos = progOffline.Location
        outpos = testOut.Location
        rempos = remote.Location
        litpos = lights.Location
        seqpos = sequencer.Location
        dispos = discover.Location
        passwordPos = password.Location
        iotNetPos = iotNet.Location
        fwUpgradetPos = fwUpgrade.Location
        fwUpgradeIotLikePos = fwUpgradeIotLike.Location
        abtpos = about.Location

        ' Mono lays the search box out 0 px wide; a minimum on its text box keeps the designer's width.
        tbxSearchDevice.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        ' Mono lays each menu item out 13 px wider than its text, picture and padding (9 px around the text, 4 more),
        ' Windows only by its text's margins, so after the service login the search box had no room left on the
        ' strip; under Mono the items' own padding gives those pixels back.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            For Each item As ToolStripMenuItem In Mnu.Items.OfType(Of ToolStripMenuItem)()
                item.Padding = New Padding(0)
            Next
        End If
        ' The windows and menu items that use SystemColors.ActiveCaptionText, in the colours they were drawn in.
        For Each page As Form In {password, DeviceImageTable, iotNet, routine, Ab001rplLoads, Ab001rplDebug, iotEconomizer, iotTouchShutter, fwUpgrade,
                                  thermoIotOptionsPage, aveTools, fwUpgradeIotLike, readerOptionsPage, avebusStatisticsPage, dataAccessConfPage, gestioneCard}
            colorsAsOnWindows(page)
        Next
        For Each item As ToolStripItem In {MessaggiIntercettati, GestioneAlberghieraToolStripMenuItem, CardWizardToolStripMenuItem, ProgrammazioneSemplificataToolStripMenuItem, AveToolStripMenuItem, ConsoleToolStripMenuItem}
            item.BackColor = Color.Black
        Next
    End Sub

    ''' <summary>
    ''' Gives a window and its controls the colours Windows, where they were drawn, shows: a
    ''' background SystemColors.ActiveCaptionText is black there, and a text in Color.Transparent
    ''' white (its alpha is not drawn). Mono draws the first white and the second not at all.
    ''' A button in the visual style's colours keeps its grey face there; Mono would give it its
    ''' parent's black, so it gets SystemColors.Control and keeps the visual style (a BackColor set clears it).
    ''' </summary>
    Private Sub colorsAsOnWindows(ByVal parent As Control)
        If parent.BackColor = SystemColors.ActiveCaptionText Then parent.BackColor = Color.Black
        If parent.ForeColor = Color.Transparent Then parent.ForeColor = Color.White
        If TypeOf parent Is Button AndAlso DirectCast(parent, Button).UseVisualStyleBackColor Then
            parent.BackColor = SystemColors.Control
            DirectCast(parent, Button).UseVisualStyleBackColor = True
        End If
        For Each child As Control In parent.Controls
            colorsAsOnWindows(child)
        Next
    End Sub

End Class
