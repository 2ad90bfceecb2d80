' Designer-generated half of a Windows Forms window that declares its child controls and the state
' its event code works with. The controls are sixteen lblP labels, thirty-two txtP text boxes,
' mode picture boxes, check boxes, a progress bar, a timer and a tooltip. The constructor must run
' InitializeComponent before any control field is touched. Dispose releases the shared components
' container and then the base form. The private fields after the controls hold the
' received-message flag and text, a stopwatch, keyed collections, toggle and status arrays with
' their indexes, and a timeout constant.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Until InitializeComponent runs, every WithEvents control field is still Nothing, so code in
    ''' the constructor that uses a control has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form's Dispose still runs even if disposing the
        ' component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then. The components container can also be Nothing when no
            ' component on the form needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a control to one attaches any handlers
    ''' declared with Handles on it, and assigning a new control detaches them from the old one.
    ''' </summary>
    Friend WithEvents lblP16 As System.Windows.Forms.Label
    Friend WithEvents lblP15 As System.Windows.Forms.Label
    Friend WithEvents lblP14 As System.Windows.Forms.Label
    Friend WithEvents lblP13 As System.Windows.Forms.Label
    Friend WithEvents lblP12 As System.Windows.Forms.Label
    Friend WithEvents lblP11 As System.Windows.Forms.Label
    Friend WithEvents lblP10 As System.Windows.Forms.Label
    Friend WithEvents lblP9 As System.Windows.Forms.Label
    Friend WithEvents lblP8 As System.Windows.Forms.Label
    Friend WithEvents lblP7 As System.Windows.Forms.Label
    Friend WithEvents lblP6 As System.Windows.Forms.Label
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents lblP4 As System.Windows.Forms.Label
    Friend WithEvents lblP3 As System.Windows.Forms.Label
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents txtP16 As System.Windows.Forms.TextBox
    Friend WithEvents txtP15 As System.Windows.Forms.TextBox
    Friend WithEvents txtP14 As System.Windows.Forms.TextBox
    Friend WithEvents txtP13 As System.Windows.Forms.TextBox
    Friend WithEvents txtP12 As System.Windows.Forms.TextBox
    Friend WithEvents txtP11 As System.Windows.Forms.TextBox
    Friend WithEvents txtP10 As System.Windows.Forms.TextBox
    Friend WithEvents txtP9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP32 As System.Windows.Forms.TextBox
    Friend WithEvents txtP31 As System.Windows.Forms.TextBox
    Friend WithEvents txtP30 As System.Windows.Forms.TextBox
    Friend WithEvents txtP29 As System.Windows.Forms.TextBox
    Friend WithEvents txtP28 As System.Windows.Forms.TextBox
    Friend WithEvents txtP27 As System.Windows.Forms.TextBox
    Friend WithEvents txtP26 As System.Windows.Forms.TextBox
    Friend WithEvents txtP25 As System.Windows.Forms.TextBox
    Friend WithEvents txtP24 As System.Windows.Forms.TextBox
    Friend WithEvents txtP23 As System.Windows.Forms.TextBox
    Friend WithEvents txtP22 As System.Windows.Forms.TextBox
    Friend WithEvents txtP21 As System.Windows.Forms.TextBox
    Friend WithEvents txtP20 As System.Windows.Forms.TextBox
    Friend WithEvents txtP19 As System.Windows.Forms.TextBox
    Friend WithEvents txtP18 As System.Windows.Forms.TextBox
    Friend WithEvents txtP17 As System.Windows.Forms.TextBox
    Friend WithEvents pMode32 As System.Windows.Forms.PictureBox
    Friend WithEvents pMode31 As System.Windows.Forms.PictureBox
    Friend WithEvents pMode30 As System.Windows.Forms.PictureBox
    Friend WithEvents pMode29 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents pbarWait As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblIRadd As System.Windows.Forms.Label
    Friend WithEvents lblIRbtn As System.Windows.Forms.Label
    Friend WithEvents lblIRtgl As System.Windows.Forms.Label
    Friend WithEvents pboxIR As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update the labels and
    ''' picture boxes directly without marshalling.
    ''' </summary>
    Friend WithEvents tmrLed As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tooltip As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Fields declared with Private or Dim at class level are visible only inside frmRemote, across
    ''' all parts of the partial class.
    ''' </summary>
    Private msgArrived As Boolean = False
    Private rcvdMsg As String
    ''' <summary>
    ''' A new Stopwatch starts stopped with zero elapsed time, so it has to be started or restarted
    ''' before its elapsed time means anything.
    ''' </summary>
    Private tmr As New Stopwatch
    Private bNextMsg As Boolean = False
    ''' <summary>
    ''' VB Collection objects are 1-based. Adding an item under a key that already exists throws an
    ''' ArgumentException, so keys must be unique within each collection.
    ''' </summary>
    Dim aBtnLabel As New Collection
    Dim aMsgString As New Collection
    Dim aBtnCode As New Collection
    Dim aImgMode As New Collection
    Dim aWrite As New Collection
    Private bToggle0 As Boolean = False
    Private bToggle1 As Boolean = False
    Private count As Integer = 0
    ''' <summary>
    ''' In VB the 2 is the upper bound, not the length, so each of these arrays has three elements,
    ''' indexes 0 to 2, all starting as Nothing.
    ''' </summary>
    Dim dStatus(2) As String
    Dim dToggle(2) As String
    Dim dField As String
    ''' <summary>
    ''' Both indexes start at 1, which lies inside the 0 to 2 range of dToggle and dStatus.
    ''' </summary>
    Dim iToggle As Integer = 1
    Dim iStatus As Integer = 1
    ''' <summary>
    ''' As a Const, the value is fixed at compile time and is copied into each place it is used, so
    ''' it cannot be changed at run time.
    ''' </summary>
    Private Const TIMEOUT As Integer = 3000

End Class
