''' <summary>
''' Number pad. The digits pressed build resultado, which the caller reads after OK.
''' </summary>
Public Class Frmcomensales
    ''' <summary>
    ''' Keeps its default 0 if the form closes without BtnAceptar.
    ''' </summary>
    Public resultado As Integer

    Private Sub Num_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num0.Click, Num1.Click, Num2.Click, Num3.Click, Num4.Click, Num5.Click, Num6.Click, Num7.Click, Num8.Click, Num9.Click
        Try
            ' Each digit button appends its caption, so 4 then 2 gives "42".
            TxtResultado.Text = TxtResultado.Text & CType(sender, Button).Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBorrar.Click
        TxtResultado.Text = ""
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Try
            ' Val gives 0 for empty text. Eleven nines overflow CInt, so the message shows and the
            ' form stays open.
            resultado = CInt(Val(TxtResultado.Text))
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
