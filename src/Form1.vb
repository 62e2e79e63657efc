Public Class Form1

    Private Sub DeviceComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviceComboBox1.SelectedIndexChanged
        ' Button1 boots whatever number this copies, so the selection must reach ADwinSystem1
        ' here; without it Button1 keeps the number ADwinSystem1 was created with.
        ADwinSystem1.DeviceNumber = Me.DeviceComboBox1.DeviceNumber
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Do not access DeviceNumber here
        'A change by changing the combobox will not be noticed

        Dim Start As ADwin.Driver.ProcessorType
        Start = ADwin.Driver.ProcessorType.T11   'T11 is used here, can be various if you have two different types

        Try
            ADwinSystem1.Boot(Start)    '<<<ADwinSystem1.DeviceNumber is choosen from the combobox

        Catch Exc As Exception
            MessageBox.Show(Exc.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A separate instance fixed to device 1, so the combobox selection never affects this
        ' button.
        Dim ADwinSystemHere As New ADwin.Driver.ADwinSystem(1)

        Dim Start As ADwin.Driver.ProcessorType
        Start = ADwin.Driver.ProcessorType.T11   'T11 is used here, can be various if you have two different types

        Try
            ADwinSystemHere.Boot(Start)
            '<<<DeviceNumber 1 is set in the Constructor
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub


End Class
