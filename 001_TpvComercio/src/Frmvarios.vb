''' <summary>
''' Article typed by hand. The caller reads l_concepto, l_precio and l_iva only when l_ok is True.
''' </summary>
Public Class Frmvarios
    Public l_ok As Boolean = False
    Public l_concepto As String = ""
    Public l_precio As String = ""
    Public l_iva As Integer

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Try
            l_iva = CInt(TxtIva.Text)
            l_concepto = TxtConcepto.Text
            l_precio = TxtPrecio.Text
            l_ok = True
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub
End Class
