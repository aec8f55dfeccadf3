''' <summary>
''' Declares the class with an empty body that adds no fields, methods or behavior.
''' </summary>
Public Class FrmSalonNew

End Class
