''' <summary>
''' Form class with no fields, methods or event handlers.
''' </summary>
Public Class Frmfichaprod

End Class
