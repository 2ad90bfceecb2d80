Option Strict On

Imports System.Threading
Imports System.ComponentModel
Imports System.Net.WebRequestMethods
Imports VALLATO.FileFirmware

Partial Public Class frm53ECO11W
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the form has no container-backed components, so it is
            ' checked first. When disposing is False, the components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form


    ''' <summary>
    ''' VB array bounds are upper indices, so (15) gives 16 slots, indexed 0 to 15.
    ''' </summary>
    Dim myIotEconomizerAdrBufferAppo(15) As Integer
    Dim myIotEconomizerTypeBufferAppo(15) As Integer
    ''' <summary>
    ''' (6) gives 7 slots, indexed 0 to 6, for this and the next four buffers.
    ''' </summary>
    Dim myIotEconomizerAdrAutoconsumoBufferAppo(6) As Integer
    Dim myIotEconomizerTypeAutoconsumoBufferAppo(6) As Integer
    Dim myIotEconomizerMinTimeOnAutoconsumoBufferAppo(6) As Integer
    ''' <summary>
    ''' Byte elements hold only 0 to 255, so wider Integer values need an explicit conversion under
    ''' Option Strict.
    ''' </summary>
    Dim myIotEconomizerAutoconsumoBufferAppo(6) As Byte
    Dim myIotEconomizerAutoconsumoProgramBufferAppo(6) As Byte


    ' frame to be sent
    Dim iotEconomizerAdrProgramFrame(24) As Byte                    'Trama di tipo DATASET TRE CANALI da inviare
    ''' <summary>
    ''' 25 bytes, indexed 0 to 24, the same length as the address program frame above.
    ''' </summary>
    Dim iotEconomizerNominalPowerProgramFrame(24) As Byte           'Trama di tipo DATASET TRE CANALI da inviare
    ''' <summary>
    ''' 15 bytes, indexed 0 to 14. The three request frames each have a different length: 15, 13 and
    ''' 14 bytes.
    ''' </summary>
    Dim iotEconomizerAdrInfoDataRequestFrame(14) As Byte           'Trama di tipo RICHIESTA INFO da inviare
    Dim iotEconomizerNominalPowerInfoDataRequestFrame(12) As Byte           'Trama di tipo RICHIESTA INFO da inviare
    Dim iotEconomizerAutoconsumoInfoDataRequestFrame(13) As Byte           'Trama di tipo RICHIESTA INFO da inviare
    ''' <summary>
    ''' 31 bytes, indexed 0 to 30.
    ''' </summary>
    Dim iotEconomizerAutoconsumoProgramFrame(30) As Byte    'Trama di tipo DATASET SEI ELEMENTI da inviare


    ' variabile di OverFlow del Timer
    Dim timerOverflow As Integer = 80               'Tempo in centesimi di secondo per considerare lo scadere del Timer di ricezione
    ' variabili di tipo DataTable TRE CANALI
    Dim tb1 As New DataTable                'Tabella di appoggio Canale DUE INGRESSI
    ''' <summary>
    ''' Each table is its own instance. If two ComboBoxes on one form were bound to the same
    ''' DataTable, they would share a CurrencyManager and change selection together.
    ''' </summary>
    Dim tb2 As New DataTable
    Dim tb3 As New DataTable
    Dim tb4 As New DataTable
    Dim tb5 As New DataTable
    Dim tb6 As New DataTable
    Dim tb7 As New DataTable
    Dim tb8 As New DataTable
    Dim tb9 As New DataTable
    Dim tb10 As New DataTable
    Dim tb11 As New DataTable
    Dim tb12 As New DataTable
    Dim tb13 As New DataTable
    Dim tb14 As New DataTable
    Dim tb15 As New DataTable
    ''' <summary>
    ''' The Pow and Typ sets run from 1 to 12, while the PowTri and TypTri sets run from 1 to 15.
    ''' </summary>
    Dim tb1Pow As New DataTable             'Tabella di appoggio Canale UN INGRESSO
    Dim tb2Pow As New DataTable
    Dim tb3Pow As New DataTable
    Dim tb4Pow As New DataTable
    Dim tb5Pow As New DataTable
    Dim tb6Pow As New DataTable
    Dim tb7Pow As New DataTable
    Dim tb8Pow As New DataTable
    Dim tb9Pow As New DataTable
    Dim tb10Pow As New DataTable
    Dim tb11Pow As New DataTable
    Dim tb12Pow As New DataTable
    Dim tb1PowTri As New DataTable             'Tabella di appoggio Canale UN INGRESSO
    Dim tb2PowTri As New DataTable
    Dim tb3PowTri As New DataTable
    Dim tb4PowTri As New DataTable
    Dim tb5PowTri As New DataTable
    Dim tb6PowTri As New DataTable
    Dim tb7PowTri As New DataTable
    Dim tb8PowTri As New DataTable
    Dim tb9PowTri As New DataTable
    Dim tb10PowTri As New DataTable
    Dim tb11PowTri As New DataTable
    Dim tb12PowTri As New DataTable
    Dim tb13PowTri As New DataTable
    Dim tb14PowTri As New DataTable
    Dim tb15PowTri As New DataTable
    Dim tb1Typ As New DataTable             'Tabella di appoggio Canale UN INGRESSO
    Dim tb2Typ As New DataTable
    Dim tb3Typ As New DataTable
    Dim tb4Typ As New DataTable
    Dim tb5Typ As New DataTable
    Dim tb6Typ As New DataTable
    Dim tb7Typ As New DataTable
    Dim tb8Typ As New DataTable
    Dim tb9Typ As New DataTable
    Dim tb10Typ As New DataTable
    Dim tb11Typ As New DataTable
    Dim tb12Typ As New DataTable
    Dim tb1TypTri As New DataTable             'Tabella di appoggio Canale UN INGRESSO
    Dim tb2TypTri As New DataTable
    Dim tb3TypTri As New DataTable
    Dim tb4TypTri As New DataTable
    Dim tb5TypTri As New DataTable
    Dim tb6TypTri As New DataTable
    Dim tb7TypTri As New DataTable
    Dim tb8TypTri As New DataTable
    Dim tb9TypTri As New DataTable
    Dim tb10TypTri As New DataTable
    Dim tb11TypTri As New DataTable
    Dim tb12TypTri As New DataTable
    Dim tb13TypTri As New DataTable
    Dim tb14TypTri As New DataTable
    Dim tb15TypTri As New DataTable

    ' variabili di tipo DataTable MONOFASE
    Dim tb1a As New DataTable             'Tabella di appoggio Canale UN INGRESSO
    ''' <summary>
    ''' Each set in this group has six tables, numbered 1 to 6.
    ''' </summary>
    Dim tb2a As New DataTable
    Dim tb3a As New DataTable
    Dim tb4a As New DataTable
    Dim tb5a As New DataTable
    Dim tb6a As New DataTable
    Dim tb1Powa As New DataTable             'Tabella di appoggio Canale UN INGRESSO
    Dim tb2Powa As New DataTable
    Dim tb3Powa As New DataTable
    Dim tb4Powa As New DataTable
    Dim tb5Powa As New DataTable
    Dim tb6Powa As New DataTable
    Dim tb1Typa As New DataTable             'Tabella di appoggio Canale UN INGRESSO
    Dim tb2Typa As New DataTable
    Dim tb3Typa As New DataTable
    Dim tb4Typa As New DataTable
    Dim tb5Typa As New DataTable
    Dim tb6Typa As New DataTable
    Dim tb1TypaTri As New DataTable             'Tabella di appoggio Canale UN INGRESSO
    Dim tb2TypaTri As New DataTable
    Dim tb3TypaTri As New DataTable
    Dim tb4TypaTri As New DataTable
    Dim tb5TypaTri As New DataTable
    Dim tb6TypaTri As New DataTable

    ' variabili di tipo DataTable MONOFASE per sei canali che con autoconsumo deve fare cose diverse
    Dim tb1TypTime As New DataTable             'Tabella di appoggio Canale DUE INGRESSI
    Dim tb2TypTime As New DataTable             'Tabella di appoggio Canale DUE INGRESSI
    Dim tb3TypTime As New DataTable             'Tabella di appoggio Canale DUE INGRESSI
    Dim tb4TypTime As New DataTable             'Tabella di appoggio Canale DUE INGRESSI
    Dim tb5TypTime As New DataTable             'Tabella di appoggio Canale DUE INGRESSI
    Dim tb6TypTime As New DataTable

    ' array di ComboBox dell'Economizer tre ingressi
    Dim myIotEconomizerAdrComboboxCollection As New List(Of ComboBox)
    ''' <summary>
    ''' These lists start empty, so reading an index before the ComboBoxes are added throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Dim myIotEconomizzerNominalPowerComboboxCollection As New List(Of ComboBox)
    Dim myIotEconomizzerTypeComboboxCollection As New List(Of ComboBox)
    Dim myIotEconomizzerNominalPowerTriComboboxCollection As New List(Of ComboBox)
    Dim myIotEconomizzerTypeTriComboboxCollection As New List(Of ComboBox)

    ' array di ComboBox dell'Autoconsumo
    Dim myIotEconomizerAdrAutoconsumoComboboxCollection As New List(Of ComboBox)
    ''' <summary>
    ''' These lists also start empty and must be filled before they are indexed.
    ''' </summary>
    Dim myIotEconomizzerNominalPowerAutoconsumoComboboxCollection As New List(Of ComboBox)
    Dim myIotEconomizzerTypeAutoconsumoComboboxCollection As New List(Of ComboBox)
    Dim myIotEconomizzerMinTimeAutoconsumoComboboxCollection As New List(Of ComboBox)
    Dim myIotEconomizzerTypeAutoconsumoTriComboboxCollection As New List(Of ComboBox)


End Class
