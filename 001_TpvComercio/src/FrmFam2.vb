''' <summary>
''' Registers product families one at a time. On load it selects the first combo entry, and INICIAR
''' fills the code and order fields with the service's maxima plus one. ProcAceptar sends the code,
''' description, image path, order and combo text to Ws.AsignarFamilia. A result of 1 clears the
''' fields for the next family. Every handler shows any exception in a message box.
''' </summary>
Public Class FrmFam2
    Dim Ws As New ClassDatos.Service
    Dim r As Integer = 0

    Private Sub FrmFam2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With an empty ComboBox1 this throws, so the message is shown and INICIAR is skipped.
            ComboBox1.SelectedIndex = 0
            INICIAR()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub INICIAR()
        ' El código propuesto es el mayor Id más uno y el orden, el mayor orden más uno.
        TxtCodFam.Text = Ws.GetMaxNumFam + 1
        TxtDesFam.Text = ""
        TxtImg.Text = ""
        TxtHoja.Text = Ws.GetMaxOrdFam + 1
        TxtDesFam.Select()
    End Sub

    Private Sub ProcAceptar()
        If TxtCodFam.Text <> "" Then
            If TxtHoja.Text = "" Then
                ' An empty order becomes 0 so CInt below does not throw; other non-numeric text
                ' still throws, and Button2_Click shows the message.
                TxtHoja.Text = 0
            End If

            r = Ws.AsignarFamilia(TxtCodFam.Text, TxtDesFam.Text, TxtImg.Text, CInt(TxtHoja.Text), ComboBox1.Text)

            ' El formulario queda listo para dar de alta la siguiente familia.
            If r = 1 Then
                INICIAR()
                r = 0
            Else
                MsgBox("Ha fallado el alta de FAMILIA. Inténtelo de nuevo")
            End If
        Else
            MsgBox("El campo CÓDIGO está vacío")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ProcAceptar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim Openfile As New OpenFileDialog()
            Openfile.InitialDirectory = "c:\imagenes"
            Openfile.Filter = "Archivos de imagen (*.jpg)|*.jpg|Todos los archivos (*.*)|*.*"
            If Openfile.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                ' The full path is kept and sent as is to AsignarFamilia.
                TxtImg.Text = Openfile.FileName
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
