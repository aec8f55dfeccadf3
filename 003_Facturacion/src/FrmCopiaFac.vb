Imports ClassDatos
Public Class FrmCopiaFac
    ''' <summary>
    ''' The invoice to copy, set by the caller before Show.
    ''' </summary>
    Public o_anyo As String
    Public o_serie As String
    Public o_numero As Integer
    Private Ws As New Service

    Private Sub FrmCopiaFac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblOrigen.Text = o_serie & " " & o_numero & " / " & o_anyo
        DateTimePicker1.Value = Now.Date
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim numero As Integer = CopiarFactura(DateTimePicker1.Value.Date)
            Me.Cursor = Cursors.Default
            MsgBox("Factura copiada con el número " & numero, MsgBoxStyle.Information, "Información")
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the invoice with its lines and stores them again as a new invoice of the same series,
    ''' dated fecha, with the next number of that series and year, pending collection. Returns the
    ''' new number.
    ''' </summary>
    Private Function CopiarFactura(ByVal fecha As Date) As Integer
        Dim Ds As DsFacturas = Ws.GetFactura(o_numero, o_serie, o_anyo, 0)
        If Ds.Tables("facturas").Rows.Count = 0 Then
            Throw New Exception("No hay datos de factura")
        End If
        Dim ano As String = fecha.Year.ToString.Substring(2)
        Dim numero As Integer = Ws.GetNumMaxFactura(o_serie, ano) + 1

        ' The read rows become new rows; the adapters insert them without their Id.
        For Each r As DataRow In Ds.Tables("facturas").Rows
            r.SetAdded()
            r("FacNum") = numero
            r("FacAno") = ano
            r("FacDat") = fecha
            r("FacEst") = "PC"
        Next
        For Each r As DataRow In Ds.Tables("productosfactura").Rows
            r.SetAdded()
            r("PFaNum") = numero
            r("PFaAno") = ano
        Next
        Ws.SaveAllFacturas(Ds)
        Return numero
    End Function
End Class
