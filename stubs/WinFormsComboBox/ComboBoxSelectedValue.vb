' STAND-IN for the .NET Framework's ComboBox.SelectedValue setter, the base of the ComboBox that
' ComboBox.vb compiles into VALLATO. The .NET Framework finds the item through the list's own search,
' which converts the value to the type of the ValueMember column first (a Byte 1 finds the Integer 1
' and the String "1"); Mono compares the value with Object.Equals, which finds nothing when the
' types differ, and the combo is left with no selection. The value is converted here the same way.
Imports System.ComponentModel
Imports System.Globalization

Public Class ComboBoxSelectedValue
    Inherits System.Windows.Forms.ComboBox

    Public Shadows Property SelectedValue As Object
        Get
            Return MyBase.SelectedValue
        End Get
        Set(ByVal value As Object)
            If value IsNot Nothing AndAlso DataManager IsNot Nothing AndAlso ValueMember <> "" Then
                Dim column As PropertyDescriptor = DataManager.GetItemProperties().Find(ValueMember, True)
                If column IsNot Nothing AndAlso Not column.PropertyType.IsInstanceOfType(value) AndAlso TypeOf value Is IConvertible Then
                    Try
                        value = Convert.ChangeType(value, column.PropertyType, CultureInfo.InvariantCulture)
                    Catch ex As Exception When TypeOf ex Is InvalidCastException Or TypeOf ex Is OverflowException Or TypeOf ex Is FormatException
                    End Try
                End If
            End If
            MyBase.SelectedValue = value
        End Set
    End Property
End Class
