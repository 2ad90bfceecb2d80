' Declares the state of a Windows Forms form: designer-created check boxes, labels, masked text
' boxes, a picture box and a button, plus empty ArrayList collections, a 17-slot string array and
' single-control reference fields. Its constructor builds the form's designed controls, and
' importing Color lets colour names be written unqualified.
Imports System.Drawing.Color

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGestioneCard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in this class attach event handlers to these controls
    ''' and lets other code in the assembly reach them. Assigning a new control to one of these
    ''' fields moves its handlers to that new control.
    ''' </summary>
    Friend WithEvents chkServiceRoom01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom09 As System.Windows.Forms.CheckBox
    Friend WithEvents serviceRoomsAllowed As System.Windows.Forms.Label
    Friend WithEvents chkAreeComService08 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService07 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService05 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService06 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService03 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService04 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComService09 As System.Windows.Forms.CheckBox
    Friend WithEvents lblCommonAreasAllowed As System.Windows.Forms.Label
    Friend WithEvents grpPayAreaCom As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Declared as a MaskedTextBox, so its value is read as masked text, not as a DateTime.
    ''' </summary>
    Friend WithEvents datePkrEndT As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblCardProgrammingStatus As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents imgCardPresenceStatus As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox

    'Private variables

    'PER GESTIONARE L'ARRAY LIST
    Private chkSubPlant As New ArrayList
    ''' <summary>
    ''' Each ArrayList is created with the form and starts empty. Items are stored as Object, so
    ''' reading one back needs a cast to its control type.
    ''' </summary>
    Private imgCardColl As New ArrayList
    Private chkServiceRoomHig As New ArrayList
    Private chkServiceRoomLow As New ArrayList
    Private txtCardColl As New ArrayList
    Private chkZoneLow As New ArrayList
    Private chkZoneHig As New ArrayList
    Private chkRefAbil As New ArrayList
    Private chkAreeComGuestLow As New ArrayList
    Private chkAreeComGuestHig As New ArrayList
    Private chkAreeComServiceLow As New ArrayList
    Private chkAreeComServiceHig As New ArrayList
    Private chkAreeCom As New ArrayList
    Private lblAreaComPayS As New ArrayList
    Private chkAreaComPayS As New ArrayList
    Private pkrAreaComPayS As New ArrayList
    Private txtAreaComPayS As New ArrayList

    ''' <summary>
    ''' An upper bound of 16 gives 17 slots, indices 0 through 16, each Nothing until assigned.
    ''' </summary>
    Private cardType(16) As String

    ''' <summary>
    ''' Each of these fields holds one control reference at a time and is Nothing until assigned.
    ''' </summary>
    Private chk As System.Windows.Forms.CheckBox
    Private txt As System.Windows.Forms.TextBox
    Private lbl As System.Windows.Forms.Label
    Private pkr As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Point is a structure, so pos starts at (0, 0) rather than Nothing.
    ''' </summary>
    Private pos As System.Drawing.Point

    ''' <summary>
    ''' Field initializers run before this body, so every list above already exists when
    ''' InitializeComponent creates and lays out the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
