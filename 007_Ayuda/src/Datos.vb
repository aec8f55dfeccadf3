Imports System.Data.SqlClient
''' <summary>
''' Datos gives the rest of the program one place to read and write sales data: tickets, their
''' products, cash registers, families, products, clients, suppliers and invoices. Most methods pass
''' their arguments straight to Listas.Ws and return its result unchanged. Methods that return a
''' DataTable return only the first table of the DataSet that comes back. Save methods copy a
''' caller's DataTable into a new typed DataSet under the table name that call expects, and
''' InsertarTicket builds the ticket row itself. The class keeps no fields, so calls can come in any
''' order and share no state here.
''' </summary>
Public Class Datos

    ''' <summary>
    ''' The DsSalon created here is replaced at once by the returned set, so the caller gets only
    ''' the first table of what Listas.Ws sends back.
    ''' </summary>
    Public Function GetSalon() As DataTable

        Dim ds As New ClassDatos.DsSalon
        ds = Listas.Ws.GetSalon
        Return ds.Tables(0)

    End Function

    Public Function GetTicketMesa(ByVal p_CodMesa As String) As Integer
        Return Listas.Ws.GetTicketMesa(p_CodMesa)
    End Function

    Public Function GetMesaTicket(ByVal p_Numticket As Integer) As String
        Return Listas.Ws.GetMesaTicket(p_Numticket)
    End Function

    Public Function AsignarTicketMesa(ByVal p_Numticket As Integer, ByVal p_CodMesa As String) As Integer
        Return Listas.Ws.AsignarTicketMesa(p_Numticket, p_CodMesa)
    End Function

    Public Function AnularTicketsMesas() As Integer
        Return Listas.Ws.AnularTicketsMesas
    End Function

    ''' <summary>
    ''' Callers give the ticket number first, but Listas.Ws receives the register number first, then
    ''' the ticket, then i unchanged.
    ''' </summary>
    Public Function GetProductosTicket1(ByVal n_NumTicket As Integer, ByVal n_Numcaja As Integer, ByVal i As Integer) As DataSet

        Dim ds As New ClassDatos.DsProductosTicket2
        ds = Listas.Ws.GetProductosTicket1(n_Numcaja, n_NumTicket, i)
        Return ds

    End Function
    ''' <summary>
    ''' The argument order is swapped in the same way as in GetProductosTicket1: register first,
    ''' then ticket.
    ''' </summary>
    Public Function GetProductosTicket(ByVal n_NumTicket As Integer, ByVal n_Numcaja As Integer) As DataSet

        Dim ds As New ClassDatos.DsProductosTicket
        ds = Listas.Ws.GetProductosTicket(n_Numcaja, n_NumTicket)
        Return ds

    End Function

    Public Function GetFamilias() As ClassDatos.DsFamilias

        Dim ds As New ClassDatos.DsFamilias
        ds = Listas.Ws.GetFamilias
        Return ds

    End Function

    Public Sub SaveFamilias(ByVal ds As ClassDatos.DsFamilias)
        Listas.Ws.SaveFamilias(ds)

    End Sub
    ''' <summary>
    ''' Merge copies the rows of dt into the PRODUCTOS table of a fresh typed set, so
    ''' SaveProductosfamilia always gets a DsProductosFamiliaNew. With the default Merge settings,
    ''' columns in dt that the typed table lacks are added to it, not dropped.
    ''' </summary>
    Public Sub SaveProductosFamilias(ByVal dt As DataTable)
        Dim ds As New ClassDatos.DsProductosFamiliaNew
        ds.Tables("PRODUCTOS").Merge(dt)
        Listas.Ws.SaveProductosfamilia(ds)
    End Sub

    ''' <summary>
    ''' Returns only the first table of the returned set, with the product code passed through
    ''' unchanged.
    ''' </summary>
    Public Function GetProducto(ByVal n_Codpro As String) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetProducto(n_Codpro)
        Return ds.Tables(0)
    End Function
    Public Function GetProductoN(ByVal n_Codpro As String, ByVal codfam As String) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetProductoN(n_Codpro, codfam)
        Return ds.Tables(0)
    End Function
    Public Function GetMaxNumTicket(ByVal p_NumCaja As Integer) As Integer
        Return Listas.Ws.GetMaxNumTicket(p_NumCaja)
    End Function

    Public Function GetCajaActual() As Integer
        Return Listas.Ws.GetCajaActual()
    End Function

    Public Function GetEstadoCaja(ByVal p_Numcaja As Integer) As Boolean
        Return Listas.Ws.GetEstadoCaja(p_Numcaja)
    End Function

    Public Function GetMaxNumCaja() As Integer
        Return Listas.Ws.GetMaxNumCaja()
    End Function

    Public Function ExistTicket(ByVal NUmt As Integer, ByVal p_NumCaja As Integer) As Integer
        Return Listas.Ws.ExistTicket(NUmt, p_NumCaja)
    End Function

    Public Function EliminarTicket(ByVal p_NumT As Integer, ByVal p_NumCaja As Integer) As Double
        Return Listas.Ws.EliminarTicket(p_NumT, p_NumCaja)
    End Function

    Public Sub InsertCaja(ByVal CajaNum As Integer, ByVal CajaDat As Date)
        Listas.Ws.Savecajas(CajaNum, CajaDat)
    End Sub

    ''' <summary>
    ''' Wraps dt in a new DsProductosTicket under the table name productosticket before saving, so
    ''' the save always gets the typed set.
    ''' </summary>
    Public Sub InsertarProductosTicket(ByVal dt As DataTable)

        Dim ds As New ClassDatos.DsProductosTicket
        ds.Tables("productosticket").Merge(dt)

        Listas.Ws.SaveProductosTicket(ds)

    End Sub

    ''' <summary>
    ''' Follows the same steps as InsertarProductosTicket: merge into a new typed set, then
    ''' SaveProductosTicket.
    ''' </summary>
    Public Sub ActproductosTicket(ByVal dt As DataTable)

        Dim ds As New ClassDatos.DsProductosTicket
        ds.Tables("productosticket").Merge(dt)

        Listas.Ws.SaveProductosTicket(ds)
    End Sub

    ''' <summary>
    ''' Unlike the two methods above, the given DataSet goes to SaveProductosTicket as it is, with
    ''' no copy into a typed set.
    ''' </summary>
    Public Sub ActproductosTicket2(ByVal ds As DataSet)

        Listas.Ws.SaveProductosTicket(ds)
    End Sub

    ''' <summary>
    ''' Builds a one-row Tickets table and saves it. The names tickets and Tickets reach the same
    ''' table, because DataSet looks up table names case-insensitively when only one name matches.
    ''' </summary>
    Public Sub InsertarTicket(ByVal Nticket As Integer, ByVal Ncaja As Integer, ByVal FormaPago As String)

        Dim ds As New ClassDatos.DsTickets
        Dim r As DataRow
        r = ds.Tables("tickets").NewRow

        r("TckNum") = Nticket
        r("TckCaj") = Ncaja
        r("TckPag") = FormaPago
        ' The date is stored as text with year, month, day, 24-hour hour and minute, and no
        ' seconds. In .NET custom formats, "/" becomes the current culture's date separator.
        r("Fecha") = Format(Now, "yyyy/MM/dd HH:mm")
        ' The accounting number is one more than the current maximum: if Listas.Ws reports 41,
        ' this row gets 42. The maximum is read before the row is saved, in a separate call.
        r("NumCon") = Listas.Ws.GetMaxNumContable() + 1
        ' Substring(2) drops the first two digits of the four-digit year, so the row stores only
        ' the last two characters as text.
        r("Anyo") = Now.Year.ToString.Substring(2)

        ds.Tables("Tickets").Rows.Add(r)

        Listas.Ws.SaveTickets(ds)

    End Sub

    ''' <summary>
    ''' Returns the first table of the returned set for the given register number.
    ''' </summary>
    Public Function GetTicketsCaja(ByVal numcaja As Integer) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetTicketsCaja(numcaja)
        Return ds.Tables(0)

    End Function
    ''' <summary>
    ''' The string goes to Listas.Ws unchanged, and the first table of the result is returned. The
    ''' overload with two string arguments returns the whole typed set instead.
    ''' </summary>
    Public Function GetCajas(ByVal sqlStr As String) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetCajas(sqlStr)
        Return ds.Tables(0)

    End Function
    ''' <summary>
    ''' Returns the first table of what Listas.Ws.GetProdTicket returns for the given string, passed
    ''' through unchanged.
    ''' </summary>
    Public Function GetProdTicket(ByVal sqlStr As String) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetProdTicket(sqlStr)
        Return ds.Tables(0)

    End Function

    Public Function GetTotalCaja(ByVal p_NumCaja As Integer, ByVal FP As String, ByVal fe As String) As Double
        Return Listas.Ws.GetTotalCaja(p_NumCaja, FP, fe)
    End Function

    Public Function AsignarEstadoCaja(ByVal p_NumCaja As Integer, ByVal p_Estado As Integer, ByVal ir As Double, ByVal id As Double) As Integer
        Return Listas.Ws.AsignarEstadoCaja(p_NumCaja, p_Estado, ir, id)
    End Function

    Public Function AsignarCambio(ByVal p_ImpCam As Double, ByVal p_NumCaja As Integer) As Integer
        Return Listas.Ws.AsignarCambio(p_ImpCam, p_NumCaja)
    End Function

    ''' <summary>
    ''' The amount arrives as a String here, while AsignarCambio takes a Double. It is passed on as
    ''' given.
    ''' </summary>
    Public Function ModificarCambio(ByVal p_ImpCam As String, ByVal p_NumCaja As Integer) As Double
        Return Listas.Ws.ModificarCambio(p_ImpCam, p_NumCaja)
    End Function

    Public Function GetCambio(ByVal p_NumCaja As Integer) As Double
        Return Listas.Ws.GetCambio(p_NumCaja)
    End Function

    Public Function EliminarProdTicket(ByVal p_NumT As Integer, ByVal p_NumCaja As Integer) As Double
        Return Listas.Ws.EliminarProdTicket(p_NumT, p_NumCaja)
    End Function

    Public Function GetProdCode(ByVal valor As String) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetProdCode(valor)
        Return ds.Tables(0)

    End Function


    Public Function GetProdDesc(ByVal valor As String) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetProdDesc(valor)
        Return ds.Tables(0)

    End Function


    Public Function GetClienteCode(ByVal valor As String) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetClienteCode(valor)
        Return ds.Tables(0)

    End Function
    Public Function GetClienteDesc(ByVal valor As String) As DataTable

        Dim ds As New DataSet
        ds = Listas.Ws.GetClienteDesc(valor)
        Return ds.Tables(0)

    End Function
    Public Function GetCodProducto(ByVal p_CodBar As String) As String
        Return Listas.Ws.GetCodProducto(p_CodBar)
    End Function

    Public Function GetRetirada(ByVal p_NumCaja As Integer) As Double
        Return Listas.Ws.GetRetirada(p_NumCaja)
    End Function

    ''' <summary>
    ''' As with ModificarCambio, the amount is a String and is passed through as is.
    ''' </summary>
    Public Function ModificarRetirada(ByVal p_ImpSal As String, ByVal p_NumCaja As Integer) As Double
        Return Listas.Ws.ModificarRetirada(p_ImpSal, p_NumCaja)
    End Function

    Public Function GetSalida(ByVal p_NumCaja As Integer) As Double
        Return Listas.Ws.GetSalida(p_NumCaja)
    End Function

    Public Function AsignarCliente(ByVal p_NumCli As Integer, ByVal p_NomCli As String, ByVal p_DirCli As String, ByVal p_LocCli As String, ByVal p_ProCli As String, ByVal p_CPoCli As String, ByVal p_NifCli As String, ByVal p_TelCli As String, ByVal p_FaxCli As String, ByVal p_MaiCli As String) As Integer
        Return Listas.Ws.AsignarCliente(p_NumCli, p_NomCli, p_DirCli, p_LocCli, p_ProCli, p_CPoCli, p_NifCli, p_TelCli, p_FaxCli, p_MaiCli)
    End Function
    Public Function AsignarProveedor(ByVal p_NumCli As Integer, ByVal p_NomCli As String, ByVal p_DirCli As String, ByVal p_LocCli As String, ByVal p_ProCli As String, ByVal p_CPoCli As String, ByVal p_NifCli As String, ByVal p_TelCli As String, ByVal p_FaxCli As String, ByVal p_MaiCli As String) As Integer
        Return Listas.Ws.Asignarproveedor(p_NumCli, p_NomCli, p_DirCli, p_LocCli, p_ProCli, p_CPoCli, p_NifCli, p_TelCli, p_FaxCli, p_MaiCli)
    End Function
    Public Function GetMaxNumCliente() As Integer
        Return Listas.Ws.GetMaxNumCliente
    End Function
    Public Function GetMaxNumProveedor() As Integer
        Return Listas.Ws.GetMaxNumProveedor
    End Function


    Public Function GetMaxNumFactura() As Integer
        Dim num As Integer

        Return num

    End Function


    Public Function AltaFactura(ByVal p_NumFac As Integer, ByVal p_NumCli As String, ByVal p_DatFac As Date, ByVal p_IvaFac As String, ByVal p_DtoFac As String) As Integer
        Return Listas.Ws.AltaFactura(p_NumFac, p_NumCli, p_DatFac, p_IvaFac, p_DtoFac)
    End Function

    ''' <summary>
    ''' This overload passes two strings to GetCajas222 and returns the typed DsControlTickets
    ''' whole, without taking its first table.
    ''' </summary>
    Function GetCajas(ByVal DatIni As String, ByVal datfin As String) As ClassDatos.DsControlTickets
        Return Listas.Ws.GetCajas222(DatIni, datfin)
    End Function

    ''' <summary>
    ''' Sends the whole DsControlTickets to SaveCajas2, so it is the pair of the GetCajas overload
    ''' above.
    ''' </summary>
    Sub SaveCajas(ByVal Ds As ClassDatos.DsControlTickets)
        Listas.Ws.SaveCajas2(Ds)
    End Sub

    ''' <summary>
    ''' This overload takes the register first and the ticket second, in the same order Listas.Ws
    ''' receives them. It returns the whole typed set.
    ''' </summary>
    Function GetProdTicket(ByVal NumCaj As Integer, ByVal NumTik As Integer) As ClassDatos.DsControlTickets
        Return Listas.Ws.GetProdTicket2(NumCaj, NumTik)
    End Function

    ''' <summary>
    ''' Merges dt into the ticketS table of a new DsTickets, which is the same table InsertarTicket
    ''' fills, because name lookup ignores case here. It then saves through the same SaveTickets
    ''' call.
    ''' </summary>
    Sub ActTicket(ByVal dt As DataTable)

        Dim ds As New ClassDatos.DsTickets
        ds.Tables("ticketS").Merge(dt)

        Listas.Ws.SaveTickets(ds)

    End Sub

End Class
