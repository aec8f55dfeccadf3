' Runs SQL against a MySQL database for the Service class. It covers ticket assignment in the
' habitaciones table, family and product display order, tax and sales summaries, and invoice data,
' and it adds Crystal Reports classes for invoices. Most methods reuse the class-level Cmd,
' Adapter and sqlStr fields. Each sets the command text, clears and adds parameters when it has
' any, points the select command at the connection, opens it, executes, and closes it in Finally.
' Because the command object is shared, each call overwrites the previous call's text and
' parameters. Connection strings come either from CnStr or from application settings through
' GetConexion, and typed TableAdapters handle invoice printing and the ticketpred load-and-save
' pair.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports ClassDatos.ProductosFacturaTableAdapters

Partial Public Class Service


    ''' <summary>
    ''' Returns the CodMes of the habitaciones row holding ticket p_Numticket, or an empty string
    ''' when none does. With no match, ExecuteScalar returns Nothing, ToString throws, and the inner
    ''' Catch returns the still-empty codsilla. A NULL CodMes gives DBNull, whose ToString is also
    ''' empty. Passing 0 matches every row cleared by AnularTicketshabitacion, so one of those rows'
    ''' codes comes back.
    ''' </summary>
    Public Function GethabitacionTicket(ByVal p_Numticket As Integer) As String
        Dim sQLSc As String = "Select CodMes from habitaciones where TckMes = " & p_Numticket
        Dim codsilla = ""
        Try
            Cmd.CommandText = sQLSc
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Try
                codsilla = Adapter.SelectCommand.ExecuteScalar.ToString
            Catch ex As Exception
                Return codsilla
            End Try
            Return codsilla
        Catch ex As System.InvalidCastException
            Return ""
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    Public Function AsignarTickethabitacion(ByVal p_Numticket As Integer, ByVal p_CodSilla As String) As Integer
        Dim sQLSc As String = "Update habitaciones set TckMes = " & p_Numticket & " where CodMes = @codsilla"
        Dim intfilas As Integer
        Try
            Cmd.CommandText = sQLSc
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@codsilla", p_CodSilla)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            intfilas = Adapter.SelectCommand.ExecuteNonQuery()
            Return intfilas
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Sets TckMes to 0 on every habitaciones row and returns the affected-row count; afterwards
    ''' GethabitacionTicket finds nothing for any nonzero ticket.
    ''' </summary>
    Public Function AnularTicketshabitacion() As Integer
        Dim sQLSc As String = "Update habitaciones set TckMes = 0"
        Try
            Cmd.CommandText = sQLSc
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim Filas As Integer
            Filas = Adapter.SelectCommand.ExecuteNonQuery()
            Return Filas
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Builds a ProductosFactura dataset for printing one invoice: cliente filtered by numcli,
    ''' facturas1 filtered by NumFac, and empresa unfiltered. Each typed TableAdapter fills its
    ''' table over its own connection, which is why Finally checks all three; any error is rethrown
    ''' to the caller.
    ''' </summary>
    Public Function GetFacturaAImprimir(ByVal NumFac As Integer, ByVal numcli As Integer) As ProductosFactura
        Dim Ds As New ProductosFactura
        Dim adpFac As New Facturas1TableAdapter
        Dim adpCli As New clienteTableAdapter
        Dim adpEmp As New EmpresaTableAdapter
        Try
            adpCli.Fill(Ds.Tables("cliente"), numcli)
            adpFac.Fill(Ds.Tables("facturas1"), NumFac)
            adpEmp.Fill(Ds.Tables("empresa"))
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If adpCli.Connection.State = ConnectionState.Open Then adpCli.Connection.Close()
            If adpFac.Connection.State = ConnectionState.Open Then adpFac.Connection.Close()
            If adpEmp.Connection.State = ConnectionState.Open Then adpEmp.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Connection string read from application settings. GetRE, GetImpFamilias, GetFacturasImporte2
    ''' and AsgConexion use it, while the other raw-SQL methods here use CnStr instead.
    ''' </summary>
    Private Function GetConexion() As String
        Return My.Settings.tpvninoConnectionString1
    End Function
    ''' <summary>
    ''' Prepares and opens the shared command for SqlCad with the settings connection string, then
    ''' leaves the connection open, so the caller must execute the command and close it.
    ''' </summary>
    Private Sub AsgConexion(ByVal SqlCad As String)
        Cmd.CommandText = SqlCad
        Adapter.SelectCommand = Cmd
        Cn.ConnectionString = GetConexion()
        Adapter.SelectCommand.Connection = Cn
        Cn.Open()
    End Sub

    ''' <summary>
    ''' Returns the Valor column of every iva row whose NomIva starts with RE, as a DataSet holding
    ''' one table filled by the shared Adapter; the table is empty when no name matches.
    ''' </summary>
    Public Function GetRE() As DataSet
        Dim data As New DataSet

        Try
            sqlStr = "select Valor from iva where NomIva like 'RE%'"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(data)
            Return data
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Summarises ticket sales per day, family and VAT rate from datini to datfin inclusive. Both
    ''' strings are parsed with CDate under the current culture and rewritten as yyyy-MM-dd, and
    ''' date() drops any time part of Fecha. Prices are treated as tax-inclusive: for PtkCan 2,
    ''' PtkPre 12.10 and PtkIva 21, Importe is 24.20, base is 24.20 / 1.21 = 20.00, and iva is 20.00
    ''' * 0.21 = 4.20.
    ''' </summary>
    Public Function GetImpFamilias(ByVal datini As String, ByVal datfin As String) As Dsimpfam
        Dim Ds As New Dsimpfam
        Try
            ' Ticket lines are matched on both TckNum/PtkNum and TckCaj/PtkCaj, and products reach
            ' families through fampro = codfam. These are inner joins in the WHERE clause, so
            ' lines whose product or family has no row drop out of the totals.
            sqlStr = "SELECT  tickets.Fecha, fampro, desfam, productosticket.PtkIva, SUM((productosticket.PtkCan * productosticket.PtkPre) / (1 + productosticket.PtkIva / 100)) AS base, SUM(((productosticket.PtkCan * productosticket.PtkPre) / (1 + productosticket.PtkIva / 100)) * (productosticket.PtkIva / 100)) AS iva, SUM(productosticket.PtkCan * productosticket.PtkPre) AS Importe  FROM tickets, productosticket, productos, familias  where tickets.TckNum = productosticket.PtkNum And tickets.TckCaj = productosticket.PtkCaj  and date(tickets.Fecha) >= '" & Format(CDate(datini), "yyyy-MM-dd") & "' AND date(tickets.Fecha) <= '" & Format(CDate(datfin), "yyyy-MM-dd") & "' and PtkPro=codpro and fampro=codfam  GROUP BY date(tickets.Fecha), fampro, desfam, productosticket.PtkIva  ORDER BY date(tickets.Fecha), fampro, desfam, productosticket.PtkIva "
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(Ds.Tables("tickets"))
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Looks up the product code for an exact description and returns it as text. The scalar is
    ''' converted to Integer: no matching row gives Nothing, which converts to 0, while a NULL or
    ''' non-numeric codpro raises InvalidCastException, also returned as "0". A product with codpro
    ''' 15 yields "15". When several products share a description, only one code comes back.
    ''' </summary>
    Public Function Getcodpro(ByVal nompro As String) As String
        Dim strSql As String = "Select codpro from productos where despro = @nompro"
        Dim CodProducto As Integer
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@nompro", nompro)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            CodProducto = Adapter.SelectCommand.ExecuteScalar
            Return CodProducto
        Catch ex As System.InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Writes imgpro into ImgPro of the product with code codpro; both values are bound as
    ''' parameters, and nothing reports whether a row matched.
    ''' </summary>
    Public Sub ActimgProducto(ByVal codpro As String, ByVal imgpro As String)
        sqlStr = "Update productos set ImgPro = @imgpro where codpro = @codpro"
        Try
            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@imgpro", imgpro)
            Cmd.Parameters.AddWithValue("@codpro", codpro)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Adapter.SelectCommand.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Lists invoice totals per client from facturaslav between fi and ff inclusive, keeping
    ''' clients whose net amount reaches importe. Each line's net is units times price minus the
    ''' discount percentage, and IVA applies PFaBen as a percentage of that net. For example, 3
    ''' units at 10.00 with PFaDto 10 give 30.00 - 3.00 = 27.00, and PFaBen 21 adds 5.67. Rows are
    ''' grouped by FacCli, so each client yields one row whose sums cover all its invoices in the
    ''' range.
    ''' </summary>
    Public Function GetFacturasImporte2(ByVal importe As Double, ByVal fi As Date, _
        ByVal ff As Date) As Facturasimporte

        Dim ds As New Facturasimporte

        Dim fip As String = Format(fi, "yyyy-MM-dd")
        Dim ffp As String = Format(ff, "yyyy-MM-dd")
        Try
            ' Lines join on number, FACSER and FACANO together. The LEFT JOINs keep invoices that
            ' have no lines or no client, and ifnull turns their empty sums into 0.
            sqlStr = "SELECT FacNum, FacDat, FacCli, clinom, clinif, clidir, " & _
                "cliLoc, cliCpo,  ifnull(SUM(PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100))),0) AS EXPR1," & _
                "  ifnull(SUM((PFaUnd * PFaVen - ((PFaUnd * PFaVen) * (PFaDto / 100)))* (PFaBen / 100)),0) AS IVA " & _
                " FROM facturaslav LEFT JOIN " & _
                " productosfacturalav ON facturaslav.FacNum = productosfacturalav.PFaNum AND FACSER=PFASER AND FACANO=PFAANO " & _
                " LEFT JOIN  cliente ON FacCli = cliente.CliNum " & _
                " where FacDat >= '" & fip & "' and FacDat <= '" & ffp & _
                "' GROUP BY FacCli  having(expr1 >= @importe)" & _
                "  ORDER BY facdat, facnum"
            Cmd.CommandText = sqlStr
            Cmd.Parameters.Clear()
            ' Only the threshold is a parameter. HAVING compares the aggregated EXPR1 against it,
            ' so a client whose total equals importe exactly is kept.
            Cmd.Parameters.AddWithValue("@importe", importe)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(ds.Tables("facturaslav"))
            Return ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns codpro and despro of the products in the family coded 'tickets', ordered by code, as
    ''' an untyped DataSet.
    ''' </summary>
    Public Function GetTP() As DataSet
        Try
            sqlStr = "SELECT codpro, despro from productos where fampro='tickets' order by codpro"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim DsTP As New DataSet
            Adapter.Fill(DsTP)
            Return DsTP
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Loads the typed DsTP dataset with its ticketpred and productos tables through their
    ''' TableAdapters; SaveTP writes back ticketpred changes made to a dataset obtained here.
    ''' </summary>
    Public Function GetTP2() As DsTP
        Dim ds As New DsTP
        Dim ad As New DsTPTableAdapters.ticketpredTableAdapter
        Dim ada As New DsTPTableAdapters.productosTableAdapter
        Try
            ad.Fill(ds.ticketpred)
            ada.Fill(ds.productos)
            Return ds
        Catch ex As Exception
            Throw ex
        Finally
            If ad.Connection.State = ConnectionState.Open Then ad.Connection.Close()

        End Try
    End Function

    ''' <summary>
    ''' Sends the added, modified and deleted rows of Ds.ticketpred to the database through the
    ''' TableAdapter's Update; the productos table is not written, and errors are rethrown.
    ''' </summary>
    Public Sub SaveTP(ByVal Ds As DsTP)
        Dim adp As New DsTPTableAdapters.ticketpredTableAdapter
        Try
            adp.Update(Ds.ticketpred)
        Catch ex As Exception
            Throw ex
        Finally
            If adp.Connection.State = ConnectionState.Open Then _
                adp.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the CodFam codes of families whose plato equals valor, ordered by hoja, which is the
    ''' column AsignarOrdenFamilia sets, so the result follows the stored order.
    ''' </summary>
    Public Function GetfamiliasBC(ByVal valor As String) As DataSet
        Dim strSql As String = "SELECT CodFam " & _
        " FROM familias where plato= @valor order by hoja"
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@valor", valor)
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
    ''' Sets the hoja value of family fampro to orden and returns the rows changed, which is 0 for
    ''' an unknown family. The integer is concatenated into the SQL, while the family code is a
    ''' parameter.
    ''' </summary>
    Public Function AsignarOrdenFamilia(ByVal fampro As String, ByVal orden As Integer) As Integer
        Dim strSql As String = "update familias set hoja = " & orden & " where codfam = @fampro"
        Dim intfilas As Integer
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@fampro", fampro)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            intfilas = Adapter.SelectCommand.ExecuteNonQuery
            Return intfilas
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Counts the distinct non-NULL plato values in familias; for values BEBIDA, CARTA and NULL it
    ''' returns 2. The scalar becomes a string, an empty one is replaced by "0", and the string is
    ''' converted to the Integer return type on the way out.
    ''' </summary>
    Public Function GetMaxGrupo() As Integer
        Dim strSql As String = "Select count(distinct plato) from familias"
        Dim num As String
        Try
            Cmd.CommandText = strSql
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            num = Adapter.SelectCommand.ExecuteScalar.ToString
            If num = "" Then
                num = "0"
            End If
            Return num
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns each distinct plato value in familias, sorted. A NULL plato appears as its own row,
    ''' which MySQL's ascending sort places first.
    ''' </summary>
    Public Function GetGrupos() As DataSet
        Try
            sqlStr = "SELECT distinct (plato) from familias order by plato"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim DsTP As New DataSet
            Adapter.Fill(DsTP)
            Return DsTP
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the code, description, imgfam and hoja of BEBIDA families with a non-NULL code,
    ''' ordered by hoja.
    ''' </summary>
    Public Function GetFamiliasBebidas() As DataSet
        Try
            sqlStr = "SELECT codfam, desfam, imgfam, hoja from familias where codfam is not null and plato = 'BEBIDA' order by HOJA"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim dsFamilias As New DataSet
            Adapter.Fill(dsFamilias)
            Return dsFamilias
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs the same query for the CARTA group. DISTINCT applies to the whole selected row, so the
    ''' parentheses around codfam do not by themselves make codes unique.
    ''' </summary>
    Public Function GetFamiliasCarta() As DataSet
        Try
            sqlStr = "SELECT distinct(codfam), desfam, imgfam, hoja from familias where codfam is not null and plato = 'CARTA' order by HOJA"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim dsFamilias As New DataSet
            Adapter.Fill(dsFamilias)
            Return dsFamilias
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then _
                Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Sets ordpro of product codpro to orden only while it belongs to family fampro. A product in
    ''' another family is left alone, and the method returns 0. GetProductosfamiliaOrden reads
    ''' products back in this order.
    ''' </summary>
    Public Function AsignarOrdenProducto(ByVal fampro As String, ByVal codpro As String, _
    ByVal orden As Integer) As Integer
        Dim strSql As String = "update productos set ordpro = " & orden & " where fampro = @fampro and codpro = @codpro"
        Dim intfilas As Integer
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@fampro", fampro)
            Cmd.Parameters.AddWithValue("@codpro", codpro)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            intfilas = Adapter.SelectCommand.ExecuteNonQuery
            Return intfilas
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns codpro and desPro of the products in family codfam, sorted by ordpro, filled into
    ''' the first table of the typed DsProductosFamiliaNew dataset.
    ''' </summary>
    Public Function GetProductosfamiliaOrden(ByVal codfam As String) As DsProductosFamiliaNew
        Dim strSql As String = "SELECT  codpro, desPro " & _
        " FROM productos WHERE FamPro = @codfam  ORDER BY ordpro"
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@codfam", codfam)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim ds As New DsProductosFamiliaNew
            Adapter.Fill(ds.Tables(0))
            Return ds
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns a family's hoja value, with a NULL hoja turned into 0 by the empty-string check. For
    ''' a code with no row, ExecuteScalar returns Nothing and ToString throws to the caller, since
    ''' this method has no Catch.
    ''' </summary>
    Public Function GetOrdFam(ByVal familia As String) As Integer
        Dim strSql As String = "Select hoja from familias where codfam=@familia"

        Dim num As String
        Try
            Cmd.CommandText = strSql
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@familia", familia)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            num = Adapter.SelectCommand.ExecuteScalar.ToString
            If num = "" Then
                num = "0"
            End If
            Return num
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function


End Class


''' <summary>
''' Crystal Reports class bound to the embedded Crfac.rpt definition; its Section properties give
''' typed access to the report's first five sections by position.
''' </summary>
Public Class Crfac
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter discards its value, so the resource name always stays Crfac.rpt.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Crfac.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' These properties are hidden from the property grid and from designer serialization, so the
    ''' sections are reached only from code; Section1 through Section5 map to indexes 0 through 4.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class

''' <summary>
''' Cached report source for Crfac. The report engine asks it whether to cache, for how long and
''' under which key, and calls CreateReport for a fresh instance.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCrfac
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The setters of all three properties ignore their value, so reports are always cacheable,
    ''' never share database logon info, and use the library's default timeout.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    ''' <summary>
    ''' Creates a new Crfac and passes on this component's Site to it.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As New Crfac
        rpt.Site = Site
        Return rpt
    End Function

    ''' <summary>
    ''' Returning Nothing leaves the cache key to the report engine's default instead of a custom
    ''' key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

End Class


''' <summary>
''' Crystal Reports class for Crfacnew.rpt, built like Crfac with five positional sections plus
''' Parameter_p4.
''' </summary>
Public Class Crfacnew
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "Crfacnew.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    ''' <summary>
    ''' Returns the parameter at index 0 of the report's data definition, so reordering the
    ''' parameters in the .rpt file changes what this property yields.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_p4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
End Class
