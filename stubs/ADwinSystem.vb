' Stand-in for the device maker's .NET driver (ADwin.Driver) and for the device itself.
' The configured devices are the numbers in the environment variable ADWIN_DEVICES,
' comma-separated (e.g. "1,2"); unset or empty means none.
Namespace Global.ADwin.Driver

    Public Enum ProcessorType
        T11
    End Enum

    Public Class ADwinSystem
        Inherits System.ComponentModel.Component

        Public Property DeviceNumber As Integer

        Public Sub New()
            Me.New(1)
        End Sub

        Public Sub New(ByVal deviceNumber As Integer)
            Me.DeviceNumber = deviceNumber
        End Sub

        Public Sub Boot(ByVal processor As ProcessorType)
            If Array.IndexOf(ConfiguredDevices(), DeviceNumber) < 0 Then
                Throw New Exception("Device " & DeviceNumber & " is not configured, so it cannot boot.")
            End If
            Console.WriteLine("Device " & DeviceNumber & " booted (" & processor.ToString() & ")")
        End Sub

        Friend Shared Function ConfiguredDevices() As Integer()
            Dim devices = If(Environment.GetEnvironmentVariable("ADWIN_DEVICES"), "")
            Return Array.ConvertAll(devices.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries),
                                    Function(number) Integer.Parse(number.Trim()))
        End Function
    End Class
End Namespace
