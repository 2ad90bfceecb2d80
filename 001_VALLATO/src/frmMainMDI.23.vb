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

        loadConfParams()
        loadDbLanguage()

        ' The channel controls of the catalogue, 1-based in channel order, six parameter combos a
        ' channel; the views are replaced when a channel is loaded.
        For ch As Integer = 1 To 8
            comboFunzioni.Add(CallByName(modules, "cmbFunzioneCh" & ch, CallType.Get))
            dViewFunz.Add(New DataView(AveBusDataSet.FunzPannelli))
            comboAddH.Add(CallByName(modules, "AddHCh" & ch, CallType.Get))
            comboAddL.Add(CallByName(modules, "AddLCh" & ch, CallType.Get))
            checkBroad.Add(CallByName(modules, "chkBroadCh" & ch, CallType.Get))
            checkNoFunz.Add(CallByName(modules, "chkNoFunzioni" & ch, CallType.Get))
            For j As Integer = 1 To 6
                comboParams.Add(CallByName(modules, "cmbParam" & j & "Ch" & ch, CallType.Get))
                dViewParams.Add(New DataView(AveBusDataSet.ParamPannelli))
            Next
            AB_ECOadd.Add(CallByName(details, "numAdd" & ch, CallType.Get))
            If ch <= 6 Then AB_ECOpwr.Add(CallByName(details, "numPot" & ch, CallType.Get))
        Next
        For g As Integer = 1 To 16
            dimGroups.Add(CallByName(ABDIMgroups, "CheckBox" & Microsoft.VisualBasic.Right("0" & g, 2), CallType.Get))
        Next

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

        serial.MdiParent = Me
        serial.Show()
        modules.MdiParent = Me
        modules.Show()
        details.MdiParent = Me
        details.Show()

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
    End Sub

End Class
