''' <summary>
''' Maximizes this form when it loads, and discards any exception thrown while setting its window
''' state.
''' </summary>
Public Class FormRep
    Private Sub FormRep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
        End Try
    End Sub
End Class
