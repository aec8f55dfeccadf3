''' <summary>
''' Handles its own Load event with an empty handler, so loading runs no added code.
''' </summary>
Public Class FrmReport

    Private Sub FrmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
