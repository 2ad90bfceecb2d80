' Windows Forms partial class for a reader options page. It creates one empty DataTable per
' setting: inputs, card presence, bell or card extracted, and message on or off, each paired with
' relay or RemCom targets, plus six delay tables. It also holds fixed-size byte buffers for a
' command frame and a data-request frame, flags for awaiting an ack or a data response, and
' timeout counters. Two delegates are bound to the routines that show and hide the extended
' matrix.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field initializer creates its own DataTable, and these run before the constructor body
    ''' calls InitializeComponent.
    ''' </summary>
    Dim tbInput1Rel1 As New DataTable
    Dim tbInput1Rel2 As New DataTable
    Dim tbInput2Rel1 As New DataTable
    Dim tbInput2Rel2 As New DataTable
    Dim tbCardPresenceRel1 As New DataTable
    Dim tbCardPresenceRel2 As New DataTable
    Dim tbCardPresenceRemCom1 As New DataTable
    Dim tbCardPresenceRemCom2 As New DataTable
    Dim tbBellOrCardExtracteDRel1 As New DataTable
    Dim tbBellOrCardExtracteDRel2 As New DataTable
    Dim tbBellOrCardExtracteDRemCom1 As New DataTable
    Dim tbBellOrCardExtracteDRemCom2 As New DataTable
    Dim tbInput1RemCom1 As New DataTable
    Dim tbInput1RemCom2 As New DataTable
    Dim tbInput2RemCom1 As New DataTable
    Dim tbInput2RemCom2 As New DataTable
    Dim tbMsgOnRel1 As New DataTable
    Dim tbMsgOnRel2 As New DataTable
    Dim tbMsgOnRemCom1 As New DataTable
    Dim tbMsgOnRemCom2 As New DataTable
    Dim tbMsgOffRel1 As New DataTable
    Dim tbMsgOffRel2 As New DataTable
    Dim tbMsgOffRemCom1 As New DataTable
    Dim tbMsgOffRemCom2 As New DataTable
    Dim tbCartaPresenteDelay As New DataTable
    Dim tbCampanelloDelay As New DataTable
    Dim tbOspitePresAveOnDelay As New DataTable
    Dim tbOspitePresAveOffDelay As New DataTable
    Dim tbOspitePresIn1Delay As New DataTable
    Dim tbOspitePresIn2Delay As New DataTable

    ''' <summary>
    ''' A VB array bound is the last index, so this holds 23 bytes (0..22) and the request frame
    ''' below holds 14.
    ''' </summary>
    Dim readerOptionsPageCommandFrame(22) As System.Byte
    Dim readerOptionsPageDataRequestFrame(13) As System.Byte

    Private readerOptionsPageAckWaitingFlag As Boolean = False
    Private readerOptionsPageDataResponseWaitingFlag As Boolean = False

    ''' <summary>
    ''' timeoutCounter starts at 0, and timerOverflow is fixed at 40.
    ''' </summary>
    Private timerOverflow As Integer = 40
    Private timeoutCounter As Integer

    Private extendedMatrix As Boolean = False
    Private extendedMatrixVisible_Delegate As New extendedMatrixVisible(AddressOf _extendedMatrixVisible)
    Private extendedMatrixInvisible_Delegate As New extendedMatrixInvisible(AddressOf _extendedMatrixInvisible)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets base disposal run even if disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
