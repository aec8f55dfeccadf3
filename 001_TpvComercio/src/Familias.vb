''' <summary>
''' Maintains the product family list. IniGrig fetches the families from the service and binds them
''' through DsFamiliasBindingSource to UltraGrid1, where edits, deletions and image paths change
''' that dataset in memory. Savefam sends only the changed rows back through the same service and
''' then marks them as accepted, and guardar and Eliminarfam both go through it. Refreshing the grid
''' or returning from FrmFam2 calls IniGrig again, which replaces the bound dataset, so edits not
''' yet saved are no longer shown. Toolbar handlers catch any exception and show its message.
''' </summary>
Public Class Familias

    Inherits System.Windows.Forms.Form
    Private DSt As New ClassDatos.DsFamilias
    Private WS As New ClassDatos.Service
    Private Ds As New ClassDatos.DsFamilias
#Region " Código generado por el Diseñador de Windows Forms "
   
#End Region

    Private Sub Familias_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Maximized
        MaximizeBox = False
        MinimizeBox = False
    End Sub

    Private Sub Familias_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    ''' <summary>
    ''' Escape closes the form from any focused control only because Load sets KeyPreview to True.
    ''' </summary>
    Private Sub Familias_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Familias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Dim DsFamiliasBindingSource As New ClassDatos.DsFamilias
            WindowState = FormWindowState.Maximized
            MaximizeBox = False
            MinimizeBox = False
            Call IniGrig()
            Me.KeyPreview = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each call replaces Ds with a fresh dataset from the service and rebinds the grid through the
    ''' binding source, so rows edited but not yet saved drop out of view.
    ''' </summary>
    Private Sub IniGrig()
        Ds = WS.GetFamilias
        DsFamiliasBindingSource.DataSource = Ds
        UltraGrid1.DataSource = DsFamiliasBindingSource
    End Sub
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Try
            Call guardar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Focus moves to TextBox1 before Savefam runs.
    ''' </summary>
    Private Sub guardar()
        TextBox1.Focus()
        Call Savefam()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            Call Eliminarfam()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' If there is no active row, this throws, and the calling button handler shows the message. A
    ''' null cell value gives an empty string, so nothing happens.
    ''' </summary>
    Private Sub Eliminarfam()
        If UltraGrid1.ActiveRow.Cells("CodFam").Value.ToString <> "" Then
            Dim Dialogres As New MsgBoxResult
            Dialogres = MsgBox("Está seguro que quiere eliminar la familia de productos ", MsgBoxStyle.YesNo)
            Select Case Dialogres
                Case MsgBoxResult.Yes
                    ' The grid's own confirmation is turned off in BeforeRowsDeleted, so the
                    ' dialog above is the only prompt. The deletion is sent to the service at once
                    ' through guardar.
                    UltraGrid1.ActiveRow.Delete()
                    Call guardar()

            End Select
        End If
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            IniGrig()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_CellClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        'es para cuando se quiere con el dataview
        Try
            If e.ColumnIndex = 0 Then


                Dim dialog As New OpenFileDialog()

                dialog.InitialDirectory = "C:\imagenes"
                dialog.Filter = "Archivos de imagen (*.jpg)|*.jpg|Todos los archivos (*.*)|*.*"

                If (dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
                    Dim file As String = dialog.FileName
                    Me.UltraGrid1.ActiveRow.Cells.Item("ImgFam").Value = file
                End If

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the chosen file's full path as text in the ImgFam cell of the active row. It reaches
    ''' the service only on the next save.
    ''' </summary>
    Private Sub UltraGrid1_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles UltraGrid1.ClickCellButton
        
        Try

            Dim dialog As New OpenFileDialog()

            dialog.InitialDirectory = "C:\imagenes"
            dialog.Filter = "Archivos de imagen (*.jpg)|*.jpg|Todos los archivos (*.*)|*.*"

            If (dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
                Dim file As String = dialog.FileName
                Me.UltraGrid1.ActiveRow.Cells.Item("ImgFam").Value = file
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Savefam()

        Dim newDs As New ClassDatos.DsFamilias
        Dim ODs As New ClassDatos.DsFamilias
        ' GetChanges returns only added, modified or deleted rows, or Nothing when there are none.
        ' For example, with one edited row and one deleted row, newDs holds just those two.
        ODs = CType(DsFamiliasBindingSource.DataSource, ClassDatos.DsFamilias)
        newDs = CType(ODs.GetChanges, ClassDatos.DsFamilias)
        If Not newDs Is Nothing Then
            WS.SaveFamilias(newDs)
            ' AcceptChanges runs only after SaveFamilias returns. If the service call throws, the
            ' rows stay pending and will be sent again on the next save.
            ODs.AcceptChanges()
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim InteliFolio_Lista As New FrmFam2
        Try
            InteliFolio_Lista.ShowDialog()
            ' Reloads after the modal FrmFam2 dialog closes so the grid reflects whatever that
            ' form changed.
            IniGrig()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UltraGrid1_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGrid1.BeforeRowsDeleted
        ' Turns off the grid's built-in delete prompt, because Eliminarfam already asks before
        ' deleting.
        e.DisplayPromptMsg = False
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Try
            ' The new form is shown without a modal wait, and this grid is not reloaded
            ' afterwards.
            Dim Familias3 As New Familias3
            Familias3.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
