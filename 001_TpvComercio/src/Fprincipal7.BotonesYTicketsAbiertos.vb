Imports Infragistics.Win.UltraWinGrid

Partial Public Class Fprincipal7
    Inherits System.Windows.Forms.Form

#Region "Funciones que llaman al pulsar boton"

#Region "Configurar los Botones"

    'Funcion que Hace los desarrollos de los botones
    '     P_Obj, Objeto que vamos a transformar en boton.
    '     P_dt, Tabla con los datos, puede ser : Tabla de Areas/SubAreas, o de articulos en un area.
    '     x, Elemento de la fila, que vamos a utilizar para poner caracteristicas al boton.
    '     lvl_fila, Indice donde se encuentra el nombre de la imagen que se asigna de fondo al boton.
    '     lvl_codigo, Indice donde se encuentra el codigo identificativo del articulo, o area/subarea.
    '     Esta Funcion trata de convertir el elemento pasado como objeto a un boton.

    Private Sub hacerboton(ByVal obj As Object, ByVal Afam As DataTable, ByVal x As Integer, _
    ByVal p_imgfam As String, ByVal p_codfam As String, ByVal p_tamfont As Single, _
    ByVal p_estilo As FontStyle)

        Dim fich, nambot, busca As String
        Dim exi As Boolean

        ' Only rows with a non-empty code get an image or caption, a tag, a font and a white
        ' background. Rows with an empty code leave the button as it was, but still set its label
        ' below.
        If Afam.Rows(x).Item(p_codfam).ToString <> "" Then
            If Afam.Rows(x).Item(p_imgfam).ToString() <> "" Then

                'Comprobar si existe el archivo imagen y entonces lo cargamos
                fich = Afam.Rows(x).Item(p_imgfam).ToString()
                exi = System.IO.File.Exists(fich)
                ' A missing image file is not an error. The button shows the description (DesFam,
                ' or DesMes for tables and bar seats) as text instead.
                If exi = True Then 'Si el archivo existe... la cargamos
                    CambiarFondo(obj, System.Drawing.Image.FromFile(Afam.Rows(x).Item(p_imgfam).ToString()))
                Else  'Sino existe salir de aqui con un boton sin imagen.
                    obj.GetType.GetProperty("Text").SetValue(obj, Afam.Rows(x).Item(If(p_codfam = "CodMes", "DesMes", "desfam")).ToString(), Nothing)
                End If

            Else
                obj.GetType.GetProperty("Text").SetValue(obj, Afam.Rows(x).Item(If(p_codfam = "CodMes", "DesMes", "desfam")).ToString(), Nothing)
            End If

            ' The tag carries the code that identifies the family or table when the button is
            ' pressed.
            obj.GetType.GetProperty("Tag").SetValue(obj, Afam.Rows(x).Item(p_codfam).ToString(), Nothing)
            obj.GetType.GetProperty("Font").SetValue(obj, New Font("Microsoft Sans Serif", p_tamfont, p_estilo, _
                        GraphicsUnit.Point, CType(0, Byte)), Nothing)
            obj.GetType.GetProperty("BackColor").SetValue(obj, Color.White, Nothing)
        End If

        ' Table buttons with TckMes > 0 are repainted light green. A code starting with "M" takes
        ' the v_imgmesav image and one starting with "B" takes v_imgfam. Any other prefix keeps
        ' the look set above.
        If p_codfam = "CodMes" Then
            If Afam.Rows(x).Item("TckMes") > 0 Then
                If Afam.Rows(x).Item("CodMes").Substring(0, 1) = "M" Then
                    obj.GetType.GetProperty("Font").SetValue(obj, New Font("Microsoft Sans Serif", p_tamfont, p_estilo, _
                        GraphicsUnit.Point, CType(0, Byte)), Nothing)
                    obj.GetType.GetProperty("BackColor").SetValue(obj, Color.LightGreen, Nothing)
                    CambiarFondo(obj, Image.FromFile(v_imgmesav))
                End If
                If Afam.Rows(x).Item("CodMes").Substring(0, 1) = "B" Then
                    obj.GetType.GetProperty("Font").SetValue(obj, New Font("Microsoft Sans Serif", p_tamfont, p_estilo, _
                                        GraphicsUnit.Point, CType(0, Byte)), Nothing)
                    obj.GetType.GetProperty("BackColor").SetValue(obj, Color.LightGreen, Nothing)
                    CambiarFondo(obj, Image.FromFile(v_imgfam))
                End If
            End If
        End If

        'Para poner la descripcion de la familia en la etiqueta
        nambot = obj.GetType.GetProperty("Name").GetValue(obj, Nothing)
        busca = ""

        ' The label shows the description in the family panel and the code in the salon and bar
        ' panels. Any other panelFamilia value leaves the label empty.
        Select Case panelFamilia

            Case "FAMILIA"
                busca = Afam.Rows(x).Item("desfam")

            Case "SALON"
                busca = Afam.Rows(x).Item(p_codfam)

            Case "BARRA"
                busca = Afam.Rows(x).Item(p_codfam)
        End Select

        ' Only btnfam1 to btnfam7 have labels, LB0 to LB6. btnfam8 to btnfam11 get none.
        Select Case nambot
            Case "btnfam1"
                LB0.Text = busca
            Case "btnfam2"
                LB1.Text = busca
            Case "btnfam3"
                LB2.Text = busca
            Case "btnfam4"
                LB3.Text = busca
            Case "btnfam5"
                LB4.Text = busca
            Case "btnfam6"
                LB5.Text = busca
            Case "btnfam7"
                LB6.Text = busca
            Case "btnfam8"
            Case "btnfam9"
            Case "btnfam10"
            Case "btnfam11"
        End Select


    End Sub

    'Asigna la imagen de fondo y libera la anterior
    Private Sub CambiarFondo(ByVal obj As Object, ByVal img As Image)
        Dim prop As System.Reflection.PropertyInfo = obj.GetType.GetProperty("BackgroundImage")
        Dim anterior As Image = CType(prop.GetValue(obj, Nothing), Image)
        prop.SetValue(obj, img, Nothing)
        If anterior IsNot Nothing AndAlso anterior IsNot img Then anterior.Dispose()
    End Sub

    'Funcion que saca los botones con las imagenes o rotulos
    '     en el formulario principal, segun las caracterisitcas
    '     del Origen de datos proporcionado, que puede ser:
    '     Familia, Subfamilia y Articulos.
    '         n_dt, Tabla con los datos y caracterisitca necesarias
    '               para crear el boton.
    '         v-tipo, Tipo de boton que queremos crear; F,T,S,B.
    '         limite, Cuantos botones podemos poner en el formulario.
    '     Recibe los datos procedentes de familias, subfamilias o
    '     de los articulos correspondientes a la subfamilia, para
    '     convertirlos en botones y asignarles un icono.

    Private Sub imagenesbotones(ByVal n_dt As DataTable, ByVal v_tipo As String, ByVal limite As Integer)
        Dim obj As System.Windows.Forms.Control
        Dim aj As Integer
        Dim c_img As String = ""
        Dim c_cod As String = ""
        Dim elenomb As String
        Dim ele As PictureBox = New PictureBox
        Dim tf As Single = 0
        Dim sfs As FontStyle

        Select Case v_tipo
            Case "F"
                c_img = "ImgFam"
                c_cod = "CodFam"
                AsignarColor(Color.LightBlue, Color.DarkRed, "FAMILIAS")
                tf = 7
                sfs = FontStyle.Regular
            Case "T"
                c_img = "ImgFam"
                c_cod = "CodFam"
                AsignarColor(Color.LightBlue, Color.DarkRed, "FAMILIAS")
                tf = 7
                sfs = FontStyle.Regular
            Case "S"
                c_img = "ImgMes"
                c_cod = "CodMes"
                AsignarColor(Color.WhiteSmoke, Color.DarkRed, "SALON")
                tf = 14
                sfs = FontStyle.Bold
            Case "B"
                c_img = "ImgMes"
                c_cod = "CodMes"
                AsignarColor(Color.WhiteSmoke, Color.DarkRed, "BAR")
                tf = 14
                sfs = FontStyle.Bold
        End Select

        aj = 0

        ' First pass: clear the image and tag of every "btn" control, so buttons with no matching
        ' row stay blank. Every control in the panel needs a name of at least three characters, or
        ' Substring(0, 3) throws.
        For Each obj In TblArticulos.Controls
            elenomb = obj.Name
            If elenomb.Substring(0, 3) = "btn" Then
                CambiarFondo(obj, Nothing)
                obj.GetType.GetProperty("Tag").SetValue(obj, "", Nothing)
            End If
        Next
        ' Second pass: rows go to the "btn" controls in Controls order, and aj counts only those
        ' controls. With 5 rows and 11 buttons, the first 5 are filled and the other 6 stay blank.
        For Each obj In TblArticulos.Controls
            elenomb = obj.Name
            If elenomb.Substring(0, 3) = "btn" Then
                If n_dt.Rows.Count > aj Then
                    hacerboton(obj, n_dt, aj, c_img, c_cod, tf, sfs)
                End If
                aj += 1
            End If
        Next

    End Sub

    'Funcion para Presentar los Datos de Productos de una Familia....
    Private Sub hacerbotonProducto(ByVal obj As Object, ByVal Afam As DataTable, ByVal x As Integer, _
    ByVal p_imgpro As String, ByVal p_despro As String, ByVal p_codpro As String, ByVal p_tamfont As Single, ByVal p_estilo As FontStyle)

        Dim fich, nambot As String
        Dim exi As Boolean

        If Afam.Rows(x).Item(p_codpro).ToString() <> "" Then
            If Afam.Rows(x).Item(p_imgpro).ToString() <> "" Then
                fich = Afam.Rows(x).Item(p_imgpro).ToString()
                exi = System.IO.File.Exists(fich)
                If exi = True Then 'Si el archivo existe... la cargamos
                    CambiarFondo(obj, Image.FromFile(Afam.Rows(x).Item(p_imgpro).ToString()))
                Else  'Sino existe salir de aqui con un boton sin imagen.
                    obj.GetType.GetProperty("Text").SetValue(obj, Afam.Rows(x).Item(p_despro).ToString(), Nothing)
                    ' Colour is applied only when the product is shown as text, not when its image
                    ' loads.
                    ponercolor(obj, Afam, x, p_despro)
                End If
            Else
                obj.GetType.GetProperty("Text").SetValue(obj, Afam.Rows(x).Item(p_despro).ToString(), Nothing)
                ponercolor(obj, Afam, x, p_despro)
            End If

            obj.GetType.GetProperty("Tag").SetValue(obj, Afam.Rows(x).Item(p_codpro).ToString(), Nothing)
            obj.GetType.GetProperty("Font").SetValue(obj, New Font("Microsoft Sans Serif", p_tamfont, p_estilo, _
                        GraphicsUnit.Point, CType(0, Byte)), Nothing)
        End If

        'Para poner la descripcion del producto en la etiqueta
        nambot = obj.GetType.GetProperty("Name").GetValue(obj, Nothing)

        ' Labels LBP1 to LBP13 follow the product buttons. BtnProd14 has no label.
        Select Case nambot
            Case "BtnProd1"
                LBP1.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd2"
                LBP2.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd3"
                LBP3.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd4"
                LBP4.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd5"
                LBP5.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd6"
                LBP6.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd7"
                LBP7.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd8"
                LBP8.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd9"
                LBP9.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd10"
                LBP10.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd11"
                LBP11.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd12"
                LBP12.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd13"
                LBP13.Text = Afam.Rows(x).Item(p_despro)
            Case "BtnProd14"
        End Select

    End Sub

    'Funcion que Informa la Disposicion de cada Boton del Panel....
    Private Sub BotonesProductosFamilia(ByVal n_dt As DataTable, ByVal limite As Integer)
        Dim elenomb As String
        Dim obj As System.Windows.Forms.Control
        Dim i As Integer
        Dim fsta As FontStyle = FontStyle.Regular
        Dim tama As Single = 9

        For Each obj In TableLayoutPanel2.Controls
            elenomb = obj.Name
            ' The prefix check is case-sensitive. Product buttons start with "Btn" and family
            ' buttons with "btn".
            If elenomb.Substring(0, 3) = "Btn" Then
                obj.GetType.GetProperty("Image").SetValue(obj, Nothing, Nothing)
                obj.GetType.GetProperty("Tag").SetValue(obj, "", Nothing)
            End If
        Next
        For Each obj In TableLayoutPanel2.Controls
            elenomb = obj.Name
            If elenomb.Substring(0, 3) = "Btn" Then
                ' i starts at 0 by default. Row i goes to the i-th "Btn" control, and buttons past
                ' the row count keep the tag cleared above.
                If n_dt.Rows.Count > i Then
                    hacerbotonProducto(obj, n_dt, i, "ImgPro", "DesPro", "CodPro", tama, fsta)
                End If
                i += 1
            End If
        Next

    End Sub

#End Region


    Public Sub IniImagenesProductosFamilia()
        ' The arrows are loaded only when their location changes: under Mono, starting a load while
        ' the previous one runs throws ("WebClient does not support concurrent I/O operations").
        If PBPsig.ImageLocation <> locflecha1 Then PBPsig.ImageLocation = locflecha1
        BtnProd1.Text = ""
        CambiarFondo(BtnProd1, Nothing)
        BtnProd2.Text = ""
        CambiarFondo(BtnProd2, Nothing)
        BtnProd3.Text = ""
        CambiarFondo(BtnProd3, Nothing)
        BtnProd4.Text = ""
        CambiarFondo(BtnProd4, Nothing)
        BtnProd5.Text = ""
        CambiarFondo(BtnProd5, Nothing)
        BtnProd6.Text = ""
        CambiarFondo(BtnProd6, Nothing)
        BtnProd7.Text = ""
        CambiarFondo(BtnProd7, Nothing)
        BtnProd8.Text = ""
        CambiarFondo(BtnProd8, Nothing)
        BtnProd9.Text = ""
        CambiarFondo(BtnProd9, Nothing)
        BtnProd10.Text = ""
        CambiarFondo(BtnProd10, Nothing)
        BtnProd11.Text = ""
        CambiarFondo(BtnProd11, Nothing)
        BtnProd12.Text = ""
        CambiarFondo(BtnProd12, Nothing)
        BtnProd13.Text = ""
        CambiarFondo(BtnProd13, Nothing)
        If PBPant.ImageLocation <> locflecha2 Then PBPant.ImageLocation = locflecha2
    End Sub
    Public Sub IniImagenesFamilia()
        If PBflechasig.ImageLocation <> locflecha1 Then PBflechasig.ImageLocation = locflecha1
        btnfam1.Text = ""
        btnfam2.Text = ""
        btnfam3.Text = ""
        btnfam4.Text = ""
        btnfam5.Text = ""
        btnfam6.Text = ""
        btnfam7.Text = ""
        If PBflechaant.ImageLocation <> locflecha2 Then PBflechaant.ImageLocation = locflecha2
    End Sub

    Public Sub IniEtiquetasProductosFamilia()
        LBP1.Text = ""
        LBP2.Text = ""
        LBP3.Text = ""
        LBP4.Text = ""
        LBP5.Text = ""
        LBP6.Text = ""
        LBP7.Text = ""
        LBP8.Text = ""
        LBP9.Text = ""
        LBP10.Text = ""
        LBP11.Text = ""
        LBP12.Text = ""
        LBP13.Text = ""

    End Sub
    Public Sub IniEtiquetasFamilia()
        LB0.Text = ""
        LB1.Text = ""
        LB2.Text = ""
        LB3.Text = ""
        LB4.Text = ""
        LB5.Text = ""
        LB6.Text = ""

    End Sub
#Region "TpvTickets"
    Private Sub llenarGridTP(ByVal Codpro As String, ByVal Despro As String, ByVal cantidad As Integer, ByVal Precio As Double, ByVal iva As Integer)

        'AÑADO FILA AL ALBARAN
        dt3.Rows.Add()
        ' A blank row is added first. Counting the deleted rows and the rows that already have a
        ' product gives the index the new line is written to. With 3 filled rows, the added row is
        ' number 4 and indice is 3. This holds only while every filled or deleted row comes before
        ' the blank one.
        Dim n = dt3.Rows.Count
        Dim i As Integer = 0
        Dim indice As Integer
        Dim borradas As Integer
        For x = i To n - 1
            If dt3.Rows(x).RowState = DataRowState.Deleted Then
                indice = indice + 1
                borradas = borradas + 1
                Continue For
            End If
            If dt3.Rows(x).Item("PtkPro").ToString <> "" Then indice = indice + 1
        Next
        dt3.Rows(indice).Item("PtkNum") = Me.TxtNumTicket.Text
        dt3.Rows(indice).Item("Ptkcaj") = NumCajaActual
        dt3.Rows(indice).Item("PtkPro") = Codpro
        dt3.Rows(indice).Item("PtkDes") = Despro
        dt3.Rows(indice).Item("Ptkcan") = cantidad
        ' Discount and price are stored as text formatted with cadnum.
        dt3.Rows(indice).Item("PtkDto") = Format(0, cadnum)
        dt3.Rows(indice).Item("PtkIva") = iva
        dt3.Rows(indice).Item("PtkPre") = Format(Precio, cadnum)
        ' Here the amount goes to the grid cell rather than to dt3. The grid leaves out deleted
        ' rows, so its row index is indice less borradas.
        UltraGrid1.Rows(indice - borradas).Cells("Importe").Value = Format(Precio * cantidad, cadnum)
    End Sub

    Private Sub llenarGrid(ByVal Codpro As String, ByVal Despro As String, ByVal cantidad As Integer, ByVal Precio As Double, ByVal iva As Integer)

        'AÑADO FILA AL ALBARAN
        dt3.Rows.Add()
        Dim n = dt3.Rows.Count
        Dim i As Integer = 0
        Dim indice As Integer
        For x = i To n - 1
            If dt3.Rows(x).RowState = DataRowState.Deleted Then
                indice = indice + 1
                Continue For
            End If
            If dt3.Rows(x).Item("PtkPro").ToString <> "" Then indice = indice + 1
        Next
        dt3.Rows(indice).Item("PtkNum") = Me.TxtNumTicket.Text
        dt3.Rows(indice).Item("Ptkcaj") = NumCajaActual
        dt3.Rows(indice).Item("PtkPro") = Codpro
        dt3.Rows(indice).Item("PtkDes") = Despro
        dt3.Rows(indice).Item("Ptkcan") = cantidad
        dt3.Rows(indice).Item("PtkDto") = Format(0, cadnum)
        dt3.Rows(indice).Item("PtkIva") = iva
        dt3.Rows(indice).Item("PtkPre") = Format(Precio, cadnum)
        ' This version stores the amount in dt3 and then calls IniFila.
        dt3.Rows(indice).Item("Importe") = Format(Precio * cantidad, cadnum)
        IniFila()
    End Sub

    'Eliminar todos los TicketsAbiertos
    Private Sub EliminarTicketsAbiertos()
        Dim x As Integer
        Dim str As String
        x = abiertos.Count

        If x > 0 Then
            ' The loop runs from the end, so index i stays valid while the list shrinks.
            For i = abiertos.Count - 1 To 0 Step -1
                str = abiertos(i)
                abiertos.Remove(str)
            Next
        End If

    End Sub
    'Eliminar Un TicketAbierto
    Private Sub EliminarTicketAbiertos(ByVal i As Integer)

        Dim str As String
        str = abiertos(i)
        abiertos.Remove(str)

    End Sub

    'Guardamos los TicketsAbiertos
    Private Sub GuardarTicketsAbiertos()
        Dim x As Integer
        Dim elemet As Integer
        x = abiertos.Count

        If x > 0 Then
            For i = 0 To abiertos.Count - 1
                elemet = abiertos(i)
                ' A ticket is inserted only when it is not already stored for this till, so saving
                ' twice adds no duplicates.
                If Ws.ExistTicketAbierto(elemet, NumCajaActual) = 0 Then Ws.InsertarTabiertos(NumCajaActual, elemet)
            Next
        End If


    End Sub

    'Obtenemos los TicketsAbiertos
    Private Sub ObtenerTicketsAbiertos()
        Dim ds As DataSet
        ds = Ws.GetTabiertos(NumCajaActual)
        Dim elemet As String
        If ds.Tables(0).Rows.Count > 0 Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                elemet = ds.Tables(0).Rows(i).Item("Nticket").ToString()
                abiertos.Add(elemet)
            Next
            ' Once loaded, the stored list for the till is emptied. From here on the open tickets
            ' live only in abiertos until GuardarTicketsAbiertos writes them back. If nothing is
            ' stored, nothing is emptied.
            Ws.VaciarTicketAbierto(NumCajaActual)
        End If

    End Sub


#End Region

#Region "Cerrar programa"

    Private Sub Fprincipal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            ' Open tickets are saved before the question is asked, so they are kept even if the
            ' user cancels the close.
            GuardarTicketsAbiertos()
            Dim r As MsgBoxResult
            ' Any row in dt3 counts as pending. Yes deletes the current ticket and closes, while
            ' No cancels the close.
            If dt3.Rows.Count >= 1 Then
                r = MsgBox("Hay Tickets pendientes. ¿ Desea continuar con el cierre de VENTAS ?", MsgBoxStyle.YesNo, "Advertencia")
                Select Case r
                    Case vbYes
                        C_datos.EliminarTicket(Me.TxtNumTicket.Text, NumCajaActual)
                    Case vbNo
                        e.Cancel = True
                End Select
            Else
                ' With no rows, the current ticket is deleted without asking.
                C_datos.EliminarTicket(Me.TxtNumTicket.Text, NumCajaActual)
            End If

            'Volvemos a la resolución anterior
            If Not e.Cancel Then Resolution.SetResolution(OldWidth, OldHeight)
        Catch ex As Exception
            ' Any error is only shown to the user. The close goes ahead unless Cancel was already
            ' set.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub oim()
        Dim xs As System.Windows.Forms.Form.ControlCollection
        ' This needs MdiParent to be set and to contain a control named "TableLayoutPanel1".
        xs = CType(Me.MdiParent.Controls, System.Windows.Forms.Form.ControlCollection)
        xs("TableLayoutPanel1").Visible = True
    End Sub

#End Region
#End Region

End Class
