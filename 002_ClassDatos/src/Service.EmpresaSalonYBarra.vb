Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Net.Mail
Imports CoreLab.Data
Partial Public Class Service


    ''' <summary>
    ''' Loads everything needed to print one quote into a single typed dataset: the quote header and
    ''' its detail lines keyed by NumPre, the whole company table, and the client keyed by Numcli.
    ''' The client number comes in as its own argument and is not read from the quote row.
    ''' </summary>
    Public Function GetImpPresupuesto(ByVal NumPre As Integer, ByVal Numcli As Integer) As ClassDatos.DsImpPresupuesto


        Dim Ds As New DsImpPresupuesto
        Dim presupuestos As New ClassDatos.DsImpPresupuesto.presupuestosDataTable
        Dim adapter As New ClassDatos.DsImpPresupuestoTableAdapters.presupuestosTableAdapter
        Dim adapterdet As New ClassDatos.DsImpPresupuestoTableAdapters.detallepresupuestoTableAdapter
        Dim adaptemp As New ClassDatos.DsImpPresupuestoTableAdapters.empresaTableAdapter
        Dim adapcli As New ClassDatos.DsImpPresupuestoTableAdapters.clienteTableAdapter

        Try

            ' The four fills run one after another on separate typed adapters; if any of them
            ' throws, the partly filled dataset is dropped because nothing is returned.
            adapter.Fill(Ds.presupuestos, NumPre)
            adapterdet.Fill(Ds.detallepresupuesto, NumPre)
            adaptemp.Fill(Ds.empresa)
            adapcli.Fill(Ds.cliente, Numcli)

            Return Ds
        Catch ex As Exception

            Throw ex
        Finally
            ' This checks the header adapter's connection. The Finally runs after the Return as
            ' well as after the rethrow.
            If adapter.Connection.State = ConnectionState.Open Then adapter.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Returns how many quotes carry NumPre, so any result above zero means that number is already
    ''' in use.
    ''' </summary>
    Public Function ExistePresupuesto(ByVal NumPre As Integer) As Integer
        sqlStr = "Select count(*) from presupuestos where numpre = " & NumPre
        Try

            ' The statement is handed to AsgConexion, and the next line runs Adapter.SelectCommand
            ' directly, so it relies on that call leaving the shared command ready with an open
            ' connection.
            AsgConexion(sqlStr)
            ' The Object from ExecuteScalar is converted implicitly. Nothing becomes 0, while
            ' DBNull.Value raises InvalidCastException.
            Dim val As Integer = Adapter.SelectCommand.ExecuteScalar
            Return val

        Catch ex As InvalidCastException

            ' An InvalidCastException from the conversion gives 0, the same answer as no matching
            ' quote; any other exception goes to the caller.
            Return 0

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Reads every company row through the typed adapter and leaves the shared Cmd, Adapter and Cn
    ''' used elsewhere in this class untouched.
    ''' </summary>
    Public Function GetEmpresa() As DsEmpresa

        Dim ds As New DsEmpresa
        Dim adapempresa As New ClassDatos.DsEmpresaTableAdapters.empresaTableAdapter
        Try
            adapempresa.Fill(ds.empresa)
            Return ds
        Catch ex As Exception
            Throw ex
        Finally
            If adapempresa.Connection.State = ConnectionState.Open Then adapempresa.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Gives the same company columns as GetEmpresa but goes through the shared Cmd, Adapter and
    ''' Cn, connected with CnStr. The column Cod Postal contains a space, so MySQL needs the
    ''' backticks around it.
    ''' </summary>
    Public Function GetEmpresaNew() As DsEmpresa

        Dim ds As New DsEmpresa

        sqlStr = "SELECT  Id, Nombre, Direccion, Localidad, Provincia, `Cod Postal`, CIF, Telefono, Fax, Logo, Imagen FROM empresa"

        Try

            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr

            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            ' The connection is opened before Fill, so Fill leaves it open and the Finally below
            ' has to close it.
            Adapter.Fill(ds)
            Return ds

        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Sends each pending change in the dataset (added, modified and deleted rows) to the database
    ''' through the typed adapter. Calling AcceptChanges on the dataset beforehand would leave
    ''' nothing for Update to send.
    ''' </summary>
    Public Sub SaveEmpresa(ByVal Ds As DsEmpresa)

        Dim adapter As New ClassDatos.DsEmpresaTableAdapters.empresaTableAdapter


        Try

            adapter.Update(Ds)

        Catch ex As Exception

            Throw ex
        Finally
            If adapter.Connection.State = ConnectionState.Open Then adapter.Connection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Builds two tables for a date range. One has a row per cash register with its sales, cost and
    ''' profit; the other has a row per ticket with its discounted total and client name. Both fills
    ''' share one command and one open connection.
    ''' </summary>
    Public Function GetCajas222(ByVal DatIni As String, ByVal datfin As String) As DsControlTickets


        Dim Ds As New DsControlTickets

        ' For each register, Expr1 = sum of qty × sale price, Compras = sum of qty × cost price,
        ' and Beneficio is their difference. For example, 2 units sold at 3.50 that cost 1.20 give
        ' Expr1 7.00, Compras 2.40 and Beneficio 4.60. The comma joins leave out registers with no
        ' ticket lines.
        sqlStr = "SELECT  cajas.Id, cajas.CajNum, cajas.CajDat, cajas.CajCer, " & _
            " SUM(productosticket.PtkCan * productosticket.PtkPre) AS Expr1, " & _
            " SUM(productosticket.PtkCan * productos.PreCom) AS Compras, " & _
            " SUM(productosticket.PtkCan * productosticket.PtkPre) - SUM(productosticket.PtkCan * productos.PreCom) AS Beneficio " & _
            " FROM(cajas, productos, productosticket) " & _
            " WHERE(cajas.CajNum = productosticket.PtkCaj) " & _
            " and productosticket.Ptkpro = productos.CodPro " & _
            " and (cajas.CajDat >= @DatIni) AND (cajas.CajDat <= @datfin)  " & _
            " GROUP BY cajas.Id, cajas.CajNum, cajas.CajDat, cajas.CajCer  " & _
            " ORDER BY cajas.CajDat "
        ' Each ticket line adds qty × price less its PtkDto percent: 3 units at 2.00 with PtkDto
        ' 10 give 6.00 − 0.60 = 5.40. The left joins keep tickets that have no lines; their SUM is
        ' NULL, and the IF turns that into 0, as it does for any total that is not above zero.
        sqlStr2 = "SELECT  tickets.Id, tickets.TckNum, tickets.TckCaj, tickets.TckPag, tickets.TckFac, tickets.Fecha, tickets.mesa," & _
        " if(SUM(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100) > 0,  " & _
         " SUM(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100), 0) AS Expr1, " & _
        " tickets.NumCon, tickets.Anyo, tickets.cliente, cliente.CliNom " & _
        " FROM tickets LEFT OUTER JOIN " & _
        " productosticket ON tickets.TckNum = productosticket.PtkNum AND tickets.TckCaj = productosticket.PtkCaj LEFT OUTER JOIN" & _
        " cliente ON tickets.cliente = cliente.CliNUm WHERE " & _
         " (date(tickets.Fecha) >= '" & Format(CDate(DatIni), "yyyy-MM-dd") & "' AND date(tickets.Fecha) <= '" & Format(CDate(datfin), "yyyy-MM-dd") & "')" & _
        " GROUP BY tickets.Id, tickets.TckNum, tickets.TckCaj, tickets.TckPag, tickets.TckFac, tickets.Fecha, tickets.mesa, tickets.NumCon, tickets.Anyo, tickets.cliente, cliente.CliNom ORDER BY tickets.TckCaj, " & _
        "tickets.TckNum"
        Try

            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            ' DatIni and datfin arrive as text. CDate parses them with the current culture, and
            ' Format rewrites them as yyyy-MM-dd. The tickets query puts the same strings inline
            ' and wraps Fecha in date(), so a ticket stamped late on the end day still matches.
            Cmd.Parameters.AddWithValue("@DatIni", Format(CDate(DatIni), "yyyy-MM-dd"))
            Cmd.Parameters.AddWithValue("@datfin", Format(CDate(datfin), "yyyy-MM-dd"))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            ' A CommandTimeout of 0 lets the aggregate query run with no time limit.
            Adapter.SelectCommand.CommandTimeout = 0
            Cn.Open()
            ' The tables are looked up by name. The collection falls back to a case-insensitive
            ' match when no exact name exists, so "cajas" here and "Cajas" elsewhere reach the
            ' same table.
            Adapter.Fill(Ds.Tables("cajas"))

            ' The second query reuses the command and the connection still open from the first
            ' fill. The two date parameters stay attached, but this text no longer refers to them.
            Cmd.CommandText = sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.SelectCommand.CommandTimeout = 0
            Adapter.Fill(Ds.Tables("Tickets"))

            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Fills the Cajas and Tickets tables through typed adapters, passing both dates as yyyy-MM-dd
    ''' strings. There is no Try block, so a parse or database error reaches the caller as it is.
    ''' </summary>
    Public Function GetCajas22(ByVal DatIni As String, ByVal datfin As String) As DsControlTickets


        Dim Ds As New DsControlTickets
        Dim AdapterCajas As New ClassDatos.DsControlTicketsTableAdapters.CajasTableAdapter
        Dim AdapterTickets As New ClassDatos.DsControlTicketsTableAdapters.TicketsTableAdapter
        Dim AdapterProductosTickets As New ClassDatos.DsControlTicketsTableAdapters.ProductosTicketTableAdapter


        AdapterCajas.Fill(Ds.Tables("Cajas"), Format(CDate(DatIni), "yyyy-MM-dd"), Format(CDate(datfin), "yyyy-MM-dd"))
        AdapterTickets.Fill(Ds.Tables("Tickets"), Format(CDate(DatIni), "yyyy-MM-dd"), Format(CDate(datfin), "yyyy-MM-dd"))

        GetCajas22 = Ds
    End Function
    ''' <summary>
    ''' Tickets are written before their product lines. Each Update sends the added, modified and
    ''' deleted rows of that one table.
    ''' </summary>
    Public Sub SaveCajas2(ByVal Ds As DsControlTickets)

        Dim AdapterTickets As New ClassDatos.DsControlTicketsTableAdapters.TicketsTableAdapter
        Dim AdapterProductosTickets As New ClassDatos.DsControlTicketsTableAdapters.ProductosTicketTableAdapter


        AdapterTickets.Update(Ds.Tables("Tickets"))
        AdapterProductosTickets.Update(Ds.Tables("ProductosTicket"))

    End Sub

    ''' <summary>
    ''' Loads the lines of one ticket. The typed Fill takes the ticket number before the register
    ''' number, the reverse of this method's parameter order.
    ''' </summary>
    Public Function GetProdTicket2(ByVal NumCaj As Integer, ByVal NumTik As Integer) As DsControlTickets

        Dim Ds As New DsControlTickets
        Dim Adapter As New ClassDatos.DsControlTicketsTableAdapters.ProductosTicketTableAdapter


        Adapter.Fill(Ds.Tables("ProductosTicket"), NumTik, NumCaj)
        GetProdTicket2 = Ds
    End Function

    ''' <summary>
    ''' Returns the salon id stored for the table code codmes; Getsalones takes such an id as the
    ''' start of a page. No matching row gives 0, and a NULL id would throw InvalidCastException
    ''' because there is no Catch.
    ''' </summary>
    Public Function GethojaSALON(ByVal codmes As String) As Integer
        Dim sql As String = "SELECT id  FROM salon where codmes = @codmes"
        Try
            ' Each raw-SQL method here follows the same order on the shared Cmd, Adapter and Cn:
            ' set the text, attach the command, set the connection string, open, run, then close
            ' in Finally. ADO.NET allows a ConnectionString change only while the connection is
            ' closed, so skipping the Finally close would break the next call.
            Cmd.CommandText = sql
            ' Clearing drops values bound to the shared command by earlier calls before @codmes is
            ' added.
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@codmes", codmes)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Counts every row in salon, which the caller can compare with the pages of up to 7 rows that
    ''' Getsalones returns.
    ''' </summary>
    Public Function GethojasSALON() As Integer
        Dim sql As String = "SELECT count(*) FROM salon"
        Try
            Cmd.CommandText = sql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads the whole salon table through its typed adapter.
    ''' </summary>
    Public Function GetSalon() As DsSalon
        Dim ds As New DsSalon
        Dim adapsalon As New ClassDatos.DsSalonTableAdapters.salonTableAdapter
        Try
            adapsalon.Fill(ds.salon)
            Return ds
        Catch ex As Exception
            Throw ex
        Finally
            If adapsalon.Connection.State = ConnectionState.Open Then adapsalon.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns at most 7 salon rows ordered by id, starting at id hoja. With hoja 8, it returns the
    ''' first seven rows whose id is 8 or above, and gaps in the numbering are skipped.
    ''' </summary>
    Public Function Getsalones(ByVal hoja As Integer) As DataSet
        Dim sql As String = "SELECT * FROM salon where id >= " & hoja & " order by id limit 7"
        Try
            Cmd.CommandText = sql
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

    ''' <summary>
    ''' Returns the ticket number held by a table code. A missing row gives 0 through the Nothing
    ''' conversion, and a NULL value gives 0 through the Catch.
    ''' </summary>
    Public Function GetTicketMesa(ByVal p_CodMesa As String) As Integer
        Dim sql As String = "Select TckMes from Salon where CodMes = @CodMes"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CodMes", p_CodMesa)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Maps a ticket number back to a table code. When no table holds the ticket, ExecuteScalar
    ''' gives Nothing, ToString throws, and the inner Catch returns "". A NULL CodMes becomes ""
    ''' through DBNull's ToString. If several rows match, the first row returned wins.
    ''' </summary>
    Public Function GetMesaTicket(ByVal p_Numticket As Integer) As String
        Dim sql As String = "Select CodMes from Salon where TckMes = " & p_Numticket
        Dim valor As String = ""
        Try
            Cmd.CommandText = sql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Try
                valor = Adapter.SelectCommand.ExecuteScalar.ToString
            Catch ex As Exception
                Return valor
            End Try
            Return valor
        Catch ex As InvalidCastException
            Return ""
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Stores p_Numticket on the table coded p_CodMesa and returns the number of rows affected,
    ''' which is 0 when the code does not exist. The update runs through SelectCommand with
    ''' ExecuteNonQuery.
    ''' </summary>
    Public Function AsignarTicketMesa(ByVal p_Numticket As Integer, ByVal p_CodMesa As String) As Integer
        Dim sql As String
        Dim filas As Integer
        sql = "Update Salon set TckMes = " & p_Numticket & " where CodMes = @CodMes"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CodMes", p_CodMesa)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            filas = Adapter.SelectCommand.ExecuteNonQuery
            Return filas
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Sets TckMes to 0 on every salon row, the same value GetTicketMesa returns when nothing is
    ''' found, and returns how many rows the update reached.
    ''' </summary>
    Public Function AnularTicketsMesas() As Integer
        Dim sql As String = "Update Salon set TckMes = 0"
        Try
            Cmd.CommandText = sql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim filas As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return filas
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Barra rows carry their own hoja column, unlike salon, which is paged by id. This returns the
    ''' hoja of the seat coded codmes, or 0 when there is no row.
    ''' </summary>
    Public Function Gethojabarra(ByVal codmes As String) As Integer
        Dim sql As String = "SELECT hoja  FROM barra where codmes = @codmes"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@codmes", codmes)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the highest hoja in barra. On an empty table MAX yields NULL, the conversion throws
    ''' InvalidCastException, and the Catch returns 0.
    ''' </summary>
    Public Function Gethojasbarra() As Integer
        Dim sql As String = "SELECT max(hoja) FROM barra"
        Try
            Cmd.CommandText = sql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads the whole barra table through its typed adapter.
    ''' </summary>
    Public Function Getbarra() As DsBarra
        Dim ds As New DsBarra
        Dim adapbarra As New ClassDatos.DsBarraTableAdapters.barraTableAdapter
        Try
            adapbarra.Fill(ds.barra)
            Return ds
        Catch ex As Exception
            Throw ex
        Finally
            If adapbarra.Connection.State = ConnectionState.Open Then adapbarra.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns every barra row whose hoja equals the given page, ordered by id, with no limit on
    ''' the count, unlike the 7-row windows of Getsalones.
    ''' </summary>
    Public Function Getbarraes(ByVal hoja As Integer) As DataSet
        Dim sql As String = "SELECT * FROM barra where hoja = " & hoja & " order by id"
        Try
            Cmd.CommandText = sql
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

    ''' <summary>
    ''' Looks up a product by code, including the PreRac and PreMed prices. The returned DataSet
    ''' holds one table, which is empty when the code matches nothing.
    ''' </summary>
    Public Function GetProducto(ByVal codpro As String) As DataSet
        Dim sql As String = "Select codpro, Despro, Prepro, fampro, IvaPro, PreRac, PreMed from productos where CodPro = @codpro"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@codpro", codpro)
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

    ''' <summary>
    ''' Narrows the product lookup: both codpro and fampro must match, and PreMed is not selected.
    ''' </summary>
    Public Function GetProductoN(ByVal codpro As String, ByVal fam As String) As DataSet
        Dim sql As String
        Dim ds As DataSet
        sql = "Select codpro, Despro, Prepro, fampro, IvaPro, prerac from productos where CodPro = @codpro and fampro = @fam"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@codpro", codpro)
            Cmd.Parameters.AddWithValue("@fam", fam)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ds = New DataSet
            Adapter.Fill(ds)
            Return ds
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Finds products by their deftck column instead of by code, so every matching row comes back.
    ''' </summary>
    Public Function GetProductoTP(ByVal nom As String) As DataSet
        Dim sql As String = "Select codpro, Despro, Prepro, Ivapro from productos where deftck = @nom"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@nom", nom)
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

    ''' <summary>
    ''' Works like GetTicketMesa but on barra: returns the ticket held by a seat code, or 0 for a
    ''' missing row or a NULL value.
    ''' </summary>
    Public Function GetTicketSilla(ByVal p_CodSilla As String) As Integer
        Dim sql As String = "Select TckMes from barra where CodMes = @CodMes"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CodMes", p_CodSilla)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Stores the ticket on the barra seat coded p_CodSilla and returns the number of rows
    ''' affected.
    ''' </summary>
    Public Function AsignarTicketSilla(ByVal p_Numticket As Integer, ByVal p_CodSilla As String) As Integer
        Dim sql As String
        Dim filas As Integer
        sql = "Update barra set TckMes = " & p_Numticket & " where CodMes = @CodMes"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CodMes", p_CodSilla)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            filas = Adapter.SelectCommand.ExecuteNonQuery
            Return filas
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Resets TckMes to 0 on every barra row and returns the row count.
    ''' </summary>
    Public Function AnularTicketsSillas() As Integer
        Dim sql As String = "Update barra set TckMes = 0"
        Try
            Cmd.CommandText = sql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim filas As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return filas
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the hoja of the room coded codmes from Habitaciones. A missing row gives 0, and a
    ''' NULL value throws because there is no Catch.
    ''' </summary>
    Public Function GethojaHabitacion(ByVal codmes As String) As Integer
        Dim sql As String = "SELECT hoja  FROM Habitaciones where codmes = @codmes"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@codmes", codmes)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Counts the rooms, while Gethojasbarra takes MAX(hoja) instead.
    ''' </summary>
    Public Function GethojasHabitacion() As Integer
        Dim sql As String = "SELECT count(*) FROM Habitaciones"
        Try
            Cmd.CommandText = sql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads the whole habitaciones table through its typed adapter.
    ''' </summary>
    Public Function GetHabitacion() As Dshabitacion
        Dim ds As New Dshabitacion
        Dim adaphabitaciones As New ClassDatos.DshabitacionTableAdapters.habitacionesTableAdapter
        Try
            adaphabitaciones.Fill(ds.habitaciones)
            Return ds
        Catch ex As Exception
            Throw ex
        Finally
            If adaphabitaciones.Connection.State = ConnectionState.Open Then adaphabitaciones.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns up to 7 room rows ordered by id, starting at id hoja, the same windowing as
    ''' Getsalones.
    ''' </summary>
    Public Function Gethabitaciones(ByVal hoja As Integer) As DataSet
        Dim sql As String = "SELECT * FROM habitaciones where id >= " & hoja & " order by id limit 7"
        Try
            Cmd.CommandText = sql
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

    ''' <summary>
    ''' Maps a ticket number to a CodMes in habitaciones, handling Nothing and DBNull the same way
    ''' GetMesaTicket does.
    ''' </summary>
    Public Function GetsillaTicket(ByVal p_Numticket As Integer) As String
        Dim sql As String = "Select CodMes from habitaciones where TckMes = " & p_Numticket
        Dim valor As String = ""
        Try
            Cmd.CommandText = sql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Try
                valor = Adapter.SelectCommand.ExecuteScalar.ToString
            Catch ex As Exception
                Return valor
            End Try
            Return valor
        Catch ex As InvalidCastException
            Return ""
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the ticket held by a habitaciones code, or 0 for a missing row or a NULL value.
    ''' </summary>
    Public Function GetTickethabitacion(ByVal p_CodSilla As String) As Integer
        Dim sql As String = "Select TckMes from habitaciones where CodMes = @CodMes"
        Try
            Cmd.CommandText = sql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CodMes", p_CodSilla)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim valor As Integer = Adapter.SelectCommand.ExecuteScalar
            Return valor
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

End Class
