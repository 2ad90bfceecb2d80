' STAND-IN for System.Windows.Forms.ComboBox, compiled into VALLATO from this source: the framework's
' ComboBox with the .NET Framework's SelectedValue lookup (ComboBoxSelectedValue.vb, in the library
' beside it), which Mono's lacks.
Namespace Global.System.Windows.Forms

    Public Class ComboBox
        Inherits Global.WinFormsComboBox.ComboBoxSelectedValue
    End Class

End Namespace
