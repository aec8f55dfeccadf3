' Reads and saves invoice data in a MySQL database through typed datasets: supplier invoices
' (facturasprov with lines in productosfacturaprov), the "lav" invoices (facturaslav with
' productosfacturalav), and the references, invoice states and series lookup tables. Most readers
' fill a header table first, then a lines table with a second query, and compute discounted line
' amounts and totals in SQL. They share one command, one connection and one adapter held in
' fields. Each call resets the SQL text, parameters and connection string and closes the
' connection in Finally, so calls on one instance must not overlap. The save methods pass edited
' datasets to generated table adapters.
Imports System.text.RegularExpressions
Imports System.Data
Imports MySql.Data.MySqlClient

Partial Public Class Service

    ''' <summary>
    ''' Shared by every method except GetDesConcepto, which declares its own. Each call overwrites
    ''' CommandText, Parameters, the adapter's SelectCommand and the connection string before use,
    ''' so only the objects themselves carry over from the previous call.
    ''' </summary>
    Dim Cmd As New MySqlCommand()
    Dim Cn As New MySqlConnection()
    Dim Adapter As New MySqlDataAdapter()
    ''' <summary>
    ''' sqlStr and sqlStr2 are also overwritten on each call; GetFacturalav builds its third query
    ''' in a local variable instead.
    ''' </summary>
    Dim sqlStr As String, sqlStr2 As String, sqlStr3 As String
    Dim CnStr As String = "Server=localhost; Database=tpvman; User Id=root"

    ''' <summary>
    ''' Loads one supplier invoice as a header row with totals plus its lines. Number, series and
    ''' year must all match; a missing invoice gives an empty header table.
    ''' </summary>
    Public Function GetFacturaProv(ByVal NumFac As Integer, ByVal Serie As String, ByVal ano As String) As DsFacturasProv
        Dim Ds As New DsFacturasProv
        Try
            ' EXPR1 sums the discounted line amounts, with each line's units scaled by FacUnd from
            ' stockconsumible. EXPR2 takes FacRet percent off EXPR1 and adds FacIva percent. With
            ' EXPR1 100, FacRet 15 and FacIva 21 this gives 100 - 15 + 21 = 106. A line with no
            ' stockconsumible match has a NULL FacUnd, so SUM skips it. With no lines both sums
            ' are NULL, and ifnull turns them into 0.
            Me.sqlStr = "SELECT facturasprov.Id, FacSer, FacAno, FacNum, FacPrv, FacDat, FacIva, FacRet, " _
                      & "ifnull(SUM(((PFaUnd * FacUnd) * PFaCos -(((PFaUnd * FacUnd) * PFaCos) * (PFaDto / 100)))),0) AS EXPR1, " _
                      & "ifnull(SUM(((PFaUnd * FacUnd) * PFaCos -(((PFaUnd * FacUnd) * PFaCos) * (PFaDto / 100)))) - (SUM(((PFaUnd * FacUnd) * PFaCos -(((PFaUnd * FacUnd) * PFaCos) * (PFaDto / 100)))) * (FacRet / 100)) + (SUM(((PFaUnd * FacUnd) * PFaCos -(((PFaUnd * FacUnd) * PFaCos) * (PFaDto / 100)))) * (FacIva / 100)),0) AS EXPR2, " _
                      & "FacEst, FacObs  FROM facturasprov LEFT JOIN " _
                      & " productosfacturaprov ON FacNum = PFaNum AND FACSER=PFASER AND FACANO=PFAANO  LEFT JOIN " _
                      & " stockconsumible ON productosfacturaprov.PFaCod = stockconsumible.CodMat " _
                      & " Where FacNum = @NumFac and FacSer = @Serie and FacAno = @Ano" _
                      & " GROUP BY facturasprov.Id, FacAno, FacNum, FacPrv, FacDat, FacIva, FacEst, FacRet, FacSer, FacObs "
            ' The comma join to stockconsumible (the products, FacUnd 1) is an inner join, so only
            ' lines whose PFaCod is a product's code come back. Importe multiplies units by FacUnd.
            ' With PFaUnd 2, PFaCos 3 and PFaDto 10, that is 6 less 0.6 = 5.4.
            Me.sqlStr2 = "SELECT productosfacturaprov.Id, PFaSer, PFaAno, PFaNum, PFaRef, PFaCod, PFaUnd, PFaCos, PFaBen, PFaDto, PFaVen, PFaCon, FacUnd, ifnull(((PFaUnd * FacUnd) * PFaCos -(((PFaUnd * FacUnd) * PFaCos) * (PFaDto / 100))),0) as Importe " _
                      & " FROM productosfacturaprov,stockconsumible " _
                      & " Where PFaNum = @NumFac and PFaSer = @Serie and PFaAno = @Ano and PfaCod = CodMat " _
                      & " ORDER BY PFaCod"
            ' The parameters are bound once here. They stay on Cmd for the line query, which uses
            ' the same @NumFac, @Serie and @Ano names.
            Cmd.CommandText = Me.sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@NumFac", NumFac)
            Cmd.Parameters.AddWithValue("@Serie", Serie)
            Cmd.Parameters.AddWithValue("@Ano", ano)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = Me.GetConexion
            Adapter.SelectCommand.Connection = Cn

            ' Opening the connection before the fills keeps it open across both queries, because a
            ' data adapter leaves an already open connection open. Finally closes it.
            Cn.Open()
            Adapter.Fill(Ds.Tables("facturasProv"))
            ' Only the SQL text changes, so the second fill reuses the header query's parameters
            ' on the same open connection.
            Cmd.CommandText = Me.sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(Ds.Tables("productosfacturaprov"))
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on failure, so a Fill that throws still closes the connection
            ' opened above.
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function


    ''' <summary>
    ''' Lists supplier invoices dated on or after fe, with the same kind of totals as GetFacturaProv
    ''' but without the FacUnd scaling.
    ''' </summary>
    Public Function GetFacturasProv(ByVal fe As String) As DsFacturasProv
        Dim Ds As New DsFacturasProv
        Try
            ' fe is bound as a string, so FacDat is compared against whatever text the caller
            ' passes; GetfacturasProvImporte formats its dates as yyyy-MM-dd for such comparisons.
            ' Each line counts PFaUnd times PFaCos less the discount: 4 units at 2.5 with 20
            ' percent gives 10 - 2 = 8.
            sqlStr = "SELECT facturasprov.Id, FacSer, FacAno, FacNum, FacPrv, FacDat, FacIva, FacRet, " _
                      & "ifnull(SUM(((PFaUnd) * PFaCos -(((PFaUnd) * PFaCos) * (PFaDto / 100)))),0) AS EXPR1, " _
                      & "ifnull(SUM(((PFaUnd) * PFaCos -(((PFaUnd ) * PFaCos) * (PFaDto / 100)))) - (SUM(((PFaUnd) * PFaCos -(((PFaUnd) * PFaCos) * (PFaDto / 100)))) * (FacRet / 100)) + (SUM(((PFaUnd) * PFaCos -(((PFaUnd) * PFaCos) * (PFaDto / 100)))) * (FacIva / 100)),0) AS EXPR2, " _
                      & "FacEst, FacObs FROM facturasprov LEFT JOIN " _
                      & " productosfacturaprov ON FacNum = PFaNum AND FACSER=PFASER AND FACANO=PFAANO  where FacDat >= @fe " _
                      & "GROUP BY facturasprov.Id, FacAno, FacNum, FacPrv, FacDat, FacIva, FacEst, FacRet, FacSer, FacObs ORDER BY FacNum"
            ' This query has no WHERE, so every line of every supplier invoice is loaded, not only
            ' those of invoices dated on or after fe. The @fe parameter stays attached, but this
            ' query never reads it.
            sqlStr2 = "SELECT productosfacturaprov.Id, PFaSer, PFaAno, PFaNum, PFaRef, PFaCod, PFaUnd, PFaCos, PFaBen, PFaDto, PFaVen, PFaCon, ifnull(((PFaUnd) * PFaCos -(((PFaUnd) * PFaCos) * (PFaDto / 100))),0) as Importe " _
                     & "FROM productosfacturaprov ORDER BY PFaCod"
            Cmd.CommandText = Me.sqlStr
            Cmd.Parameters.Clear()
            ' The line query that follows uses no parameters, so @fe only affects the header fill.
            Cmd.Parameters.AddWithValue("@fe", fe)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = Me.GetConexion
            Adapter.SelectCommand.Connection = Cn

            Cn.Open()
            Adapter.Fill(Ds.Tables("facturasProv"))
            Cmd.CommandText = Me.sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(Ds.Tables("productosfacturaprov"))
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
    ''' Totals FacBas per supplier for invoices dated from fi through ff, both ends included, and
    ''' keeps only suppliers whose total reaches importe. With importe 1000 and two invoices of 600
    ''' and 500 in range, the supplier's 1100 passes; a supplier at 999 is left out.
    ''' </summary>
    Public Function GetfacturasProvImporte(ByVal importe As Double, ByVal fi As Date, ByVal ff As Date) As FacturasProvImporte
        Dim Ds As New FacturasProvImporte
        ' The yyyy-MM-dd text sorts in date order, so the >= and <= comparisons against FacDat
        ' work by day.
        Dim fei As String = Format(fi, "yyyy-MM-dd")
        Dim fef As String = Format(ff, "yyyy-MM-dd")
        Try
            ' The LEFT JOIN keeps suppliers that have no row in proveedores, with their name and
            ' address columns NULL. Those rows sort first under ORDER BY ProNom.
            Me.sqlStr = "SELECT FacPrv, proveedores.ProNom, proveedores.ProDIR, proveedores.ProNIF, proveedores.ProLoc, proveedores.ProCpo, proveedores.ProTel, " _
                            & " sum(FacBas) as importe  FROM facturasProv " _
                            & " LEFT JOIN " _
                            & " proveedores ON facturasprov.FacPrv = proveedores.ProNum " _
                            & " where FacDat >= @fei and FacDat <= @fef GROUP BY FacPrv having(importe >= @importe) " _
                            & " ORDER BY proveedores.ProNom"
            Cmd.CommandText = Me.sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@fei", fei)
            Cmd.Parameters.AddWithValue("@fef", fef)
            Cmd.Parameters.AddWithValue("@importe", importe)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = Me.GetConexion
            Adapter.SelectCommand.Connection = Cn

            Cn.Open()
            Adapter.Fill(Ds.Tables("facturasprov"))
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
    ''' Writes header changes first, then line changes, each through its own generated table
    ''' adapter. No transaction wraps the two, so if the lines update throws, header changes already
    ''' written stay written.
    ''' </summary>
    Public Sub SaveAllFacturasProv(ByVal Ds As DsFacturasProv)
        Dim Facturas As New DsFacturasProvTableAdapters.facturasprovTableAdapter
        Dim Producto As New DsFacturasProvTableAdapters.productosfacturaprovTableAdapter
        Try
            Facturas.Update(Ds.Tables("facturasprov"))
            Producto.Update(Ds.Tables("productosfacturaprov"))
        Catch ex As Exception
            Throw ex
        Finally
            If Facturas.Connection.State = ConnectionState.Open Then
                Facturas.Connection.Close()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Writes only the header table, taken from a DsFacturas dataset; line rows are not touched.
    ''' </summary>
    Public Sub SaveMasterFacturasProv(ByVal Ds As DsFacturas)
        Dim Facturas As New DsFacturasProvTableAdapters.facturasprovTableAdapter
        Try
            Facturas.Update(Ds.Tables("FacturasProv"))
        Catch ex As Exception
            Throw ex
        Finally
            If Facturas.Connection.State = ConnectionState.Open Then
                Facturas.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The purchase order to print: the order and its lines as GetFacturaProv reads them, its
    ''' supplier (NumCli is the order's FacPrv) and the company.
    ''' </summary>
    Public Function GetImpFacturaprov(ByVal NumFac As Integer, ByVal serie As String, ByVal Ano As String, ByVal NumCli As Integer) As DsFacturasProv
        Dim Ds As DsFacturasProv
        Try
            ' GetFacturaProv closes the shared connection in its Finally. The steps below
            ' therefore point the shared command at a new query and open the connection again.
            Ds = GetFacturaProv(NumFac, serie, Ano)
            ' Clearing the parameters drops the invoice keys; this query binds only the supplier
            ' number.
            Cmd.CommandText = "SELECT ProLoc, ProNUm, ProNom, ProDir, ProTel, ProNif, ProCpo, ProFax, ProPro, ProEma FROM proveedores WHERE ProNUm = @NumPrv"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@NumPrv", NumCli)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Adapter.Fill(Ds.Tables("proveedores"))
            ' The empresa query takes no parameters and loads every row of the table. The
            ' backquotes are needed because the column name contains a space.
            Cmd.CommandText = "SELECT Id, Nombre, Direccion, Localidad, `Cod Postal`, Provincia, CIF, Telefono, Fax, Logo FROM empresa"
            Adapter.Fill(Ds.Tables("empresa"))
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
    ''' Returns the highest invoice number for one series and year, or 0 when that series and year
    ''' have no invoices.
    ''' </summary>
    Public Function GetNumMaxFacturaProv(ByVal tipo As String, ByVal Ano As String) As Integer
        ' The cast makes MAX compare numbers. If FacNum is held as text, a text MAX would rank '9'
        ' above '10', while the cast picks 10.
        Me.sqlStr = "Select Max(cast(FacNum AS UNSIGNED INTEGER)) from facturasprov where FacSer=@tipo and FacAno=@Ano"
        Dim i As Integer
        Try
            Call AsgConexion(Me.sqlStr)
            Me.Adapter.SelectCommand.Parameters.Clear()
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@tipo", tipo)
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@Ano", Ano)
            ' With no matching rows MAX yields NULL and ExecuteScalar returns DBNull. Assigning
            ' that to an Integer throws the InvalidCastException caught below.
            i = Me.Adapter.SelectCommand.ExecuteScalar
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
    ''' Looks up one product by code and returns its description, purchase price, VAT and price in
    ''' an untyped DataSet.
    ''' </summary>
    Public Function GetDesConcepto(ByVal Code As String) As DataSet
        Dim str As String = ""
        ' These locals shadow the shared fields, so this lookup leaves the class's command,
        ' adapter and connection untouched.
        Dim Adapter As New MySqlDataAdapter()
        Dim Cmd As New MySqlCommand()
        Dim Cn As New MySqlConnection()
        Dim Ds As New DataSet()

        Try
            str = "Select DesPRO, preCom, ivaPRO, prepro from productos where Codpro = @Code "
            Cmd.CommandText = str
            Cmd.Parameters.AddWithValue("@Code", Code)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = Me.GetConexion
            Adapter.SelectCommand.Connection = Cn

            Cn.Open()
            ' Fill creates the table even when no product matches, so an unknown code gives an
            ' empty table rather than Nothing.
            Adapter.Fill(Ds)
            Return Ds

        Catch ex As InvalidCastException
            ' Only an InvalidCastException yields Nothing; other errors, such as a failed Open,
            ' propagate.
            Return Nothing
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Loads the whole referencias table through its generated table adapter; SaveReferencias
    ''' writes the edited dataset back.
    ''' </summary>
    Public Function GetReferencias() As DsReferencias
        Dim Referencia As New ClassDatos.DsReferenciasTableAdapters.referenciasTableAdapter
        Dim Ds As New DsReferencias
        Try
            Referencia.Fill(Ds.referencias)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Referencia.Connection.State = ConnectionState.Open Then
                Referencia.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Update sends the dataset's pending added, changed and deleted rows to the database.
    ''' </summary>
    Public Sub SaveReferencias(ByVal Ds As DsReferencias)
        Dim Referencia As New ClassDatos.DsReferenciasTableAdapters.referenciasTableAdapter
        Try
            Referencia.Update(Ds)
        Catch ex As Exception
            Throw ex
        Finally
            If Referencia.Connection.State = ConnectionState.Open Then
                Referencia.Connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same read pattern as GetReferencias, for the invoice states table; SaveEstados is its write
    ''' counterpart.
    ''' </summary>
    Public Function GetEstados() As DSEstadosFactura
        Dim Estado As New ClassDatos.DSEstadosFacturaTableAdapters.estadosfacturaTableAdapter
        Dim Ds As New DSEstadosFactura
        Try
            Estado.Fill(Ds.estadosfactura)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Estado.Connection.State = ConnectionState.Open Then
                Estado.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Writes back the pending changes in the states dataset.
    ''' </summary>
    Public Sub SaveEstados(ByVal Ds As DSEstadosFactura)
        Dim Estado As New ClassDatos.DSEstadosFacturaTableAdapters.estadosfacturaTableAdapter
        Try
            Estado.Update(Ds)
        Catch ex As Exception
            Throw ex
        Finally
            If Estado.Connection.State = ConnectionState.Open Then
                Estado.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same read pattern, for the invoice series table, paired with SaveSeries.
    ''' </summary>
    Public Function GetSeries() As DsSeriesFactura
        Dim Series As New ClassDatos.DsSeriesFacturaTableAdapters.seriesfacturaTableAdapter
        Dim Ds As New DsSeriesFactura
        Try
            Series.Fill(Ds.seriesfactura)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Series.Connection.State = ConnectionState.Open Then
                Series.Connection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Writes back the pending changes in the series dataset.
    ''' </summary>
    Public Sub SaveSeries(ByVal Ds As DsSeriesFactura)
        Dim Series As New ClassDatos.DsSeriesFacturaTableAdapters.seriesfacturaTableAdapter
        Try
            Series.Update(Ds)
        Catch ex As Exception
            Throw ex
        Finally
            If Series.Connection.State = ConnectionState.Open Then
                Series.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Loads one "lav" invoice with header totals, its lines with per-line amounts, and a VAT
    ''' summary per rate. PFaBen works as each line's VAT percent here. FacIva and FacRet are
    ''' selected but do not enter these totals.
    ''' </summary>
    Public Function GetFacturalav(ByVal NumFac As Integer, ByVal Serie As String, ByVal ano As String) As Dsfacturaslav
        Dim Ds As New Dsfacturaslav
        Try
            ' Take one line of 3 units at PFaVen 10, no discount, and PFaBen 21. EXPR1 is 30,
            ' impiva is 6.3 and EXPR2 is 36.3. With no lines the LEFT JOIN leaves the sums NULL,
            ' and ifnull sets all three to 0.
            Me.sqlStr = "SELECT facturaslav.Id, facturaslav.FacSer, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, facturaslav.FacDat, facturaslav.FacIva, facturaslav.FacRet, facturaslav.FacEmp, facturaslav.FacTar, facturaslav.FacEst, facturaslav.FacObs, " _
                      & " ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) AS EXPR1, " _
                      & " ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS impiva, " _
                      & "  ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) + ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS EXPR2 " _
                      & " FROM facturaslav LEFT JOIN " _
                      & " productosfacturalav ON facturaslav.FacNum = productosfacturalav.PFaNum AND FACSER=PFASER AND FACANO=PFAANO " _
                      & " Where facturaslav.FacNum = @NumFac and FacSer = @Serie and FacAno = @Ano" _
                      & " GROUP BY facturaslav.Id, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, facturaslav.FacDat, facturaslav.FacIva, facturaslav.FacEst, facturaslav.FacRet, facturaslav.FacSer, facturaslav.FacObs, facturaslav.FacEmp, facturaslav.FacTar "
            Me.sqlStr2 = "SELECT productosfacturalav.Id, productosfacturalav.PFaSer, productosfacturalav.PFaAno, productosfacturalav.PFaNum, productosfacturalav.PFaRef, productosfacturalav.PFaCod, productosfacturalav.PFaUnd, productosfacturalav.PFaCos, productosfacturalav.PFaBen, productosfacturalav.PFaDto, productosfacturalav.PFaVen, productosfacturalav.PFaCon, PFaALB, PFaASE, PFaAAN, ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) as Importe, ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100) as impiva, (ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) + ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100)) as total " _
                      & " FROM productosfacturalav " _
                      & " Where productosfacturalav.PFaNum = @NumFac and PFaSer = @Serie and PFaAno = @Ano ORDER BY productosfacturalav.PFaCod"
            ' Groups the invoice's lines by PFaBen, giving one row per rate with its base, its tax
            ' and their sum. Lines of 30 and 20 at 21 plus one of 50 at 10 give two rows: base 50,
            ' tax 10.5, Importe 60.5, and base 50, tax 5, Importe 55.
            Dim SqlIva As String = "SELECT PFaBen, " _
                                      & " ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) + ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) as Importe, " _
                                      & " ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) as base, " _
                                      & " ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) as iva " _
                                      & " FROM ProductosFacturalav" _
                                      & " Where PFaNum = @NumFac and PFaSer = @Serie and PFaAno = @Ano group by pfaben "

            Cmd.CommandText = Me.sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@NumFac", NumFac)
            Cmd.Parameters.AddWithValue("@Serie", Serie)
            Cmd.Parameters.AddWithValue("@Ano", ano)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = Me.GetConexion
            Adapter.SelectCommand.Connection = Cn

            Cn.Open()
            Adapter.Fill(Ds.Tables("facturaslav"))
            Cmd.CommandText = Me.sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(Ds.Tables("productosfacturalav"))
            Cmd.CommandText = SqlIva
            Adapter.SelectCommand = Cmd
            ' The third fill reuses the same parameters and open connection; the rate summary goes
            ' into productosfacturalav1.
            Adapter.Fill(Ds.Tables("productosfacturalav1"))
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
    ''' Runs the same header and line queries as GetFacturalav but skips the per-rate summary, so
    ''' productosfacturalav1 stays empty.
    ''' </summary>
    Public Function GetFacturalavf(ByVal NumFac As Integer, ByVal Serie As String, ByVal ano As String) As Dsfacturaslav
        Dim Ds As New Dsfacturaslav
        Try
            Me.sqlStr = "SELECT facturaslav.Id, facturaslav.FacSer, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, facturaslav.FacDat, facturaslav.FacIva, facturaslav.FacRet, facturaslav.FacEmp, facturaslav.FacTar, facturaslav.FacEst, facturaslav.FacObs, " _
                      & " ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) AS EXPR1, " _
                      & " ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS impiva, " _
                      & "  ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) + ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS EXPR2 " _
                      & " FROM facturaslav LEFT JOIN " _
                      & " productosfacturalav ON facturaslav.FacNum = productosfacturalav.PFaNum AND FACSER=PFASER AND FACANO=PFAANO " _
                      & " Where facturaslav.FacNum = @NumFac and FacSer = @Serie and FacAno = @Ano GROUP BY facturaslav.Id, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, facturaslav.FacDat, facturaslav.FacIva, facturaslav.FacEst, facturaslav.FacRet, facturaslav.FacSer, facturaslav.FacObs, facturaslav.FacEmp, facturaslav.FacTar "
            Me.sqlStr2 = "SELECT productosfacturalav.Id, productosfacturalav.PFaSer, productosfacturalav.PFaAno, productosfacturalav.PFaNum, productosfacturalav.PFaRef, productosfacturalav.PFaCod, productosfacturalav.PFaUnd, productosfacturalav.PFaCos, productosfacturalav.PFaBen, productosfacturalav.PFaDto, productosfacturalav.PFaVen, productosfacturalav.PFaCon, PFaALB, PFaASE, PFaAAN, ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) as Importe, ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100) as impiva, (ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) + ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100)) as total " _
                     & " FROM productosfacturalav " _
                     & " Where productosfacturalav.PFaNum = @NumFac and PFaSer = @Serie and PFaAno = @Ano ORDER BY productosfacturalav.PFaCod"
            Cmd.CommandText = Me.sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@NumFac", NumFac)
            Cmd.Parameters.AddWithValue("@Serie", Serie)
            Cmd.Parameters.AddWithValue("@Ano", ano)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = Me.GetConexion
            Adapter.SelectCommand.Connection = Cn

            Cn.Open()
            Adapter.Fill(Ds.Tables("facturaslav"))
            Cmd.CommandText = Me.sqlStr2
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
    ''' Lists "lav" invoices dated on or after fe, compared as text as in GetFacturasProv, with
    ''' per-invoice totals.
    ''' </summary>
    Public Function GetFacturaslav(ByVal fe As String) As Dsfacturaslav
        Dim Ds As New Dsfacturaslav
        Try
            sqlStr = "SELECT facturaslav.Id, facturaslav.FacSer, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, facturaslav.FacDat, facturaslav.FacIva, facturaslav.FacRet, facturaslav.FacEmp, facturaslav.FacTar, facturaslav.FacEst, facturaslav.FacObs, " _
                      & " ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) AS EXPR1, " _
                      & " ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS impiva, " _
                      & "  ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) + ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))) * (PFaBen / 100)),0) AS EXPR2 " _
                      & " FROM facturaslav LEFT JOIN " _
                      & " productosfacturalav ON facturaslav.FacNum = productosfacturalav.PFaNum AND FACSER=PFASER AND FACANO=PFAANO " _
                      & " where FacDat >= @fe" _
                      & " GROUP BY facturaslav.Id, facturaslav.FacAno, facturaslav.FacNum, facturaslav.FacCli, facturaslav.FacDat, facturaslav.FacIva, facturaslav.FacEst, facturaslav.FacRet, facturaslav.FacSer, facturaslav.FacObs, facturaslav.FacEmp, facturaslav.FacTar  ORDER BY facturaslav.FacNum"
            ' This query has no filter either, so lines of every "lav" invoice load, ordered by
            ' number, year and code.
            sqlStr2 = "SELECT productosfacturalav.Id, productosfacturalav.PFaSer, productosfacturalav.PFaAno, productosfacturalav.PFaNum, productosfacturalav.PFaRef, productosfacturalav.PFaCod, productosfacturalav.PFaUnd, productosfacturalav.PFaCos, productosfacturalav.PFaBen, productosfacturalav.PFaDto, productosfacturalav.PFaVen, productosfacturalav.PFaCon, PFaALB, PFaASE, PFaAAN, ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) as Importe, ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100) as impiva, (ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) + ifnull(((PFaUnd) * PFaVen -(((PFaUnd) * PFaVen) * (PFaDto / 100))),0) * (PFaBen / 100)) as total " _
                       & " FROM productosfacturalav  " _
                       & " ORDER BY PFaNum,PFaAno,PFaCod"
            Cmd.CommandText = Me.sqlStr
            Cmd.Parameters.Clear()
            ' Only the header query reads @fe; the line query ignores it.
            Cmd.Parameters.AddWithValue("@fe", fe)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = Me.GetConexion
            Adapter.SelectCommand.Connection = Cn

            Cn.Open()
            Adapter.Fill(Ds.Tables("facturaslav"))
            Cmd.CommandText = Me.sqlStr2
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

End Class
