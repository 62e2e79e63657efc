Public Class Form1Tests

    ' Opens Form1 as the program does with devices 1 and 2 configured, chooses a device in
    ' DeviceComboBox1, presses a button and returns what the boot printed.
    Private Shared Function ChooseAndPress(ByVal device As Integer, ByVal buttonName As String) As String
        Environment.SetEnvironmentVariable("ADWIN_DEVICES", "1,2")
        Using form As New ADwinDriverDemo.Form1()
            form.Show()
            CType(form.Controls.Find("DeviceComboBox1", True)(0), ComboBox).SelectedItem = device
            Dim output As New StringWriter()
            Dim standardOutput = Console.Out
            Console.SetOut(output)
            Try
                CType(form.Controls.Find(buttonName, True)(0), Button).PerformClick()
            Finally
                Console.SetOut(standardOutput)
            End Try
            Return output.ToString().Trim()
        End Using
    End Function

    <Fact>
    Public Sub UpperButtonBootsTheChosenDevice()
        Assert.Equal("Device 2 booted (T11)", ChooseAndPress(2, "Button1"))
    End Sub

    <Fact>
    Public Sub LowerButtonBootsDeviceOneWhateverIsChosen()
        Assert.Equal("Device 1 booted (T11)", ChooseAndPress(2, "Button2"))
    End Sub
End Class
