''' <summary>
''' Ws is the one Service that Datos and the screens reach the database through. The lista…
''' functions build the drop-down lists that the screens put on grid columns (Columns(i).ValueList):
''' each item keeps the code stored in the column and shows its description.
''' </summary>
Public Class Listas

    Public Shared Ws As New ClassDatos.Service

    Public Shared Function listaReferencias() As Infragistics.Win.ValueList
        Return CrearLista(Ws.GetReferencias.referencias, "CodRef", "DesRef")
    End Function

    Public Shared Function GetIva() As Infragistics.Win.ValueList
        Return CrearLista(Ws.GetIVA.iva, "Valor", "Valor")
    End Function

    Public Shared Function GetRE() As Infragistics.Win.ValueList
        Return CrearLista(Ws.GetRE.Tables(0), "Valor", "Valor")
    End Function

    Public Shared Function listaSeries() As Infragistics.Win.ValueList
        Return CrearLista(Ws.GetSeries.seriesfactura, "CodSer", "DesSer")
    End Function

    Public Shared Function listaEstados() As Infragistics.Win.ValueList
        Return CrearLista(Ws.GetEstados.estadosfactura, "CodEst", "DesEst")
    End Function

    Public Shared Function listaClientesNew() As Infragistics.Win.ValueList
        Return CrearLista(Ws.GetClientes().Tables(0), "clinum", "clinom")
    End Function

    Public Function listaClientes() As Infragistics.Win.ValueList
        Return listaClientesNew()
    End Function

    Public Function listaProveedores() As Infragistics.Win.ValueList
        Return CrearLista(Ws.GetProveedores.proveedores, "ProNUm", "ProNom")
    End Function

    Private Shared Function CrearLista(ByVal dt As DataTable, ByVal valor As String, ByVal texto As String) As Infragistics.Win.ValueList
        Dim Lista As New Infragistics.Win.ValueList
        For Each r As DataRow In dt.Rows
            Lista.ValueListItems.Add(r(valor), r(texto).ToString)
        Next
        Return Lista
    End Function

End Class
