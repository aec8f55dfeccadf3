' Runs the product-button panel of this sales form. Each of thirteen product buttons holds a
' product code in its Tag, and a click passes that code to agrid and then calls Initeclado. Each
' click handler calls a PBP routine for its button, which skips empty Tags and shows any exception
' in a message box. ponercolor colors a control from the text of a DataTable row. PBP17 switches
' between two product pages, using the arrow image's location as the page state. Three category
' buttons set g_plato and g_botella, relabel Label4, clear the family images and labels, and then
' call InicializarVentas with a one-letter code.
Imports Facturacion.ClassDatosFac.FacturacionDatos
Imports MySql.Data.MySqlClient
Partial Public Class Fprincipal7
    Inherits System.Windows.Forms.Form

    Private Sub PBP1()
        ' An empty Tag marks a button with no product, so only a real code reaches agrid. The
        ' routines PBP1 to PBP13 are identical apart from the button they read, so a change to one
        ' usually has to be repeated in all of them.
        Try
            If (BtnProd1.Tag <> "") Then
                ' The Tag is read as a String, so whatever was stored there when the page was
                ' filled is passed on to agrid unchanged as the product code.
                Dim code_pro As String = BtnProd1.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PBP2()
        Try
            If (BtnProd2.Tag <> "") Then
                Dim code_pro As String = BtnProd2.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PBP3()
        Try
            If (BtnProd3.Tag <> "") Then
                Dim code_pro As String = BtnProd3.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PBP4()
        Try
            If (BtnProd4.Tag <> "") Then
                Dim code_pro As String = BtnProd4.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PBP5()
        Try
            If (BtnProd5.Tag <> "") Then
                Dim code_pro As String = BtnProd5.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PBP6()
        Try
            If (BtnProd6.Tag <> "") Then
                Dim code_pro As String = BtnProd6.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PBP13()
        Try
            If BtnProd13.Tag <> "" Then
                Dim code_pro As String = BtnProd13.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PBP12()
        Try
            If (BtnProd12.Tag <> "") Then
                Dim code_pro As String = BtnProd12.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PBP11()
        Try
            If (BtnProd11.Tag <> "") Then
                Dim code_pro As String = BtnProd11.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PBP10()
        Try
            If (BtnProd10.Tag <> "") Then
                Dim code_pro As String = BtnProd10.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PBP9()
        Try
            If (BtnProd9.Tag <> "") Then
                Dim code_pro As String = BtnProd9.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PBP8()
        Try
            If (BtnProd8.Tag <> "") Then
                Dim code_pro As String = BtnProd8.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PBP7()
        Try
            If (BtnProd7.Tag <> "") Then
                Dim code_pro As String = BtnProd7.Tag
                agrid(code_pro)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnProd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd1.Click
        ' PBP1 catches its own exceptions, so Initeclado always runs, even when adding the product
        ' failed. This outer handler therefore only ever reports errors raised by Initeclado.
        Try
            PBP1()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd2.Click
        Try
            PBP2()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd3.Click
        Try
            PBP3()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd4.Click
        Try
            PBP4()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd5.Click
        Try
            PBP5()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd6.Click
        Try
            PBP6()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd7.Click
        Try
            PBP7()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd8.Click
        Try
            PBP8()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd9.Click
        Try
            PBP9()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd10.Click
        Try
            PBP10()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd11.Click
        Try
            PBP11()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd12.Click
        Try
            PBP12()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProd13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProd13.Click
        Try
            PBP13()
            Initeclado()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' obj is late-bound, and its BackColor and ForeColor are set through reflection, so any
    ''' control that exposes both properties can be passed in. An object without them makes
    ''' GetProperty return Nothing, and the SetValue call then throws. x must be a valid row index
    ''' in Afam, and p_despro must name a column of Afam.
    ''' </summary>
    Private Sub ponercolor(ByVal obj As Object, ByVal Afam As DataTable, ByVal x As Integer, ByVal p_despro As String)
        ' c records whether any name matched, so that the white/black default below is applied
        ' only when none did.
        Dim c As Boolean
        c = False
        ' The four checks are separate If blocks, not ElseIf, so a text containing two names ends
        ' with the later block's colors. For example, "EL MUNDO Y LA RAZON" first turns green and
        ' then blue. Contains is case-sensitive, so a lowercase "el mundo" falls through to the
        ' default.
        If Afam.Rows(x).Item(p_despro).ToString.Contains("EL MUNDO") Then
            obj.GetType.GetProperty("BackColor").SetValue(obj, Color.Green, Nothing)
            obj.GetType.GetProperty("ForeColor").SetValue(obj, Color.White, Nothing)
            c = True
        End If
        If Afam.Rows(x).Item(p_despro).ToString.Contains("EL PAIS") Then
            obj.GetType.GetProperty("BackColor").SetValue(obj, Color.Black, Nothing)
            obj.GetType.GetProperty("ForeColor").SetValue(obj, Color.White, Nothing)
            c = True
        End If
        If Afam.Rows(x).Item(p_despro).ToString.Contains("LA RAZON") Then
            obj.GetType.GetProperty("BackColor").SetValue(obj, Color.Blue, Nothing)
            obj.GetType.GetProperty("ForeColor").SetValue(obj, Color.White, Nothing)
            c = True
        End If
        If Afam.Rows(x).Item(p_despro).ToString.Contains("DIARIO DE SEVILLA") Then
            obj.GetType.GetProperty("BackColor").SetValue(obj, Color.Red, Nothing)
            obj.GetType.GetProperty("ForeColor").SetValue(obj, Color.White, Nothing)
            c = True
        End If

        ' The default is needed because buttons are reused across pages and families. Without it,
        ' a button would keep the color of the product it showed before.
        If c = False Then
            obj.GetType.GetProperty("BackColor").SetValue(obj, Color.White, Nothing)
            obj.GetType.GetProperty("ForeColor").SetValue(obj, Color.Black, Nothing)

        End If
    End Sub

    Private Sub PBP17()
        Try
            ' The second page is built from the cached dtProdFam, while going back rebuilds the
            ' first page through ProductosFamilia with FamiliaMostrada.
            If PBPsig.ImageLocation = locflecha1 Then
                ' The images and labels are cleared before the buttons are refilled, so slots left
                ' empty on the new page don't keep the previous page's products.
                IniImagenesProductosFamilia()
                IniEtiquetasProductosFamilia()
                BotonesProductosFamilia(dtProdFam.Tables(0), 2)
                ' The arrow is swapped only after the page has been built. If the build throws,
                ' the arrow keeps its old location, and the next click tries the same page again.
                PBPsig.ImageLocation = locflecha2
            ElseIf PBPsig.ImageLocation = locflecha2 Then
                IniImagenesProductosFamilia()
                IniEtiquetasProductosFamilia()
                ProductosFamilia(FamiliaMostrada, "")
                PBPsig.ImageLocation = locflecha1
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Each category button sets g_plato to its own value: 0 here, 2 for Button5 and 1 for
            ' Button16. Each one also resets g_botella to 0, so a value left over from an earlier
            ' selection doesn't carry into the new category.
            g_plato = 0
            g_botella = 0
            Label4.Text = "BEBIDAS"
            ' The family images and labels are reset before InicializarVentas runs, so it starts
            ' from an empty family panel.
            IniImagenesFamilia()
            IniEtiquetasFamilia()
            InicializarVentas("T")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same sequence as Button4 but with g_plato 2, the caption "TAPAS"
    ''' and the code "B". Only these three values differ between the three category handlers.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            g_plato = 2
            g_botella = 0
            Label4.Text = "TAPAS"
            IniImagenesFamilia()
            IniEtiquetasFamilia()
            InicializarVentas("B")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same steps with g_plato 1, the caption "PLATOS" and the code "P".
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Try
            g_plato = 1
            g_botella = 0
            Label4.Text = "PLATOS"
            IniImagenesFamilia()
            IniEtiquetasFamilia()
            InicializarVentas("P")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
