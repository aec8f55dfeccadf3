''' <summary>
''' Maximizes the form when it loads; any exception from doing so is caught and ignored.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception

        End Try
    End Sub

End Class
