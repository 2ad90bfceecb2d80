''' <summary>
''' UABC codes of the devices, as the Select Case of frmMainMDI.programChParams names them. Each
''' value is the one of the frmMainMDI constant with the same name.
''' </summary>
Public Enum AB_CODE
    UABC_ABAN02 = 28
    UABC_44xABTM03B = 33
    UABC_44XAB_LE = 42
    UABC_442ABTC_LE = 43
    UABC_44XAB_LI = 44
    UABC_ABR8_TAP = 41
    UABC_44074W = 46
    UABC_442002W = 47
    UABC_442053STW = 48
    UABC_44xABTMSO = 49
    UABC_44xABTMSO_V2 = 50
    UABC_53ECO11W = 51
    UABC_53ECOR16A_W = 57
    UABC_THERMO_IOT = 58
    UABC_44xABTM03C = 59
    UABC_DIMMER_IOT = 60
    UABC_THERMO_AVEBUS_IOT_LIKE = 61
    UABC_53ABR1S = 62
    UABC_44XABR1S = 63
    UABC_53ABC3S_MONO = 64
    UABC_53ABC3S_TRIFASE = 65
    UABC_53ABM3S_MONO = 66
    UABC_53ABM3S_TRI = 67
    UABC_ABLIGHT2 = 68
    UABC_53ABRTM_AFC = 69
    UABC_44XABRT01V1 = 1041
    UABC_53ABRTM_PV_V2 = 1056
    UABC_44xABRTM_PV_V2 = 1058
    UABC_53ABECO = 32780
    UABC_44ABIN06 = 32789
    UABC_44_ABT4V1 = 33808
    UABC_44_ABT21V1 = 33809
End Enum

''' <summary>
''' Values of frmMainMDI.iLanguage (1 = first language of the texts).
''' </summary>
Public Enum Language
    ITALIANO = 1
End Enum

''' <summary>
''' Row of sLingua passed as defLang to getLanguageText: the language fixed whatever the
''' interface uses (iLanguage - 1).
''' </summary>
Public Enum Languages
    English = 1
End Enum

''' <summary>
''' frmModules.loadMode: 0 = the page is filled from the device grid.
''' </summary>
Public Enum PageLoadDirection
    DG2LV = 0
End Enum

''' <summary>
''' subIdx of UidGoProgram.callGoProgram: 0 reads the configuration, 1 writes it to the sub-device.
''' </summary>
Public Enum goProgramModeEnum
    readconfig = 0
    writeconfigsubdevice = 1
End Enum

''' <summary>
''' Results handed to returnUidGoProgramStatusForMultidevice.
''' </summary>
Public Enum goProgramErrorEnum
    Ok = 0
    UIDOutOfRange = 1
End Enum

''' <summary>
''' errorCode of a frame loaded by frmProgSemplificata: 0 = frame without errors.
''' </summary>
Public Enum progSemplifErrore
    ok = 0
End Enum

''' <summary>
''' What the details panel shows for a 442TCW touch device (frmDetails.display442TCW).
''' </summary>
Public Structure display442TCWStruct
    Dim moduleCount As Integer          ' 2 o 3 moduli (UABC_442TCW2MODULI / UABC_442TCW3MODULI)
End Structure
