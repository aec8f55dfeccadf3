' Loads invoice data from the web service behind Ayuda.Listas.Ws and shows it in UltraGrid1,
' either one invoice looked up by number or every invoice for the date chosen in DateTimePicker1.
' The loaded DataSet goes into DsPre, is wrapped in PreBindingSource using the member named by Dp,
' and is then bound to the grid. Once the grid has its columns, lookup lists are attached to fixed
' column positions and the customer combo is filled. The class-level fields DsPre, Dp,
' PreBindingSource and Frel carry this state between the steps and the rest of the form.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Printing
Imports System.Data.OleDb
Imports ClassDatos.AccesoDatos

Partial Public Class FrmFacturasLav
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so designer components are released
        ' there and skipped on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own window resources are released either
        ' way.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These designer controls are declared WithEvents so that Handles clauses, such as the one on
    ''' AbrirToolStripButton_Click, can attach to their events.
    ''' </summary>
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AbrirToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImprimirToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TxtBuscar As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BuscarToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SalirToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraDataSource1 As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents UltraGridPrintDocument1 As Infragistics.Win.UltraWinGrid.UltraGridPrintDocument
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DsfacturaslavBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TxtNUmfac As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents UltraCombo1 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ImprimirImpresoraTicketsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpresoraA4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListadoDeFacturasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A non-empty Numpre loads that single invoice with series "F" and the two-digit year, so a
    ''' year ending in 24 passes "24". An empty Numpre loads by date. Frel records the mode as "C"
    ''' or "T". A non-numeric Numpre makes CInt throw before anything is loaded.
    ''' </summary>
    Private Sub IniciarDatos(ByVal Numpre As String)
        Dim fecha As String
        If Numpre <> "" Then
            DsPre = Ayuda.Listas.Ws.GetFacturalavf(CInt(Numpre), "F", Now.Year.ToString.Substring(2))
            Frel = "C"
        Else
            ' The date becomes a four-digit year, month and day string, zero padded, which is the
            ' form GetFacturaslav receives.
            fecha = Format(DateTimePicker1.Value, "yyyy/MM/dd")
            DsPre = Ayuda.Listas.Ws.GetFacturaslav(fecha)
            Frel = "T"
        End If
        ' Binding must come first, because listaClientes and listaEstados index Bands(0) columns
        ' that exist only after the grid has a data source.
        enlaceDatos()
        listaClientes()
        clientes()
        listaEstados()
    End Sub

    Private Sub enlaceDatos()
        ' Each load builds a new BindingSource over the new DsPre, so the grid drops the old data
        ' and rebinds.
        PreBindingSource = New BindingSource(DsPre, Dp)
        UltraGrid1.DataSource = PreBindingSource
    End Sub

    ''' <summary>
    ''' Only the first table of the customer DataSet is used. The combo shows clinom but returns
    ''' clinum as its value.
    ''' </summary>
    Private Sub clientes()

        Dim myds As New DataSet
        myds = Ayuda.Listas.Ws.GetClientes

        Me.UltraCombo1.DataSource = myds.Tables(0)
        Me.UltraCombo1.DisplayMember = "clinom"
        Me.UltraCombo1.ValueMember = "clinum"
        ' The number column is hidden and the headers are turned off, so the dropdown shows a
        ' single 195-pixel column of names.
        Me.UltraCombo1.DisplayLayout.Bands(0).Columns("clinum").Hidden = True
        Me.UltraCombo1.DisplayLayout.Bands(0).Columns("clinom").Width = 195
        Me.UltraCombo1.DisplayLayout.Bands(0).ColHeadersVisible = False
        Me.UltraCombo1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem

    End Sub

    Private Sub listaReferencias()
        ' This list goes on the third column of the child band, so the bound data must have a
        ' second band.
        UltraGrid1.DisplayLayout.Bands(1).Columns(2).ValueList = Ayuda.Listas.listaReferencias
    End Sub

    Private Sub listaClientes()
        ' Column index 2 of the top band shows customer names through this list instead of raw
        ' values.
        UltraGrid1.DisplayLayout.Bands(0).Columns(2).ValueList = Ayuda.Listas.listaClientesNew
    End Sub

    Private Sub getiva()
        ' The IVA list is attached to column 4, the RE list to column 10 and the series list to
        ' column 8, all by position in the top band.
        UltraGrid1.DisplayLayout.Bands(0).Columns(4).ValueList = Ayuda.Listas.GetIva
    End Sub

    Private Sub getRE()
        UltraGrid1.DisplayLayout.Bands(0).Columns(10).ValueList = Ayuda.Listas.GetRE
    End Sub

    Private Sub listaSeries()
        UltraGrid1.DisplayLayout.Bands(0).Columns(8).ValueList = Ayuda.Listas.listaSeries
    End Sub

    Private Sub listaEstados()
        ' Column 5 of the top band shows state names from listaEstados. IniciarDatos calls this
        ' after binding.
        UltraGrid1.DisplayLayout.Bands(0).Columns(5).ValueList = Ayuda.Listas.listaEstados
    End Sub

    ''' <summary>
    ''' The Open button always loads by date. Any exception during loading resets the cursor and
    ''' shows its message instead of propagating.
    ''' </summary>
    Private Sub AbrirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            IniciarDatos("")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
