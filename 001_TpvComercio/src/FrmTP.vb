''' <summary>
''' A form class declared with no members or handlers.
''' </summary>
Public Class FrmTP

End Class
