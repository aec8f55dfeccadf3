''' <summary>
''' Compares sales and purchases between the two dates picked in the calendar combos.
''' </summary>
Public Class FrmVentasCompras
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub FrmVentasCompras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            StartPosition = FormStartPosition.CenterParent
        Catch ex As Exception
            ' Any error while loading is shown to the user instead of aborting the form.
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
