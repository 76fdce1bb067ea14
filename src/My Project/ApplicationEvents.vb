Namespace My

    Partial Friend Class MyApplication

        ' Under Mono the serial port never raises DataReceived by itself (stubs/SerialPortEvents.vb).
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            SerialPortEvents.Start()
        End Sub

    End Class

End Namespace
