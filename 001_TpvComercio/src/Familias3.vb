''' <summary>
''' Ordena las familias de un grupo (BEBIDA, CARTA): la posición en la lista se guarda como hoja,
''' que fija el orden de las familias en el panel de ventas.
''' </summary>
Public Class Familias3
    Dim Ws As New ClassDatos.Service

    Private Sub Familias3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim DsG As DataSet = Ws.GetGrupos
            For Each Row As DataRow In DsG.Tables(0).Rows
                If Row.Item("plato").ToString <> "" Then
                    ComboBox1.Items.Add(Row.Item("plato").ToString)
                End If
            Next
            ' Setting SelectedIndex raises ComboBox1_SelectedIndexChanged, so the first group's
            ' families load without a separate call; groups with an empty plato never appear.
            If ComboBox1.Items.Count > 0 Then
                ComboBox1.SelectedIndex = 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CargarFamilias(ByVal grupo As String)
        ListBox1.Items.Clear()
        ' The list holds only CodFam codes, in the order the service returns them, and Guardar
        ' sends these same strings back.
        Dim Ds As DataSet = Ws.GetfamiliasBC(grupo)
        For Each Row As DataRow In Ds.Tables(0).Rows
            ListBox1.Items.Add(Row.Item("CodFam").ToString)
        Next
    End Sub

    Private Sub Mover(ByVal paso As Integer)
        Dim i As Integer = ListBox1.SelectedIndex
        ' Moves that would leave the list, or with nothing selected, do nothing: with 4 items,
        ' Mover(1) at index 3 gives 4, which is not below Count, so it exits.
        If i < 0 OrElse i + paso < 0 OrElse i + paso >= ListBox1.Items.Count Then
            Exit Sub
        End If
        Dim fam As Object = ListBox1.Items(i)
        ListBox1.Items.RemoveAt(i)
        ListBox1.Items.Insert(i + paso, fam)
        ' Reselecting the moved item lets repeated taps keep moving the same family.
        ListBox1.SelectedIndex = i + paso
    End Sub

    Private Sub Guardar()
        ' La primera familia de la lista toma la hoja 1, la segunda la 2, y así sucesivamente.
        For i As Integer = 0 To ListBox1.Items.Count - 1
            ' Moves change nothing stored until Button2 calls Guardar; an exception partway leaves
            ' the families before it already renumbered.
            Ws.AsignarOrdenFamilia(CStr(ListBox1.Items(i)), i + 1)
        Next
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' CargarFamilias clears the list first, so unsaved moves in the previous group are
            ' lost when the group changes.
            CargarFamilias(ComboBox1.Text)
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
