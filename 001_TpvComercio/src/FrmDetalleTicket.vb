' A form that shows the product lines of one ticket from one till and lets the user edit and save
' them. The caller must set g_numcaja and g_numticket before the form loads. Load and the open
' button fetch a dataset through Cdatos and bind its "productosticket" table to the grid and the
' navigator. Editing the grid looks products up and recalculates line totals. Saving stamps new
' rows with the ticket and till, then hands the dataset back to Cdatos.
Imports ClassDatos
Public Class FrmDetalleTicket

#Region "Variables"
    ''' <summary>
    ''' g_numticket and g_numcaja select which lines are fetched and are written into every row
    ''' created here.
    ''' </summary>
    Public g_numticket As Integer
    Public g_numcaja As Integer
    Dim Cdatos As New Ayuda.Datos
    ''' <summary>
    ''' Ds is replaced on each fetch, so the grid and bs have to be rebound after every fetch.
    ''' </summary>
    Dim Ds As New DsControlTickets
    Dim bs As New BindingSource
#End Region

    Private Sub FrmDetalleTicket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Try
                ' A constraint failure is reported as duplicate products; any other failure shows
                ' its own message. The form is then closed.
                Ds = Cdatos.GetProdTicket(g_numcaja, g_numticket)
            Catch ex As ConstraintException
                MsgBox("Hay productos duplicados. Consulte con su soporte técnico")
                Me.Close()
                Exit Sub
            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Close()
                Exit Sub
            End Try
            ' The grid binds straight to the table, while the navigator reaches that same table
            ' through bs.
            DataGridView1.DataSource = Ds.Tables("productosticket")
            bs.DataSource = Ds.Tables("productosticket")
            BindingNavigator1.BindingSource = bs
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AbrirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        Try
            ' Refetching replaces Ds and drops any edits not yet saved. A constraint failure here
            ' gets only the generic message, not the duplicate-product one used on load.
            Ds = Cdatos.GetProdTicket(g_numcaja, g_numticket)
            DataGridView1.DataSource = Ds.Tables("productosticket")
            bs.DataSource = Ds.Tables("productosticket")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Try
            Comprobar()
            ' If SaveCajas throws, AcceptChanges is skipped and the rows keep their pending state,
            ' so the user can save again.
            Cdatos.SaveCajas(Ds)
            ' Marking every row Unchanged stops later saves from sending the same inserts and
            ' updates again.
            Ds.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only rows in the Added state whose PtkNum is empty (a DBNull gives "" through ToString) get
    ''' the ticket and till numbers. Modified and deleted rows are left as they are.
    ''' </summary>
    Private Sub Comprobar()
        For i As Integer = 0 To Ds.Tables("productosticket").Rows.Count - 1
            If Ds.Tables("productosticket").Rows(i).RowState = DataRowState.Added Then
                If Ds.Tables("productosticket").Rows(i).Item("PtkNum").ToString = "" Then
                    Ds.Tables("productosticket").Rows(i).Item("PtkNum") = g_numticket
                    Ds.Tables("productosticket").Rows(i).Item("PtkCaj") = g_numcaja
                End If
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Try
            Dim dto As Double
            Dim i As Integer
            Dim cod As String

            ' Column 3 starts a product lookup, but only when the row already has a non-empty
            ' PtkPro.
            If e.ColumnIndex = 3 Then
                If DataGridView1.CurrentRow.Cells.Item("PtkPro").Value IsNot Nothing Then
                    If DataGridView1.CurrentRow.Cells.Item("PtkPro").Value.ToString <> "" Then
                        cod = DataGridView1.CurrentRow.Cells.Item("PtkPro").Value.ToString
                        i = DataGridView1.CurrentRow.Index
                        LineaProd(cod, i)
                    End If
                End If
            End If
            ' Columns 5, 6 and 7 share the same recalculation of Expr1, which is price times
            ' quantity minus a percentage discount. For example, PtkPre 10, PtkCan 3 and PtkDto 20
            ' give dto = 10*3*0.2 = 6, so Expr1 = 24. The cells are Objects, so the arithmetic is
            ' late-bound and converts their values at run time.
            If e.ColumnIndex = 5 Then
                If DataGridView1.CurrentRow.Cells.Item("PtkPro").Value IsNot Nothing Then
                    If DataGridView1.CurrentRow.Cells.Item("PtkPro").Value.ToString <> "" Then
                        i = DataGridView1.CurrentRow.Index
                        ' An empty discount is set to 0 first, so the discount line below can
                        ' compute with it.
                        If DataGridView1.CurrentRow.Cells.Item("PtkDto").Value.ToString = "" Then DataGridView1.CurrentRow.Cells.Item("PtkDto").Value = 0
                        dto = DataGridView1.CurrentRow.Cells.Item("PtkPre").Value * DataGridView1.CurrentRow.Cells.Item("PtkCan").Value * (DataGridView1.CurrentRow.Cells.Item("PtkDto").Value / 100)
                        DataGridView1.CurrentRow.Cells.Item("Expr1").Value = (DataGridView1.CurrentRow.Cells.Item("PtkPre").Value * DataGridView1.CurrentRow.Cells.Item("PtkCan").Value) - dto
                    End If
                End If
            End If
            If e.ColumnIndex = 6 Then
                If DataGridView1.CurrentRow.Cells.Item("PtkPro").Value IsNot Nothing Then
                    If DataGridView1.CurrentRow.Cells.Item("PtkPro").Value.ToString <> "" Then
                        i = DataGridView1.CurrentRow.Index
                        If DataGridView1.CurrentRow.Cells.Item("PtkDto").Value.ToString = "" Then DataGridView1.CurrentRow.Cells.Item("PtkDto").Value = 0
                        dto = DataGridView1.CurrentRow.Cells.Item("PtkPre").Value * DataGridView1.CurrentRow.Cells.Item("PtkCan").Value * (DataGridView1.CurrentRow.Cells.Item("PtkDto").Value / 100)
                        DataGridView1.CurrentRow.Cells.Item("Expr1").Value = (DataGridView1.CurrentRow.Cells.Item("PtkPre").Value * DataGridView1.CurrentRow.Cells.Item("PtkCan").Value) - dto
                    End If
                End If
            End If
            If e.ColumnIndex = 7 Then
                If DataGridView1.CurrentRow.Cells.Item("PtkPro").Value IsNot Nothing Then
                    If DataGridView1.CurrentRow.Cells.Item("PtkPro").Value.ToString <> "" Then
                        i = DataGridView1.CurrentRow.Index
                        If DataGridView1.CurrentRow.Cells.Item("PtkDto").Value.ToString = "" Then DataGridView1.CurrentRow.Cells.Item("PtkDto").Value = 0
                        dto = DataGridView1.CurrentRow.Cells.Item("PtkPre").Value * DataGridView1.CurrentRow.Cells.Item("PtkCan").Value * (DataGridView1.CurrentRow.Cells.Item("PtkDto").Value / 100)
                        DataGridView1.CurrentRow.Cells.Item("Expr1").Value = (DataGridView1.CurrentRow.Cells.Item("PtkPre").Value * DataGridView1.CurrentRow.Cells.Item("PtkCan").Value) - dto
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Codes of 10 characters or fewer are used directly as the product key. Longer codes are first
    ''' turned into a product code by GetCodProducto. When no product matches, the row is only
    ''' selected, and its description and price stay unfilled. An empty code does nothing.
    ''' </summary>
    Private Sub LineaProd(ByVal CodeP As String, ByVal Numf As Integer)
        Dim dt As New DataTable
        Dim Producto As String
        If CodeP <> "" Then
            DataGridView1.Rows(Numf).Cells.Item("PtkPro").Value = CodeP
            If CodeP.Length <= 10 Then
                dt = Cdatos.GetProducto(CodeP)
                If dt.Rows.Count > 0 Then
                    ProductoAgrid(Numf, CodeP, dt)
                Else
                    DataGridView1.Rows(Numf).Selected = True
                End If
            Else
                Producto = Cdatos.GetCodProducto(CodeP)
                dt = Cdatos.GetProducto(Producto)
                If dt.Rows.Count > 0 Then
                    ProductoAgrid(Numf, Producto, dt)
                Else
                    DataGridView1.Rows(Numf).Selected = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The row is filled from the first row of p_dt. Quantity is reset to 1 and discount to 0,
    ''' which replaces anything the user typed there, so Expr1 starts out equal to the price.
    ''' </summary>
    Private Sub ProductoAgrid(ByVal i As Integer, ByVal p_CodPro As String, ByVal p_dt As DataTable)
        DataGridView1.Rows(i).Cells.Item("PtkPro").Value = p_CodPro
        DataGridView1.Rows(i).Cells.Item("PtkNum").Value = g_numticket
        DataGridView1.Rows(i).Cells.Item("PtkCaj").Value = g_numcaja
        DataGridView1.Rows(i).Cells.Item("PtkDes").Value = p_dt.Rows(0).Item("Despro")
        DataGridView1.Rows(i).Cells.Item("PtkPre").Value = p_dt.Rows(0).Item("PrePro")
        DataGridView1.Rows(i).Cells.Item("PtkCan").Value = 1
        DataGridView1.Rows(i).Cells.Item("PtkDto").Value = 0
        ' Expr1 is set from the PtkPre cell just written, so it matches the product's price from
        ' p_dt.
        DataGridView1.Rows(i).Cells.Item("Expr1").Value = 1 * (DataGridView1.Rows(i).Cells.Item("PtkPre").Value)
    End Sub

End Class
