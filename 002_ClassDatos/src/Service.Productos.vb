' Reads and updates the productos table in MySQL: paged family listings, lookups by code or
' barcode, counts, alternate prices, bulk price changes, stock, ticket assignment and inserts.
' Each method puts its SQL into Cmd, binds any parameters, points Adapter.SelectCommand at Cmd,
' sets Cn's connection string from CnStr, opens Cn, runs a Fill, ExecuteScalar or ExecuteNonQuery,
' and closes the connection in Finally. Cmd, Adapter, Cn and, in several methods, sqlStr are
' members of the Service instance reused by every call rather than created per call, so calls on
' one instance must not overlap. Listing pages hold 13 rows.
Imports MySql.Data.MySqlClient

Partial Public Class Service

    ''' <summary>
    ''' Returns up to 13 products of family codfam whose codpro sorts after hoja, leaving out rows
    ''' with a NULL description, in ordpro order; passing the last codpro of one page as hoja asks
    ''' for the rows after it by code.
    ''' </summary>
    Function GetProductosfamiliaConImagen(codfam As String, hoja As String) As DataSet

        sqlStr = "SELECT  Id, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPro, ImgPro, BarPro, ordpro " & _
                   " FROM productos WHERE FamPro = @codfam and codpro > @hoja and despro is not null ORDER BY  ORDPRO  LIMIT 13"

        Try
            Me.Cmd.CommandText = Me.sqlStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codfam", codfam)
            Me.Cmd.Parameters.AddWithValue("@hoja", hoja)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()
            Dim DsV As New DataSet
            Me.Adapter.Fill(DsV)
            Return DsV

        Finally

            ' The connection is closed only if Open succeeded; when Open throws, the state is not
            ' Open and nothing is closed, so the original exception reaches the caller.
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Function
    ''' <summary>
    ''' Same 13-row page as GetProductosfamiliaConImagen, but filtered on ordpro &gt; hoja, the
    ''' column the rows are sorted by, so passing the last row's ordpro as hoja continues in display
    ''' order.
    ''' </summary>
    Function GetProductosfamiliaConImagenOrden(codfam As String, hoja As String) As DataSet

        sqlStr = "SELECT  Id, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPro, ImgPro, BarPro, ordpro " & _
                   " FROM productos WHERE FamPro = @codfam and ordpro > @hoja and despro is not null ORDER BY  ORDPRO  LIMIT 13"

        Try
            Me.Cmd.CommandText = Me.sqlStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codfam", codfam)
            Me.Cmd.Parameters.AddWithValue("@hoja", hoja)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()
            Dim DsV As New DataSet
            Me.Adapter.Fill(DsV)
            Return DsV

        Finally

            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Function

    ''' <summary>
    ''' Counts products of family codfam whose codpro is below hoja; unlike the page queries it also
    ''' counts rows with a NULL description.
    ''' </summary>
    Function Getnumproductosfamilia(codfam As String, hoja As String) As Integer
        Dim strSql As String
        strSql = "SELECT  count(*)  FROM productos WHERE FamPro = @codfam and codpro < @hoja"

        Try

            Me.Cmd.CommandText = strSql
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codfam", codfam)
            Me.Cmd.Parameters.AddWithValue("@hoja", hoja)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            ' count(*) comes back as a boxed number that CInt converts; a result CInt cannot
            ' convert is caught below and reported as 0.
            Dim contador As Integer = CInt(Me.Adapter.SelectCommand.ExecuteScalar)
            Return contador

        Catch ex As InvalidCastException

            Return 0
        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Function

    ''' <summary>
    ''' Returns the number of all products in family codfam, with the same 0 fallback on a failed
    ''' conversion.
    ''' </summary>
    Function GetProductosfamilia(codfam As String) As Integer


        Dim strSql As String = "SELECT  count(*)  FROM productos WHERE FamPro = @codfam"

        Try

            Me.Cmd.CommandText = strSql
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codfam", codfam)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            Dim contador As Integer = CInt(Me.Adapter.SelectCommand.ExecuteScalar)
            Return contador

        Catch ex As InvalidCastException
            Return 0
        Finally

            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Function
    Function GetProductosfamiliaConImagen2(codfam As String, hoja As String, limite1 As Integer) As DataSet

        ' The offset is limite1 - 13 among family products with codpro below hoja, sorted by
        ' ordpro: limite1 = 26 builds LIMIT 13,13 and returns rows 14 to 26, limite1 = 13 returns
        ' the first 13. limite1 is an Integer, so only digits and a sign enter the SQL text; it
        ' must be at least 13 because MySQL rejects a negative offset.
        sqlStr = "SELECT  Id, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPro, ImgPro, BarPro " & _
                   " FROM productos WHERE FamPro = @codfam and codpro < @hoja ORDER BY ORDPRO LIMIT " & (limite1 - 13) & ",13"
        Try
            Me.Cmd.CommandText = Me.sqlStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codfam", codfam)
            Me.Cmd.Parameters.AddWithValue("@hoja", hoja)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()
            Dim DsV As New DataSet
            Me.Adapter.Fill(DsV)
            Return DsV

        Finally

            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Function

    ''' <summary>
    ''' Returns the product with code codpro, including PreMed and PreRac, the prices
    ''' GetPreSalProducto reads for MEDIA and RACION; an unknown code gives a table with no rows.
    ''' </summary>
    Function GetProductoCodpro(codpro As String) As DataSet

        sqlStr = "SELECT Id, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPro, ImgPro, BarPro, PreMed, PreRac" & _
                 " FROM productos WHERE CodPro = @codpro"

        Try
            Me.Cmd.CommandText = Me.sqlStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codpro", codpro)

            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()
            Dim DsV As New DataSet
            Me.Adapter.Fill(DsV)
            Return DsV

        Finally

            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Function

    ''' <summary>
    ''' Fills the typed DsProductosFamilia by barcode and also returns deftck, the column AsgTP
    ''' writes.
    ''' </summary>
    Function GetProductoBarCode(barpro As String) As DsProductosFamilia

        sqlStr = "SELECT Id, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPro, ImgPro, BarPro, PreMed, PreRac, deftck" & _
                " FROM productos WHERE BarPro = @barpro"

        Try
            Me.Cmd.CommandText = Me.sqlStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@barpro", barpro)

            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            Dim DsV As New DsProductosFamilia
            Me.Adapter.Fill(DsV)
            Return DsV

        Finally

            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Function


    ''' <summary>
    ''' Counts products whose barpro equals the argument: 0 for an unknown barcode, more than 1 if
    ''' several products share it.
    ''' </summary>
    Function ExisteProducto(codpro As String) As Integer
        Dim strSql As String = "Select count(*) from productos where barpro = @codpro"
        Try
            Me.Cmd.CommandText = strSql
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codpro", codpro)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            Dim contador As Integer = CInt(Me.Adapter.SelectCommand.ExecuteScalar)
            Return contador
        Catch ex As InvalidCastException
            Return 0
        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then Me.Adapter.SelectCommand.Connection.Close()

        End Try

    End Function

    ''' <summary>
    ''' Reads the alternate sale price of product p_Cod: p_Tipo MEDIA selects PreMed and RACION
    ''' selects PreRac, compared in upper case so case does not matter.
    ''' </summary>
    Function GetPreSalProducto(p_Cod As String, p_Tipo As String) As Double
        Dim strResult As String = ""

        Dim strSaco As String = ""
        Try

            If p_Tipo.ToUpper = "TERRAZA" Then

            ElseIf p_Tipo.ToUpper = "MEDIA" Then
                strSaco = "Select PreMed from Productos where CodPro = @codpro"

            ElseIf p_Tipo.ToUpper = "RACION" Then
                strSaco = "Select PreRac from Productos where CodPro = @codpro"

            End If

            Me.Cmd.CommandText = strSaco
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codpro", p_Cod)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            ' A NULL price comes back as DBNull, whose text is empty, so it becomes "0" before
            ' CDbl. For a code with no row ExecuteScalar returns Nothing, and ToString on it
            ' throws NullReferenceException, which the InvalidCastException handler does not
            ' catch.
            strResult = Me.Adapter.SelectCommand.ExecuteScalar.ToString
            If strResult = "" Then
                strResult = "0"
            End If

            Return CDbl(strResult)

        Catch ex As InvalidCastException
            Return CDbl("0")
        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Function

    ''' <summary>
    ''' Raises a price column for a group of families in one UPDATE.
    ''' </summary>
    Sub ActPrecios(OP1 As String, OP2 As String, OP3 As Double)
        Dim camasignar As String = ""
        Dim CondFam As String = ""
        Dim valor As Double = 0

        Try

            ' OP1 fixes the column and the family filter: BebidasB changes PrePro of BEBIDAS;
            ' TapasB, MRB and RB change PrePro, PreMed or PreRac of the five listed families. Both
            ' come from fixed literals spliced into the SQL; only the amount is bound.
            Select Case OP1

                Case "BebidasB"
                    camasignar = "PrePro"
                    CondFam = " Where FamPro = 'BEBIDAS' "

                Case "TapasB"
                    camasignar = "PrePro"
                    CondFam = " Where FamPro IN ('ENTRANTES', 'CHACINAS', 'MONTADITOS', 'PESCADOS', 'CARNES')"

                Case "MRB"
                    camasignar = "PreMed"
                    CondFam = " Where FamPro IN ('ENTRANTES', 'CHACINAS', 'MONTADITOS', 'PESCADOS', 'CARNES')"

                Case "RB"
                    camasignar = "PreRac"
                    CondFam = " Where FamPro IN ('ENTRANTES', 'CHACINAS', 'MONTADITOS', 'PESCADOS', 'CARNES')"


            End Select

            ' POR treats OP3 as a percentage: OP3 = 10 gives valor 0.1, so a price of 2.00 becomes
            ' 2.00 + 2.00 * 0.1 = 2.20. CAN adds OP3 itself: OP3 = 0.5 turns 2.00 into 2.50. A
            ' negative OP3 lowers prices in either mode.
            Select Case OP2
                Case "POR"
                    Me.sqlStr = "Update productos set " & camasignar & " = " & camasignar & " + (" & camasignar & " * @valor)" & CondFam
                    valor = OP3 / 100
                Case "CAN"
                    Me.sqlStr = "Update productos set " & camasignar & " = " & camasignar & " + @valor" & CondFam
                    valor = OP3
            End Select

            Me.Cmd.CommandText = Me.sqlStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@valor", valor)

            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()
            ' Every matching row is updated by this single statement; the affected-row count is
            ' not returned.
            Me.Adapter.SelectCommand.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally

            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try

    End Sub

    Sub ActStockProducto(codpro As String, cantpro As Integer)

        ' Subtracts cantpro from the stock of one product: stopro 10 and cantpro 3 leave 7.
        ' cantpro is an Integer, so only a signed number enters the SQL, and a negative value adds
        ' stock. An unknown codpro updates no rows and raises no error.
        Me.sqlStr = "Update productos set stopro = stopro - " & cantpro & " where codpro = @codpro"

        Try
            Me.Cmd.CommandText = Me.sqlStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codpro", codpro)

            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()
            Me.Adapter.SelectCommand.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally

            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then

                Me.Adapter.SelectCommand.Connection.Close()

            End If

        End Try
    End Sub

    ''' <summary>
    ''' Sets deftck to codTP for every product listed in cadcodpro, which may be written as a
    ''' bracketed list of quoted codes or as bare comma-separated codes.
    ''' </summary>
    Sub AsgTP(ByVal cadcodpro As String, codTP As String)

        Dim lista As String = cadcodpro.Trim()
        ' Only one outer pair of parentheses is removed, and only when both ends are present.
        If lista.StartsWith("(") AndAlso lista.EndsWith(")") Then
            lista = lista.Substring(1, lista.Length - 2)
        End If
        Dim codigos As String() = lista.Split(","c)
        Dim nombres(codigos.Length - 1) As String
        ' Trace: ('A1', "B2") loses its parentheses, splits into 'A1' and "B2" with a leading
        ' space, and is trimmed and unquoted to A1 and B2, named @codpro0 and @codpro1. Split
        ' ignores quotes, so a comma inside a quoted code splits that code too.
        For i As Integer = 0 To codigos.Length - 1
            codigos(i) = QuitarComillas(codigos(i).Trim())
            nombres(i) = "@codpro" & i
        Next

        ' Only the generated placeholder names enter the SQL text; the codes are bound as values,
        ' one parameter each. An empty cadcodpro still yields one empty code, so the statement
        ' targets codpro = ''.
        Me.sqlStr = "Update productos set deftck = @codtp where codpro in (" & String.Join(", ", nombres) & ")"

        Try
            Me.Cmd.CommandText = Me.sqlStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codtp", codTP)
            For i As Integer = 0 To codigos.Length - 1
                Me.Cmd.Parameters.AddWithValue(nombres(i), codigos(i))
            Next
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()
            Me.Adapter.SelectCommand.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Me.Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Removes one matching pair of outer single or double quotes; a lone quote character or
    ''' mismatched ends such as 'A" come back unchanged.
    ''' </summary>
    Private Shared Function QuitarComillas(valor As String) As String
        If valor.Length >= 2 AndAlso _
           ((valor.StartsWith("'") AndAlso valor.EndsWith("'")) OrElse _
            (valor.StartsWith("""") AndAlso valor.EndsWith(""""))) Then
            Return valor.Substring(1, valor.Length - 2)
        End If
        Return valor
    End Function

    ''' <summary>
    ''' Returns the family of product p_codpro, or an empty string when no such product exists.
    ''' </summary>
    Function Getfamiliaproducto(p_codpro As String) As String
        Dim strsel As String
        strsel = "Select fampro from productos where codpro = @codpro"
        Dim strresultado As String = ""

        Try
            Me.Cmd.CommandText = strsel
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codpro", p_codpro)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            ' With no matching row ExecuteScalar returns Nothing and ToString throws; this inner
            ' handler catches that and returns the still-empty result.
            Try
                strresultado = Me.Adapter.SelectCommand.ExecuteScalar.ToString()
            Catch ex As Exception
                Return strresultado
            End Try

            Return strresultado
        Catch ex As InvalidCastException
            Return ""
        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Me.Adapter.SelectCommand.Connection.Close()
            End If

        End Try

    End Function

    ''' <summary>
    ''' Returns the lowest codpro of family p_fampro in code order, or an empty string for a family
    ''' with no products, through the same inner handler.
    ''' </summary>
    Function Getprimerproductofamilia(p_fampro As String) As String
        Dim strsel As String
        strsel = "Select codpro from productos where fampro = @fampro order by codpro limit 1"
        Dim strresultado As String = ""

        Try
            Me.Cmd.CommandText = strsel
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@fampro", p_fampro)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            Try
                strresultado = Me.Adapter.SelectCommand.ExecuteScalar.ToString()
            Catch ex As Exception
                Return strresultado
            End Try

            Return strresultado
        Catch ex As InvalidCastException
            Return ""
        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Me.Adapter.SelectCommand.Connection.Close()
            End If

        End Try
    End Function

    ''' <summary>
    ''' Inserts one product and returns ExecuteNonQuery's affected-row count, 1 on success. Columns
    ''' not listed, such as PreCom, PreMed, PreRac and deftck, take their table defaults. A failed
    ''' insert throws to the caller after the connection is closed.
    ''' </summary>
    Function AsignarProducto(p_codpro As String, p_despro As String, p_prepro As Double, p_stkpro As Double, p_Ivapro As Integer, _
                             p_fampro As String, p_Imgpro As String, p_Barpro As String) As Integer
        Dim insertStr As String
        insertStr = "Insert into productos (codpro, despro, prepro, stopro, ivapro, fampro, imgpro, ordpro) values (@codpro, @despro, @prepro, " & _
                    "@stkpro, @ivapro, @fampro, @imgpro, @barpro)"

        Try
            Me.Cmd.CommandText = insertStr
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@codpro", p_codpro)
            Me.Cmd.Parameters.AddWithValue("@despro", p_despro)
            Me.Cmd.Parameters.AddWithValue("@prepro", p_prepro)
            Me.Cmd.Parameters.AddWithValue("@stkpro", p_stkpro)
            Me.Cmd.Parameters.AddWithValue("@ivapro", p_Ivapro)
            Me.Cmd.Parameters.AddWithValue("@fampro", p_fampro)
            Me.Cmd.Parameters.AddWithValue("@imgpro", p_Imgpro)
            Me.Cmd.Parameters.AddWithValue("@barpro", p_Barpro)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()
            Dim intFilasafectadas As Integer

            intFilasafectadas = Me.Adapter.SelectCommand.ExecuteNonQuery()

            Return intFilasafectadas

        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Me.Adapter.SelectCommand.Connection.Close()
            End If

        End Try
    End Function

    ''' <summary>
    ''' Returns the largest codpro as an Integer. MAX over an empty table is NULL, whose text is
    ''' empty and is mapped to 0.
    ''' </summary>
    Function GetMaxNumProd() As Integer
        Dim strsel As String
        strsel = "Select Max(codpro) from productos"
        Dim strresultado As String
        Try
            Me.Cmd.CommandText = strsel
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            strresultado = Me.Adapter.SelectCommand.ExecuteScalar.ToString()
            If strresultado = "" Then
                strresultado = "0"
            End If

            ' MAX picks by the column's own ordering, and CInt then has to parse that text, so a
            ' non-numeric largest code throws InvalidCastException to the caller.
            Return CInt(strresultado)
        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Me.Adapter.SelectCommand.Connection.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Returns the largest ordpro within family familia, or 0 for a family with no products through
    ''' the same empty-text mapping.
    ''' </summary>
    Function GetMaxOrdProd(familia As String) As Integer
        Dim strsel As String
        strsel = "Select Max(ordpro) from productos where fampro = @familia"
        Dim strresultado As String
        Try
            Me.Cmd.CommandText = strsel
            Me.Cmd.Parameters.Clear()
            Me.Cmd.Parameters.AddWithValue("@familia", familia)
            Me.Adapter.SelectCommand = Me.Cmd
            Me.Cn.ConnectionString = Me.CnStr
            Me.Adapter.SelectCommand.Connection = Me.Cn
            Me.Cn.Open()

            strresultado = Me.Adapter.SelectCommand.ExecuteScalar.ToString()
            If strresultado = "" Then
                strresultado = "0"
            End If

            Return CInt(strresultado)
        Finally
            If Me.Adapter.SelectCommand.Connection.State = ConnectionState.Open Then
                Me.Adapter.SelectCommand.Connection.Close()
            End If
        End Try
    End Function


End Class
