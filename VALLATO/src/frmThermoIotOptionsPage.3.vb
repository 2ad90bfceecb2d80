' Fills the option lists of the thermostat IoT options page with label/code pairs. Each combo box
' goes through the same steps: its shown and selected-value members are named "Text" and "Value",
' a matching two-column table held by the form is filled with rows, and the box is then bound to
' that table. The integer in "Value" is what the box reports as its selected value. In most lists
' it is the zero-based position of the row, but the UTC, address and temperature-interval lists
' use their own mappings. Labels come from frmMainMDI.getLanguageText by fixed text id, from
' loops, or from literal strings.
Imports System.Runtime.Serialization.Formatters.Binary
Imports GarnoBex
Imports System.Drawing.Drawing2D
Imports LibScralb
Imports System.Management
Imports LibFileFirmwareMerger
Imports System.Net.Sockets

Partial Public Class frmThermoIotOptionsPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds every table from empty columns, so it must run once per form instance before the
    ''' combos are used. A second call would try to add the "Text" and "Value" columns again to
    ''' tables that already hold them. Member names are set before DataSource in every block, so
    ''' they are already in place when each binding is made.
    ''' </summary>
    Public Sub thermoIotOptionsPageFormInit()
        With cmbThermoIotOptionsPageWinterSummerTime
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        ' Row order matters: the code in the second column is the value the combo reports, while
        ' the first column is only what the user reads.
        With Me.tbThermoIotOptionsPageWinterSummerTime
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Labels for this list and the other text-id lists are fetched with Languages.English
            ' passed explicitly, so they do not follow any other language setting.
            .Rows.Add(frmMainMDI.getLanguageText(748, Languages.English), 0)
            .Rows.Add(frmMainMDI.getLanguageText(749, Languages.English), 1)
        End With
        ' Binding happens only after the rows are added, so the combo opens already holding both
        ' entries.
        cmbThermoIotOptionsPageWinterSummerTime.DataSource = Me.tbThermoIotOptionsPageWinterSummerTime
        With cmbThermoIotOptionsPageDateTimeSettingMode
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageDateTimeSettingMode
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Three modes with codes 0, 1 and 2, in the same order as text ids 750 to 752.
            .Rows.Add(frmMainMDI.getLanguageText(750, Languages.English), 0)
            .Rows.Add(frmMainMDI.getLanguageText(751, Languages.English), 1)
            .Rows.Add(frmMainMDI.getLanguageText(752, Languages.English), 2)
        End With
        cmbThermoIotOptionsPageDateTimeSettingMode.DataSource = Me.tbThermoIotOptionsPageDateTimeSettingMode
        With cmbThermoIotOptionsPageUTC
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageUTC
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))
            ' Covers offsets -12 through +14, which gives 27 rows. The code is shifted by 12 so it
            ' is never negative. For example, UTC-12 gives 0, UTC0 gives 12 and UTC14 gives 26.
            ' Positive offsets are shown without a plus sign, for example "UTC3".
            For i As Integer = -12 To 14
                .Rows.Add("UTC" & i, (i + 12))
            Next
        End With
        cmbThermoIotOptionsPageUTC.DataSource = Me.tbThermoIotOptionsPageUTC
        With cmbThermoIotOptionsPageTempUnit
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageTempUnit
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' The unit code is 0 for Celsius and 1 for Fahrenheit.
            .Rows.Add("°C", 0)
            .Rows.Add("°F", 1)
        End With
        cmbThermoIotOptionsPageTempUnit.DataSource = Me.tbThermoIotOptionsPageTempUnit
        With cmbThermoIotOptionsPageSensTempType
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageSensTempType
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            .Rows.Add(frmMainMDI.getLanguageText(753, Languages.English), 0)
            .Rows.Add(frmMainMDI.getLanguageText(754, Languages.English), 1)
            .Rows.Add(frmMainMDI.getLanguageText(755, Languages.English), 2)
        End With
        cmbThermoIotOptionsPageSensTempType.DataSource = Me.tbThermoIotOptionsPageSensTempType
        With cmbThermoIotOptionsPageWintAwayTemp
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageWintAwayTemp
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))
            ' Codes 0 to 60 step the setpoint by half a degree from 5°C: i=3 gives 5 + 1.5 =
            ' 6.5°C, and i=60 gives 35°C. The sum is a Double, so whole values print without
            ' decimals ("5°C"). Halves are formatted with the current culture's decimal separator.
            For i As Integer = 0 To 60
                .Rows.Add((5 + (i * 0.5)) & "°C", i)
            Next
        End With
        cmbThermoIotOptionsPageWintAwayTemp.DataSource = Me.tbThermoIotOptionsPageWintAwayTemp
        With cmbThermoIotOptionsPageSummerAwayTemp
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageSummerAwayTemp
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))
            ' Uses the same 5°C to 35°C half-degree scale as the winter away list, so a given code
            ' means the same temperature in both boxes.
            For i As Integer = 0 To 60
                .Rows.Add((5 + (i * 0.5)) & "°C", i)
            Next
        End With
        cmbThermoIotOptionsPageSummerAwayTemp.DataSource = Me.tbThermoIotOptionsPageSummerAwayTemp
        With cmbThermoIotOptionsPageTimeDisplayLedStandBy
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageTimeDisplayLedStandBy
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' The code is the index of the choice, not the shown number. Codes 0 to 3 happen to
            ' match their labels, but from row five on they diverge: "5" is 4, and "60" is 10.
            .Rows.Add("0", 0)
            .Rows.Add("1", 1)
            .Rows.Add("2", 2)
            .Rows.Add("3", 3)
            .Rows.Add("5", 4)
            .Rows.Add("10", 5)
            .Rows.Add("15", 6)
            .Rows.Add("20", 7)
            .Rows.Add("30", 8)
            .Rows.Add("45", 9)
            .Rows.Add("60", 10)
        End With
        cmbThermoIotOptionsPageTimeDisplayLedStandBy.DataSource = Me.tbThermoIotOptionsPageTimeDisplayLedStandBy
        With cmbThermoIotOptionsPageTimerManualTempMode
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageTimerManualTempMode
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Again, the code is the index and not the shown number: "5" is 0, "30" is 4 and "120"
            ' is 8.
            .Rows.Add("5", 0)
            .Rows.Add("10", 1)
            .Rows.Add("15", 2)
            .Rows.Add("20", 3)
            .Rows.Add("30", 4)
            .Rows.Add("45", 5)
            .Rows.Add("60", 6)
            .Rows.Add("90", 7)
            .Rows.Add("120", 8)
        End With
        cmbThermoIotOptionsPageTimerManualTempMode.DataSource = Me.tbThermoIotOptionsPageTimerManualTempMode
        With cmbThermoIotOptionsPageLocalLanguage
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageLocalLanguage
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' The on-device language code is 0 for ITA and 1 for ENG.
            .Rows.Add("ITA", 0)
            .Rows.Add("ENG", 1)
        End With
        cmbThermoIotOptionsPageLocalLanguage.DataSource = Me.tbThermoIotOptionsPageLocalLanguage
        With cmbThermoIotOptionsPageSyncroEnable
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageSyncroEnable
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            .Rows.Add("OFF", 0)
            .Rows.Add("ON", 1)
        End With
        cmbThermoIotOptionsPageSyncroEnable.DataSource = Me.tbThermoIotOptionsPageSyncroEnable
        With cmbThermoIotOptionsPageRidLum
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageRidLum
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Three choices labelled by text ids 785 to 787, with codes 0 to 2.
            .Rows.Add(frmMainMDI.getLanguageText(785, Languages.English), 0)
            .Rows.Add(frmMainMDI.getLanguageText(786, Languages.English), 1)
            .Rows.Add(frmMainMDI.getLanguageText(787, Languages.English), 2)
        End With
        cmbThermoIotOptionsPageRidLum.DataSource = Me.tbThermoIotOptionsPageRidLum
        With cmbThermoIotOptionsPageLedOff
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageLedOff
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Two choices labelled by text ids 788 and 789, with codes 0 and 1.
            .Rows.Add(frmMainMDI.getLanguageText(788, Languages.English), 0)
            .Rows.Add(frmMainMDI.getLanguageText(789, Languages.English), 1)
        End With
        cmbThermoIotOptionsPageLedOff.DataSource = Me.tbThermoIotOptionsPageLedOff
        With cmbThermoUmidityControAbil
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoUmidityControAbil
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' The humidity and hotel enable lists both use 0 for DISABLED and 1 for ENABLED.
            .Rows.Add("DISABLED", 0)
            .Rows.Add("ENABLED", 1)
        End With
        cmbThermoUmidityControAbil.DataSource = Me.tbThermoUmidityControAbil
        With cmbThermoHotelControAbil
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoHotelControAbil
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            .Rows.Add("DISABLED", 0)
            .Rows.Add("ENABLED", 1)
        End With
        cmbThermoHotelControAbil.DataSource = Me.tbThermoHotelControAbil
        With cmbThermoHotelLocalVariation
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoHotelLocalVariation
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' The code is one less than the allowed swing: "+- 1°C" is 0 and "+-5°C" is 4.
            .Rows.Add("+- 1°C", 0)
            .Rows.Add("+-2°C", 1)
            .Rows.Add("+-3°C", 2)
            .Rows.Add("+-4°C", 3)
            .Rows.Add("+-5°C", 4)
        End With
        cmbThermoHotelLocalVariation.DataSource = Me.tbThermoHotelLocalVariation
        With cmbDeumidityActuatorAddress
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbDeumidityActuatorAddress
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Addresses run from 1 to 239 and the code equals the address, so there is no entry
            ' with code 0. Hex gives uppercase digits with no padding: 10 shows as "0xA" and 239
            ' as "0xEF".
            For i As Integer = 1 To 239
                .Rows.Add("0x" & Hex(i), i)
            Next
        End With
        cmbDeumidityActuatorAddress.DataSource = Me.tbDeumidityActuatorAddress
        With cmbDeumidityActuatorType
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbDeumidityActuatorType
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' The actuator type code is 0 for "Generic" and 1 for the named model.
            .Rows.Add("Generic", 0)
            .Rows.Add("53ABRTH", 1)
        End With
        cmbDeumidityActuatorType.DataSource = Me.tbDeumidityActuatorType
        With cmbVentActuatorAddress
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbVentActuatorAddress
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Same 1 to 239 address range and hex labels as the dehumidifier actuator list.
            For i As Integer = 1 To 239
                .Rows.Add("0x" & Hex(i), i)
            Next
        End With
        cmbVentActuatorAddress.DataSource = Me.tbVentActuatorAddress
        With cmbVentActuatorDelay
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbVentActuatorDelay
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Codes 0 to 14 index a non-linear delay scale that starts in seconds and moves to
            ' minutes from code 7: code 3 is 5 s, code 7 is 1 min and code 14 is 20 min.
            .Rows.Add("1 sec", 0)
            .Rows.Add("2 sec", 1)
            .Rows.Add("3 sec", 2)
            .Rows.Add("5 sec", 3)
            .Rows.Add("10 sec", 4)
            .Rows.Add("20 sec", 5)
            .Rows.Add("30 sec", 6)
            .Rows.Add("1 min", 7)
            .Rows.Add("2 min", 8)
            .Rows.Add("3 min", 9)
            .Rows.Add("4 min", 10)
            .Rows.Add("5 min", 11)
            .Rows.Add("10 min", 12)
            .Rows.Add("15 min", 13)
            .Rows.Add("20 min", 14)
        End With
        cmbVentActuatorDelay.DataSource = Me.tbVentActuatorDelay
        With cmbWinterTempInterval
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbWinterTempInterval
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Rows are listed in temperature order, but the codes are not. The 15°C - 30°C range
            ' has code 0, the ranges below it have codes 1 to 10, and those above have codes 11 to
            ' 15. Selecting code 0 therefore picks the eleventh row, not the first. Every range
            ' spans 15 degrees.
            .Rows.Add("5°C - 20°C", 1)
            .Rows.Add("6°C - 21°C", 2)
            .Rows.Add("7°C - 22°C", 3)
            .Rows.Add("8°C - 23°C", 4)
            .Rows.Add("9°C - 24°C", 5)
            .Rows.Add("10°C - 25°C", 6)
            .Rows.Add("11°C - 26°C", 7)
            .Rows.Add("12°C - 27°C", 8)
            .Rows.Add("13°C - 28°C", 9)
            .Rows.Add("14°C - 29°C", 10)
            .Rows.Add("15°C - 30°C", 0)
            .Rows.Add("16°C - 31°C", 11)
            .Rows.Add("17°C - 32°C", 12)
            .Rows.Add("18°C - 33°C", 13)
            .Rows.Add("19°C - 34°C", 14)
            .Rows.Add("20°C - 35°C", 15)
        End With
        cmbWinterTempInterval.DataSource = Me.tbWinterTempInterval
        With cmbSummerTempInterval
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbSummerTempInterval
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Same ranges and same out-of-order codes as the winter interval list, with code 0
            ' mapped to 15°C - 30°C.
            .Rows.Add("5°C - 20°C", 1)
            .Rows.Add("6°C - 21°C", 2)
            .Rows.Add("7°C - 22°C", 3)
            .Rows.Add("8°C - 23°C", 4)
            .Rows.Add("9°C - 24°C", 5)
            .Rows.Add("10°C - 25°C", 6)
            .Rows.Add("11°C - 26°C", 7)
            .Rows.Add("12°C - 27°C", 8)
            .Rows.Add("13°C - 28°C", 9)
            .Rows.Add("14°C - 29°C", 10)
            .Rows.Add("15°C - 30°C", 0)
            .Rows.Add("16°C - 31°C", 11)
            .Rows.Add("17°C - 32°C", 12)
            .Rows.Add("18°C - 33°C", 13)
            .Rows.Add("19°C - 34°C", 14)
            .Rows.Add("20°C - 35°C", 15)
        End With
        cmbSummerTempInterval.DataSource = Me.tbSummerTempInterval
        With cmbThermoIotOptionsPageSetDay
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageSetDay
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' The shown day is one-based and the code is zero-based, so day 1 has code 0 and day
            ' 31 has code 30. The Integer label is converted when it is stored in the string
            ' column.
            For i As Integer = 0 To 30
                .Rows.Add((i + 1), i)
            Next
        End With
        cmbThermoIotOptionsPageSetDay.DataSource = Me.tbThermoIotOptionsPageSetDay
        With cmbThermoIotOptionsPageSetMonth
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageSetMonth
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Months follow the same offset as days: month 1 (January) has code 0 and month 12 has
            ' code 11.
            For i As Integer = 0 To 11
                .Rows.Add((i + 1), i)
            Next
        End With
        cmbThermoIotOptionsPageSetMonth.DataSource = Me.tbThermoIotOptionsPageSetMonth
        With cmbThermoIotOptionsPageSetYear
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageSetYear
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' A two-digit year, where the shown number and the code are the same (0 to 99).
            For I As Integer = 0 To 99
                .Rows.Add(I, I)
            Next
        End With
        cmbThermoIotOptionsPageSetYear.DataSource = Me.tbThermoIotOptionsPageSetYear
        With cmbThermoIotOptionsPageSetHour
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageSetHour
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Hours 0 to 23, where the label and the code match.
            For I As Integer = 0 To 23
                .Rows.Add(I, I)
            Next
        End With
        cmbThermoIotOptionsPageSetHour.DataSource = Me.tbThermoIotOptionsPageSetHour
        With cmbThermoIotOptionsPageSetMinute
            .DisplayMember = "Text"
            .ValueMember = "Value"
        End With
        With Me.tbThermoIotOptionsPageSetMinute
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            ' Minutes 0 to 59, where the label and the code match.
            For I As Integer = 0 To 59
                .Rows.Add(I, I)
            Next
        End With
        cmbThermoIotOptionsPageSetMinute.DataSource = Me.tbThermoIotOptionsPageSetMinute
        ' The seconds table gets the same 0 to 59 rows as the minutes table, with each label equal
        ' to its code.
        With Me.tbThermoIotOptionsPageSetSecond
            .Columns.Add("Text", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            For I As Integer = 0 To 59
                .Rows.Add(I, I)
            Next
        End With
    End Sub

End Class
