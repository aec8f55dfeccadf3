''' <summary>
''' A modal-style form for counting cash into or out of a change drawer, chosen by p_accion ("PONER"
''' or "SACAR") before the form loads. Denomination buttons add fixed amounts to a running total
''' kept only as formatted text in TxtTotalCambio. Keypad buttons instead store typed characters in
''' Cant, preview the number they spell in TxtEventual, and on BtnOK that number replaces the total.
''' BtnAceptar folds the total into Acumulado, sets ret to True and closes. The caller reads ret,
''' Acumulado, a and SalidaActual after the form closes.
''' </summary>
Public Class Cambio
    Public TotalTicket As Double
    ''' <summary>
    ''' Next free slot in Cant, so it also counts the keypad characters typed since the last BtnOK.
    ''' </summary>
    Public IndexNum As Integer = 0
    ''' <summary>
    ''' Eleven slots (0 to 10) holding typed digits and the comma as Objects; a twelfth key press
    ''' makes SetValue throw, which the click handler's catch reports.
    ''' </summary>
    Dim Cant(10) As Object
    ''' <summary>
    ''' Only BtnAceptar sets this to True; closing through BtnCancelar leaves it unchanged, which is
    ''' how the caller can tell the two exits apart.
    ''' </summary>
    Public ret As Boolean
    Public a As Double
    Public CambioActual As Double
    Dim C_Datos As New Ayuda.Datos
    ''' <summary>
    ''' In PONER this is seeded from CambioActual on load; in SACAR it is displayed as is, so the
    ''' caller must set it before showing the form.
    ''' </summary>
    Public Acumulado As Double
    Public p_accion As String = ""
    Public SalidaActual As Double
    Private Sub Cobros_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Top = 5
            Left = 100
            Select Case p_accion
                Case "PONER"
                    MinimizeBox = False
                    MaximizeBox = False
                    ' Seeds the accumulator so that BtnAceptar later adds the counted amount on
                    ' top of the current drawer amount.
                    Acumulado = CambioActual
                    TxtCambioActual.Text = Format(CambioActual, "##,##0.00")
                    TxtTotalCambio.Text = Format(0.0, "##,##0.00")
                    TxtEventual.Text = Format(0.0, "##,##0.00")
                    ' Adding 0 re-reads and reformats the total text, so the field starts as a
                    ' parseable "0.00" that later button presses can build on.
                    Cantidades(0)
                Case "SACAR"
                    MinimizeBox = False
                    MaximizeBox = False
                    TxtCambioActual.Text = Format(Acumulado, "##,##0.00")
                    TxtTotalCambio.Text = Format(0, "##,##0.00")
                    TxtEventual.Text = Format(0, "##,##0.00")
                    Cantidades(0)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The running total lives only in the text box: each call parses the shown text with CDbl,
    ''' adds the amount and reformats it, e.g. a shown 10.00 after P20 becomes 30.00. The text must
    ''' therefore stay parseable in the current culture.
    ''' </summary>
    Private Sub Cantidades(ByVal valor As Double)
        TxtTotalCambio.Text = Format(CDbl(TxtTotalCambio.Text) + valor, "##,##0.00")
    End Sub
    Private Sub CantidadesNum(ByVal valor As Object)
        ' SetValue runs before the increment, so an out-of-range press throws without advancing
        ' IndexNum.
        Cant.SetValue(valor, IndexNum)
        IndexNum += 1
    End Sub
    ''' <summary>
    ''' Replaces the total with the typed number instead of adding to it: coins worth 20 followed by
    ''' typing 5 and OK leaves 5.00. It then resets the entry index so the next typed number starts
    ''' fresh.
    ''' </summary>
    Private Sub SetEntrega()
        Dim value As String = ""
        TxtTotalCambio.Text = Format(0.0, "##,##0.00")
        For tx = 0 To IndexNum - 1
            ' The & operator turns each stored Integer or comma into text, so the slots join in
            ' typing order, e.g. 1, 2, "," and 5 give "12,5".
            value &= Cant.GetValue(tx)
        Next
        IndexNum = 0
        ' With no keys typed the string is empty and CDbl throws, which BtnOK_Click's catch shows
        ' as a message.
        TxtTotalCambio.Text = Format(CDbl(value), "##,##0.00")
        For e = 0 To 9
            Cant.SetValue(0, e)
        Next
        IndexNum = 0
        ' Reformats the freshly written total, as on load.
        Cantidades(0)
    End Sub
    ''' <summary>
    ''' Shows the number typed so far without resetting IndexNum, so every keypad press extends the
    ''' same entry until BtnOK.
    ''' </summary>
    Private Sub SetEntregaParcial()
        Dim value As String = ""
        TxtEventual.Text = Format(0.0, "##,##0.00")
        For e = 0 To IndexNum - 1
            value &= Cant.GetValue(e)
        Next
        TxtEventual.Text = Format(CDbl(value), "##,##0.00")
    End Sub

    Private Sub P5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P5.Click
        Try
            Cantidades(5)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P10.Click
        Try
            Cantidades(10)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P20.Click
        Try
            Cantidades(20)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P50.Click
        Try
            Cantidades(50)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P100.Click
        Try
            Cantidades(100)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P200.Click
        Try
            Cantidades(200)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM2.Click
        Try
            Cantidades(2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM1.Click
        Try
            Cantidades(1)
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
            Cantidades(0.05)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCan.Click
        ' Clears only the total; typed characters in Cant and the TxtEventual preview stay as they
        ' were.
        TxtTotalCambio.Text = Format(0.0, "##,##0.00")
        Cantidades(0)
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Try
            ' SetEntrega must run first because it reads Cant; the preview is cleared only after
            ' the typed number has been moved into the total.
            SetEntrega()
            TxtEventual.Text = Format(0.0, "##,##0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Num0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num0.Click
        Try
            CantidadesNum(0)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num1.Click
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
            ' The comma is stored as text, and CDbl gives it meaning according to the current
            ' culture's number format.
            CantidadesNum(",")
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Try
            Select Case p_accion
                Case "PONER"
                    ' Assigning the text to a Double relies on implicit conversion, so a keeps the
                    ' same value that is added to Acumulado below.
                    a = TxtTotalCambio.Text
                    Acumulado += CDbl(TxtTotalCambio.Text)
                    ret = True
                Case "SACAR"
                    SalidaActual = TxtTotalCambio.Text
                    ' SACAR also adds the counted amount to Acumulado and records it separately in
                    ' SalidaActual for the caller.
                    Acumulado += CDbl(TxtTotalCambio.Text)
                    ret = True
            End Select
            ' Closing happens only after the fields are set; if a conversion throws, the catch
            ' shows the message and the form stays open with ret unchanged.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
