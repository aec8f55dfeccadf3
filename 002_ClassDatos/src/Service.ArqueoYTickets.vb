' Runs the cash-count and ticket queries of the Service class against MySQL. They read and change
' the CamSal amount in Cambio, look up box numbers and the CajCer flag in Cajas, load ticket,
' invoice and IvaPro data for a date range, and edit or delete single tickets. Most methods reuse
' the class-wide Cmd, Adapter and Cn: each one sets the command text, rebinds any parameters,
' points Cn at CnStr or GetConexion, opens it, runs one statement and closes it in Finally.
' Because these objects are shared, each call overwrites the previous call's text and parameters,
' so calls must run one after another. The typed-dataset methods use their own table adapters
' instead.
Imports MySql.Data.MySqlClient

Partial Public Class Service

#Region "ArqueoImpresora"
    ''' <summary>
    ''' Reads CamSal of the Cambio row for the box. With no row, ExecuteScalar gives Nothing, which
    ''' CType turns into 0. A NULL CamSal raises InvalidCastException, which is caught and also
    ''' gives 0. If several rows match, the first one returned wins.
    ''' </summary>
    Public Function GetRetirada(ByVal p_NumCaja As Integer) As Double
        Dim strSql As String
        strSql = "Select CamSal from Cambio where CamCaj = " & p_NumCaja
        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            ' Cn.Open throws if the shared connection is still open, so every method here closes
            ' it in Finally before the next call starts.
            Cn.Open()
            Return CType(Adapter.SelectCommand.ExecuteScalar, Double)
        Catch ex As InvalidCastException
            Return 0
        Finally
            ' Adapter.SelectCommand.Connection is the Cn set above, so the shared connection is
            ' left closed even when the query throws.
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    Public Function ModificarRetirada(ByVal p_ImpSal As String, ByVal p_NumCaja As Integer) As Double
        Dim dblVal As Double
        Dim strSql As String
        dblVal = CDbl(p_ImpSal)
        strSql = "Update Cambio set CamSal = @ImpSal where CamCaj = " & p_NumCaja
        Try
            Cmd.CommandText = strSql
            ' Clears parameters left on the shared Cmd by earlier calls, so @ImpSal is the only
            ' one bound.
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@ImpSal", If(p_ImpSal, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return Adapter.SelectCommand.ExecuteNonQuery
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs the same query as GetRetirada with the same outcome: a missing row and a NULL CamSal
    ''' both return 0.
    ''' </summary>
    Public Function GetSalida(ByVal p_NumCaja As Integer) As Double
        'Funcion para traer el importe de Salida
        Dim strSql As String
        strSql = "Select CamSal from Cambio where CamCaj = " & p_NumCaja
        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.SelectCommand.ExecuteScalar, Double)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Fills the typed DsNewfactura with invoice headers and their product lines for the range. The
    ''' two date strings go unchanged to each table adapter's Fill query. The adapters carry their
    ''' own connections, so Cmd and Cn are not touched here.
    ''' </summary>
    Public Function Getimpfac(ByVal FECHAINI As String, ByVal FECHAFIN As String) As System.Data.DataSet
        Dim ds As New DsNewfactura
        Dim da As New DsNewfacturaTableAdapters.facturaslavTableAdapter
        Dim da2 As New DsNewfacturaTableAdapters.productosfacturalavTableAdapter
        Try

            da.Fill(ds.facturaslav, FECHAINI, FECHAFIN)
            da2.Fill(ds.productosfacturalav, FECHAINI, FECHAFIN)
            Return ds
        Catch ex As Exception

            Throw ex
        Finally
            'Cerramos la conexión
            If da.Connection.State = ConnectionState.Open Then da.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Fills only the cajas table of DsimpIva for the range and hands the typed set back as a plain
    ''' DataSet.
    ''' </summary>
    Public Function GetimpIva(ByVal FECHAINI As String, ByVal FECHAFIN As String) As System.Data.DataSet
        Dim ds As New DsimpIva
        Dim da As New DsimpIvaTableAdapters.cajasTableAdapter

        Try

            da.Fill(ds.cajas, FECHAINI, FECHAFIN)
            Return ds
        Catch ex As Exception

            Throw ex
        Finally
            'Cerramos la conexión
            If da.Connection.State = ConnectionState.Open Then da.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Loads three related tables into DsControlTickets: per-box totals, per-ticket totals with
    ''' client name, and the ticket lines. One filter string, dswhere, is built from the dates,
    ''' fpago and tipo and reused by all three queries, so the tables agree on which tickets count.
    ''' Both dates must parse with CDate; an unparsable one throws before any query runs.
    ''' </summary>
    Public Function GetCajas2(ByVal DatIni As String, ByVal datfin As String, ByVal fpago As String, ByVal tipo As String) As DsControlTickets
        Dim dswhere As String
        Dim ds As New DsControlTickets
        Try
            ' formateamos las fechas a yyyy-MM-dd
            If fpago = "" Then
                ' An empty fpago means every payment form; otherwise Tckpag must equal @fpago.
                ' Both branches compare only the date part of tickets.Fecha, with the inputs
                ' rewritten as yyyy-MM-dd from whatever form CDate accepted.
                dswhere = " (date(tickets.Fecha) >= '" & Format(CDate(DatIni), "yyyy-MM-dd") & "' AND date(tickets.Fecha) <= '" & Format(CDate(datfin), "yyyy-MM-dd") & "')"
            Else
                dswhere = " (date(tickets.Fecha) >= '" & Format(CDate(DatIni), "yyyy-MM-dd") & "' AND date(tickets.Fecha) <= '" & Format(CDate(datfin), "yyyy-MM-dd") & "') AND Tckpag = @fpago "
            End If
            ' "T" adds nothing, "H" keeps tables whose mesa starts with H, and "R" keeps the rest.
            ' Any other code matches no Case and gives the same result as "T".
            Select Case tipo
                Case "T"

                Case "H"
                    dswhere = dswhere + " and mesa like 'H%' "
                Case "R"
                    dswhere = dswhere + " and mesa not like 'H%' "
            End Select

            ' Expr1 sums the net amount of each box's lines: quantity times price less the
            ' discount percent. For example, PtkCan 2, PtkPre 10 and PtkDto 15 give 20 - 20*15/100
            ' = 17. A sum that is not above zero is reported as 0. The inner joins drop boxes with
            ' no matching ticket lines. CajDat must also lie between the raw @DatIni and @datfin
            ' strings.
            sqlStr = "SELECT  cajas.Id, cajas.CajNum, cajas.CajDat, cajas.CajCer, " & _
                         " if(SUM(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100) > 0,  " & _
                         " SUM(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100), 0) AS Expr1 " & _
                         " FROM  cajas, tickets, productosticket where cajas.CajNum = tickets.tckCaj and tckcaj=ptkcaj and tcknum=ptknum and  " & _
                         "(cajas.CajDat >= @DatIni) AND (cajas.CajDat <= @datfin)  and " & dswhere & " GROUP BY cajas.Id, cajas.CajNum, cajas.CajDat, cajas.CajCer " & _
                         " ORDER BY cajas.CajDat "

            ' The left joins keep tickets with no lines or no matching client. For such a ticket
            ' SUM is NULL, the IF test fails and Expr1 becomes 0, while CliNom comes back NULL.
            sqlStr2 = "SELECT  tickets.Id, tickets.TckNum, tickets.TckCaj, tickets.TckPag, tickets.TckFac, tickets.Fecha, " & _
                        " if(SUM(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100) > 0,  " & _
                        " SUM(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100), 0) AS Expr1, " & _
                        " tickets.NumCon, tickets.Anyo, tickets.cliente, cliente.CliNom, tickets.mesa, tickets.comensales " & _
                        " FROM tickets LEFT OUTER JOIN  productosticket ON tickets.TckNum = productosticket.PtkNum AND tickets.TckCaj = productosticket.PtkCaj" & _
                        " LEFT OUTER JOIN cliente ON tickets.cliente = cliente.CliNUm WHERE " & dswhere & " GROUP BY tickets.Id, tickets.TckNum, tickets.TckCaj, tickets.TckPag, tickets.TckFac, tickets.Fecha," & _
                        " tickets.NumCon, tickets.Anyo, tickets.cliente, cliente.CliNom, tickets.mesa, tickets.comensales " & _
                        " ORDER BY tickets.TckCaj, tickets.TckNum"
            ' Returns each matching line with its own net amount, ordered by box and ticket
            ' number, the same order as the Tickets table.
            sqlStr3 = "SELECT  PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkIva, PtkCan * PtkPre - PtkCan * PtkPre * PtkDto / 100 AS Expr1, PtkDes" & _
                        " FROM productosticket, tickets, cajas WHERE " & dswhere & " and ptkcaj=tckcaj and ptknum=tcknum and tckcaj=cajnum ORDER BY ptkcaj,ptknum"

            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            ' These three parameters are added once and stay on Cmd for all three fills, because
            ' only CommandText changes between them. @fpago is bound even when dswhere does not
            ' use it.
            Cmd.Parameters.AddWithValue("@DatIni", If(DatIni, ""))
            Cmd.Parameters.AddWithValue("@datfin", If(datfin, ""))
            Cmd.Parameters.AddWithValue("@fpago", If(fpago, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion
            Adapter.SelectCommand.Connection = Cn

            ' Opening once lets the three Fill calls share one open connection. Fill leaves open a
            ' connection it did not open itself, so Finally does the closing.
            Cn.Open()

            ' Each table name must exist in DsControlTickets, because ds.Tables returns Nothing
            ' for an unknown name.
            Adapter.Fill(ds.Tables("cajas"))
            Cmd.CommandText = sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(ds.Tables("Tickets"))
            Cmd.CommandText = sqlStr3
            Adapter.SelectCommand = Cmd
            Adapter.Fill(ds.Tables("productosTicket"))

            Return ds

        Catch ex As Exception
            Throw ex
        Finally ' cerramos la conexiona

            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns only the per-box totals that GetCajas2 computes, without the fpago or tipo filters.
    ''' CajDat is compared with the two strings exactly as given, with no reformatting. As above,
    ''' boxes without ticket lines drop out because of the inner joins.
    ''' </summary>
    Public Function GetCajas3(ByVal DatIni As String, ByVal datfin As String) As DsGetCajas
        Dim ds As New DsGetCajas
        Try

            sqlStr = "SELECT  cajas.Id, cajas.CajNum, cajas.CajDat, cajas.CajCer, " & _
                         " if(SUM(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100) > 0,  " & _
                         " SUM(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100), 0) AS Expr1 " & _
                         " FROM  cajas, tickets, productosticket where cajas.CajNum = tickets.tckCaj and tckcaj=ptkcaj and tcknum=ptknum and  " & _
                         "(cajas.CajDat >= @DatIni) AND (cajas.CajDat <= @datfin) " & " GROUP BY cajas.Id, cajas.CajNum, cajas.CajDat, cajas.CajCer " & _
                         " ORDER BY cajas.CajDat "

            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@DatIni", If(DatIni, ""))
            Cmd.Parameters.AddWithValue("@datfin", If(datfin, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion
            Adapter.SelectCommand.Connection = Cn

            Cn.Open()

            Adapter.Fill(ds.Tables("cajas"))

            Return ds

        Catch ex As Exception
            Throw ex
        Finally ' cerramos la conexiona

            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()

        End Try

    End Function

    ''' <summary>
    ''' Fills tickets and Tickets1 of DsListadoTickets with the same date range, one typed adapter
    ''' each.
    ''' </summary>
    Public Function GetimpTickets(ByVal FECHAINI As String, ByVal FECHAFIN As String) As System.Data.DataSet
        Dim ds As New DsListadoTickets
        Dim da As New DsListadoTicketsTableAdapters.ticketsTableAdapter
        Dim daTickets1 As New DsListadoTicketsTableAdapters.Tickets1TableAdapter

        Try

            da.Fill(ds.tickets, FECHAINI, FECHAFIN)
            daTickets1.Fill(ds.Tickets1, FECHAINI, FECHAFIN)

            Return ds
        Catch ex As Exception

            Throw ex
        Finally
            'Cerramos la conexión
            If da.Connection.State = ConnectionState.Open Then da.Connection.Close()

        End Try
    End Function

    ''' <summary>
    ''' Lists each distinct IvaPro of the products sold on tickets whose fecha lies in the range, in
    ''' ascending order. Products are reached through the ticket lines. The untyped DataSet holds
    ''' one table with that single column.
    ''' </summary>
    Public Function GetListIva(ByVal FECHAINI As String, ByVal FECHAFIN As String) As System.Data.DataSet
        Dim strSql As String
        strSql = "Select distinct(IvaPro) from Tickets,productosticket,productos where fecha >= @FECHAINI" & _
                    " and fecha <= @FECHAFIN and TckNum=PtkNum and TckCaj=PtkCaj and PtkPro=CodPro order by IvaPro"
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@FECHAINI", If(FECHAINI, ""))
            Cmd.Parameters.AddWithValue("@FECHAFIN", If(FECHAFIN, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim ds As New DataSet
            Adapter.Fill(ds)
            Return ds
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

#Region "GetNumCaja"

    ''' <summary>
    ''' Finds the box whose CajDat is today, with the date written as yyyy/MM/dd in the SQL text. No
    ''' box for today gives 0, either through the Nothing conversion or through the caught cast. If
    ''' several boxes share the date, the first row wins.
    ''' </summary>
    Public Function GetCajaActual() As Integer
        Dim MySql As String
        MySql = "Select CajNum from Cajas where CajDat = '" & Format(Now.Date, "yyyy/MM/dd") & "'"
        Dim Val As Integer
        Try
            Cmd.CommandText = MySql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Val = CType(Adapter.SelectCommand.ExecuteScalar, Integer)
            Return Val
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()

        End Try
    End Function

    ''' <summary>
    ''' Does the same lookup for any day. Format keeps only the date part of dia, so its time of day
    ''' has no effect.
    ''' </summary>
    Public Function GetCaja(ByVal dia As Date) As Integer
        Dim strSql As String
        strSql = "Select CajNum from Cajas where CajDat = '" & Format(dia, "yyyy/MM/dd") & "'"
        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.SelectCommand.ExecuteScalar, Integer)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()

        End Try
    End Function
#End Region

    ''' <summary>
    ''' Returns the CajCer flag of one box. A missing box converts Nothing to False. There is no
    ''' Catch, so a NULL CajCer raises InvalidCastException to the caller.
    ''' </summary>
    Public Function GetEstadoCaja(ByVal p_Numcaja As Integer) As Boolean

        Dim strSql As String

        strSql = "Select CajCer from Cajas where CajNum = " & p_Numcaja

        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.SelectCommand.ExecuteScalar, Boolean)

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()

        End Try

    End Function

    Public Function GetMaxNumCaja() As Integer
        'Funcion para buscar el número de Caja actual

        Dim strSql As String
        strSql = "Select Max(CajNum) from Cajas"

        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Dim Val As String
            ' On an empty Cajas table Max returns NULL, which ExecuteScalar gives as DBNull. Its
            ' ToString is empty, so the next line maps it to "0" and the method returns box number
            ' 0.
            Val = Adapter.SelectCommand.ExecuteScalar().ToString
            If Val = "" Then Val = "0"

            Return CType(Val, Integer)


        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns every column of every ticket of one box in an untyped DataSet.
    ''' </summary>
    Public Function GetTicketsCaja(ByVal numcaja As Integer) As DataSet

        Dim strSql As String
        strSql = "select * from tickets where TckCaj = " & numcaja

        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Dim Ds As New DataSet

            Adapter.Fill(Ds)

            Return Ds

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()

        End Try

    End Function

#Region "ArqueoPrincipal"
    ''' <summary>
    ''' Runs whatever statement text the caller passes and returns its rows in a new DataSet. The
    ''' caller builds the full query, filters included. The parameter hides the class-level sqlStr,
    ''' so that field stays unchanged.
    ''' </summary>
    Public Function GetCajas(ByVal sqlStr As String) As DataSet

        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Dim Ds As New DataSet

            Adapter.Fill(Ds)

            Return Ds

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()

        End Try

    End Function
#End Region

    ''' <summary>
    ''' Returns mesa and comensales of the ticket with this number in this box. It reads from
    ''' GetConexion rather than CnStr.
    ''' </summary>
    Public Function GetcomensalesTicket(ByVal numCaja As Integer, ByVal NumT As Integer) As DataSet

        Dim ds As New DataSet

        Try

            sqlStr = "select mesa,comensales from tickets where TckNum = " & NumT & " and TckCaj = " & numCaja


            ' Establecemos el comando 

            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion
            Adapter.SelectCommand.Connection = Cn

            Cn.Open()

            Adapter.Fill(ds)

            Return ds

        Catch ex As Exception
            Throw ex
        Finally ' cerramos la conexiona

            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()

        End Try

    End Function

    ''' <summary>
    ''' Sends the pending row changes in Dsticket to the database through the typed tickets adapter.
    ''' The adapter chooses insert, update or delete from each row's state.
    ''' </summary>
    Public Sub SaveTickets(ByVal Dsticket As DsTickets)

        Dim ds As New DsTickets
        Dim da As New DsTicketsTableAdapters.ticketsTableAdapter
        Try

            da.Update(Dsticket)

        Catch ex As Exception

            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then da.Connection.Close()
        End Try
    End Sub

#Region "Eliminación de Ticket"

    ''' <summary>
    ''' Counts tickets with this number in this box. COUNT never yields NULL, so callers read 0 as
    ''' absent and 1 or more as present.
    ''' </summary>
    Public Function ExistTicket(ByVal NUmt As Integer, ByVal p_NumCaja As Integer) As Integer

        Dim strSql As String
        strSql = "Select count(*) from Tickets where TckNum = " & NUmt & " and TckCaj = " & p_NumCaja

        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.SelectCommand.ExecuteScalar, Integer)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes the tickets matching number and box and returns how many rows went, as a Double. 0
    ''' means nothing matched.
    ''' </summary>
    Public Function EliminarTicket(ByVal p_NumT As Integer, ByVal p_NumCaja As Integer) As Double
        Dim strSql As String
        strSql = "Delete from TicketS where TckNum = " & p_NumT & " and TckCaj = " & p_NumCaja

        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.SelectCommand.ExecuteNonQuery, Double)
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function
#End Region

#Region "Poner Comensales a Tickets"
    ''' <summary>
    ''' Reads comensales of one ticket. A missing ticket or a NULL value both give 0.
    ''' </summary>
    Public Function ObtNumcom(ByVal NUmt As Integer, ByVal p_NumCaja As Integer) As Integer
        Dim strSql As String
        strSql = "Select comensales from Tickets where TckNum = " & NUmt & " and TckCaj = " & p_NumCaja
        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.SelectCommand.ExecuteScalar, Integer)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    Public Function ActNumcom(ByVal NUmt As Integer, ByVal p_NumCaja As Integer, ByVal valc As String, ByVal valm As String) As Integer
        Dim strSql As String
        strSql = "update tickets set comensales = @valc, mesa = @valm where TckNum = " & NUmt & " and TckCaj = " & p_NumCaja
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@valc", If(valc, ""))
            Cmd.Parameters.AddWithValue("@valm", If(valm, ""))
            Adapter.UpdateCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.UpdateCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.UpdateCommand.ExecuteNonQuery, Integer)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function

#End Region


#Region "ForPago"

    Public Function ActFormaPago(ByVal NUmt As Integer, ByVal p_NumCaja As Integer, ByVal fp As String) As Integer
        Dim strSql As String
        strSql = "update tickets set TckPag = @fp where TckNum = " & NUmt & " and TckCaj = " & p_NumCaja
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@fp", If(fp, ""))
            Adapter.UpdateCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.UpdateCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.UpdateCommand.ExecuteNonQuery, Integer)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function

    'Función para actualizar datos del Ticket
    Public Function ActFormaFactura(ByVal NUmt As Integer, ByVal p_NumCaja As Integer, ByVal p_anyo As String, ByVal fac As Integer, ByVal p_cliente As Integer, ByVal p_pago As String) As Integer
        Dim strSql As String
        ' Writes fac into TckFac, p_cliente into cliente and p_pago into TckPag. The row must also
        ' match Anyo = @p_anyo, so a ticket with the right number and box but another Anyo is left
        ' alone and the method returns 0.
        strSql = "update tickets set TckFac = " & fac & ", cliente = " & p_cliente & ", TckPag = @p_pago where TckNum = " & NUmt & " and TckCaj = " & p_NumCaja & " and Anyo = @p_anyo"
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@p_pago", If(p_pago, ""))
            Cmd.Parameters.AddWithValue("@p_anyo", If(p_anyo, ""))
            Adapter.UpdateCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.UpdateCommand.Connection = Cn
            Cn.Open()
            Return CType(Adapter.UpdateCommand.ExecuteNonQuery, Integer)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function
#End Region


End Class
