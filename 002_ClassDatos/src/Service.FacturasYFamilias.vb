' Reads and writes invoices with their product lines, open tickets, product families, VAT rates
' and products per family in a MySQL database. Hand-written queries run through the Cmd, Adapter
' and Cn objects that these methods share. Each such call sets the command text, rebinds
' parameters where it uses them, resets the connection string, opens the connection and closes it
' again in Finally. The other methods create a typed-dataset TableAdapter for each call and let it
' fill or update its own tables. Because Cmd, Adapter and Cn carry state from one call to the
' next, calls on one Service instance must run one after another and never overlap.
Imports MySql.Data.MySqlClient

Partial Public Class Service

    ''' <summary>
    ''' Loads one invoice, identified by number, series and year, into a DsFacturas. Four queries
    ''' fill four tables over a single opened connection: the header with its totals, its lines, the
    ''' client row chosen by clin, and a breakdown per VAT rate. clin is used only for the client
    ''' query, so a caller can pass a client that differs from the header's FacCli.
    ''' </summary>
    Public Function GetFactura(ByVal NumFac As Integer, ByVal Serie As String, ByVal ano As String, ByVal clin As Integer) As DsFacturas
        Dim dt As New DsFacturas
        Dim sqlStr3 As String
        Dim sqlStr4 As String
        Try
            ' EXPR1 is the gross sum of price times units. EXPR2 subtracts the retention
            ' percentage and adds FacIva on top. For example, lines summing 100 with FacRet 15 and
            ' FacIva 21 give 100 - 15 + 21 = 106. Because of the LEFT JOIN, an invoice with no
            ' lines still returns its header, with both sums NULL.
            sqlStr = "SELECT facturas.Id, facturas.FacSer, facturas.FacAno, facturas.FacNum, " & _
            "facturas.FacCli, facturas.FacDat, facturas.FacIva, facturas.FacRet, " & _
            "SUM(productosfactura.PFaVen * PFaUnd) AS EXPR1, " & _
            "SUM(productosfactura.PFaVen * PFaUnd) - " & _
            "(SUM(productosfactura.PFaVen * PFaUnd) * (facturas.FacRet / 100)) + " & _
            "(SUM(productosfactura.PFaVen * PFaUnd) * (facturas.FacIva / 100)) AS EXPR2, " & _
            "facturas.FacEst, facturas.FacObs " & _
            " FROM facturas LEFT JOIN  " & _
            "productosfactura ON facturas.FacNum = productosfactura.PFaNum and FacAno = PFaAno and FacSer = PFaSer " & _
            " Where facturas.FacNum = " & NumFac & " and FacSer = ?Serie and FacAno = ?Ano " & _
            "GROUP BY facturas.Id, facturas.FacAno, facturas.FacNum, " & _
            "facturas.FacCli, facturas.FacDat, facturas.FacIva, " & _
            "facturas.FacEst, facturas.FacRet, facturas.FacSer, facturas.FacObs "

            ' Returns the invoice's lines ordered by product code. Importe is units times sale
            ' price for each line.
            sqlStr2 = "SELECT productosfactura.Id, productosfactura.PFaSer, productosfactura.PFaAno, productosfactura.PFaNum, " & _
            "productosfactura.PFaRef, productosfactura.PFaCod, productosfactura.PFaUnd, " & _
            "productosfactura.PFaCos, productosfactura.PFaBen, productosfactura.PFaDto, " & _
            "productosfactura.PFaVen, productosfactura.PFaCon, productosfactura.PFaIva, " & _
            "(PFaUnd * PFaVen) as Importe " & _
            " FROM productosfactura " & _
            " Where productosfactura.PFaNum = " & NumFac & " and PFaSer = ?Serie and PFaAno = ?Ano " & _
            "ORDER BY productosfactura.PFaCod"

            ' clin is concatenated as a number. The query has no placeholders, so the parameters
            ' still bound on Cmd are not used here.
            sqlStr3 = "SELECT * FROM cliente " & _
             " Where clinum = " & clin


            ' Treats PFaVen as VAT-inclusive and splits each rate group into base and tax. For
            ' example, an Importe of 121 at 21% gives base 121 / 1.21 = 100 and iva 100 × 0.21 =
            ' 21.
            sqlStr4 = "SELECT PFaIva, sum(PFaUnd * PFaVen) as Importe, " & _
             " sum((PFaUnd * PFaVen) / (1 + (PFaIva / 100))) as base, " & _
             " sum((PFaUnd * PFaVen) / (1 + (PFaIva / 100)) * (PFaIva / 100)) as iva " & _
             " FROM ProductosFactura Where PFaNum = " & NumFac & " and PFaSer = ?Serie and PFaAno = ?Ano group by pfaiva "

            ' Serie and Ano are bound once and reused by each later query that names them. Null
            ' arguments are bound as empty strings, so the query finds no invoice instead of
            ' failing.
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?Serie", If(Serie, ""))
            Cmd.Parameters.AddWithValue("?Ano", If(ano, ""))
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            ' The connection string is read again from GetConexion on every call, so the shared Cn
            ' always points at the current configuration.
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ' The table names must match tables in DsFacturas. The header is filled first, then
            ' the lines, the client and the VAT breakdown, all on the connection opened just
            ' above.
            Adapter.Fill(dt.Tables("facturas"))
            Cmd.CommandText = sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(dt.Tables("productosfactura"))
            Cmd.CommandText = sqlStr3
            Adapter.SelectCommand = Cmd
            Adapter.Fill(dt.Tables("cliente"))
            Cmd.CommandText = sqlStr4
            Adapter.SelectCommand = Cmd
            ' The per-rate breakdown goes into the table "productosfactura1", which keeps it apart
            ' from the invoice lines filled before it.
            Adapter.Fill(dt.Tables("productosfactura1"))
            Return dt

        Catch ex As Exception
            Throw ex
        Finally
            ' Runs whether the fills succeed or throw, so the shared connection is left closed for
            ' the next method.
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Returns only the per-rate VAT breakdown of one invoice, as a DsTotIva. It uses the same
    ''' filters and parameter binding as GetFactura.
    ''' </summary>
    Public Function GetTotFactura(ByVal NumFac As Integer, ByVal Serie As String, ByVal ano As String) As DsTotIva
        Dim dt As New DsTotIva
        Try
            ' Here iva is Importe minus base instead of base times rate. Within a group PFaIva is
            ' constant, so both give the same figure. For example, Importe 242 at 21% gives base
            ' 200 and iva 242 - 200 = 42.
            sqlStr = "SELECT productosfactura.PFaIva, sum(PFaUnd * PFaVen) as Importe, " & _
             " sum(PFaUnd * PFaVen) / (1 + PFaIva/100) as base, " & _
             " sum(PFaUnd * PFaVen) - sum(PFaUnd * PFaVen) / (1 + PFaIva/100) as iva " & _
             " FROM ProductosFactura Where PFaNum = " & NumFac & " and PFaSer = ?Serie and PFaAno = ?Ano group by pfaiva "

            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?Serie", If(Serie, ""))
            Cmd.Parameters.AddWithValue("?Ano", If(ano, ""))
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Adapter.Fill(dt.Tables("productosfactura"))
            Return dt

        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Loads every invoice header with its totals, ordered by date, and every line of every
    ''' invoice. No filter is applied, so the result grows with the whole table.
    ''' </summary>
    Public Function GetFacturas() As DsFacturas
        Dim dt As New DsFacturas
        Try
            ' Computes the same EXPR1 and EXPR2 totals as GetFactura, without the WHERE clause.
            sqlStr = "SELECT facturas.Id, facturas.FacSer, facturas.FacAno, facturas.FacNum, " & _
            "facturas.FacCli, facturas.FacDat, facturas.FacIva, facturas.FacRet, " & _
            "SUM(productosfactura.PFaVen * PFaUnd) AS EXPR1, " & _
            "SUM(productosfactura.PFaVen * PFaUnd) - " & _
            "(SUM(productosfactura.PFaVen * PFaUnd) * (facturas.FacRet / 100)) + " & _
            "(SUM(productosfactura.PFaVen * PFaUnd) * (facturas.FacIva / 100)) AS EXPR2, " & _
            "facturas.FacEst, facturas.FacObs " & _
            "FROM facturas LEFT JOIN  " & _
            "productosfactura ON facturas.FacNum = productosfactura.PFaNum and FacAno = PFaAno and FacSer = PFaSer " & _
            "GROUP BY facturas.Id, facturas.FacAno, facturas.FacNum, " & _
            "facturas.FacCli, facturas.FacDat, facturas.FacIva, " & _
            "facturas.FacEst, facturas.FacRet, facturas.FacSer, facturas.FacObs " & _
            "ORDER BY facturas.FacDat"

            ' Precio takes VAT out of the sale price, while Iva here adds the rate on top of
            ' Importe. For example, 2 units at PFaVen 12.10 with PFaIva 10 give Precio 11, Importe
            ' 24.2 and Iva 2.42.
            sqlStr2 = "SELECT productosfactura.Id, productosfactura.PFaSer, productosfactura.PFaAno, productosfactura.PFaNum, " & _
            "productosfactura.PFaRef, productosfactura.PFaCod, productosfactura.PFaUnd, " & _
            "productosfactura.PFaCos, productosfactura.PFaBen, productosfactura.PFaDto, " & _
            "productosfactura.PFaVen / (1 + (pfaiva / 100)) as Precio, productosfactura.PFaCon, " & _
            "(PFaUnd * PFaVen) as Importe, PFaIva, " & _
            "(PFaUnd * PFaVen) * (PfaIva / 100) as Iva " & _
            " FROM productosfactura ORDER BY productosfactura.PFaCod"

            ' Neither query uses placeholders, so the parameter collection is not rebuilt before
            ' they run.
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Adapter.Fill(dt.Tables("facturas"))
            Cmd.CommandText = sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(dt.Tables("productosfactura"))
           
            Return dt
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function
    ''' <summary>
    ''' Writes back the pending changes of both invoice tables. Each Update sends inserts, updates
    ''' and deletes according to each row's RowState. Headers are written before lines. Table lookup
    ''' by name ignores case when no other table differs only in case, so "Facturas" finds the
    ''' "facturas" table.
    ''' </summary>
    Public Sub SaveAllFacturas(ByVal Ds As DsFacturas)
        Dim da As New DsFacturasTableAdapters.facturasTableAdapter
        Dim dapro As New DsFacturasTableAdapters.productosfacturaTableAdapter
        Try
            da.Update(Ds.Tables("Facturas"))
            dapro.Update(Ds.Tables("productosFactura"))
        Catch ex As Exception
            Throw ex
        Finally
            ' Only the header adapter's connection is checked here. A data adapter that finds its
            ' connection closed opens it for Update and closes it again afterwards.
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Saves only the header table. Pending changes in the lines table stay in the dataset.
    ''' </summary>
    Public Sub SaveMasterFacturas(ByVal Ds As DsFacturas)
        Dim da As New DsFacturasTableAdapters.facturasTableAdapter
        Try
            da.Update(Ds.Tables("Facturas"))
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Builds the data for printing an invoice: it calls GetFactura for header, lines, client and
    ''' VAT breakdown, then adds the company table with its generated adapter. NumCli is passed
    ''' through as the client filter.
    ''' </summary>
    Public Function GetImpFactura(ByVal NumFac As Integer, ByVal serie As String, ByVal Ano As String, ByVal NumCli As Integer) As DsFacturas

        Dim clitable As New DsFacturasTableAdapters.clienteTableAdapter
        Dim empresatable As New DsFacturasTableAdapters.empresaTableAdapter
        Try
            Dim ds As DsFacturas = GetFactura(NumFac, serie, Ano, NumCli)
            empresatable.Fill(ds.Tables("empresa"))
            Return ds
        Catch ex As Exception
            Throw ex
        Finally
            If empresatable.Connection.State = ConnectionState.Open Then
                empresatable.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Returns the highest invoice number in facturaslav for a series and year. Callers can add one
    ''' to this for the next number.
    ''' </summary>
    Public Function GetNumMaxFactura(ByVal tipo As String, ByVal Ano As String) As Integer
        sqlStr = "Select Max(FacNum) from facturaslav where FacSer=?Tipo and FacAno=?Ano"
        Try
            AsgConexion(sqlStr)
            Adapter.SelectCommand.Parameters.Clear()
            Adapter.SelectCommand.Parameters.AddWithValue("?Tipo", If(tipo, ""))
            Adapter.SelectCommand.Parameters.AddWithValue("?Ano", If(Ano, ""))
            ' MAX over no matching rows yields DBNull, and converting that to Integer throws
            ' InvalidCastException. The Catch below turns that into 0, so the first invoice of a
            ' series and year sees 0.
            Dim cont As Integer = CType(Adapter.SelectCommand.ExecuteScalar, Integer)
            Return cont
        Catch exc As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Inserts one invoice header and returns the number of rows affected, which is 1 on success.
    ''' It uses CnStr, not GetConexion. With no Catch, errors reach the caller after Finally has
    ''' closed the connection.
    ''' </summary>
    Public Function AltaFactura(ByVal p_NumFac As Integer, ByVal p_NumCli As String, ByVal p_DatFac As DateTime, ByVal p_IvaFac As String, ByVal p_DtoFac As String) As Integer
        Dim Str As String
        ' The date is written as a quoted literal in year/month/day order. The client, VAT and
        ' discount values are bound as parameters, with null becoming an empty string.
        Str = "Insert into Facturas (NUMERO, CLIENTE, FECHA, IVA, DESCUENTO) values (" & p_NumFac & ",?Cliente,'" & Format(p_DatFac, "yyyy/MM/dd") & "',?Iva,?Descuento)"

        Try
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?Cliente", If(p_NumCli, ""))
            Cmd.Parameters.AddWithValue("?Iva", If(p_IvaFac, ""))
            Cmd.Parameters.AddWithValue("?Descuento", If(p_DtoFac, ""))
            Cmd.CommandText = Str
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim I As Integer = CType(Adapter.SelectCommand.ExecuteNonQuery(), Integer)
            Return I
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
#Region "Gestion de tickets abiertos"
    ''' <summary>
    ''' Fills the open tickets through the generated adapter's Fill, with the register number as its
    ''' argument. It returns the typed DsTabiertos as a plain DataSet.
    ''' </summary>
    Public Function GetTabiertos(ByVal caja As Integer) As DataSet
        Dim Ds As New DsTabiertos
        Dim ta As New DsTabiertosTableAdapters.ticketsabiertosTableAdapter
        Try
            ta.Fill(Ds.ticketsabiertos, caja)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If ta.Connection.State = ConnectionState.Open Then
                ta.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Sends every pending insert, update and delete in the dataset's open-ticket rows to the
    ''' database.
    ''' </summary>
    Public Sub SaveTabiertos(ByVal Ds As DsTabiertos)
        Dim da As New DsTabiertosTableAdapters.ticketsabiertosTableAdapter
        Try
            da.Update(Ds)
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Adds one row directly through the adapter's Insert, without going through a dataset.
    ''' </summary>
    Public Sub InsertarTabiertos(ByVal caja As Integer, ByVal ticket As Integer)
        Dim da As New DsTabiertosTableAdapters.ticketsabiertosTableAdapter
        Try
            da.Insert(caja, ticket)
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns how many open-ticket rows match both the ticket number and the register. Any value
    ''' above 0 means the ticket is already open for that register.
    ''' </summary>
    Public Function ExistTicketAbierto(ByVal NUmt As Integer, ByVal p_NumCaja As Integer) As Integer
        Dim Str As String
        Str = "Select count(*) from Ticketsabiertos where Nticket = " & NUmt & " and Ncaja = " & p_NumCaja
       
        Try
            Cmd.CommandText = Str
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim cont As Integer = CType(Adapter.SelectCommand.ExecuteScalar, Integer)
            Return cont
        Catch exc As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Deletes every open ticket of one register and returns how many rows were removed. A register
    ''' with none returns 0.
    ''' </summary>
    Public Function VaciarTicketAbierto(ByVal p_NumCaja As Integer) As Integer
        Dim Str As String
        Str = "Delete from Ticketsabiertos where Ncaja = " & p_NumCaja
        Try
            Cmd.CommandText = Str
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim I As Integer = CType(Adapter.SelectCommand.ExecuteNonQuery(), Integer)
            Return I
        Catch exc As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
#End Region

#Region "Gestion de Familias"
    ''' <summary>
    ''' Returns all families with a code, ordered by code, in an untyped DataSet. Adapter.Fill into
    ''' a DataSet names the created table "Table", so callers must read it by that name or by index.
    ''' </summary>
    Public Function GetFamiliasc() As DataSet
        Try
            sqlStr = "SELECT codfam, desfam, imgfam, hoja from familias where codfam is not null order by codfam"

            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim Ds As New DataSet
            Adapter.Fill(Ds)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Fills the typed familias table through its generated adapter. That adapter's query decides
    ''' which rows and columns are loaded.
    ''' </summary>
    Public Function GetFamilias() As DsFamilias
        Dim dt As New DsFamilias
        Dim da As New DsFamiliasTableAdapters.familiasTableAdapter
        Try
            da.Fill(dt.familias)
            Return dt
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Writes all pending family changes in the dataset through the generated adapter.
    ''' </summary>
    Public Sub SaveFamilias(ByVal Ds As DsFamilias)
        Dim da As New DsFamiliasTableAdapters.familiasTableAdapter
        Try
            da.Update(Ds)
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Pages through the families of one plato by their hoja value, seven at a time. Only direccion
    ''' values -1 and 1 build a query, and any other value leaves the query text empty.
    ''' </summary>
    Public Function GetfamiliasConImagen(ByVal plato As String, ByVal ORDEN As Integer, ByVal direccion As Integer) As DataSet
        Dim num As Integer
        Dim SqlConsulta As String = ""

        Select Case direccion
            ' Forward page: the first seven rows whose hoja is above ORDEN.
            Case -1  'ascendente
                SqlConsulta = "SELECT Id, CodFam, DesFam, ImgFam " & _
                " FROM familias where plato = ?Plato and hoja > " & ORDEN & " order by hoja LIMIT 7"
            ' Backward page: rows with hoja below ORDEN, skipping num rows. For example, ORDEN 15
            ' gives num 7 and LIMIT 7,7. If hoja runs 1 to 14, that returns hoja 8 through 14.
            Case 1   'Descendente
                ' For an ORDEN of 8 or less, num stays 0, so the page starts at the first row.
                If ORDEN > 8 Then
                    num = ORDEN - 8
                End If
                SqlConsulta = "SELECT Id, CodFam, DesFam, ImgFam " & _
                " FROM familias where plato = ?Plato and hoja < " & ORDEN & _
                " ORDER BY  hoja  LIMIT " & num & ",7"
        End Select
        Try
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?Plato", If(plato, ""))
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim Ds As New DataSet
            Adapter.Fill(Ds)
            Return Ds
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Returns the seven families after a given hoja, across every plato. The hoja column is
    ''' included, so the last row's value can be passed back in to fetch the next page.
    ''' </summary>
    Public Function GetfamiliasConOrden(ByVal hoja As Integer) As DataSet
        Dim SqlConsulta As String = "SELECT Id, CodFam, DesFam, ImgFam, hoja " & _
               " FROM familias where hoja > " & hoja & " order by hoja LIMIT 7"

        Try
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim Ds As New DataSet
            Adapter.Fill(Ds)
            Return Ds
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Same forward paging as GetfamiliasConImagen with direccion -1, filtered by plato, but with
    ''' pages of ten rows.
    ''' </summary>
    Public Function GetfamiliasPlato(ByVal valor As String, ByVal ORDEN As Integer) As DataSet
        Dim SqlConsulta As String = "SELECT Id, CodFam, DesFam, ImgFam " & _
                " FROM familias where plato= ?Plato and hoja > " & ORDEN & "  order by hoja LIMIT 10"
        Try
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?Plato", If(valor, ""))
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim Ds As New DataSet
            Adapter.Fill(Ds)
            Return Ds
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function
    ''' <summary>
    ''' Returns every family whose botella column equals valor, ordered by code, with no page limit.
    ''' </summary>
    Public Function GetfamiliasMR(ByVal valor As Integer) As DataSet
        Dim SqlConsulta As String = "SELECT Id, CodFam, DesFam, ImgFam " & _
                " FROM familias where botella= " & valor & " order by codfam"
        Try
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim Ds As New DataSet
            Adapter.Fill(Ds)
            Return Ds
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function
    ''' <summary>
    ''' Returns the hoja of one family code. ExecuteScalar yields Nothing when no row matches, which
    ''' converts to 0. A row whose hoja is NULL returns DBNull, and that conversion throws to the
    ''' caller.
    ''' </summary>
    Public Function Gethojafamilia(ByVal codfam As String) As Integer
        Dim SqlConsulta As String = "SELECT hoja " & _
                " FROM familias where codfam = ?Codfam"
        Try
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?Codfam", If(codfam, ""))
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim hoja As Integer = CType(Adapter.SelectCommand.ExecuteScalar, Integer)
            Return hoja
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function
    ''' <summary>
    ''' Returns the highest hoja. On an empty table MAX yields DBNull, and the Integer conversion
    ''' throws. GetMaxOrdFam runs the same query but returns 0 in that case.
    ''' </summary>
    Public Function Gethojas() As Integer
        Dim SqlConsulta As String = "SELECT max(hoja) FROM familias"
        Try
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim max As Integer = CType(Adapter.SelectCommand.ExecuteScalar, Integer)
            Return max
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Counts every family row, including any whose codfam is null.
    ''' </summary>
    Public Function GetNumFamilias() As Integer

        Dim SqlConsulta As String = "SELECT count(*) FROM familias"

        Try
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim cont As Integer = CType(Adapter.SelectCommand.ExecuteScalar, Integer)
            Return cont
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the highest family Id, or 0 for an empty table. ToString on DBNull gives an empty
    ''' string, which is replaced by "0" before the conversion. For example, Ids 1 to 12 return 12.
    ''' </summary>
    Public Function GetMaxNumFam() As Integer
        Dim SqlConsulta As String = "Select Max(Id) from familias"
        Try
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim cont As String = CType(Adapter.SelectCommand.ExecuteScalar, Object).ToString
            If cont = "" Then
                cont = "0"
            End If
            Return CType(cont, Integer)
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Inserts one family and returns the rows affected. hoja goes into the SQL as a number. Code,
    ''' description, image and plato are bound as parameters, with null becoming an empty string.
    ''' </summary>
    Public Function AsignarFamilia(ByVal p_codpro As String, ByVal p_despro As String, ByVal p_Imgpro As String, ByVal p_hoja As Integer, ByVal p_plato As String) As Integer
        Dim Str As String
        Str = "Insert into familias (codfam, desfam, imgfam, hoja, plato) values (?Codfam,?Desfam,?Imgfam," & p_hoja & ",?Plato)"
        Try
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?Codfam", If(p_codpro, ""))
            Cmd.Parameters.AddWithValue("?Desfam", If(p_despro, ""))
            Cmd.Parameters.AddWithValue("?Imgfam", If(p_Imgpro, ""))
            Cmd.Parameters.AddWithValue("?Plato", If(p_plato, ""))
            Cmd.CommandText = Str
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim I As Integer
            I = CType(Adapter.SelectCommand.ExecuteNonQuery(), Integer)
            Return I
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Returns the highest hoja, using the same empty-to-"0" handling as GetMaxNumFam. An empty
    ''' table therefore gives 0 instead of an exception.
    ''' </summary>
    Public Function GetMaxOrdFam() As Integer
        Dim SqlConsulta As String = "Select Max(hoja) from familias"
        Try
            Cmd.CommandText = SqlConsulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim cont As String = CType(Adapter.SelectCommand.ExecuteScalar, Object).ToString
            If cont = "" Then
                cont = "0"
            End If
            Return CType(cont, Integer)
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
#End Region

#Region "Gestión de Iva"
    ''' <summary>
    ''' Loads the VAT rate table into a typed DsIVA through its generated adapter.
    ''' </summary>
    Public Function GetIVA() As DsIVA
        Dim dt As New DsIVA
        Dim da As New DsIVATableAdapters.ivaTableAdapter
        Try
            da.Fill(dt.iva)
            Return dt
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Writes all pending changes to the VAT rates back through the generated adapter.
    ''' </summary>
    Public Sub SaveIVA(ByVal Ds As DsIVA)
        Dim da As New DsIVATableAdapters.ivaTableAdapter
        Try
            da.Update(Ds)
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Sub
#End Region

#Region "Gestion de familias por productos"
    ''' <summary>
    ''' Fills the products table by passing both the family code and the product code to the
    ''' generated adapter's Fill. That adapter's query decides how the two values filter rows.
    ''' </summary>
    Public Function GetProductosfamilia(ByVal Codfam As String, ByVal codpro As String) As DsProductosFamiliaNew
        Dim dt As New DsProductosFamiliaNew
        Dim da As New DsProductosFamiliaNewTableAdapters.productosTableAdapter
        Try
            da.Fill(dt.productos, Codfam, codpro)
            Return dt
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Writes all pending product changes in the dataset back through the same generated adapter
    ''' type used for loading.
    ''' </summary>
    Public Sub SaveProductosfamilia(ByVal Ds As DsProductosFamiliaNew)
        Dim da As New DsProductosFamiliaNewTableAdapters.productosTableAdapter
        Try
            da.Update(Ds)
        Catch ex As Exception
            Throw ex
        Finally
            If da.Connection.State = ConnectionState.Open Then
                da.Connection.Close()
            End If
        End Try
    End Sub
#End Region
End Class
