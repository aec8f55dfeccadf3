''' <summary>
''' Shows summed sales, purchases and profit for a date range: the first button queries the service,
''' totals three columns of its cajas table and writes them to three text boxes; the second closes
''' the form. Handlers report exceptions in a message box.
''' </summary>
Public Class FrmVentasCompras
    Dim Ws As New ClassDatos.Service

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Consultar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' GetCajas222 devuelve por caja las ventas (Expr1), las compras y el beneficio; aquí se suman
    ''' las de todas las cajas entre las dos fechas.
    ''' </summary>
    Private Sub Consultar()
        Dim DsC As ClassDatos.DsControlTickets
        ' Both calendar values go to the service as yyyy/MM/dd text.
        DsC = Ws.GetCajas222(Format(CDate(UltraCalendarCombo1.Value), "yyyy/MM/dd"), Format(CDate(UltraCalendarCombo2.Value), "yyyy/MM/dd"))
        TextBox1.Text = Format(Total(DsC.Tables("cajas"), "Expr1"), "##,##0.00")
        TextBox2.Text = Format(Total(DsC.Tables("cajas"), "Compras"), "##,##0.00")
        TextBox3.Text = Format(Total(DsC.Tables("cajas"), "Beneficio"), "##,##0.00")
    End Sub

    Private Function Total(ByVal dt As DataTable, ByVal columna As String) As Double
        ' An empty filter sums every row; with no rows or only nulls Compute yields DBNull, so 0
        ' is returned rather than letting CDbl fail.
        Dim suma As Object = dt.Compute("SUM(" & columna & ")", "")
        If IsDBNull(suma) Then
            Return 0
        End If
        Return CDbl(suma)
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FrmVentasCompras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            StartPosition = FormStartPosition.CenterParent
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
