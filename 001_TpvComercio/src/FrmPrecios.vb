''' <summary>
''' Declares a form with no fields, methods or event handlers.
''' </summary>
Public Class FrmPrecios

End Class
