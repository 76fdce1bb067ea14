' Mono-only piece of the scale stand-in: Mono's SerialPort never raises DataReceived (its internal
' OnDataReceived exists, but nothing calls it). Once started by the program's start code, it raises
' that event for every open port of the open forms that has bytes waiting; off Mono it does nothing.
Imports System.IO.Ports
Imports System.Reflection

Public Module SerialPortEvents
    Private WithEvents Relogio As Timer
    Private ReadOnly Dispara As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived",
        BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)

    Public Sub Start()
        If Type.GetType("Mono.Runtime") Is Nothing OrElse Dispara Is Nothing OrElse Relogio IsNot Nothing Then Return
        Relogio = New Timer With {.Interval = 100}
        Relogio.Start()
    End Sub

    Private Sub Relogio_Tick(sender As Object, e As EventArgs) Handles Relogio.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            For Each field As FieldInfo In form.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
                Dim port As SerialPort = TryCast(field.GetValue(form), SerialPort)
                If port IsNot Nothing AndAlso port.IsOpen AndAlso port.BytesToRead > 0 Then
                    Dispara.Invoke(port, {Activator.CreateInstance(GetType(SerialDataReceivedEventArgs),
                        BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {SerialData.Chars}, Nothing)})
                End If
            Next
        Next
    End Sub
End Module
