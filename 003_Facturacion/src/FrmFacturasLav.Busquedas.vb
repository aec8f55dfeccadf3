' Handles the form's search actions: a menu item opens the amounts listing form without blocking,
' while the grid's "boton" cell button and the F4 key both open the article search dialog. When
' that dialog is accepted, poner writes the chosen code and description into the grid's active
' row, so both paths need a row to be active. Each handler shows any error in a message box
' instead of letting it propagate.
Partial Public Class FrmFacturasLav
    Inherits System.Windows.Forms.Form

    Private Sub ListadoDeFacturasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListadoDeFacturasToolStripMenuItem.Click
        Dim frm As New FrmListadoImportes
        Try
            frm.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub UltraGrid1_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles UltraGrid1.ClickCellButton
        Try
            Select Case e.Cell.Column.Key
                Case "boton"
                    Using ayuda As New Ayuda.Buscar
                        ayuda.TipoBusqueda = "ARTICULO"
                        ayuda.ShowDialog()
                        ' Only an accepted dialog changes the grid; cancelling leaves the row as
                        ' it was.
                        If ayuda.P_ACEPTAR = True Then
                            poner(ayuda.Cod, ayuda.Desc)
                        End If
                    End Using
                Case "botondel"
                    UltraGrid1.ActiveRow.Delete()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Needs an active row, since otherwise the cell access throws and the calling handler reports
    ''' the error. After filling the row, it puts the code cell into edit mode and adds a new row to
    ''' the second band.
    ''' </summary>
    Private Sub poner(ByVal cod As String, ByVal des As String)
        UltraGrid1.ActiveRow.Cells("PFaCod").Value = cod
        UltraGrid1.ActiveRow.Cells("PFaCon").Value = des
        UltraGrid1.ActiveCell = UltraGrid1.ActiveRow.Cells("PFaCod")
        UltraGrid1.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
        Dim r As Infragistics.Win.UltraWinGrid.UltraGridRow = UltraGrid1.DisplayLayout.Bands(1).AddNew
    End Sub
    Private Sub FrmFacturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyCode

                Case Keys.F4
                    Using ayuda As New Ayuda.Buscar
                        ayuda.TipoBusqueda = "ARTICULO"
                        ayuda.ShowDialog()
                        If ayuda.P_ACEPTAR = True Then
                            poner(ayuda.Cod, ayuda.Desc)
                        End If
                    End Using

            End Select

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
