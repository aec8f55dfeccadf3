Imports Xunit

''' <summary>
''' Checks each ValueList that Ayuda.Listas builds against a direct SELECT on its table. Both sides
''' are reduced to sorted "code|description" strings, so items and rows must match one for one,
''' whatever their order.
''' </summary>
Public Class ListasPruebas

    ''' <summary>Each drop-down list holds, code and description, the rows of its table.</summary>
    <Fact>
    Public Sub CadaListaTieneLasFilasDeSuTabla()
        ' Deleting before inserting leaves exactly one ZL row whether or not an earlier run left
        ' one. The Contains check at the end then has a known pair to find.
        Sql("DELETE FROM referencias WHERE CodRef = 'ZL'")
        Sql("INSERT INTO referencias (CodRef, DesRef) VALUES ('ZL', 'REF LISTAS')")
        Sql("DELETE FROM proveedores WHERE ProNum = 9301")
        Sql("INSERT INTO proveedores (ProNum, ProNom) VALUES (9301, 'PROVEEDOR LISTAS')")
        Bd.Cliente(9301, "CLIENTE LISTAS")
        ' listaClientes and listaProveedores are read through an instance, while the other lists
        ' are read through the type itself.
        Dim Lis As New Ayuda.Listas

        Comprobar(Ayuda.Listas.listaReferencias, "SELECT CodRef, DesRef FROM referencias")
        ' The rate lists use Valor for both code and text, so each expected pair is the same
        ' number twice. The LIKE prefixes split the iva rows into the two lists.
        Comprobar(Ayuda.Listas.GetIva, "SELECT Valor, Valor FROM iva WHERE NomIva LIKE 'IVA%'")
        Comprobar(Ayuda.Listas.GetRE, "SELECT Valor, Valor FROM iva WHERE NomIva LIKE 'RE%'")
        Comprobar(Ayuda.Listas.listaSeries, "SELECT CodSer, DesSer FROM seriesfactura")
        Comprobar(Ayuda.Listas.listaEstados, "SELECT CodEst, DesEst FROM estadosfactura")
        Comprobar(Ayuda.Listas.listaClientesNew, "SELECT CliNum, CliNom FROM cliente")
        Comprobar(Lis.listaClientes, "SELECT CliNum, CliNom FROM cliente")
        Comprobar(Lis.listaProveedores, "SELECT ProNum, ProNom FROM proveedores")
        ' Comprobar shows the list equals the table. These Contains checks add that the rows
        ' written above are really in it.
        Assert.Contains("ZL|REF LISTAS", Pares(Ayuda.Listas.listaReferencias))
        Assert.Contains("9301|PROVEEDOR LISTAS", Pares(Lis.listaProveedores))
    End Sub

    Private Sub Comprobar(ByVal lista As Infragistics.Win.ValueList, ByVal sql As String)
        Dim esperado As New List(Of String)
        For Each r As DataRow In Bd.Filas(sql).Rows
            ' Both cells go through Texto, so a decimal read from the database and the text shown
            ' in the list compare equal.
            esperado.Add(Texto(r(0)) & "|" & Texto(r(1)))
        Next
        esperado.Sort()
        ' Without this, an empty table and an empty list would pass as equal.
        Assert.NotEmpty(esperado)
        Assert.Equal(esperado, Pares(lista))
    End Sub

    Private Function Pares(ByVal lista As Infragistics.Win.ValueList) As List(Of String)
        Dim l As New List(Of String)
        For Each item As Infragistics.Win.ValueListItem In lista.ValueListItems
            l.Add(Texto(item.DataValue) & "|" & Texto(item.DisplayText))
        Next
        l.Sort()
        Return l
    End Function

    ''' <summary>Numbers compare by value, so 21 and "21,00" are the same rate.</summary>
    Private Function Texto(ByVal o As Object) As String
        Dim d As Decimal
        ' TryParse and ToString both use the current culture. "0.####" drops trailing zeros, so
        ' 5.20 becomes 5.2 and 21.00 becomes 21. Text that is not a number, such as a name, is
        ' returned unchanged.
        If Decimal.TryParse(o.ToString, d) Then Return d.ToString("0.####")
        Return o.ToString
    End Function

End Class
