''' <summary>
''' Rescales the form's controls and fonts after each user drag-resize by passing itself to
''' ModResize when the drag starts and ends.
''' </summary>
Public Class Form3

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Form3_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
        ModResize.BeginResize(sender)
    End Sub

    Private Sub Form3_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        ' Uses the size saved at drag start to get the scale ratio.
        ModResize.EndResize(sender)
    End Sub
End Class
