Public Class Retirada
    Public TotalTicket As Double
    ''' <summary>
    ''' Next free slot in Cant for a typed keypad entry; CantidadesNum advances it and only
    ''' SetEntrega puts it back to zero.
    ''' </summary>
    Public IndexNum As Integer = 0
    ''' <summary>
    ''' Buffer of keypad entries (digits and the comma) with indices 0 to 10, so it holds up to 11
    ''' entries before SetEntrega turns them into an amount.
    ''' </summary>
    Private Cant(10) As Object
    ''' <summary>
    ''' Stays False unless ProcAceptar runs, so after the form closes it tells an accepted
    ''' withdrawal from a cancel or close.
    ''' </summary>
    Public ret As Boolean
    ''' <summary>
    ''' Running total of withdrawals: the load handler shows it and ProcAceptar adds the accepted
    ''' amount to it, so it must be set before the form loads for the display to match.
    ''' </summary>
    Public Acumulado As Double
    ''' <summary>
    ''' Amount accepted by the latest ProcAceptar call, left here to be read after the form closes.
    ''' </summary>
    Public SalidaActual As Double
    Private C_Datos As New Ayuda.Datos
    Private Ctr As Boolean
#Region " Control de Teclas "
    ''' <summary>
    ''' Control del acceso directo a tecla de pantalla
    ''' </summary>
    ''' <param name="sender">tecla</param>
    ''' <param name="e"></param>
    Private Sub Retirada_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Atajo is reused further down for the Enter check, which runs for every key whatever
        ' modifiers are held.
        Dim Atajo As Keys
        Try
            ' Ctrl shortcuts add note values and Alt shortcuts add coin values; both go through
            ' Cantidades, so each press adds to the current amount rather than replacing it.
            If e.Control Then
                Select Case e.KeyCode
                    Case Keys.NumPad1
                        Cantidades(10.0)
                    Case Keys.NumPad2
                        Cantidades(20.0)
                    Case Keys.NumPad5
                        Cantidades(50.0)
                    Case Keys.NumPad0
                        Cantidades(5.0)
                    Case Keys.C
                        Cantidades(100.0)
                    Case Keys.D
                        Cantidades(200.0)
                End Select
            End If
            If e.Alt Then
                Atajo = e.KeyCode
                If Atajo = Keys.F10 Then
                    Cantidades(0.05)
                ElseIf Atajo = Keys.F1 Then
                    Cantidades(1.0)
                ElseIf Atajo = Keys.F2 Then
                    Cantidades(2.0)
                ElseIf Atajo = Keys.V Then
                    Cantidades(0.2)
                ElseIf Atajo = Keys.Z Then
                    Cantidades(0.5)
                ElseIf Atajo = Keys.D Then
                    Cantidades(0.1)

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This check sits outside the modifier blocks, so Enter accepts the amount exactly as the
        ' Aceptar button does.
        Atajo = e.KeyCode
        If Atajo = Keys.Enter Then
            Try
                ProcAceptar()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


    End Sub
#End Region
#Region " Procesos Principales "
    Private Sub Cobros_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The amount box and the keypad preview start at zero, while the accumulated box shows
            ' whatever Acumulado held before loading.
            Me.Top = 5
            Me.Left = 100
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            TxtAcumulado.Text = Format(Acumulado, "##,##0.00")
            TxtSalida.Text = Format(0, "##,##0.00")
            TxtEventual.Text = Format(0, "##,##0.00")
            ' Lets the form see key presses before the focused control, which the KeyDown
            ' shortcuts rely on.
            Me.KeyPreview = True
            TxtSalida.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds valor to the amount already shown by parsing the formatted text back with CDbl and
    ''' formatting the sum with two decimals, e.g. a box showing 10 plus 20 becomes 30.00. If the
    ''' box holds text CDbl cannot parse, the exception reaches the caller's handler.
    ''' </summary>
    Private Sub Cantidades(ByVal valor As Double)
        TxtSalida.Text = Format(CDbl(TxtSalida.Text) + valor, "##,##0.00")
    End Sub
    ''' <summary>
    ''' Stores one keypad entry at IndexNum and moves the index on; the entries are only joined into
    ''' a number later by SetEntrega or SetEntregaParcial.
    ''' </summary>
    Private Sub CantidadesNum(ByVal valor As Object)
        Cant.SetValue(valor, IndexNum)
        IndexNum += 1
    End Sub
    ''' <summary>
    ''' Replaces the shown amount with the number typed on the keypad: the stored entries are joined
    ''' into a string in the order typed and parsed with CDbl under the current culture.
    ''' </summary>
    Private Sub SetEntrega()
        Dim tickets As String = ""
        Dim i As Integer
        TxtSalida.Text = Format(0, "##,##0.00")

        ' With no entries typed the string stays empty and CDbl throws, after the box has already
        ' been set to zero; the exception reaches BtnOK_Click's message box.
        For i = 0 To IndexNum - 1
            tickets &= Cant.GetValue(i)
        Next
        ' The index is reset before parsing, so a failed parse still starts the next number from
        ' an empty buffer.
        IndexNum = 0

        TxtSalida.Text = Format(CDbl(tickets), "##,##0.00")

        ' Clears slots 0 to 9 back to 0; the index reset already makes old entries unreachable.
        For i = 0 To 9
            Cant.SetValue(0, i)
        Next
        IndexNum = 0
        Dim Pr As Double = 0

        ' Adding zero only reformats the amount now in the box.
        Cantidades(Pr)
    End Sub
    ''' <summary>
    ''' Previews the number typed so far in TxtEventual without consuming the buffer, e.g. entries
    ''' 1, 2, the comma and 5 join into the text that CDbl reads as twelve and a half where the
    ''' comma is the decimal separator.
    ''' </summary>
    Private Sub SetEntregaParcial()
        Dim tickets As String = ""
        Dim i As Integer
        TxtEventual.Text = Format(0, "##,##0.00")
        For i = 0 To IndexNum - 1
            tickets &= Cant.GetValue(i)
        Next
        TxtEventual.Text = Format(CDbl(tickets), "##,##0.00")
    End Sub
#End Region

#Region " Procesos Botones "
    ''' <summary>
    ''' Each denomination button adds its fixed value to the amount, the same values the keyboard
    ''' shortcuts add.
    ''' </summary>
    Private Sub P5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5.Click
        Try

            Cantidades(5.0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub P10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P10.Click
        Try
            Cantidades(10.0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P20.Click
        Try
            Cantidades(20.0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub P50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P50.Click
        Try
            Cantidades(50.0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub P100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P100.Click
        Try
            Cantidades(100.0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub P200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P200.Click
        Try
            Cantidades(200.0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub PM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM2.Click
        Try
            Cantidades(2.0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub PM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM1.Click
        Try
            Cantidades(1.0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub PM50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM50.Click
        Try
            Cantidades(0.5)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub PM20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM20.Click
        Try
            Cantidades(0.2)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub PM10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM10.Click
        Try
            Cantidades(0.1)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Try
            ' This picture box adds the smallest coin value, matching the Alt+F10 shortcut.
            Cantidades(0.05)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub BtnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCan.Click
        ' Clears only the amount box; entries already typed on the keypad stay in the buffer until
        ' SetEntrega or the next preview uses them.
        TxtSalida.Text = Format(0.0, "##,##0.00")
        Cantidades(0.0)
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Try
            ' Commits the keypad number as the amount, then clears the preview because the buffer
            ' has been emptied.
            SetEntrega()
            TxtEventual.Text = Format(0.0, "##,##0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num0.Click
        Try
            ' Each digit button appends its digit to the buffer and refreshes the preview, so
            ' digits build the number left to right.
            CantidadesNum(0)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num1.Click
        Try
            CantidadesNum(1)
            SetEntregaParcial()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num2.Click
        Try
            CantidadesNum(2)
            SetEntregaParcial()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num3.Click
        Try
            CantidadesNum(3)
            SetEntregaParcial()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num4.Click
        Try
            CantidadesNum(4)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num5.Click
        Try
            CantidadesNum(5)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num6.Click
        Try
            CantidadesNum(6)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num7.Click
        Try
            CantidadesNum(7)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num8.Click
        Try
            CantidadesNum(8)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Num9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num9.Click
        Try
            CantidadesNum(9)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub BtnDec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDec.Click
        Try
            ' Appends a comma as text; whether it acts as a decimal point depends on how CDbl
            ' reads it under the current culture.
            CantidadesNum(",")
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Try
            ' Closing here leaves ret unset and Acumulado unchanged.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Try
            ProcAceptar()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub ProcAceptar()
        ' The amount text is parsed twice: once to record this withdrawal and once to add it to
        ' the running total, before the form closes.
        SalidaActual = CDbl(TxtSalida.Text)
        Acumulado += CDbl(TxtSalida.Text)
        ret = True
        Me.Close()
    End Sub
#End Region

End Class
