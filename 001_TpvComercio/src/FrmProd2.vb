''' <summary>
''' Registers a new product through the web service, filling the family list and price labels from
''' the public grupo and fam values, which must be set before the form loads. Load fills the combo
''' first, then adjusts the price fields, then resets the inputs. The order matters because the
''' reset reads the combo's selected family to suggest the next order number. Accepting sends every
''' field to AsignarProducto and, on a result of 1, resets the form for the next product.
''' </summary>
Public Class FrmProd2
    Dim cDatos As New Ayuda.Datos
    Dim DTP As DataSet
    Dim Ws As New ClassDatos.Service
    Public r As Integer = 0
    Dim cadnum As String = "###0.00"
    Public fam As String
    Public grupo As String = ""


    Private Sub FrmProd2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        familias()
        PRECIOS()
        INICIAR()
    End Sub

    Private Sub INICIAR()
        Dim id As Integer
        ' The suggested code is the service's highest product number plus one, e.g. 57 gives 58.
        id = Ws.GetMaxNumProd
        TxtNomCli.Text = id + 1
        TxtDirCli.Text = ""
        TxtLocCli.Text = Format(0, cadnum)
        TxtProCli.Text = Format(0, cadnum)
        TxtCPoCli.Text = 10
        TxtImg.Text = ""
        txtBarras.Text = obtenerorden()
        TxtDirCli.Select()
    End Sub

    Private Sub familias()

        If grupo = "BEBIDA" Then
            DTP = Ws.GetFamiliasBebidas
        End If
        If grupo = "CARTA" Then
            DTP = Ws.GetFamiliasCarta
        End If


        ComboBox1.DataSource = DTP.Tables(0)
        ComboBox1.DisplayMember = "desFam"
        ComboBox1.ValueMember = "codFam"
        ' Setting SelectedValue raises SelectedValueChanged, which recomputes the order number for
        ' that family.
        If fam IsNot Nothing Then ComboBox1.SelectedValue = fam


    End Sub

    Private Sub PRECIOS()

        If grupo = "BEBIDA" Then
            TxtProCli.Enabled = False
            Label4.Text = "PVP"
        End If
        If grupo = "CARTA" Then
            TxtProCli.Enabled = True
            Label4.Text = "PVP TAPA"
        End If
    End Sub

    Private Sub ProcAceptar()
        If TxtNomCli.Text <> "" Then

            Dim ImageUrlstring As String
            ' Each backslash is doubled before sending, e.g. c:\img\a.jpg becomes c:\\img\\a.jpg.
            ImageUrlstring = TxtImg.Text.Replace("\", "\\")


            ' Empty numeric fields become 0 so the CDbl and CInt conversions below do not fail on
            ' an empty string. Any other non-numeric text still throws, and the Button2 handler
            ' shows that message.
            If TxtLocCli.Text = "" Then
                TxtLocCli.Text = 0
            End If
            If TxtProCli.Text = "" Then
                TxtProCli.Text = 0
            End If
            If TxtCPoCli.Text = "" Then
                TxtCPoCli.Text = 0
            End If

            r = Ws.AsignarProducto(TxtNomCli.Text, TxtDirCli.Text, CDbl(TxtLocCli.Text), CDbl(TxtProCli.Text), CInt(TxtCPoCli.Text), ComboBox1.SelectedValue, ImageUrlstring, txtBarras.Text)

            ' Only a result of 1 counts as success. r is reset to 0 after the form is cleared.
            If r = 1 Then
                INICIAR()
                r = 0
            Else
                MsgBox("Ha fallado el alta de PRODUCTO. Inténtelo de nuevo")
            End If
        Else
            MsgBox("El campo CÓDIGO está vacío")
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ProcAceptar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try


            Dim Openfile As New OpenFileDialog()

            Openfile.InitialDirectory = "c:\imagenes"

            'establecemos qué clase de archivos deseamos visualizar
            Openfile.Filter = "Archivos de imagen (*.jpg)|*.jpg|Todos los archivos (*.*)|*.*"

            'si se hace clic en el botón Aceptar...
            If Openfile.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

                'tomamos la ruta del archivo elegido por el usuario.
                Dim filename As String = Openfile.FileName

                'mostramos la ruta en el campo de texto
                TxtImg.Text = filename

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        Try

            txtBarras.Text = obtenerorden()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Function obtenerorden() As Integer
        Dim ord As Integer = 0
        ' While the combo is being bound, SelectedValue can still be a whole DataRowView rather
        ' than a code. In that case the service is not queried, and the result is 1.
        If ComboBox1.SelectedValue IsNot Nothing AndAlso ComboBox1.SelectedValue.ToString <> "System.Data.DataRowView" Then
            ord = Ws.GetMaxOrdProd(ComboBox1.SelectedValue)
        End If
        ' The next order is the family's highest order plus one, e.g. 4 gives 5.
        Return ord + 1
    End Function

End Class
