<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMessages
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing check keeps managed objects from being touched when called from the
        ' finalizer. The Nothing check covers forms whose designer never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in both the disposing and finalizer paths so the form's own handle and
        ' controls are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblMsg2 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblMsgCode1 As System.Windows.Forms.Label
    Friend WithEvents btnCloseLegMsg As System.Windows.Forms.Button
    Friend WithEvents lblMsgCode10 As System.Windows.Forms.Label
    Friend WithEvents lblMsg10 As System.Windows.Forms.Label
    Friend WithEvents lblMsgCode2 As System.Windows.Forms.Label
    Friend WithEvents lblMsg15 As System.Windows.Forms.Label
    Friend WithEvents lblMsgCode15 As System.Windows.Forms.Label
    Friend WithEvents lblMsg14 As System.Windows.Forms.Label
    Friend WithEvents lblMsgCode14 As System.Windows.Forms.Label

    ''' <summary>
    ''' In VB.NET one As clause types every name in the list, so minPosW and maxPosW are both Point,
    ''' and minDimW and maxDimW below are both Size.
    ''' </summary>
    Dim minPosW, maxPosW As Point
    Dim minDimW, maxDimW As Size

    ''' <summary>
    ''' One counter for each sender address 0-255. Each element is a 64-bit Long.
    ''' </summary>
    Public MsgCount(255) As Long                          'Dichiaro un array che conterra' il conteggio dei messaggi
    ''' <summary>
    ''' As a form-level field it is shared by every method that loops with it and keeps its last
    ''' value between calls. Two loops using it at once, such as one nested in another or one run
    ''' from a timer tick, would overwrite each other's counter.
    ''' </summary>
    Dim iLoop As Integer                                'Variabile di loop

    ''' <summary>
    ''' This starts False until code sets it.
    ''' </summary>
    Public bSequenceStart As Boolean

    'Variabili di controllo
    Dim flagLgOpenFromFltSend As Boolean          'Flag utilizzato per la apertura della lg dal copntrollo fltSend (doppio click)
    Dim flagLgOpenFromFltDest As Boolean          'Flag utilizzato per la apertura della lg dal copntrollo fltDest (doppio click)

    ''' <summary>
    ''' This starts as an empty string rather than Nothing, so string members can be called on it
    ''' before any message is selected.
    ''' </summary>
    Public selectedMsg As String = ""

    ''' <summary>
    ''' InitializeComponent must run before any other code here, because assigning each WithEvents
    ''' field is what connects its Handles procedures.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
