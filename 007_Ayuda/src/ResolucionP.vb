''' <summary>
''' Stand-in: changing the display mode is a matter of the device (the screen and its driver).
''' SetResolution takes the width and height asked for and leaves the screen as it is.
''' </summary>
Public Class ResolucionP

    Public Sub SetResolution(ByVal ancho As Integer, ByVal alto As Integer)
    End Sub

End Class
