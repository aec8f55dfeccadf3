' Form for adding a customer: Enter or the accept button takes the number GetMaxNumCliente
' returns, adds one, and passes it with the text box values to AsignarCliente; the form closes
' only when that call returns 1.
Imports MySql.Data.MySqlClient
Imports Ayuda
Public Class Cliente
    Dim Cdatos As New Datos
    Public Numcli As Integer
    Public NomCli As String
    Public r As Integer

    Private Sub Cliente_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.Enter
                    ProcAceptar()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form see key presses before the focused control does, so Enter in
        ' any text box reaches Cliente_KeyDown and saves.
        Me.KeyPreview = True
    End Sub

    Private Sub BtnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles BtnAceptar.Click
        Try
            Call ProcAceptar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ProcAceptar()
        ' Numcli keeps the value before the increment: if 41 is returned, the customer is saved as
        ' 42 while Numcli stays 41.
        Numcli = Cdatos.GetMaxNumCliente
        NomCli = TxtNomCli.Text
        r = Cdatos.AsignarCliente(Numcli + 1, TxtNomCli.Text, TxtDirCli.Text, TxtLocCli.Text, TxtProCli.Text, TxtCPoCli.Text, TxtNifCli.Text, _
                               TxtTelCli.Text, TxtFaxCli.Text, TxtMaiCli.Text)
        If r = 1 Then
            Me.Close()
        Else
            MsgBox("Ha fallado el alta de cliente. Inténtelo de nuevo")
        End If
    End Sub

    Private Sub BtnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles BtnCancelar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
