' Stand-in for the camera class that Cad_Motorista declares (Dim myCam As iCam) and never uses:
' a device, not rebuilt here.
Public Class iCam
End Class
