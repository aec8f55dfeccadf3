' Shows the products of one family, from either the drinks group or the menu group, in an
' Infragistics grid, and writes edits back through the service object Ws. The constructor fills
' Combo1 with drink families and loads the selected family. The radio buttons reload the family
' list. A change in Combo1 reloads the grid through IniciarDatos. DsPre holds the dataset now
' shown and is shared by saving, deleting, search and family assignment; each reload or search
' replaces it, so edits not yet saved are no longer reachable from the form.
Imports Ayuda.Datos
Imports ClassDatos.Service
Imports ClassDatos.DsPresupuestosNew
Imports Infragistics.Win.UltraWinGrid
Public Class ProdFamilias
    Private cDatos As New Ayuda.Datos
    Dim Dt As DataTable
    Dim DtF As ClassDatos.DsFamiliasNew2
    Dim dtf2 As ClassDatos.DsFamiliasNew2
    Dim DTP As DataSet
    Dim bs As New BindingSource
    ''' <summary>
    ''' Single service instance used for every read and write in this form.
    ''' </summary>
    Dim Ws As New ClassDatos.Service
    Dim consul As Boolean = True
    Dim codtp As Integer
    ''' <summary>
    ''' Dataset currently bound to the grid; its "productos" table is what Saveprod sends and what
    ''' Asgfamilia walks.
    ''' </summary>
    Dim DsPre As ClassDatos.DsProductosFamiliaNew
    Dim DsRef As DataSet
    Dim DsCli As DataSet
    Dim RefBindingSource As BindingSource
    Dim CliBindingSource As BindingSource
    Dim PreBindingSource As BindingSource

    ''' <summary>
    ''' Re-applies the maximized, fixed-size window each time the form is activated, not only on
    ''' first load.
    ''' </summary>
    Private Sub ProdFamilias_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        Me.MaximizeBox = False
        Me.MinimizeBox = False
    End Sub

    Private Sub ProdFamilias_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub ProdFamilias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bsFa As New BindingSource
        Try
            Me.WindowState = FormWindowState.Maximized
            Me.MaximizeBox = False
            Me.MinimizeBox = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Always starts in the drinks group whatever the radio buttons show. Setting the combo's data
    ''' source in familias can already fire Combo1_SelectedValueChanged, so products may load more
    ''' than once here.
    ''' </summary>
    Private Sub inicio()
        familias("BEBIDA")

        ' While binding is set up, SelectedValue can be the whole DataRowView instead of a code;
        ' that case is skipped.
        If Combo1.SelectedValue IsNot Nothing AndAlso Combo1.SelectedValue.ToString <> "System.Data.DataRowView" Then
            Dim fam As String = CStr(Combo1.SelectedValue)
            IniciarDatos(fam, "BEBIDA")
        End If

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        MyBase.New()

        ' Borrar todos los controles del formulario antes de llamar a InitializeComponent
        Me.Controls.Clear()

        InitializeComponent()

        ' inicio runs inside SuspendLayout/ResumeLayout so the combo and grid are filled before
        ' the form is first drawn.
        Me.SuspendLayout()
        inicio()

        Me.ResumeLayout()

    End Sub
    Private Sub familias(ByVal grupo As String)
        If grupo = "BEBIDA" Then
            DTP = Ws.GetFamiliasBebidas()
        End If
        If grupo = "CARTA" Then
            DTP = Ws.GetFamiliasCarta()
        End If

        ' DataSource is assigned before ValueMember, which is why the handlers check for a
        ' DataRowView value.
        Combo1.DataSource = DTP.Tables(0)
        Combo1.DisplayMember = "desFam"
        Combo1.ValueMember = "codFam"

    End Sub
    ''' <summary>
    ''' Returns "" when neither radio button is checked. IniciarDatos then lays out the grid as for
    ''' drinks, and familias loads nothing new.
    ''' </summary>
    Private Function OBTGRUPO() As String
        Dim grupo As String = ""

        If RadioButton1.Checked = True Then
            grupo = "BEBIDA"
        End If
        If RadioButton2.Checked = True Then
            grupo = "CARTA"
        End If
        Return grupo
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            consultafamilia()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub consultafamilia()
        Dim fam As String = CStr(Combo1.SelectedValue)
        Dim grupo As String = OBTGRUPO()
        IniciarDatos(fam, grupo)
    End Sub
    ''' <summary>
    ''' The grid layout is changed before the new data is bound. The lookups by key need band 0 to
    ''' already hold PreRac and PrePro columns. Only "CARTA" shows the second price column; every
    ''' other group, including "", hides it.
    ''' </summary>
    Private Sub IniciarDatos(ByVal fam As String, ByVal grupo As String)


        If grupo = "CARTA" Then

            Me.UltraGrid1.DisplayLayout.Bands(0).Columns("PreRac").Hidden = False
            Me.UltraGrid1.DisplayLayout.Bands(0).Columns("PrePro").Header.Caption = "PVP TAPA"
            Me.UltraGrid1.DisplayLayout.Bands(0).Columns("PreRac").Width = 110


        Else

            Me.UltraGrid1.DisplayLayout.Bands(0).Columns("PreRac").Hidden = True
            Me.UltraGrid1.DisplayLayout.Bands(0).Columns("PrePro").Header.Caption = "PVP"

        End If
        ' The same service call serves buscar with the criteria swapped: family here and "-0" in
        ' the code position.
        DsPre = Ws.GetProductosfamilia(fam, "-0")
        PreBindingSource = New BindingSource(DsPre, "productos")
        Me.UltraGrid1.DataSource = PreBindingSource

    End Sub
    Private Function verminimos() As Integer
        Dim ds As DataSet = Ws.GetConfig
        ' Reads the first configuration row, so an empty configuration table raises an error.
        Dim st As Integer = ds.Tables(0).Rows(0).Item("stockminimo")
        Return st
    End Function


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only rows added since the last AcceptChanges get the family. It is the family selected at
    ''' save time, not when the row was typed. Existing rows keep theirs.
    ''' </summary>
    Private Sub Asgfamilia()
        For i = 0 To DsPre.Tables("productos").Rows.Count - 1
            If DsPre.Tables("productos").Rows(i).RowState = DataRowState.Added Then
                DsPre.Tables("productos").Rows(i).Item("FamPro") = Me.Combo1.SelectedValue
            End If
        Next
    End Sub
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Try
            ' Moving focus out of the grid ends any open cell edit, so its value reaches DsPre
            ' before the save reads it.
            TxtCode.Focus()
            Asgfamilia()
            Saveprod()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' AcceptChanges runs only if the service call returns. After it every row is Unchanged, so the
    ''' next save sends only later edits. If the call throws, the changes stay pending and can be
    ''' saved again.
    ''' </summary>
    Private Sub Saveprod()
        Ws.SaveProductosfamilia(DsPre)
        DsPre.AcceptChanges()
    End Sub
    Private Sub DataGridView1_CellClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim archivo As OpenFileDialog
        Dim nombreArchivo As String
        Try
            If e.ColumnIndex = 0 Then
                archivo = New OpenFileDialog()
                archivo.InitialDirectory = "c:\imagenes"
                archivo.Filter = "Archivos de imagen (*.jpg)|*.jpg|Todos los archivos (*.*)|*.*"
                If archivo.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                    nombreArchivo = archivo.FileName
                    Me.UltraGrid1.ActiveRow.Cells("ImgPro").Value = nombreArchivo
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            Eliminarprod()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Eliminarprod()
        ' Acts only when the active row has a product code. A missing active row throws, and
        ' ToolStripButton1_Click reports it.
        If Me.UltraGrid1.ActiveRow.Cells("codpro").Value.ToString <> "" Then
            Dim valor As MsgBoxResult
            valor = MsgBox("Está seguro que quiere eliminar el producto ", MsgBoxStyle.YesNo)
            If valor = MsgBoxResult.Yes Then
                ' The grid's own delete prompt is switched off in UltraGrid1_BeforeRowsDeleted, so
                ' the question above is the only confirmation. The deletion is saved at once.
                Me.UltraGrid1.ActiveRow.Delete()
                Saveprod()
            End If
        End If
    End Sub
    

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            buscar(Ws.tratarcodigo(TxtCode.Text))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads by code across families and replaces DsPre. The column layout from the last
    ''' IniciarDatos call stays as it was.
    ''' </summary>
    Private Sub buscar(ByVal code As String)
        DsPre = Ws.GetProductosfamilia("-0", code)
        PreBindingSource = New BindingSource(DsPre, "productos")
        Me.UltraGrid1.DataSource = PreBindingSource
    End Sub
    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) 

        Try
            Select Case e.ColumnIndex
                Case 12
                    Dim codigo As String = Me.UltraGrid1.ActiveRow.Cells("barpro").Value.ToString
                    Dim existe As String = Ws.GetCodProducto(codigo)
                    If existe = "" Then
                    Else
                        MsgBox("El código introducido ya existe")
                    End If
                Case 2
                    If Me.UltraGrid1.ActiveRow.Cells("despro").Value.ToString = "" Then
                        Dim cod As String = Me.UltraGrid1.ActiveRow.Cells("codpro").Value.ToString
                        Dim exi As Integer = Ws.ExisteProducto(cod)
                        If exi = 0 Then
                        Else
                            MsgBox("El código introducido ya existe")
                        End If

                    End If
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FrmP As New FrmPrecios
        Try
            FrmP.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FrmT As New FrmTP
        Try
            FrmT.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If consul = True Then
                Dim grupo As String = OBTGRUPO()

                IniciarDatos(CStr(Combo1.SelectedValue), grupo)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub TxtCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCode.TextChanged
        Try 'Actualizamos

            ' Runs a service query on every change of the text. Clearing the box leaves the
            ' current grid untouched.
            If TxtCode.Text <> "" Then
                Dim code As String = Ws.tratarcodigo(TxtCode.Text)
                buscar(code)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on the grid's add-row after editing BarPro. A code the service already knows gets
    ''' a warning and is left as typed. Otherwise the code is normalized and the new row gets the
    ''' selected family.
    ''' </summary>
    Private Sub UltraGrid1_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterExitEditMode
        If Me.UltraGrid1.ActiveRow.IsAddRow = True Then

            If Me.UltraGrid1.ActiveCell.Column.Key = "BarPro" Then
                If Me.UltraGrid1.ActiveRow.Cells("BarPro").Value Is Nothing Then
                Else
                    If Me.UltraGrid1.ActiveRow.Cells("BarPro").Value.ToString <> "" Then

                        Dim barPro As String = CStr(Me.UltraGrid1.ActiveRow.Cells("BarPro").Value)
                        ' The existence check uses the text as typed; only the stored value goes
                        ' through tratarcodigo.
                        Dim existe As Integer = comprobarcodigo(barPro)
                        If existe > 0 Then
                            MsgBox("El código introducido ya existe")
                        Else
                            barPro = Ws.tratarcodigo(barPro)
                            Me.UltraGrid1.ActiveRow.Cells("BarPro").Value = barPro
                            Me.UltraGrid1.ActiveRow.Cells("famPro").Value = Me.Combo1.SelectedValue
                        End If
                    End If
                End If


            End If

        End If
    End Sub
    Private Function comprobarcodigo(ByVal cod As String) As Integer
        Dim existe As Integer = Ws.ExisteProducto(cod)
        Return existe
    End Function

    Private Sub Combo1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedValueChanged
        Try

            ' Reloads with the group from the radio buttons, unlike inicio which fixes it to
            ' drinks.
            If Me.Combo1.SelectedValue IsNot Nothing AndAlso Me.Combo1.SelectedValue.ToString <> "System.Data.DataRowView" Then
                Dim grupo As String = OBTGRUPO()

                IniciarDatos(CStr(Combo1.SelectedValue), grupo)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UltraGrid1_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGrid1.BeforeRowsDeleted
        ' Suppresses the grid's built-in confirmation; Eliminarprod asks instead.
        e.DisplayPromptMsg = False
    End Sub

    ''' <summary>
    ''' Whichever cell button is clicked, the chosen file path is written to ImgPro of the active
    ''' row.
    ''' </summary>
    Private Sub UltraGrid1_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles UltraGrid1.ClickCellButton
        Dim archivo As OpenFileDialog
        Dim nombreArchivo As String
        Try
            archivo = New OpenFileDialog()
            archivo.InitialDirectory = "c:\imagenes"
            archivo.Filter = "Archivos de imagen (*.jpg)|*.jpg|Todos los archivos (*.*)|*.*"
            If archivo.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                nombreArchivo = archivo.FileName
                Me.UltraGrid1.ActiveRow.Cells("ImgPro").Value = nombreArchivo
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fprod As New Frmfichaprod
        Try
            fprod.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebinding the combo in familias fires Combo1_SelectedValueChanged, which reloads the grid
    ''' for the new group.
    ''' </summary>
    Private Sub actfamilias()

        Dim x = ""
        x = OBTGRUPO()
        familias(x)

    End Sub

    ''' <summary>
    ''' FrmProd2 is modal, so consultafamilia reloads the grid only after it closes, picking up
    ''' products changed there.
    ''' </summary>
    Private Sub ToolStripButton3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim fprod2 As New FrmProd2
        Try
            Dim grupo As String = OBTGRUPO()
            fprod2.grupo = grupo
            fprod2.fam = CStr(Combo1.SelectedValue)
            fprod2.ShowDialog()
            consultafamilia()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Both radio handlers just reload the family list for whichever group is now checked.
    ''' </summary>
    Private Sub RadioButton2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton2.MouseClick
        actfamilias()

    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        actfamilias()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Dim fprod As New ProdFamilias2
            fprod.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens ProdFamilias2 modeless, so this form stays usable and is not refreshed when it closes.
    ''' </summary>
    Private Sub ToolStripButton4_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try

            Dim fprod As New ProdFamilias2
            fprod.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
