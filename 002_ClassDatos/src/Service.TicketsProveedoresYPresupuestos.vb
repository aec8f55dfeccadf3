Imports System
Imports System.Data
Imports System.Data.Common
Imports MySql.Data.MySqlClient
Imports System.Math
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class Service

    ''' <summary>
    ''' Reads and writes tickets and their lines, customer payments in obsclliente, suppliers and
    ''' quotes in MySQL. Most methods use the class-level Cmd, Adapter and Cn the same way: set
    ''' Cmd's text and sometimes its parameters, bind it to Cn with CnStr or GetConexion(), open,
    ''' execute, and close in Finally if the connection is still open. Because these objects are
    ''' shared, each method overwrites the previous call's command text, and only the methods that
    ''' add parameters clear them first. Ticket numbering uses its own connection and a transaction,
    ''' and asks GetMaxNumContable for the year's accounting number before that connection opens.
    ''' Quote reads fill the header and detail tables of DsPresupuestos over one open connection,
    ''' and SaveAllPresupuestos writes the header table before the detail table.
    ''' </summary>
    Public Function GetMaxNumTicket(ByVal p_NumCaja As Integer) As Integer
        ' Every new ticket starts with payment method EFECTIVO. ActFPTicket can change it
        ' afterwards.
        Dim Pagtiq As String = "EFECTIVO"
        Dim cnx As New MySqlConnection(CnStr)
        Dim cmdObj As MySqlCommand
        Dim TckNum As String
        Dim Fecha As String
        ' This reads the highest NumCon for the current two-digit year through the shared Cmd and
        ' Cn, outside this method's transaction, and closes that connection before returning. The
        ' insert stores this value plus one.
        Dim NumCon As Integer = GetMaxNumContable()
        ' Keeps the characters of the year from index 2 on, so a four-digit year becomes its last
        ' two digits. Tickets are grouped by this text in the Anyo column.
        Dim anyo As String = Now.Year.ToString.Substring(2)
        Dim tran As MySqlTransaction

        cnx.Open()
        cmdObj = cnx.CreateCommand
        ' The MAX read and the INSERT run in one transaction, so an exception anywhere before
        ' Commit undoes the insert.
        tran = cnx.BeginTransaction
        cmdObj.Connection = cnx
        cmdObj.Transaction = tran
        Try
            ' The timestamp is precise to the minute and uses slashes, which MySQL accepts as date
            ' delimiters.
            Fecha = Format(Now, "yyyy/MM/dd HH:mm")
            cmdObj.CommandText = "Select max(TckNum) from Tickets where TckCaj = " & p_NumCaja
            ' MAX over a register with no tickets yields DBNull, whose ToString is "". The next
            ' line turns that into "0", so a register's first ticket gets number 1.
            TckNum = cmdObj.ExecuteScalar.ToString
            If TckNum = "" Then TckNum = "0"
            ' The new number is the register's maximum plus one, and NumCon is the year's maximum
            ' plus one. For example, a highest TckNum of 41 and a highest NumCon of 120 insert
            ' ticket 42 with NumCon 121 and TckFac 0.
            cmdObj.CommandText = "INSERT INTO tickets  " & _
                                    "(TckNum, " & _
                                     "TckCaj, " & _
                                     "TckPag, " & _
                                     "TckFac, " & _
                                     "Fecha, " & _
                                     "NumCon, " & _
                                     "Anyo) " & _
                                "VALUES ( " & CInt(TckNum) + 1 & "," & p_NumCaja & ",'" + Pagtiq + "',0,'" & Fecha & "'," & NumCon + 1 & ",'" & anyo & "')"
            cmdObj.ExecuteNonQuery()
            tran.Commit()
            ' Returns the number that was just inserted, the same value the INSERT computed.
            Return CDbl(TckNum) + 1
        Catch ex As Exception
            ' Rolls back before rethrowing, so no half-written ticket remains.
            tran.Rollback()
            Throw ex
        Finally
            ' Runs on every path, after Commit or Rollback has already finished the transaction.
            cnx.Close()
        End Try

    End Function

    ''' <summary>
    ''' Reads a register's highest ticket number without inserting anything, and returns 0 when the
    ''' register has no tickets. The string result is converted to Integer on return.
    ''' </summary>
    Public Function GetMaxNumTicketExistente(ByVal p_NumCaja As Integer) As Integer
        Dim cnx As New MySqlConnection(CnStr)
        Dim cmdObj As MySqlCommand
        Dim TckNum As String
        cnx.Open()
        cmdObj = cnx.CreateCommand
        Dim tran As MySqlTransaction = cnx.BeginTransaction
        cmdObj.Connection = cnx
        cmdObj.Transaction = tran

        Try
            cmdObj.CommandText = "Select max(TckNum) from Tickets where TckCaj = " & p_NumCaja
            ' A DBNull maximum becomes "" here and then "0" on the next line, the same rule
            ' GetMaxNumTicket uses.
            TckNum = cmdObj.ExecuteScalar.ToString
            If TckNum = "" Then TckNum = "0"
            tran.Commit()
            Return TckNum
        Catch ex As Exception
            tran.Rollback()
            Throw ex
        Finally
            cnx.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns the highest NumCon among tickets whose Anyo equals the current two-digit year, and 0
    ''' when that year has none. The numbering therefore starts again for each Anyo value.
    ''' </summary>
    Public Function GetMaxNumContable() As Integer
        Try
            Dim anyo As String = Now.Year.ToString.Substring(2)
            Dim consulta As String = "Select max(NumCon) from Tickets where anyo='" & anyo & "'"
            Cmd.CommandText = consulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ' The DBNull of an empty MAX becomes "", which falls through to Return 0.
            Dim respuesta As String = Adapter.SelectCommand.ExecuteScalar.ToString
            If respuesta <> "" Then
                Return CInt(respuesta)
            Else
                Return 0
            End If
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the NumCon stored on ticket Nt of register Nc. A NULL NumCon reads as "" and gives
    ''' 0.
    ''' </summary>
    Public Function GetNumContable(ByVal Nt As Integer, ByVal Nc As Integer) As Integer
        Try
            Dim anyo As String = Now.Year.ToString.Substring(2)
            Dim consulta As String = "Select NumCon from Tickets where TckCaj=" & Nc & " and TckNum=" & Nt

            Cmd.CommandText = consulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim respuesta As String = Adapter.SelectCommand.ExecuteScalar.ToString
            If respuesta <> "" Then
                Return CInt(respuesta)
            Else
                Return 0
            End If
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Runs any SELECT text the caller builds and returns the rows in a new untyped DataSet. Fill
    ''' names its table "Table". The parameter shadows the class-level sqlStr, which this method
    ''' leaves unchanged.
    ''' </summary>
    Public Function GetProdTicket(ByVal sqlStr As String) As DataSet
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
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Deletes every line of one ticket and returns the count as a Double. The tickets row itself
    ''' stays.
    ''' </summary>
    Public Function EliminarProdTicket(ByVal p_NumT As Integer, ByVal p_NumCaja As Integer) As Double
        Dim consulta As String = "Delete from ProductosTicket where PtkNum = " & p_NumT & " and PtkCaj = " & p_NumCaja
        Try
            Cmd.CommandText = consulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim filasafect As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return filasafect
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Sets the payment method of one ticket. A Nothing value is stored as "". Returns the rows
    ''' changed, 0 when no ticket has that register and number.
    ''' </summary>
    Public Function ActFPTicket(ByVal p_NumT As Integer, ByVal p_NumCaja As Integer, ByVal valor As String) As Double
        Dim consulta As String = "Update tickets set TckPag = @valor where TckCaj = " & p_NumCaja & " and TckNum = " & p_NumT
        Try
            Cmd.CommandText = consulta
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@valor", If(valor, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim filasafect As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return filasafect
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Links one ticket to a customer number. QuitarTicketsCliente sets it back to 0.
    ''' </summary>
    Public Function ActClienteTicket(ByVal p_NumT As Integer, ByVal p_NumCaja As Integer, ByVal valor As Integer) As Double
        Dim consulta As String = "Update tickets set Cliente = " & valor & " where TckCaj = " & p_NumCaja & " and TckNum = " & p_NumT
        Try
            Cmd.CommandText = consulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim filasafect As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return filasafect
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Lists a customer's tickets, one row per ticket with its total of quantity × price, oldest
    ''' first. Because the join is inner, a ticket with no lines does not appear. This connection
    ''' string comes from GetConexion() rather than CnStr.
    ''' </summary>
    Public Function GetticketsClente(ByVal Numcli As Integer) As DataSet
        Dim Ds As New DataSet
        Try
            sqlStr = "select TckNum,TckCaj,Fecha,NumCon, Anyo," & _
                     " sum(PtkCan*PtkPre) as importe from tickets,productosticket " & _
                     "where cliente = " & Numcli & " and TckNum=PtkNum and TckCaj=PtkCaj " & _
                     "group by TckNum,TckCaj,Fecha,NumCon,Anyo " & _
                     "order by fecha"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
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
    ''' Same grouping as GetticketsClente, but only tickets whose TckPag is neither EFECTIVO nor
    ''' TARJETA are listed.
    ''' </summary>
    Public Function GetticketsClentePC(ByVal Numcli As Integer) As DataSet
        Dim Ds As New DataSet
        Try
            sqlStr = "select TckNum,TckCaj,Fecha,NumCon, Anyo," & _
                     " sum(PtkCan*PtkPre) as importe from tickets,productosticket " & _
                     "where cliente = " & Numcli & " and TckNum=PtkNum and TckCaj=PtkCaj and TckPag not in ('EFECTIVO','TARJETA') " & _
                     "group by TckNum,TckCaj,Fecha,NumCon,Anyo " & _
                     "order by fecha"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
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
    ''' Returns one row for the ticket with its mesa value and total. Register and ticket numbers
    ''' are bound as string parameters, and MySQL converts them for the comparison. A ticket with no
    ''' lines yields an empty table.
    ''' </summary>
    Public Function Getticket(ByVal Numt As String, ByVal numC As String) As DataSet
        Dim Ds As New DataSet
        Try
            Try
                sqlStr = "select TckNum,TckCaj,mesa,sum(PtkCan*PtkPre) as importe " &
                "from tickets,productosticket where TckCaj = @numC and TckNum = @Numt and TckNum=PtkNum" &
                " and TckCaj=PtkCaj group by TckNum,TckCaj,Fecha,NumCon,Anyo order by fecha"
                Cmd.CommandText = sqlStr
                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("@numC", numC)
                Cmd.Parameters.AddWithValue("@Numt", Numt)
                Adapter.SelectCommand = Cmd
                Cn.ConnectionString = GetConexion()
                Adapter.SelectCommand.Connection = Cn
                Cn.Open()
                Adapter.Fill(Ds)
                Return Ds
            Catch ex As Exception
                ' The inner Try only rethrows. The outer Finally closes the shared connection
                ' whether or not Fill succeeded.
                Throw ex
            End Try

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' cad and cadcaj are inserted verbatim after IN, so they must already be parenthesized lists
    ''' such as (3,7) and (1,2). The two lists are matched independently, so any listed ticket
    ''' number in any listed register qualifies. Importe here is quantity × price and ignores
    ''' PtkDto.
    ''' </summary>
    Public Function GetProdticketsClente(ByVal Numcli As Integer, ByVal cad As String, ByVal cadcaj As String) As DsProductosTicket
        Dim Ds As New DsProductosTicket
        Try
            Try
                sqlStr = "select  productosticket.PtkNum," &
                " productosticket.PtkCaj," &
                " productosticket.PtkPro," &
                " productos.DesPro," &
                " productos.ivapro," &
                " productosticket.PtkCan," &
                " productosticket.PtkPre," &
                "  productosticket.PtkDto,  " &
                " productosticket.PtkCan * productosticket.PtkPre AS Importe " &
            " from tickets,productosticket, productos" &
            " where PtkPro=CodPro and PtkNum=TckNum and PtkCaj=TckCaj AND cliente = " & Numcli & " and TcKNUm in " & cad & " and TcKCaj in " & cadcaj & ""
                Cmd.CommandText = sqlStr
                Adapter.SelectCommand = Cmd
                Cn.ConnectionString = GetConexion()
                Adapter.SelectCommand.Connection = Cn
                Cn.Open()
                ' Fills the typed productosticket table so the result has that table's schema. The
                ' extra DesPro and ivapro columns come from the joined productos table.
                Adapter.Fill(Ds.Tables("productosticket"))
                Return Ds
            Catch ex As Exception
                Throw ex
            End Try

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Sums one ticket's lines per PtkIva rate, net of each line's percentage discount. For
    ''' example, 2 units at 10 with PtkDto 5 give 20 − 20 × 5 / 100 = 19. The inner join with
    ''' productos leaves out lines whose PtkPro has no matching CodPro.
    ''' </summary>
    Public Function GetProdticketsIVA(ByVal ticket As Integer, ByVal cadcaj As Integer) As DsProductosTicket
        Dim Ds As New DsProductosTicket
        Try
            Try
                sqlStr = "select  productosticket.PtkIva, " &
                " sum(productosticket.PtkCan * productosticket.PtkPre - productosticket.PtkCan * productosticket.PtkPre * productosticket.PtkDto / 100) AS Importe " &
            " from tickets,productosticket, productos" &
            " where PtkPro=CodPro and PtkNum=TckNum and PtkCaj=TckCaj and TcKNUm = " & ticket & " and TcKCaj = " & cadcaj & " group by ptkiva"
                Cmd.CommandText = sqlStr
                Adapter.SelectCommand = Cmd
                Cn.ConnectionString = GetConexion()
                Adapter.SelectCommand.Connection = Cn
                Cn.Open()
                ' Only PtkIva and Importe come back, so the other columns of the typed table stay
                ' empty in each row.
                Adapter.Fill(Ds.Tables("productosticket"))
                Return Ds
            Catch ex As Exception
                Throw ex
            End Try

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Unlinks the listed tickets from the customer by setting Cliente to 0. Only rows still
    ''' assigned to p_Numcli change. cad and cadcaj follow the same parenthesized list format as in
    ''' GetProdticketsClente. Returns the rows changed.
    ''' </summary>
    Public Function QuitarTicketsCliente(ByVal p_Numcli As Integer, ByVal cad As String, ByVal cadcaj As String) As Integer
        Dim consulta As String

        Try
            consulta = "update tickets set Cliente = 0 where Cliente = " & p_Numcli & " and TcKNUm in " & cad & " and TcKCaj in " & cadcaj & ""
            Cmd.CommandText = consulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim filasafect As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return filasafect
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Fills the obsclliente table through the typed adapter, passing numc as its query's only
    ''' argument.
    ''' </summary>
    Public Function Getobscli(ByVal numc As Integer) As Dsobscli
        Dim Ds As New Dsobscli
        Dim Adaptersobscliente As New DsobscliTableAdapters.obscllienteTableAdapter
        Try
            Adaptersobscliente.Fill(Ds.obsclliente, numc)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adaptersobscliente.Connection.State = ConnectionState.Open Then
                Adaptersobscliente.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Sends the inserts, updates and deletes recorded in Ds's row states to obsclliente.
    ''' </summary>
    Public Sub Saveobc(ByVal Ds As Dsobscli)
        Dim DS2 As New Dsobscli
        Dim Adaptersobscliente As New DsobscliTableAdapters.obscllienteTableAdapter
        Try
            Adaptersobscliente.Update(Ds)
        Catch ex As Exception
            Throw ex
        Finally
            If Adaptersobscliente.Connection.State = ConnectionState.Open Then
                Adaptersobscliente.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Adds up a customer's payments in obsclliente. With no rows the SUM is DBNull, CInt raises
    ''' InvalidCastException, and the catch returns 0. CInt rounds halves to even, so 12.5 becomes
    ''' 12 and 13.5 becomes 14.
    ''' </summary>
    Public Function GetDeudaPagadaCliente(ByVal nc As Integer) As Integer
        sqlStr = "select sum(importe) as importe from obsclliente where cliente = " & nc
        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CInt(Adapter.SelectCommand.ExecuteScalar)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Records one payment for a customer on one day. These rows are what GetDeudaPagadaCliente and
    ''' GetCobroAPL add up. The date goes in as yyyy-MM-dd text and the amount as a parameter.
    ''' Returns the rows inserted.
    ''' </summary>
    Public Function InsertarEntrega(ByVal numcli As Integer, ByVal fec As Date, ByVal p_Imp As Double) As Integer
        Dim consulta As String = "Insert into obsclliente (cliente, fecha, importe) values (" & numcli & ",'" & Format(fec, "yyyy-MM-dd") & "',@importe)"
        Try
            Cmd.CommandText = consulta
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@importe", p_Imp)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim FilasAfec As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return FilasAfec
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Deletes by the id column, so nc must be a payment's id, not a customer number. Returns 1, or
    ''' 0 when the id does not exist.
    ''' </summary>
    Public Function DeleteEntrega(ByVal nc As Integer) As Integer
        Dim consulta As String
        consulta = "delete from obsclliente where id = " & nc
        Try
            Cmd.CommandText = consulta
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim FilasAfec As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return FilasAfec
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Fills the proveedores table using the typed adapter's own query, with no filter argument.
    ''' </summary>
    Public Function GetProveedores() As DsProveedores
        Dim Ds As New DsProveedores
        Dim Adapterprov As New DsProveedoresTableAdapters.proveedoresTableAdapter
        Try
            Adapterprov.Fill(Ds.proveedores)
            Return Ds
        Catch ex As Exception
            Throw ex
        Finally
            If Adapterprov.Connection.State = ConnectionState.Open Then
                Adapterprov.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Writes every pending row change in Ds through the supplier adapter.
    ''' </summary>
    Public Sub SaveProveedores(ByVal Ds As DsProveedores)
        Dim Adapterprov As New DsProveedoresTableAdapters.proveedoresTableAdapter
        Try

            Adapterprov.Update(Ds)

        Catch ex As Exception
            Throw ex
        Finally
            If Adapterprov.Connection.State = ConnectionState.Open Then
                Adapterprov.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a supplier whose number the caller supplies. Each Nothing text becomes "". The
    ''' INSERT lists the columns in a different order from the method's parameters, and each value
    ''' is matched to its column by parameter name.
    ''' </summary>
    Public Function Asignarproveedor(ByVal p_NumCli As Integer, ByVal p_NomCli As String, _
        ByVal p_DirCli As String, ByVal p_LocCli As String, _
        ByVal p_ProCli As String, ByVal p_CPoCli As String, _
        ByVal p_NifCli As String, ByVal p_TelCli As String, _
        ByVal p_FaxCli As String, ByVal p_MaiCli As String) As Integer
        Dim consulta As String = "Insert into proveedores (pronum, proloc, pronom, prodir, protel, pronif, procpo, profax, propro, proema) values (" & p_NumCli & ",@loc,@nom,@dir,@tel,@nif,@cpo,@fax,@pro,@ema)"
        Try
            Cmd.CommandText = consulta
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@loc", If(p_LocCli, ""))
            Cmd.Parameters.AddWithValue("@nom", If(p_NomCli, ""))
            Cmd.Parameters.AddWithValue("@dir", If(p_DirCli, ""))
            Cmd.Parameters.AddWithValue("@tel", If(p_TelCli, ""))
            Cmd.Parameters.AddWithValue("@nif", If(p_NifCli, ""))
            Cmd.Parameters.AddWithValue("@cpo", If(p_CPoCli, ""))
            Cmd.Parameters.AddWithValue("@fax", If(p_FaxCli, ""))
            Cmd.Parameters.AddWithValue("@pro", If(p_ProCli, ""))
            Cmd.Parameters.AddWithValue("@ema", If(p_MaiCli, ""))
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim FilasAfec As Integer = Adapter.SelectCommand.ExecuteNonQuery
            Return FilasAfec
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the highest supplier number, or 0 for an empty table, because CInt of the DBNull MAX
    ''' raises the caught InvalidCastException. The local sqlStr shadows the class-level field.
    ''' </summary>
    Public Function GetMaxNumProveedor() As Integer
        Dim sqlStr As String = "Select Max(pronum) from proveedores"
        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CInt(Adapter.SelectCommand.ExecuteScalar)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Loads one quote into two tables. The header row carries Base = sum of units × price, Iva =
    ''' Base × PPrBen / 100 per line, and Total = their sum. For example, 3 units at 10 with PPrBen
    ''' 21 give Base 30, Iva 6.3 and Total 36.3. Because the header join is inner, a quote with no
    ''' detail lines returns no header row.
    ''' </summary>
    Public Function GetPresupuesto(ByVal NumPre As Integer) As DsPresupuestos
        Dim DsPre As New DsPresupuestos
        Try
            ' la tabla de Presupuestos será la primera
            sqlStr = "SELECT Presupuestos.Id, Numpre, Datpre, compre, Clipre, Estpre, Ivapre,  " & _
                                                          "ifnull(SUM(PPrUnd * PPrVen),0) AS Base, " & _
                                                          " ifnull(SUM((PPrUnd * PPrVen) * (PPrBen / 100)),0) AS Iva,  " & _
                                                          " ifnull(SUM(PPrUnd * PPrVen),0) + ifnull(SUM((PPrUnd * PPrVen) * (PPrBen / 100)),0) AS Total " & _
                                                          " FROM Presupuestos INNER JOIN " & _
                                                          " detallepresupuesto ON Presupuestos.Numpre = detallepresupuesto.PprNum " & _
                                                          " Where Presupuestos.Numpre = " & NumPre & " " & _
                                                          "GROUP BY Presupuestos.Id, Presupuestos.Numpre, Presupuestos.Datpre, " & _
                                                          "Presupuestos.compre, Presupuestos.Clipre, Presupuestos.Estpre, " & _
                                                          "Presupuestos.Ivapre "
            ' Builds the detail query, which computes the same three amounts per line instead of
            ' per quote, ordered by PprCod.
            sqlStr2 = "SELECT PPrNum, PPrRef, PPrCod, PPrUnd, PPrCos, " & _
                                      "PPrBen, PPrVen, PPrCon, Id, PPrDto, " & _
                                      " ifnull(PPrUnd * PPrVen ,0) as Base," & _
                                      " ifnull((PPrUnd * PPrVen)  * (PPrBen / 100),0) as Iva," & _
                                      " ifnull(PPrUnd * PPrVen,0) + ifnull((PPrUnd * PPrVen) * (PPrBen / 100),0) as Total  " & _
                                      " FROM detallepresupuesto " & _
                                      " Where detallepresupuesto.PprNum = " & NumPre & _
                                      " ORDER BY detallepresupuesto.PprCod"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            ' The header table is filled first. Cmd is then reused with the detail text over the
            ' same connection, which Fill leaves open because it was already open.
            Adapter.Fill(DsPre.Tables("Presupuestos"))
            Cmd.CommandText = sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(DsPre.Tables("detallepresupuesto"))
            Return DsPre
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Loads every quote and every detail line. The left join with ifnull keeps quotes without
    ''' lines, with Base, Iva and Total at 0.
    ''' </summary>
    Public Function GetPresupuestos() As DsPresupuestos
        Dim DsPre As New DsPresupuestos
        Try
            ' la tabla de Presupuestos será la primera
            sqlStr = "SELECT Presupuestos.Id, Numpre, Datpre, Compre, Clipre, Estpre, Ivapre,  " & _
                                                            "ifnull(SUM(PPrUnd * PPrVen),0) AS Base, " & _
                                                            " ifnull(SUM((PPrUnd * PPrVen) * (PPrBen / 100)),0) AS Iva,  " & _
                                                            " ifnull(SUM(PPrUnd * PPrVen),0) + ifnull(SUM((PPrUnd * PPrVen) * (PPrBen / 100)),0) AS Total " & _
                                                            " FROM Presupuestos left JOIN " & _
                                                            " detallepresupuesto ON Presupuestos.Numpre = detallepresupuesto.PprNum " & _
                                                            " GROUP BY Presupuestos.Id, Presupuestos.Numpre, Presupuestos.Datpre, " & _
                                                            "Presupuestos.compre, Presupuestos.Clipre, Presupuestos.Estpre, " & _
                                                            "Presupuestos.Ivapre "
            sqlStr2 = "SELECT PPrNum, PPrRef, PPrCod, PPrUnd, PPrCos, " & _
                                      "PPrBen, PPrVen, PPrCon, Id, PPrDto, " & _
                                      " ifnull(PPrUnd * PPrVen ,0) as Base," & _
                                      " ifnull((PPrUnd * PPrVen)  * (PPrBen / 100),0) as Iva," & _
                                      " ifnull(PPrUnd * PPrVen,0) + ifnull((PPrUnd * PPrVen) * (PPrBen / 100),0) as Total  " & _
                                      " FROM detallepresupuesto " & _
                                      " ORDER BY detallepresupuesto.PprCod"
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = GetConexion()
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()

            Adapter.Fill(DsPre.Tables("Presupuestos"))
            Cmd.CommandText = sqlStr2
            Adapter.SelectCommand = Cmd
            Adapter.Fill(DsPre.Tables("detallepresupuesto"))
            Return DsPre
        Catch ex As Exception
            Throw ex
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function


    ''' <summary>
    ''' Writes header changes before detail changes, so a new quote row is stored before the lines
    ''' that refer to its number. The two adapters share no transaction, so if the second Update
    ''' fails, the first Update's changes remain.
    ''' </summary>
    Public Sub SaveAllPresupuestos(ByVal Ds As DsPresupuestos)
        Dim Adapterprepro As DsPresupuestosTableAdapters.detallepresupuestoTableAdapter
        Dim AdapterPRE As New DsPresupuestosTableAdapters.presupuestosTableAdapter
        Adapterprepro = New DsPresupuestosTableAdapters.detallepresupuestoTableAdapter

        Try
            AdapterPRE.Update(Ds.Tables("presupuestos"))
            Adapterprepro.Update(Ds.Tables("detallepresupuesto"))
        Catch ex As Exception
            Throw ex
        Finally
            If AdapterPRE.Connection.State = ConnectionState.Open Then
                AdapterPRE.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns the highest quote number, or 0 when there are no quotes, through the same
    ''' InvalidCastException path as GetMaxNumProveedor.
    ''' </summary>
    Public Function GetMaxNumPresupuesto() As Integer
        Dim sqlStr As String = "Select Max(numpre) from presupuestos"
        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return CInt(Adapter.SelectCommand.ExecuteScalar)
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function
End Class
