' Reads and writes sale tickets, cash boxes and products in a MySQL database. Ticket lines go
' through typed DataSet table adapters. The other methods share the class-level Cmd, Adapter and
' Cn. Each one sets the SQL and parameters, points the adapter's select command at Cn with
' connection string CnStr, opens the connection, runs one scalar, non-query or fill, and closes it
' in Finally so the next call can reopen it. Box totals, change amounts and the closing state are
' keyed by a box number, which Getnumcaja can look up from a date.
Imports MySql.Data.MySqlClient

Partial Public Class Service

#Region "Gestion de productosTicket"
    ''' <summary>
    ''' Returns a DsProductosTicket2 with only one table filled: the lines of ticket NumT in box
    ''' NumCaj. The table is chosen by indice, which runs from 1 to 30 and picks the adapter
    ''' numbered one below it. So indice 1 fills productosticket through TA0, and indice 5 fills
    ''' productosticket4 through TA4.
    ''' </summary>
    Public Function GetProductosTicket1(ByVal NumCaj As String, ByVal NumT As String, ByVal indice As Integer) As DsProductosTicket2
        Dim Ds As New DsProductosTicket2
        Dim TA As New DsProductosTicketTableAdapters.productosticketTableAdapter
        Dim TA0 As New DsProductosTicket2TableAdapters.productosticketTableAdapter
        Dim TA1 As New DsProductosTicket2TableAdapters.productosticket1TableAdapter
        Dim TA2 As New DsProductosTicket2TableAdapters.productosticket2TableAdapter
        Dim TA3 As New DsProductosTicket2TableAdapters.productosticket3TableAdapter
        Dim TA4 As New DsProductosTicket2TableAdapters.productosticket4TableAdapter
        Dim TA5 As New DsProductosTicket2TableAdapters.productosticket5TableAdapter
        Dim TA6 As New DsProductosTicket2TableAdapters.productosticket6TableAdapter
        Dim TA7 As New DsProductosTicket2TableAdapters.productosticket7TableAdapter
        Dim TA8 As New DsProductosTicket2TableAdapters.productosticket8TableAdapter
        Dim TA9 As New DsProductosTicket2TableAdapters.productosticket9TableAdapter
        Dim TA10 As New DsProductosTicket2TableAdapters.productosticket10TableAdapter
        Dim TA11 As New DsProductosTicket2TableAdapters.productosticket11TableAdapter
        Dim TA12 As New DsProductosTicket2TableAdapters.productosticket12TableAdapter
        Dim TA13 As New DsProductosTicket2TableAdapters.productosticket13TableAdapter
        Dim TA14 As New DsProductosTicket2TableAdapters.productosticket14TableAdapter
        Dim TA15 As New DsProductosTicket2TableAdapters.productosticket15TableAdapter
        Dim TA16 As New DsProductosTicket2TableAdapters.productosticket16TableAdapter
        Dim TA17 As New DsProductosTicket2TableAdapters.productosticket17TableAdapter
        Dim TA18 As New DsProductosTicket2TableAdapters.productosticket18TableAdapter
        Dim TA19 As New DsProductosTicket2TableAdapters.productosticket19TableAdapter
        Dim TA20 As New DsProductosTicket2TableAdapters.productosticket20TableAdapter
        Dim TA21 As New DsProductosTicket2TableAdapters.productosticket21TableAdapter
        Dim TA22 As New DsProductosTicket2TableAdapters.productosticket22TableAdapter
        Dim TA23 As New DsProductosTicket2TableAdapters.productosticket23TableAdapter
        Dim TA24 As New DsProductosTicket2TableAdapters.productosticket24TableAdapter
        Dim TA25 As New DsProductosTicket2TableAdapters.productosticket25TableAdapter
        Dim TA26 As New DsProductosTicket2TableAdapters.productosticket26TableAdapter
        Dim TA27 As New DsProductosTicket2TableAdapters.productosticket27TableAdapter
        Dim TA28 As New DsProductosTicket2TableAdapters.productosticket28TableAdapter
        Dim TA29 As New DsProductosTicket2TableAdapters.productosticket29TableAdapter
        Dim TA30 As New DsProductosTicket2TableAdapters.productosticket30TableAdapter

        Try
            Select Case indice
                Case 1
                    ' The adapters' Fill takes the ticket number before the box number, which is
                    ' the reverse of this method's parameter order. Every case keeps that order.
                    TA0.Fill(Ds.productosticket, NumT, NumCaj)
                Case 2
                    TA1.Fill(Ds.productosticket1, NumT, NumCaj)
                Case 3
                    TA2.Fill(Ds.productosticket2, NumT, NumCaj)
                Case 4
                    TA3.Fill(Ds.productosticket3, NumT, NumCaj)
                Case 5
                    TA4.Fill(Ds.productosticket4, NumT, NumCaj)
                Case 6
                    TA5.Fill(Ds.productosticket5, NumT, NumCaj)
                Case 7
                    TA6.Fill(Ds.productosticket6, NumT, NumCaj)
                Case 8
                    TA7.Fill(Ds.productosticket7, NumT, NumCaj)
                Case 9
                    TA8.Fill(Ds.productosticket8, NumT, NumCaj)
                Case 10
                    TA9.Fill(Ds.productosticket9, NumT, NumCaj)
                Case 11
                    TA10.Fill(Ds.productosticket10, NumT, NumCaj)
                Case 12
                    TA11.Fill(Ds.productosticket11, NumT, NumCaj)
                Case 13
                    TA12.Fill(Ds.productosticket12, NumT, NumCaj)
                Case 14
                    TA13.Fill(Ds.productosticket13, NumT, NumCaj)
                Case 15
                    TA14.Fill(Ds.productosticket14, NumT, NumCaj)
                Case 16
                    TA15.Fill(Ds.productosticket15, NumT, NumCaj)
                Case 17
                    TA16.Fill(Ds.productosticket16, NumT, NumCaj)
                Case 18
                    TA17.Fill(Ds.productosticket17, NumT, NumCaj)
                Case 19
                    TA18.Fill(Ds.productosticket18, NumT, NumCaj)
                Case 20
                    TA19.Fill(Ds.productosticket19, NumT, NumCaj)
                Case 21
                    TA20.Fill(Ds.productosticket20, NumT, NumCaj)
                Case 22
                    TA21.Fill(Ds.productosticket21, NumT, NumCaj)
                Case 23
                    TA22.Fill(Ds.productosticket22, NumT, NumCaj)
                Case 24
                    TA23.Fill(Ds.productosticket23, NumT, NumCaj)
                Case 25
                    TA24.Fill(Ds.productosticket24, NumT, NumCaj)
                Case 26
                    TA25.Fill(Ds.productosticket25, NumT, NumCaj)
                Case 27
                    TA26.Fill(Ds.productosticket26, NumT, NumCaj)
                Case 28
                    TA27.Fill(Ds.productosticket27, NumT, NumCaj)
                Case 29
                    TA28.Fill(Ds.productosticket28, NumT, NumCaj)
                Case 30
                    TA29.Fill(Ds.productosticket29, NumT, NumCaj)

                ' Zero, negative values and anything above 30 end here, so callers must be ready
                ' for Nothing instead of an empty DataSet.
                Case Else
                    Return Nothing

            End Select


            Return Ds

        Catch ex As Exception
            Throw ex
        Finally
            If TA.Connection.State = ConnectionState.Open Then TA.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Fills the single productosticket table with the lines of ticket NumT in box NumCaj. The
    ''' returned DataSet has the shape that SaveProductosTicket expects to get back.
    ''' </summary>
    Public Function GetProductosTicket(ByVal NumCaj As String, ByVal NumT As String) As DsProductosTicket
        Dim Ds As New DsProductosTicket
        Dim TA As New DsProductosTicketTableAdapters.productosticketTableAdapter


        Try
            ' Same argument order as the adapters above: ticket number first, then box number.
            TA.Fill(Ds.productosticket, NumT, NumCaj)
            Return Ds

        Catch ex As Exception
            Throw ex
        Finally
            If TA.Connection.State = ConnectionState.Open Then TA.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Writes back the changes recorded in the DataSet's first table. Added, modified and deleted
    ''' rows go through the adapter's insert, update and delete commands; unchanged rows send
    ''' nothing. The first table must be productosticket, as in the DataSet that GetProductosTicket
    ''' returns.
    ''' </summary>
    Public Sub SaveProductosTicket(ByVal Ds As DsProductosTicket)

        Dim TA As New DsProductosTicketTableAdapters.productosticketTableAdapter

        Try
            TA.Update(Ds.Tables(0))

        Catch ex As Exception
            Throw ex
        Finally
            If TA.Connection.State = ConnectionState.Open Then TA.Connection.Close()
        End Try
    End Sub


#End Region


#Region "Gestion de cajas"
    Public Sub Savecajas(ByVal cajnum As Integer, ByVal cajdat As Date)
        Dim TA As New DsCajasTableAdapters.cajasTableAdapter
        Try
            ' Creates the box row from cajnum and cajdat; the third value given to Insert is
            ' Nothing.
            TA.Insert(cajnum, cajdat, Nothing)
        Catch ex As Exception
            Throw ex
        Finally
            If TA.Connection.State = ConnectionState.Open Then TA.Connection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Finds the box for date fc. Only the date part is compared, formatted as yyyy-MM-dd, so any
    ''' time of day in fc is dropped. If several boxes share the date, ExecuteScalar yields the
    ''' number from the first row returned.
    ''' </summary>
    Public Function Getnumcaja(ByVal fc As Date) As Integer
        sqlStr = "select cajnum  from cajas where cajdat = '" & Format(fc, "yyyy-MM-dd") & "'"

        Try
            Cmd.CommandText = sqlStr
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ' With no matching box the scalar is Nothing, which converts to 0. A NULL cajnum
            ' arrives as DBNull; converting it throws InvalidCastException, which is caught below.
            ' Either way, 0 means no usable box for that date. Other exceptions propagate to the
            ' caller.
            Dim NumCaj As Integer = Adapter.SelectCommand.ExecuteScalar
            Return NumCaj
        Catch ex As InvalidCastException
            Return 0 'significa que no existe la caja 
        Finally
            ' Opening a connection that is already open throws. Closing the shared Cn here, even
            ' after an error, lets the next method call Open on it again.
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Runs the same query and the same empty-result handling as GetTotalCaja.
    ''' </summary>
    Public Function GetTotalCajaold(ByVal p_NumCaja As Integer, ByVal formapago As String) As Double
        Dim sqlTot As String = "Select Sum(PtkPre * PtkCan) from ProductosTicket, tickets where PtkCaj=TckCaj and PtkNum=TckNum and TckPag = @formapago AND  Ptkcaj = " & p_NumCaja

        Try
            Cmd.CommandText = sqlTot
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@formapago", formapago)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim Total As String = Adapter.SelectCommand.ExecuteScalar.ToString
            If Total <> "" Then
                Return Total
            Else
                Return 0
            End If

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function
    Public Function GetTotalCaja(ByVal p_NumCaja As Integer, ByVal formapago As String, ByVal fe As String) As Double
        Dim sqlTot As String = "Select Sum(PtkPre * PtkCan) from ProductosTicket, tickets where PtkCaj=TckCaj and PtkNum=TckNum and TckPag = @formapago AND  Ptkcaj = " & p_NumCaja

        Try
            Cmd.CommandText = sqlTot
            Cmd.Parameters.Clear()
            ' Parameters are cleared first because Cmd is shared and would otherwise still carry
            ' those added by an earlier call.
            Cmd.Parameters.AddWithValue("@formapago", formapago)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ' SUM over no matching rows gives NULL, which arrives as DBNull and prints as an empty
            ' string, so that case returns 0. Any other text is converted back to Double on
            ' return.
            Dim Total As String = Adapter.SelectCommand.ExecuteScalar.ToString
            If Total <> "" Then
                Return Total
            Else
                Return 0
            End If

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function
    Public Function GetCobroAPL(ByVal fc As Date) As Double
        ' Sums importe in obsclliente for date fc. The date is written as yyyy/MM/dd, with slashes
        ' rather than the dashes Getnumcaja uses. An empty result gives 0 through the same
        ' empty-string check as GetTotalCaja.
        Dim sqlTot As String = "Select Sum(importe) from obsclliente where fecha = '" & Format(fc, "yyyy/MM/dd") & "'"

        Try
            Cmd.CommandText = sqlTot
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Dim Total As String = Adapter.SelectCommand.ExecuteScalar.ToString
            If Total <> "" Then
                Return Total
            Else
                Return 0
            End If

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function
    Public Function AsignarEstadoCajaold(ByVal p_NumCaja As Integer, ByVal p_Estado As Boolean) As Integer
        ' The Boolean is concatenated as the text True or False, which MySQL reads as the literals
        ' TRUE and FALSE.
        Dim sqlUpdate As String = "Update cajas set CajCer = " & p_Estado & " where CajNum = " & p_NumCaja

        Try
            Cmd.CommandText = sqlUpdate
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ' ExecuteNonQuery runs any SQL, so the update goes through the same select command the
            ' other methods use. It returns the number of rows changed, which is 0 when no box has
            ' that number.
            Return Adapter.SelectCommand.ExecuteNonQuery

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function
    Public Function AsignarEstadoCaja(ByVal p_NumCaja As Integer, ByVal p_Estado As Integer, ByVal impreal As Double, ByVal impdes As Double) As Integer
        ' Sets CajCer to p_Estado and stores impreal in CajRea and impdes in CajDes for box
        ' p_NumCaja. The two amounts are bound as parameters, so their decimal separator never
        ' depends on string formatting.
        Dim sqlUpdate As String = "Update cajas set CajCer = " & p_Estado & ", CajRea = @CajRea, CajDes = @CajDes where CajNum = " & p_NumCaja

        Try
            Cmd.CommandText = sqlUpdate
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CajRea", impreal)
            Cmd.Parameters.AddWithValue("@CajDes", impdes)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ' Returns the rows affected, which is 0 when no box matches p_NumCaja.
            Return Adapter.SelectCommand.ExecuteNonQuery

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try

    End Function
    ' 1-oct-09
    'esta pone el importe del cambio en caja, en la base de datos caja
    Public Function AsignarCambio(ByVal p_ImpCam As Double, ByVal p_NumCaja As Integer) As Integer
        ' Each call inserts a new row and returns 1 on success. Calling it twice for the same box
        ' leaves two rows; ModificarCambio then updates both, while GetCambio reads only the first
        ' one returned.
        Dim sqlInsert As String = "Insert into Cambio (CamImp, CamCaj) values (@CamImp," & p_NumCaja & ")"

        Try
            Cmd.CommandText = sqlInsert
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CamImp", p_ImpCam)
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
    ''' Overwrites the change amount of box p_NumCaja in place. The amount arrives as text and is
    ''' bound as a string parameter for MySQL to convert. The count of updated rows comes back as a
    ''' Double. That count is 0 when AsignarCambio never created a row for the box, and nothing is
    ''' inserted in that case.
    ''' </summary>
    Public Function ModificarCambio(ByVal p_ImpCam As String, ByVal p_NumCaja As Integer) As Double
        Try
            Dim sqlInsert As String = "Update Cambio set CamImp = @CamImp where CamCaj = " & p_NumCaja
            Cmd.CommandText = sqlInsert
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CamImp", p_ImpCam)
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
    ''' Reads the change amount for box p_NumCaja. No row gives Nothing, which converts to 0. A NULL
    ''' CamImp throws InvalidCastException on conversion and is also returned as 0. So a result of 0
    ''' does not tell an absent box from a zero amount.
    ''' </summary>
    Public Function GetCambio(ByVal p_NumCaja As Integer) As Double
        Dim sqlTot As String = "Select CamImp from Cambio where CamCaj = " & p_NumCaja

        Try
            Cmd.CommandText = sqlTot
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Return Adapter.SelectCommand.ExecuteScalar
        Catch ex As InvalidCastException
            Return 0 'significa que no existe la caja 
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

#End Region


    ''' <summary>
    ''' Returns the CodPro, Despro, PrePro and Ivapro columns of every product whose code contains
    ''' valor anywhere.
    ''' </summary>
    Public Function GetProdCode(ByVal valor As String) As DataSet
        Dim Ds As New DataSet
        Dim sqlTot As String

        sqlTot = "Select CodPro, Despro, PrePro, Ivapro from Productos where codPro like @valor"

        Try
            Cmd.CommandText = sqlTot
            Cmd.Parameters.Clear()
            ' Wrapping valor in % makes "12" match both "12" and "A123", and an empty valor
            ' matches every product. Any % or _ typed inside valor still acts as a wildcard.
            Cmd.Parameters.AddWithValue("@valor", "%" & valor & "%")
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ' Fill leaves an already open connection open, so the Finally below is what closes it.
            ' The rows land in a table named Table, the default name Fill gives.
            Adapter.Fill(Ds)
            Return Ds
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same substring search as GetProdCode, but it matches on the description instead of the code.
    ''' Whether the match ignores case depends on the column's collation.
    ''' </summary>
    Public Function GetProdDesc(ByVal valor As String) As DataSet
        Dim Ds As New DataSet
        Dim sqlTot As String

        sqlTot = "Select CodPro, Despro, PrePro, IvaPro from Productos where DesPro like @valor"

        Try
            Cmd.CommandText = sqlTot
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@valor", "%" & valor & "%")
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            Adapter.Fill(Ds)
            Return Ds

        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Keeps at most the first 13 characters of code. A 15-character input returns characters 0 to
    ''' 12, and one of 13 or fewer comes back unchanged. A Nothing code throws when Length is read.
    ''' </summary>
    Public Function tratarcodigo(ByVal code As String) As String
        Dim dato As Integer = 0
        Dim cad As String
        dato = code.Length
        If dato > 13 Then
            cad = code.Substring(0, 13)
            Return cad
        Else
            Return code
        End If

    End Function
    ''' <summary>
    ''' Finds the product code for barcode p_CodBar. With several matches, the code from the first
    ''' row returned is used.
    ''' </summary>
    Public Function GetCodProducto(ByVal p_CodBar As String) As String
        Dim sqlTot As String = "Select CodPro from Productos where BarPro = @CodBar"

        Try
            Cmd.CommandText = sqlTot
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@CodBar", p_CodBar)
            Adapter.SelectCommand = Cmd
            Cn.ConnectionString = CnStr
            Adapter.SelectCommand.Connection = Cn
            Cn.Open()
            ' A NULL CodPro arrives as DBNull, and CStr on it throws InvalidCastException. That
            ' exception is caught below, and the method returns an empty string.
            Return CStr(Adapter.SelectCommand.ExecuteScalar)
        Catch ex As InvalidCastException
            Return ""
        Finally
            If Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Adapter.SelectCommand.Connection.Close()
        End Try
    End Function


End Class
