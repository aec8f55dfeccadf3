''' <summary>
''' Lets the user search customers, edit them in an Infragistics grid and send the changes back
''' through Ayuda.Listas.Ws. consulta builds search parameters from four text boxes, replaces Ds
''' with the result of GetClientes and rebinds ClienteBindingSource and UltraGrid1 to it. Edits
''' build up in Ds until the save button, the pre-search prompt or the closing prompt passes Ds to
''' SaveClientes. The toolbar also opens a new-customer dialog that can trigger a fresh search, and
''' brings up the invoicing window inside the same MDI parent.
''' </summary>
Public Class FrmClientesnew
    Dim Ds As New ClassDatos.DsClientes2 'devuelve el conjunto de datos con las tablas clientes y sus tarifas especiales
    Dim Dm As String = "Cliente" 'Tabla Cliente

#Region " Windows Form Designer generated code "

    Private Sub FrmClientes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' This runs after the form has closed, so answering No or a failed save loses the
            ' pending edits; a save error is only shown as a message.
            If Ds.HasChanges() Then
                Dim s As Microsoft.VisualBasic.MsgBoxResult
                s = MsgBox("Hay modificaciones pendientes. ¿ Desea guardar los cambios ?", MsgBoxStyle.YesNo)
                Select Case s
                    Case MsgBoxResult.Yes
                        Cursor = Cursors.WaitCursor
                        Ayuda.Listas.Ws.SaveClientes(Ds)
                        Cursor = Cursors.Default
                End Select
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FrmClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Try

            Cursor = Cursors.WaitCursor
            'guardamos los cambios realizados en la tabla maestra
            TxtNumCli.Focus()

            Ayuda.Listas.Ws.SaveClientes(Ds)
            ' Marking the rows unchanged after a successful save keeps HasChanges false, so a
            ' later search or close does not ask again; if SaveClientes throws, this step is
            ' skipped and the edits stay pending.
            Ds.AcceptChanges()

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub consulta()
        Dim SNom As String
        Dim SCpo As String
        Dim SLoc As String
        Dim SCli As Integer

        ' Empty boxes get different defaults: the number becomes 0, the name an empty string, and
        ' the other two the text "Null". Filled boxes are wrapped in %, e.g. "Mad" in TxtLoc
        ' becomes "%Mad%". A non-numeric customer number makes CInt throw, which the calling click
        ' handler catches.
        If Not TxtNumCli.Text = "" Then SCli = CInt(TxtNumCli.Text) Else SCli = 0
        If Not TxtNif.Text = "" Then SCpo = "%" & TxtNif.Text & "%" Else SCpo = "Null"
        If Not TxtNomCli.Text = "" Then SNom = "%" & TxtNomCli.Text & "%" Else SNom = ""
        If Not TxtLoc.Text = "" Then SLoc = "%" & TxtLoc.Text & "%" Else SLoc = "Null"

        ' No AcceptChanges follows this save because Ds is replaced a few lines later anyway.
        If Ds.HasChanges() AndAlso MsgBox("Hay modificaciones pendientes. ¿ Desea guardar los cambios ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Ayuda.Listas.Ws.SaveClientes(Ds)
        ' If GetClientes throws, the cursor stays busy until the caller's Catch resets it.
        Cursor = Cursors.WaitCursor
        ' This replaces Ds. Pending edits in the previous result are offered for saving first.
        Ds = Ayuda.Listas.Ws.GetClientes(SCli, SCpo, SNom, SLoc)
        ClienteBindingSource.DataSource = Ds
        ' Rows whose clinum is 0 stay in Ds but are hidden from the grid.
        ClienteBindingSource.Filter = "clinum <> 0"
        UltraGrid1.DataSource = ClienteBindingSource

        Cursor = Cursors.Default
    End Sub
    Private Sub AbrirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        Try
            consulta()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub listaTarifas()
    End Sub
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        Try
            'http://msdn.microsoft.com/library/default.asp?url=/library/en-us/dnbda/html/bdadotnetarch11.asp
            MsgBox("Error de validación de datos. Compruebe el valor introducido.")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SalirToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ImprimirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            MsgBox("Opción no disponible")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub oim()
        Dim T As System.Windows.Forms.Control.ControlCollection
        T = MdiParent.Controls
        T("TableLayoutPanel1").Visible = True
    End Sub
#End Region

    Private Sub UltraGrid1_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGrid1.BeforeRowsDeleted
        ' Turns off the grid's own delete confirmation, so selected rows go at once; the deletions
        ' stay pending in Ds until saved.
        e.DisplayPromptMsg = False
    End Sub


    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim f As New Cliente()
        f.ShowDialog()
        Try
            ' The dialog is modal, so this runs only after it closes, and the list reloads only
            ' when f.r equals 1.
            If f.r = 1 Then Call consulta()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub ToolStripButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            Cursor = Cursors.WaitCursor
            Cfacturas()
            Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Cfacturas()
        'Comprobamos si el formulario está cargado
        Dim f As Form
        For Each f In Application.OpenForms
            ' Matching by form name keeps a second click from creating another invoicing window;
            ' the open one is brought forward instead.
            If f.Name = "FrmFacturasLav" Then
                f.Activate()
                Return
            End If
        Next

        Dim NewMDIChild As New Facturacion.FrmFacturasLav
        ' Sharing this form's MdiParent opens the invoices as a sibling child window, not as a
        ' separate top-level form.
        NewMDIChild.MdiParent = Me.MdiParent
        NewMDIChild.Show()
        Return

    End Sub
End Class
