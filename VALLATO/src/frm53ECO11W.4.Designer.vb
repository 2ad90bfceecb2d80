Partial Class frm53ECO11W
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmb53ECO11WType2Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WPow2Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WPow3Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WPow4Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WPow5Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WPow6Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WMinTime2Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WMinTime3Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WMinTime4Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WMinTime5Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WMinTime6Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WAdr2Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmb53ECO11WAdr3Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WAdr4Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WAdr5Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmb53ECO11WAdr6Autoconsumo As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
End Class
