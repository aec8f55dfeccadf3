Imports Xunit

''' <summary>Gestión de familias (Familias): listar, alta (FrmFam2), editar, eliminar y ordenar (Familias3).</summary>
Public Class GestionFamiliasTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test. Limpiar goes
    ''' first so rows left by an interrupted run cannot collide with these inserts. Both families
    ''' share plato BEBIDA with hoja 901 and 902, which gives the ordering test two neighbours in
    ''' one group.
    ''' </summary>
    Public Sub New()
        Limpiar()
        Sql("insert into familias (CodFam, DesFam, ImgFam, hoja, plato) values ('TFA', 'FAMILIA A', '', 901, 'BEBIDA')")
        Sql("insert into familias (CodFam, DesFam, ImgFam, hoja, plato) values ('TFB', 'FAMILIA B', '', 902, 'BEBIDA')")
    End Sub

    ''' <summary>
    ''' TFN is the code the alta test creates, so this clears it too, both before and after each
    ''' test.
    ''' </summary>
    Private Sub Limpiar()
        Sql("delete from familias where CodFam in ('TFA', 'TFB', 'TFN')")
    End Sub

    ''' <summary>
    ''' The form is shown before it is returned so its loading runs and the grid is bound; callers
    ''' close it with Using.
    ''' </summary>
    Private Function Abrir() As Familias
        Dim f As New Familias
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Looks in the dataset bound to the screen, not in the database, so it tells whether the
    ''' screen itself added or dropped the row; it gives Nothing when no row matches.
    ''' </summary>
    Private Function Familia(ByVal f As Familias, ByVal cod As String) As DataRow
        Return CType(f.DsFamiliasBindingSource.DataSource, ClassDatos.DsFamilias).familias.Select("CodFam = '" & cod & "'").FirstOrDefault()
    End Function

    <Fact>
    Public Sub ListaLasFamilias()
        Using f As Familias = Abrir()
            Assert.Equal("FAMILIA A", FilaDe(f.UltraGrid1, "CodFam", "TFA").Cells("DesFam").Value.ToString)
        End Using
    End Sub

    <Fact>
    Public Sub NuevaFamiliaSeDaDeAltaYApareceEnLaLista()
        Using f As Familias = Abrir()
            ' The single action answers the first modal window to open and casts it to FrmFam2. It
            ' fills all four fields before Button2 and then Button1 are clicked, in that order.
            Using dlg As New Dialogos(Sub(d)
                                          Dim n As FrmFam2 = CType(d, FrmFam2)
                                          n.TxtCodFam.Text = "TFN"
                                          n.TxtDesFam.Text = "FAMILIA NUEVA"
                                          n.ComboBox1.SelectedItem = "CARTA"
                                          n.TxtHoja.Text = "903"
                                          n.Button2.PerformClick()
                                          n.Button1.PerformClick()
                                      End Sub)
                ' The click opens the dialog modally. The Dialogos timer answers it inside that
                ' modal loop, so this call returns only once the dialog has closed. Respondidas
                ' proves the dialog appeared, and an empty Inesperadas proves no other modal
                ' window did.
                f.ToolStripButton4.PerformClick()
                Assert.True(dlg.Respondidas)
                Assert.Empty(dlg.Inesperadas)
            End Using
            Assert.NotNull(Familia(f, "TFN"))
        End Using
        ' Checked after the form has closed. The query matches on description, hoja and code, so
        ' the count holds only if every typed value reached the table, with plato taken from the
        ' combo.
        Assert.Equal("CARTA", CStr(Sql("select plato from familias where CodFam = 'TFN' and DesFam = 'FAMILIA NUEVA' and hoja = 903")))
    End Sub

    <Fact>
    Public Sub FamiliaEditadaSeGuarda()
        Using f As Familias = Abrir()
            ' Setting the cell edits the bound row directly. The test relies on
            ' PrintToolStripButton to write that change to the table.
            FilaDe(f.UltraGrid1, "CodFam", "TFA").Cells("DesFam").Value = "FAMILIA EDITADA"
            f.PrintToolStripButton.PerformClick()
        End Using
        Assert.Equal("FAMILIA EDITADA", CStr(Sql("select DesFam from familias where CodFam = 'TFA'")))
    End Sub

    <Fact>
    Public Sub FamiliaEliminadaTrasConfirmar()
        Using f As Familias = Abrir()
            ' The active row decides which family is deleted. The confirmation box is answered Yes
            ' by setting its DialogResult, which closes it.
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "CodFam", "TFA")
            Using dlg As New Dialogos(Sub(m) m.DialogResult = DialogResult.Yes)
                f.ToolStripButton1.PerformClick()
                Assert.True(dlg.Respondidas)
            End Using
            Assert.Null(Familia(f, "TFA"))
        End Using
        Assert.Equal(0L, CLng(Sql("select count(*) from familias where CodFam = 'TFA'")))
        ' TFB must survive, so only the active row may be deleted.
        Assert.Equal(1L, CLng(Sql("select count(*) from familias where CodFam = 'TFB'")))
    End Sub

    <Fact>
    Public Sub OrdenarSubeUnaFamiliaDelGrupo()
        Using f As Familias = Abrir()
            ' Familias3 is found with Abierto, not Dialogos, because it is not expected to open
            ' modally. If it never opens, Abierto returns Nothing and the test fails at the first
            ' use of o.
            f.ToolStripButton5.PerformClick()
            Using o As Familias3 = Abierto(Of Familias3)()
                o.ComboBox1.SelectedItem = "BEBIDA"
                o.ListBox1.SelectedItem = "TFB"
                o.BtnSubir.PerformClick()
                o.Button2.PerformClick()
            End Using
        End Using
        ' The check compares the two rows instead of fixed numbers. For example, a swap that
        ' leaves TFA at 902 and TFB at 901 passes, because 902 - 1 = 901.
        Dim a As Integer = CInt(Sql("select hoja from familias where CodFam = 'TFA'"))
        Assert.Equal(a - 1, CInt(Sql("select hoja from familias where CodFam = 'TFB'")))
    End Sub

    ''' <summary>
    ''' Runs after every test, even a failed one, so the test families never stay in the table.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub
End Class
