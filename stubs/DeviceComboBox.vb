' Stand-in for the device maker's control library (ADwin.ADtools): a combobox of the device
' numbers that the device stand-in (ADwinSystem.vb) has configured, none selected at first.
Namespace Global.ADwin.ADtools

    Public Class DeviceComboBox
        Inherits System.Windows.Forms.ComboBox

        Public Sub New()
            Me.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            For Each number In ADwin.Driver.ADwinSystem.ConfiguredDevices()
                Me.Items.Add(number)
            Next
        End Sub

        Public ReadOnly Property DeviceNumber As Integer
            Get
                Return CInt(Me.SelectedItem)
            End Get
        End Property
    End Class
End Namespace
