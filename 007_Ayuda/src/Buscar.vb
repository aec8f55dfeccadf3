''' <summary>
''' A search dialog that lets the user look up an article or a client and hands the chosen row back
''' to the caller. The caller sets TipoBusqueda to "ARTICULO" or "CLIENTE" (matched
''' case-insensitively). The search button fetches a DataTable through c_Datos, binds it to
''' UltraGrid1, then formats the grid's columns for that type. Accepting copies the active row into
''' Cod and Desc, plus Precio and iva for articles, then sets P_ACEPTAR to True and closes. Cancel
''' or Escape closes without setting P_ACEPTAR.
''' </summary>
Public Class Buscar
    Dim c_Datos As New Ayuda.Datos
    Public TipoBusqueda As String
    Public Cod As String
    Public Desc As String
    Public Precio As Double
    Public iva As Integer

    'DEFINICION DE COLORES PARA LAS BORDES DE LOS COMPONENTES
    Private rcolor As Integer = 26
    Private gcolor As Integer = 55
    Private bcolor As Integer = 77

    ''' <summary>
    ''' This is set to True only after ProcAceptar returns without throwing, so the caller can tell
    ''' an accepted selection from a cancel or Escape.
    ''' </summary>
    Public P_ACEPTAR As Boolean = False

    ''' <summary>
    ''' Columns are looked up by name in band 0, so this must run after the DataSource is assigned.
    ''' Any TipoBusqueda other than the two cases leaves the grid layout unchanged.
    ''' </summary>
    Private Sub InicializarGrid()
        Try
            Select Case TipoBusqueda.ToUpper()
                Case "ARTICULO"
                    UltraGrid1.DisplayLayout.Bands(0).Columns("CodPro").Header.Caption = "CODIGO"
                    UltraGrid1.DisplayLayout.Bands(0).Columns("CodPro").Header.VisiblePosition = 0
                    UltraGrid1.DisplayLayout.Bands(0).Columns("cODPro").Width = 80

                    UltraGrid1.DisplayLayout.Bands(0).Columns("DesPro").Header.Caption = "ARTÍCULO"
                    UltraGrid1.DisplayLayout.Bands(0).Columns("DesPro").Header.VisiblePosition = 1
                    UltraGrid1.DisplayLayout.Bands(0).Columns("DesPro").Width = 250

                    UltraGrid1.DisplayLayout.Bands(0).Columns("PrePro").Header.Caption = "PRECIO"
                    UltraGrid1.DisplayLayout.Bands(0).Columns("PrePro").Header.VisiblePosition = 2
                    UltraGrid1.DisplayLayout.Bands(0).Columns("PrePro").Width = 80
                    UltraGrid1.DisplayLayout.Bands(0).Columns("PrePro").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    ' "N2" shows two decimals with group separators, for example 1234.5 as
                    ' 1,234.50, depending on culture.
                    UltraGrid1.DisplayLayout.Bands(0).Columns("PrePro").Format = "N2"


                    UltraGrid1.DisplayLayout.Bands(0).Columns("IvaPro").Header.Caption = "IVA"
                    UltraGrid1.DisplayLayout.Bands(0).Columns("IvaPro").Header.VisiblePosition = 3
                    UltraGrid1.DisplayLayout.Bands(0).Columns("IvaPro").Width = 80
                    UltraGrid1.DisplayLayout.Bands(0).Columns("IvaPro").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

                Case "CLIENTE"
                    UltraGrid1.DisplayLayout.Bands(0).Columns("clinum").Header.Caption = "CÓDIGO"
                    UltraGrid1.DisplayLayout.Bands(0).Columns("clinum").Header.VisiblePosition = 0
                    UltraGrid1.DisplayLayout.Bands(0).Columns("clinum").Width = 100


                    UltraGrid1.DisplayLayout.Bands(0).Columns("clinom").Header.Caption = "NOMBRE"
                    UltraGrid1.DisplayLayout.Bands(0).Columns("clinom").Header.VisiblePosition = 1
                    UltraGrid1.DisplayLayout.Bands(0).Columns("clinom").Width = 400

            End Select

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        Try

            ProcBuscar()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' If the type matches neither case, or neither radio button is checked, dtTable stays the new
    ''' empty table and the grid is cleared. If both were checked, the description query would win
    ''' because it runs second.
    ''' </summary>
    Private Sub ProcBuscar()
        Dim dtTable As New DataTable

        Cursor = Cursors.WaitCursor
        Try
        Select Case TipoBusqueda.ToUpper()
            Case "ARTICULO"
                If RbCodigo.Checked = True Then
                    dtTable = c_Datos.GetProdCode(Me.Txtvalor.Text)
                End If
                If RbDesc.Checked = True Then
                    dtTable = c_Datos.GetProdDesc(Me.Txtvalor.Text)
                End If
            Case "CLIENTE"
                If RbCodigo.Checked = True Then
                    dtTable = c_Datos.GetClienteCode(Me.Txtvalor.Text)
                End If
                If RbDesc.Checked = True Then
                    dtTable = c_Datos.GetClienteDesc(Me.Txtvalor.Text)
                End If
        End Select


        Finally
            ' The cursor is restored even when a query throws. The exception then reaches
            ' BtnBuscar_Click, which shows its message, and the binding below is skipped.
            Cursor = Cursors.Default
        End Try

        ' The binding happens before InicializarGrid, which needs the bound columns.
        Me.UltraGrid1.DataSource = dtTable
        InicializarGrid()

    End Sub

    Private Sub Buscar_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Escape
                Me.Close()

        End Select
    End Sub

    Private Sub Buscar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' KeyPreview lets the form receive Escape before the focused control does, so
            ' Buscar_KeyDown can close it from any field.
            Me.KeyPreview = True
            ' Description is the default search mode, so a query runs even if the user never picks
            ' a radio button.
            Me.RbDesc.Checked = True
            Me.Txtvalor.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub color()
        Dim ColorBorde As System.Drawing.Color = System.Drawing.Color.FromArgb(rcolor, gcolor, bcolor)
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Try
            ' If no grid row is active, ProcAceptar throws. The message is shown, and the form
            ' stays open with P_ACEPTAR unchanged.
            ProcAceptar()
            P_ACEPTAR = True
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ProcAceptar()
        ' The active row's index is used to read that row's cells by column name.
        Dim ActiveRowIndex As Integer = Me.UltraGrid1.ActiveRow.Index
        Select Case TipoBusqueda.ToUpper()
            Case "ARTICULO"
                Me.Cod = Me.UltraGrid1.Rows(ActiveRowIndex).Cells("CodPro").Value
                Me.Desc = Me.UltraGrid1.Rows(ActiveRowIndex).Cells("DesPro").Value
                Me.Precio = Me.UltraGrid1.Rows(ActiveRowIndex).Cells("PrePro").Value
                Me.iva = Me.UltraGrid1.Rows(ActiveRowIndex).Cells("IvaPro").Value
            ' Clients fill only Cod and Desc, so Precio and iva keep whatever values they already
            ' held.
            Case "CLIENTE"
                Me.Cod = Me.UltraGrid1.Rows(ActiveRowIndex).Cells("clinum").Value
                Me.Desc = Me.UltraGrid1.Rows(ActiveRowIndex).Cells("clinom").Value
        End Select

    End Sub

    ''' <summary>
    ''' The form closes without touching P_ACEPTAR or the result fields.
    ''' </summary>
    Private Sub Btncancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btncancelar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
