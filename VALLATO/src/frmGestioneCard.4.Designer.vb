Partial Class frmGestioneCard
    Inherits System.Windows.Forms.Form

    Friend WithEvents datePkrAreaComS7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAreaComCR8 As System.Windows.Forms.TextBox
    Friend WithEvents lblAreaComPay8 As System.Windows.Forms.Label
    Friend WithEvents datePkrAreaComS8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpMasterCard As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPlant As System.Windows.Forms.TextBox
    Friend WithEvents lblPlantCode As System.Windows.Forms.Label
    Friend WithEvents grpGuest As System.Windows.Forms.GroupBox
    Friend WithEvents txtRoomNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtFloorNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtSubPlantNumber As System.Windows.Forms.TextBox
    Friend WithEvents LabelRoomNumber As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GrpGuestCommonArea As System.Windows.Forms.GroupBox
    Friend WithEvents chkAreeComGuest8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAreeComGuest9 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom08 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom07 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom05 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom06 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom03 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom04 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceRoom12 As System.Windows.Forms.CheckBox

End Class
