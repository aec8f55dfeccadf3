''' <summary>
''' Lists the suspended sales, the first one chosen. ret is True when one was taken; it is the grid's
''' active row.
''' </summary>
Public Class FrmSuspensos
    Public ret As Boolean = False

    Private Sub FrmSuspensos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UltraGrid1.Rows.Count > 0 Then UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
    End Sub

    Private Sub Aceptar()
        If UltraGrid1.ActiveRow IsNot Nothing Then
            ret = True
            Me.Close()
        End If
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Try
            Aceptar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UltraGrid1_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles UltraGrid1.DoubleClickRow
        Try
            Aceptar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub
End Class
