''' <summary>
''' Ordena los productos de una familia: la posición en la lista se guarda como ordpro, que fija
''' el orden de los productos en el panel de ventas.
''' </summary>
Public Class ProdFamilias2
    Dim Ws As New ClassDatos.Service
    Dim Codigos As New List(Of String)

    Private Sub ProdFamilias2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ComboBox1.DisplayMember = "desfam"
            ComboBox1.ValueMember = "codfam"
            ComboBox1.DataSource = Ws.GetFamiliasc.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CargarProductos(ByVal fam As String)
        ' GetProductosfamiliaOrden deja las filas en la tabla productos, la última de su DataSet.
        Dim Ds As DataSet = Ws.GetProductosfamiliaOrden(fam)
        ListBox1.Items.Clear()
        Codigos.Clear()
        For Each Row As DataRow In Ds.Tables(Ds.Tables.Count - 1).Rows
            Codigos.Add(Row.Item("codpro").ToString)
            ListBox1.Items.Add(Row.Item("desPro").ToString)
        Next
    End Sub

    Private Sub Mover(ByVal paso As Integer)
        Dim i As Integer = ListBox1.SelectedIndex
        If i < 0 OrElse i + paso < 0 OrElse i + paso >= ListBox1.Items.Count Then
            Exit Sub
        End If
        Dim cod As String = Codigos(i)
        Codigos.RemoveAt(i)
        Codigos.Insert(i + paso, cod)
        Dim pro As Object = ListBox1.Items(i)
        ListBox1.Items.RemoveAt(i)
        ListBox1.Items.Insert(i + paso, pro)
        ListBox1.SelectedIndex = i + paso
    End Sub

    Private Sub Guardar()
        Dim fam As String = CStr(ComboBox1.SelectedValue)
        ' El primer producto de la lista toma el orden 1, el segundo el 2, y así sucesivamente.
        For i As Integer = 0 To Codigos.Count - 1
            Ws.AsignarOrdenProducto(fam, Codigos(i), i + 1)
        Next
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        Try
            ' Mientras se enlaza el origen de datos, SelectedValue es la fila y no un codfam.
            If ComboBox1.SelectedValue IsNot Nothing AndAlso ComboBox1.SelectedValue.ToString <> "System.Data.DataRowView" Then
                CargarProductos(CStr(ComboBox1.SelectedValue))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnSubir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubir.Click
        Mover(-1)
    End Sub

    Private Sub BtnBajar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBajar.Click
        Mover(1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Guardar()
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
