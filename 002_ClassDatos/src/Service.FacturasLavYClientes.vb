' Reads and saves invoice headers and lines of the facturaslav and productosfacturalav tables,
' per-client sales totals over a date range, the configuracion record, products and cliente rows
' in MySQL. Most methods share the class-level Cmd, Adapter and Cn. Each one sets the command
' text, clears and re-adds parameters, points the adapter at a connection string from GetConexion
' or CnStr, opens the connection, fills or executes, and closes in Finally. Because that state is
' shared, one call must finish before the next starts, or command text and parameters get
' overwritten. The typed-dataset methods and GetDesConceptocli use their own adapters instead, and
' the invoice amounts are computed in SQL from units, price, discount and PFaBen.
Imports MySql.Data.MySqlClient
Imports System.Data
Partial Public Class Service

    ''' <summary>
    ''' Returns one Dsfacturaslav holding a client's invoice headers with their summed amounts, plus
    ''' line rows, both read over a single open connection. The header query filters on FacCli. The
    ''' line query has no WHERE, so the line table gets every row of productosfacturalav, ordered by
    ''' PFaNum, PFaAno and PFaCod.
    ''' </summary>
    Public Function GetFacturaslavCli(ByVal cliente As String) As Dsfacturaslav

        Dim Ds As Dsfacturaslav = New Dsfacturaslav
        Try
            ' The header totals use units times price less the PFaDto percentage, so they match the
            ' sum of the line Importe. The LEFT JOIN keeps invoices
            ' without lines; their SUMs are NULL and ifnull turns them into 0.
            sqlStr = "SELECT facturaslav.Id, facturaslav.FacSer, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, " + _
                    "facturaslav.FacDat, facturaslav.FacIva, facturaslav.FacRet, facturaslav.FacEmp, facturaslav.FacTar, " + _
                    "facturaslav.FacEst, facturaslav.FacObs, " + _
                    " ifnull(SUM(PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100))),0) AS EXPR1, " + _
                    " ifnull(SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS impiva, " + _
                    "  ifnull(SUM(PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100))),0) + ifnull(SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS EXPR2 " + _
                    " FROM facturaslav LEFT JOIN " + _
                    " productosfacturalav ON facturaslav.FacNum = productosfacturalav.PFaNum AND FACSER=PFASER AND FACANO=PFAANO " + _
                    " where FacCli = ?cliente " + _
                    "GROUP BY facturaslav.Id, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, facturaslav.FacDat, " + _
                    "facturaslav.FacIva, facturaslav.FacEst, facturaslav.FacRet, facturaslav.FacSer, " + _
                    "facturaslav.FacObs, facturaslav.FacEmp, facturaslav.FacTar  ORDER BY facturaslav.FacNum"

            ' Each line's Importe is units times price less PFaDto percent. Its impiva is PFaBen
            ' percent of that, and total is their sum. Example: PFaUnd 3, PFaVen 10 and PFaDto 20
            ' give 30 - 6 = 24; PFaBen 21 then gives impiva 5.04 and total 29.04. A NULL in units,
            ' price or discount makes Importe 0 through ifnull.
            sqlStr2 = "SELECT productosfacturalav.Id, productosfacturalav.PFaSer, productosfacturalav.PFaAno, productosfacturalav.PFaNum, productosfacturalav.PFaRef, productosfacturalav.PFaCod, " & _
               "productosfacturalav.PFaUnd, productosfacturalav.PFaCos, productosfacturalav.PFaBen, " & _
               "productosfacturalav.PFaDto, productosfacturalav.PFaVen, productosfacturalav.PFaCon, PFaALB, PFaASE, PFaAAN, " & _
               "ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) as Importe, " & _
               "ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100) as impiva, " & _
               "(ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) + ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100)) as total " & _
               " FROM productosfacturalav  " & _
               " ORDER BY PFaNum,PFaAno,PFaCod"

            Cmd.CommandText = sqlStr
            ' Cmd is shared, so parameters left by an earlier call are removed before this query's
            ' own are added.
            Cmd.Parameters.Clear()
            ' A Nothing client is bound as an empty string rather than left null.
            Cmd.Parameters.AddWithValue("?cliente", If(cliente, ""))
            Adapter.SelectCommand = Cmd
            ' The connection string is reloaded from GetConexion on each call, so the shared Cn
            ' picks up its current value.
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(Ds.Tables("facturaslav"))

            ' The same Cmd and open connection are reused for the line query. The ?cliente
            ' parameter stays attached, but sqlStr2 has no placeholder for it.
            Cmd.CommandText = sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(Ds.Tables("productosfacturalav"))

            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            ' Closes the shared Cn through the adapter's command whether the fills succeeded or
            ' threw.
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Works like GetFacturaslavCli but keeps only invoices whose FacDat is on or after fe. fe is
    ''' bound as text, so it has to be in a form MySQL can compare with FacDat, such as yyyy-MM-dd.
    ''' A Nothing fe becomes an empty string. The line table again receives every line row.
    ''' </summary>
    Public Function GetFacturaslavFeyCli(ByVal fe As String, ByVal cliente As String) As Dsfacturaslav

        Dim Ds As Dsfacturaslav = New Dsfacturaslav
        Try
            sqlStr = "SELECT facturaslav.Id, facturaslav.FacSer, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, " + _
                    "facturaslav.FacDat, facturaslav.FacIva, facturaslav.FacRet, facturaslav.FacEmp, facturaslav.FacTar, " + _
                    "facturaslav.FacEst, facturaslav.FacObs, " + _
                    " ifnull(SUM(PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100))),0) AS EXPR1, " + _
                    " ifnull(SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS impiva, " + _
                    "  ifnull(SUM(PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100))),0) + ifnull(SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS EXPR2 " + _
                    " FROM facturaslav LEFT JOIN " + _
                    " productosfacturalav ON facturaslav.FacNum = productosfacturalav.PFaNum AND FACSER=PFASER AND FACANO=PFAANO " + _
                    " where FacDat >= ?fe and FacCli = ?cliente " + _
                    "GROUP BY facturaslav.Id, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, facturaslav.FacDat, " + _
                    "facturaslav.FacIva, facturaslav.FacEst, facturaslav.FacRet, facturaslav.FacSer, " + _
                    "facturaslav.FacObs, facturaslav.FacEmp, facturaslav.FacTar  ORDER BY facturaslav.FacNum"

            sqlStr2 = "SELECT productosfacturalav.Id, productosfacturalav.PFaSer, productosfacturalav.PFaAno, productosfacturalav.PFaNum, productosfacturalav.PFaRef, productosfacturalav.PFaCod, " & _
               "productosfacturalav.PFaUnd, productosfacturalav.PFaCos, productosfacturalav.PFaBen, " & _
               "productosfacturalav.PFaDto, productosfacturalav.PFaVen, productosfacturalav.PFaCon, PFaALB, PFaASE, PFaAAN, " & _
               "ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) as Importe, " & _
               "ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100) as impiva, " & _
               "(ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) + ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100)) as total " & _
               " FROM productosfacturalav  " & _
               " ORDER BY PFaNum,PFaAno,PFaCod"

            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?fe", If(fe, ""))
            Cmd.Parameters.AddWithValue("?cliente", If(cliente, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(Ds.Tables("facturaslav"))

            Cmd.CommandText = sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(Ds.Tables("productosfacturalav"))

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
    ''' Loads only the lines of one invoice, matched on number, series and year and sorted by
    ''' PFaCod. The header table of the returned Dsfacturaslav stays empty. All three keys are bound
    ''' as text, and an unknown invoice yields an empty line table rather than an error.
    ''' </summary>
    Public Function GetFacturasDetLav(ByVal numfac As String, ByVal serie As String, ByVal ano As String) As Dsfacturaslav

        Dim Ds As Dsfacturaslav = New Dsfacturaslav
        Try
            sqlStr2 = "SELECT productosfacturalav.Id, productosfacturalav.PFaSer, productosfacturalav.PFaAno, productosfacturalav.PFaNum, productosfacturalav.PFaRef, productosfacturalav.PFaCod, " & _
               "productosfacturalav.PFaUnd, productosfacturalav.PFaCos, productosfacturalav.PFaBen, " & _
               "productosfacturalav.PFaDto, productosfacturalav.PFaVen, productosfacturalav.PFaCon, PFaALB, PFaASE, PFaAAN, " & _
               "ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) as Importe, " & _
               "ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100) as impiva, " & _
               "(ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) + ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100)) as total " & _
               " FROM productosfacturalav  " & _
               " Where productosfacturalav.PFaNum = ?numfac and PFaSer = ?serie and PFaAno = ?ano ORDER BY productosfacturalav.PFaCod"

            Cmd.CommandText = sqlStr2
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?numfac", If(numfac, ""))
            Cmd.Parameters.AddWithValue("?serie", If(serie, ""))
            Cmd.Parameters.AddWithValue("?ano", If(ano, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(Ds.Tables("productosfacturalav"))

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
    ''' Lists clients whose summed net line amount, over invoices dated from fi to ff with both ends
    ''' included, is at least importe, ordered by client name.
    ''' </summary>
    Public Function GetFacturasImportelav(ByVal importe As Double, ByVal fi As Date, ByVal ff As Date) As Facturasimporte
        Dim Ds As Facturasimporte = New Facturasimporte
        Dim dehasta As String
        Dim hastafec As String
        ' Dates are turned into yyyy-MM-dd text, a form MySQL compares with date values, and
        ' written into the SQL itself. Only importe goes in as a parameter.
        dehasta = Format(fi, "yyyy-MM-dd")
        hastafec = Format(ff, "yyyy-MM-dd")

        Try
            ' EXPR1 is the client's net line total; EXPR2 subtracts FacRet percent of it and adds
            ' FacIva percent. Example: EXPR1 1000, FacRet 15 and FacIva 21 give 1000 - 150 + 210 =
            ' 1060. HAVING filters on the EXPR1 alias after grouping, so a client whose invoices
            ' have no lines gets 0 and passes only when importe is 0 or less. The LEFT JOIN to
            ' cliente keeps invoices whose FacCli has no cliente row; their name fields are NULL
            ' and sort first.
            sqlStr = "SELECT facturaslav.FacCli, cliente.clinom, cliente.clinif, cliente.clidir, cliente.cliLoc, cliente.cliCpo, " + _
                     " ifnull(SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100)))),0) AS EXPR1, " + _
                     " ifnull(SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100)))) - (SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100)))) * (facturaslav.FacRet / 100)) + (SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100)))) * (facturaslav.FacIva / 100)),0) AS EXPR2 " + _
                     " FROM facturaslav LEFT JOIN " + _
                     " productosfacturalav ON facturaslav.FacNum = productosfacturalav.PFaNum AND FACSER=PFASER AND FACANO=PFAANO " + _
                     " LEFT JOIN " + _
                     " cliente ON facturaslav.FacCli = cliente.CliNum " + _
                     " where facturaslav.FacDat >= '" & dehasta & "' and facturaslav.FacDat <= '" & hastafec & "' " + _
                     "GROUP BY facturaslav.FacCli " + _
                     " having(expr1 >= ?importe) " + _
                     " ORDER BY cliente.clinom"


            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?importe", importe)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            ' Rows go to the facturaslav table of a Facturasimporte dataset, not of Dsfacturaslav.
            Adapter.Fill(Ds.Tables("facturaslav"))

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
    ''' Writes pending changes of both tables through generated table adapters, headers before
    ''' lines, so a new header reaches the database before lines added with it. If the header update
    ''' throws, the lines are not sent.
    ''' </summary>
    Public Sub SaveAllFacturaslav(ByVal Ds As Dsfacturaslav)

        Dim Adapfact As DsfacturaslavTableAdapters.facturaslavTableAdapter = New DsfacturaslavTableAdapters.facturaslavTableAdapter
        Dim Adapline As DsfacturaslavTableAdapters.productosfacturalavTableAdapter = New DsfacturaslavTableAdapters.productosfacturalavTableAdapter

        Try
            Adapfact.Update(Ds.Tables("facturaslav"))
            Adapline.Update(Ds.Tables("productosfacturalav"))

        Catch ex As Exception
            Throw ex

        Finally
            If Adapfact.Connection.State = ConnectionState.Open Then
                Adapfact.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds one Dsfacturaslav from the invoice returned by GetFacturalav, the cliente row for
    ''' NumCli and the empresa table, so related data travels together in one dataset. The cliente
    ''' and empresa adapters run their own fill queries, and empresa is filled without a filter.
    ''' </summary>
    Public Function GetImpFacturalav(ByVal NumFac As Integer, ByVal serie As String, ByVal Ano As String, ByVal NumCli As Integer) As Dsfacturaslav
        Dim Adapter2 As DsfacturaslavTableAdapters.clienteTableAdapter = New DsfacturaslavTableAdapters.clienteTableAdapter
        Dim Adapemp As DsfacturaslavTableAdapters.empresaTableAdapter = New DsfacturaslavTableAdapters.empresaTableAdapter
        Dim Ds As Dsfacturaslav
        Try
            Ds = GetFacturalav(NumFac, serie, Ano)
            Adapter2.Fill(Ds.Tables("cliente"), NumCli)
            Adapemp.Fill(Ds.Tables("empresa"))
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adapemp.Connection.State = ConnectionState.Open Then
                Adapemp.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the highest FacNum for a series and year. When none exist, MAX gives NULL,
    ''' ExecuteScalar returns DBNull and CInt throws InvalidCastException, so the method returns 0.
    ''' Other exceptions propagate.
    ''' </summary>
    Public Function GetNumMaxFacturalav(ByVal tipo As String, ByVal Ano As String) As Integer
        sqlStr = "Select Max(FacNum) from facturaslav where FacSer=?tipo and FacAno=?ano"

        Dim dataObj As Integer
        Try
            ' ExecuteScalar follows directly, so AsgConexion has to leave Adapter.SelectCommand
            ' set with this text and an open connection. Parameters are cleared after that call
            ' and then re-added.
            AsgConexion(sqlStr)
            Adapter.SelectCommand.Parameters.Clear()
            Adapter.SelectCommand.Parameters.AddWithValue("?tipo", If(tipo, ""))
            Adapter.SelectCommand.Parameters.AddWithValue("?ano", If(Ano, ""))
            dataObj = CInt(Adapter.SelectCommand.ExecuteScalar())
            Return dataObj
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Produces the same report as GetFacturasImportelav over the facturas and productosfactura
    ''' tables, filling the Facturasimporte table named facturas. Dates are inclusive and formatted
    ''' as yyyy-MM-dd text.
    ''' </summary>
    Public Function GetFacturasImporte(ByVal importe As Double, ByVal fi As Date, ByVal ff As Date) As Facturasimporte
        Dim Ds As Facturasimporte = New Facturasimporte
        Dim dehasta As String
        Dim hastafec As String
        dehasta = Format(fi, "yyyy-MM-dd")
        hastafec = Format(ff, "yyyy-MM-dd")

        Try
            ' Example: two lines of 5 units at 40 with 10 percent off give 180 each, so EXPR1 is
            ' 360 and the client appears only when importe is 360 or less.
            sqlStr = "SELECT facturas.FacCli, cliente.clinom, cliente.clinif, cliente.clidir, cliente.cliLoc, cliente.cliCpo, " + _
                     " ifnull(SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100)))),0) AS EXPR1, " + _
                     " ifnull(SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100)))) - (SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100)))) * (facturas.FacRet / 100)) + (SUM((PFaUnd * PFaVen -((PFaUnd * PFaVen) * (PFaDto / 100)))) * (facturas.FacIva / 100)),0) AS EXPR2 " + _
                     " FROM facturas LEFT JOIN " + _
                     " productosfactura ON facturas.FacNum = productosfactura.PFaNum AND FACSER=PFASER AND FACANO=PFAANO " + _
                     " LEFT JOIN " + _
                     " cliente ON facturas.FacCli = cliente.CliNum " + _
                     " where facturas.FacDat >= '" & dehasta & "' and facturas.FacDat <= '" & hastafec & "' " + _
                     "GROUP BY facturas.FacCli " + _
                     " having(expr1 >= ?importe) " + _
                     " ORDER BY cliente.clinom"


            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?importe", importe)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(Ds.Tables("facturas"))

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
    ''' Looks up one product by CodPro. The local Adapter, Cmd and Cn shadow the shared fields, so
    ''' this call leaves their state untouched. Only InvalidCastException is turned into Nothing;
    ''' other errors propagate, and an unknown code gives an empty table.
    ''' </summary>
    Public Function GetDesConceptocli(ByVal CodeM As String, ByVal CodeC As Integer) As DataSet
        Dim sqlStr As String = ""

        Dim Adapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim Cmd As MySqlCommand = New MySqlCommand
        Dim Cn As MySqlConnection = New MySqlConnection
        Dim myDataSet As DataSet = New DataSet
        Try
            ' The aliased prepro removes the IvaPro percentage from PrePro: PrePro 121 with IvaPro
            ' 21 gives 121 / 1.21 = 100.
            sqlStr = "SELECT DesPro, PreCom, BenPro, PrePro, StoPro, Prepro / (1 + (ivapro / 100)) as prepro, FamPro, IvaPro FROM productos WHERE CodPro = ?codem"

            Cmd.CommandText = sqlStr
            Cmd.Parameters.AddWithValue("?codem", If(CodeM, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(myDataSet)

            Return myDataSet
        Catch ex As InvalidCastException
            Return Nothing
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Reads the configuracion table through its generated adapter, which opens and closes its own
    ''' connection.
    ''' </summary>
    Public Function GetConfig() As DsConfig
        Dim Ds As DsConfig = New DsConfig
        Dim Adapter As DsConfigTableAdapters.configuracionTableAdapter = New DsConfigTableAdapters.configuracionTableAdapter
        Try
            Adapter.Fill(Ds.configuracion)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.Connection.State = ConnectionState.Open Then
                Adapter.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Sends every pending insert, edit and deletion in Ds through the configuracion adapter; rows
    ''' left unchanged are not written.
    ''' </summary>
    Public Sub SaveConfig(ByVal Ds As DsConfig)
        Dim Adapter As DsConfigTableAdapters.configuracionTableAdapter = New DsConfigTableAdapters.configuracionTableAdapter
        Try

            Adapter.Update(Ds)

        Catch ex As Exception
            Throw ex

        Finally
            If Adapter.Connection.State = ConnectionState.Open Then
                Adapter.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fills cliente through the adapter's parameterised Fill, passing the four filter values in
    ''' this order. How each filter applies is set by that adapter's query.
    ''' </summary>
    Public Function GetClientes(ByVal CliNum As Integer, ByVal cliNif As String, ByVal CliNom As String, ByVal CliLoc As String) As DsClientes2
        Dim Ds As DsClientes2 = New DsClientes2
        Dim Adapter As DsClientes2TableAdapters.clienteTableAdapter = New DsClientes2TableAdapters.clienteTableAdapter
        Try
            Adapter.Fill(Ds.cliente, CliNum, cliNif, CliNom, CliLoc)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.Connection.State = ConnectionState.Open Then
                Adapter.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Writes the inserts, edits and deletions pending in Ds back to cliente.
    ''' </summary>
    Public Sub SaveClientes(ByVal Ds As DsClientes2)
        Dim Adapter As DsClientes2TableAdapters.clienteTableAdapter = New DsClientes2TableAdapters.clienteTableAdapter
        Try

            Adapter.Update(Ds)

        Catch ex As Exception
            Throw ex

        Finally
            If Adapter.Connection.State = ConnectionState.Open Then
                Adapter.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a client by number and returns the number of rows removed, which is 0 when the
    ''' number does not exist. There is no Catch, so database errors reach the caller after Finally
    ''' closes the connection. Unlike the invoice methods, this one takes its connection string from
    ''' CnStr.
    ''' </summary>
    Public Function DeleteCliente(ByVal nc As Integer) As Integer
        Dim sqlStr As String = "delete from cliente where clinum = " & nc

        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Dim i As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return i
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the CliTar of one client. A NULL CliTar comes back as DBNull, which CStr rejects
    ''' with InvalidCastException, so that case returns an empty string. A missing client makes
    ''' ExecuteScalar return Nothing, which CStr passes through as Nothing.
    ''' </summary>
    Public Function GetTarifaCliente(ByVal CliNum As Integer) As String
        sqlStr = "Select CliTar from cliente where clinum = " & CliNum
        Dim dataObj As String
        Try
            AsgConexion(sqlStr)
            dataObj = CStr(Adapter.SelectCommand.ExecuteScalar())
            Return dataObj
        Catch ex As InvalidCastException
            Return ""
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the number and name of every client, sorted by name, in the first table of an
    ''' untyped DataSet. Parameters from earlier calls are not cleared, but this text has no
    ''' placeholders.
    ''' </summary>
    Public Function GetClientes() As DataSet
        Dim sqlStr As String = "Select clinum, clinom from cliente order by clinom"

        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim ds As New DataSet
            Adapter.Fill(ds)
            Return ds


        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Finds clients whose name contains valor anywhere. A Nothing or empty valor makes the pattern
    ''' '%%' and matches every non-null name. A % or _ inside valor acts as a wildcard.
    ''' </summary>
    Public Function GetClienteDesc(ByVal valor As String) As DataSet
        Dim sqlStr As String = "Select clinum, clinom from cliente where clinom like CONCAT('%', ?valor, '%')"

        Try
            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?valor", If(valor, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim ds As New DataSet
            Adapter.Fill(ds)
            Return ds


        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Inserts one client with the given number and returns the affected row count, which is 1 on
    ''' success. The text fields are bound by parameter name, so the order of the AddWithValue calls
    ''' need not match the column list. Nothing values are stored as empty strings.
    ''' </summary>
    Public Function AsignarCliente(ByVal p_NumCli As Integer, ByVal p_NomCli As String, ByVal p_DirCli As String, ByVal p_LocCli As String, ByVal p_ProCli As String, ByVal p_CPoCli As String, ByVal p_NifCli As String, ByVal p_TelCli As String, ByVal p_FaxCli As String, ByVal p_MaiCli As String) As Integer

        Dim sqlStr As String = "Insert into cliente (clinum, cliloc, clinom, clidir, clitel, clinif, clicpo, clifax, clipro, cliema) values (" & p_NumCli & ",?loccli,?nomcli,?dircli,?telcli,?nifcli,?cpocli,?faxcli,?procli,?maicli)"

        Try
            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?loccli", If(p_LocCli, ""))
            Cmd.Parameters.AddWithValue("?nomcli", If(p_NomCli, ""))
            Cmd.Parameters.AddWithValue("?dircli", If(p_DirCli, ""))
            Cmd.Parameters.AddWithValue("?telcli", If(p_TelCli, ""))
            Cmd.Parameters.AddWithValue("?nifcli", If(p_NifCli, ""))
            Cmd.Parameters.AddWithValue("?cpocli", If(p_CPoCli, ""))
            Cmd.Parameters.AddWithValue("?faxcli", If(p_FaxCli, ""))
            Cmd.Parameters.AddWithValue("?procli", If(p_ProCli, ""))
            Cmd.Parameters.AddWithValue("?maicli", If(p_MaiCli, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Dim i As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return i
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Returns the highest clinum, or 0 for an empty table, where MAX yields DBNull and CInt throws
    ''' InvalidCastException.
    ''' </summary>
    Public Function GetMaxNumCliente() As Integer
        Dim sqlStr As String = "Select Max(clinum) from cliente"

        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim i As Integer = CInt(Adapter.SelectCommand.ExecuteScalar)

            Return i
        Catch ex As InvalidCastException
            Return 0

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Matches clinum as text, so valor 12 returns clients 12, 112 and 120.
    ''' </summary>
    Public Function GetClienteCode(ByVal valor As String) As DataSet
        Dim sqlStr As String = "Select clinum, clinom from cliente where clinum like CONCAT('%', ?valor, '%')"

        Try
            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?valor", If(valor, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim ds As New DataSet
            Adapter.Fill(ds)
            Return ds


        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the name of the client with this exact number as a one-row table, or an empty table
    ''' when none exists.
    ''' </summary>
    Public Function GetNomClienteCode(ByVal valor As Integer) As DataSet
        Dim sqlStr As String = "Select clinom from cliente where clinum = " & valor

        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim ds As New DataSet
            Adapter.Fill(ds)
            Return ds


        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns how many cliente rows have this number, 0 when there are none. COUNT always yields a
    ''' row, so the InvalidCastException branch only guards the cast. codcli is bound as text, and
    ''' MySQL converts it for the comparison with clinum.
    ''' </summary>
    Public Function ExisteCliente(ByVal codcli As String) As Integer
        Dim sqlStr As String = "Select count(*) from cliente where clinum = ?codcli"

        Try
            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("?codcli", If(codcli, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim i As Integer = CInt(Adapter.SelectCommand.ExecuteScalar)

            Return i
        Catch ex As InvalidCastException
            Return 0

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Returns every column of one client, or an empty table when the number is unknown.
    ''' </summary>
    Public Function GetCliente(ByVal valor As Integer) As DataSet
        Dim sqlStr As String = "Select * from cliente where clinum = " & valor

        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim ds As New DataSet
            Adapter.Fill(ds)
            Return ds


        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

End Class
