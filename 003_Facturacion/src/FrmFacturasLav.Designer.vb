Partial Class FrmFacturasLav
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFacturasLav))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim det_fac_fk As Infragistics.Win.UltraWinDataSource.UltraDataBand
        Dim UltraDataColumn1 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn3 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn4 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn5 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn6 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn7 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn8 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn9 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn10 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn11 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn12 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn13 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn14 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn15 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn16 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraDataColumn17 As Infragistics.Win.UltraWinDataSource.UltraDataColumn
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("facturaslav", -1)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand
        Dim Id1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim FacNum1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacNum")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FacCli1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacCli")
        Dim FacDat1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacDat")
        Dim FacIva1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacIva")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FacEst As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacEst")
        Dim FacSer As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacSer")
        Dim FacRet As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacRet")
        Dim FacAno As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacAno")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FacObs As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacObs", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim FacTar As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacTar")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FacEmp As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacEmp")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXPR1")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXPR2")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXPR3")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("facturaslav_productosfacturalav")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("impiva", 0)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        UltraGridBand2 = New Infragistics.Win.UltraWinGrid.UltraGridBand("facturaslav_productosfacturalav", 0)
        Dim Id2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim PFaNum1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaNum")
        Dim PFaRef1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaRef")
        Dim PFaCod1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaCod", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PFaUnd1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaUnd")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PFaCos1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaCos")
        Dim PFaBen1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaBen")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PFaDto1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaDto")
        Dim PFaVen1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaVen")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PFaCon1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaCon")
        Dim PFaSer1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaSer")
        Dim PFaAno1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaAno")
        Dim FacUnd1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacUnd")
        Dim Piezas1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Piezas")
        Dim Importe As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PFaALB As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaALB")
        Dim PFaASE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaASE")
        Dim PFaAAN As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PFaAAN")
        Dim PED As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PED")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FamMat1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FamMat")
        Dim ImpIva1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("impiva", 0)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim total As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("total", 1)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Btn As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("boton", 2)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Btndel As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("botondel", 3)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        det_fac_fk = New Infragistics.Win.UltraWinDataSource.UltraDataBand("det_fac_fk")
        UltraDataColumn1 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Id")
        UltraDataColumn2 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaNum")
        UltraDataColumn3 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaRef")
        UltraDataColumn4 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaCod")
        UltraDataColumn5 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaUnd")
        UltraDataColumn6 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaCos")
        UltraDataColumn7 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaBen")
        UltraDataColumn8 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaDto")
        UltraDataColumn9 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaVen")
        UltraDataColumn10 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PFaCon")
        UltraDataColumn11 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Id")
        UltraDataColumn12 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("FacNum")
        UltraDataColumn13 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("FacCli")
        UltraDataColumn14 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("FacDat")
        UltraDataColumn15 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("FacIva")
        UltraDataColumn16 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("EXPR1")
        UltraDataColumn17 = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("EXPR2")
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TxtBuscar = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SalirToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ImprimirImpresoraTicketsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImpresoraA4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListadoDeFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsfacturaslavBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.UltraCombo1 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TxtNUmfac = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.UltraDataSource1 = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.UltraGridPrintDocument1 = New Infragistics.Win.UltraWinGrid.UltraGridPrintDocument(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.AbrirToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ImprimirToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.BuscarToolStripButton1 = New System.Windows.Forms.ToolStripButton
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsfacturaslavBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'TxtBuscar
        '
        Me.TxtBuscar.Name = "TxtBuscar"
        Me.TxtBuscar.Size = New System.Drawing.Size(100, 25)
        Me.TxtBuscar.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BackColor = System.Drawing.Color.AliceBlue
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirToolStripButton11, Me.ToolStripSeparator6, Me.ToolStripButton8, Me.ToolStripSeparator9, Me.ToolStripButton7, Me.ToolStripSeparator7, Me.ToolStripButton1, Me.ToolStripSeparator5, Me.ToolStripDropDownButton1, Me.ToolStripSeparator10, Me.ToolStripLabel1})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BindingNavigator1.Size = New System.Drawing.Size(1028, 60)
        Me.BindingNavigator1.TabIndex = 2
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'SalirToolStripButton11
        '
        Me.SalirToolStripButton11.AutoSize = False
        Me.SalirToolStripButton11.Image = CType(resources.GetObject("SalirToolStripButton11.Image"), System.Drawing.Image)
        Me.SalirToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalirToolStripButton11.Name = "SalirToolStripButton11"
        Me.SalirToolStripButton11.Size = New System.Drawing.Size(70, 58)
        Me.SalirToolStripButton11.Text = "Salir"
        Me.SalirToolStripButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.AutoSize = False
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(120, 57)
        Me.ToolStripButton8.Text = "&Nueva Factura"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.AutoSize = False
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(80, 57)
        Me.ToolStripButton7.Text = "&Guardar"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(108, 57)
        Me.ToolStripButton1.Text = "Eliminar Factura"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.AutoSize = False
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimirImpresoraTicketsToolStripMenuItem, Me.ImpresoraA4ToolStripMenuItem, Me.ListadoDeFacturasToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(80, 57)
        Me.ToolStripDropDownButton1.Text = "Imprimir"
        Me.ToolStripDropDownButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ImprimirImpresoraTicketsToolStripMenuItem
        '
        Me.ImprimirImpresoraTicketsToolStripMenuItem.Name = "ImprimirImpresoraTicketsToolStripMenuItem"
        Me.ImprimirImpresoraTicketsToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ImprimirImpresoraTicketsToolStripMenuItem.Text = "Impresora Tickets"
        '
        'ImpresoraA4ToolStripMenuItem
        '
        Me.ImpresoraA4ToolStripMenuItem.Name = "ImpresoraA4ToolStripMenuItem"
        Me.ImpresoraA4ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ImpresoraA4ToolStripMenuItem.Text = "Impresora DIN A4"
        '
        'ListadoDeFacturasToolStripMenuItem
        '
        Me.ListadoDeFacturasToolStripMenuItem.Name = "ListadoDeFacturasToolStripMenuItem"
        Me.ListadoDeFacturasToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ListadoDeFacturasToolStripMenuItem.Text = "Listado de Facturas"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(50, 1, 0, 2)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(244, 57)
        Me.ToolStripLabel1.Text = "FACTURAS CLIENTE"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1028, 640)
        Me.Panel1.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.UltraGrid1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.76596!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 87.23404!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1028, 640)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.DsfacturaslavBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Id1.Header.VisiblePosition = 0
        Id1.Hidden = True
        Id1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        Id1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        Id1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(68, 19)
        Id1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(67, 23)
        Appearance2.TextHAlignAsString = "Right"
        FacNum1.CellAppearance = Appearance2
        FacNum1.Header.Caption = "Nº"
        FacNum1.Header.VisiblePosition = 2
        FacNum1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(43, 21)
        FacNum1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(43, 25)
        FacNum1.RowLayoutColumnInfo.OriginX = 2
        FacNum1.RowLayoutColumnInfo.OriginY = 0
        FacNum1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(40, 0)
        FacNum1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(39, 23)
        FacNum1.RowLayoutColumnInfo.SpanX = 2
        FacNum1.RowLayoutColumnInfo.SpanY = 2
        FacNum1.Width = 47
        FacCli1.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        FacCli1.Header.Caption = "Cliente"
        FacCli1.Header.VisiblePosition = 5
        FacCli1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(211, 21)
        FacCli1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(211, 25)
        FacCli1.RowLayoutColumnInfo.OriginX = 10
        FacCli1.RowLayoutColumnInfo.OriginY = 0
        FacCli1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(202, 19)
        FacCli1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(158, 23)
        FacCli1.RowLayoutColumnInfo.SpanX = 2
        FacCli1.RowLayoutColumnInfo.SpanY = 2
        FacCli1.Width = 157
        FacDat1.Header.Caption = "Fecha"
        FacDat1.Header.VisiblePosition = 1
        FacDat1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(101, 21)
        FacDat1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(100, 25)
        FacDat1.RowLayoutColumnInfo.OriginX = 0
        FacDat1.RowLayoutColumnInfo.OriginY = 0
        FacDat1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(98, 0)
        FacDat1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(82, 23)
        FacDat1.RowLayoutColumnInfo.SpanX = 2
        FacDat1.RowLayoutColumnInfo.SpanY = 2
        FacDat1.Width = 96
        Appearance3.TextHAlignAsString = "Right"
        FacIva1.CellAppearance = Appearance3
        FacIva1.DefaultCellValue = "4"
        FacIva1.Header.Caption = "Iva"
        FacIva1.Header.VisiblePosition = 7
        FacIva1.Hidden = True
        FacIva1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        FacIva1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        FacIva1.RowLayoutColumnInfo.OriginX = 14
        FacIva1.RowLayoutColumnInfo.OriginY = 0
        FacIva1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(50, 0)
        FacIva1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(41, 23)
        FacIva1.RowLayoutColumnInfo.SpanX = 2
        FacIva1.RowLayoutColumnInfo.SpanY = 2
        FacEst.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        FacEst.DefaultCellValue = "PC"
        FacEst.Header.Caption = "Est"
        FacEst.Header.VisiblePosition = 4
        FacEst.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(72, 21)
        FacEst.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(72, 25)
        FacEst.RowLayoutColumnInfo.OriginX = 8
        FacEst.RowLayoutColumnInfo.OriginY = 0
        FacEst.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(68, 0)
        FacEst.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(51, 23)
        FacEst.RowLayoutColumnInfo.SpanX = 2
        FacEst.RowLayoutColumnInfo.SpanY = 2
        FacEst.Width = 65
        FacSer.DefaultCellValue = "F"
        FacSer.Header.VisiblePosition = 8
        FacSer.Hidden = True
        FacSer.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        FacSer.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        FacSer.RowLayoutColumnInfo.OriginX = 6
        FacSer.RowLayoutColumnInfo.OriginY = 0
        FacSer.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(67, 19)
        FacSer.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(67, 23)
        FacSer.RowLayoutColumnInfo.SpanX = 2
        FacSer.RowLayoutColumnInfo.SpanY = 2
        FacRet.DefaultCellValue = "0"
        FacRet.Header.VisiblePosition = 9
        FacRet.Hidden = True
        FacRet.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        FacRet.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        FacRet.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 19)
        FacRet.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(96, 23)
        FacAno.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Appearance4.TextHAlignAsString = "Center"
        FacAno.CellAppearance = Appearance4
        FacAno.Header.Caption = "Año"
        FacAno.Header.VisiblePosition = 3
        FacAno.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(62, 21)
        FacAno.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(62, 25)
        FacAno.RowLayoutColumnInfo.OriginX = 4
        FacAno.RowLayoutColumnInfo.OriginY = 0
        FacAno.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(59, 0)
        FacAno.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(42, 23)
        FacAno.RowLayoutColumnInfo.SpanX = 2
        FacAno.RowLayoutColumnInfo.SpanY = 2
        FacAno.Width = 51
        FacObs.Header.Caption = "Observaciones"
        FacObs.Header.VisiblePosition = 6
        FacObs.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(217, 21)
        FacObs.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(217, 25)
        FacObs.RowLayoutColumnInfo.OriginX = 12
        FacObs.RowLayoutColumnInfo.OriginY = 0
        FacObs.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(207, 0)
        FacObs.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(176, 23)
        FacObs.RowLayoutColumnInfo.SpanX = 2
        FacObs.RowLayoutColumnInfo.SpanY = 2
        Appearance5.TextHAlignAsString = "Right"
        FacTar.CellAppearance = Appearance5
        FacTar.DefaultCellValue = "0"
        FacTar.Header.Caption = "R.E."
        FacTar.Header.VisiblePosition = 13
        FacTar.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(52, 21)
        FacTar.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(52, 25)
        FacTar.RowLayoutColumnInfo.OriginX = 18
        FacTar.RowLayoutColumnInfo.OriginY = 0
        FacTar.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(49, 0)
        FacTar.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(40, 23)
        FacTar.RowLayoutColumnInfo.SpanX = 2
        FacTar.RowLayoutColumnInfo.SpanY = 2
        FacTar.Width = 81
        FacEmp.Header.VisiblePosition = 10
        FacEmp.Hidden = True
        FacEmp.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        FacEmp.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        FacEmp.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(71, 19)
        FacEmp.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(71, 23)
        UltraGridColumn8.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance6
        UltraGridColumn8.DefaultCellValue = "0"
        UltraGridColumn8.Format = "N2"
        UltraGridColumn8.Header.Caption = "Base"
        UltraGridColumn8.Header.VisiblePosition = 11
        UltraGridColumn8.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(81, 21)
        UltraGridColumn8.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(81, 25)
        UltraGridColumn8.RowLayoutColumnInfo.OriginX = 14
        UltraGridColumn8.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(77, 19)
        UltraGridColumn8.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(63, 23)
        UltraGridColumn8.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn8.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn8.Width = 81
        UltraGridColumn9.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance7
        UltraGridColumn9.DefaultCellValue = "0"
        UltraGridColumn9.Format = "N2"
        UltraGridColumn9.Header.Caption = "Total"
        UltraGridColumn9.Header.VisiblePosition = 14
        UltraGridColumn9.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(91, 21)
        UltraGridColumn9.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(91, 25)
        UltraGridColumn9.RowLayoutColumnInfo.OriginX = 20
        UltraGridColumn9.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn9.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(86, 19)
        UltraGridColumn9.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(67, 23)
        UltraGridColumn9.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn9.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn9.Width = 89
        UltraGridColumn10.Header.VisiblePosition = 15
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn10.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 19)
        UltraGridColumn10.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(96, 23)
        UltraGridColumn11.Header.VisiblePosition = 16
        UltraGridColumn12.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn12.CellAppearance = Appearance8
        UltraGridColumn12.DataType = GetType(Double)
        UltraGridColumn12.Header.Caption = "IVA"
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn12.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(64, 21)
        UltraGridColumn12.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(64, 25)
        UltraGridColumn12.RowLayoutColumnInfo.OriginX = 16
        UltraGridColumn12.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn12.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(61, 0)
        UltraGridColumn12.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(50, 23)
        UltraGridColumn12.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn12.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn12.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.[Double]
        UltraGridColumn12.Width = 73
        UltraGridBand1.Columns.AddRange(New Object() {Id1, FacNum1, FacCli1, FacDat1, FacIva1, FacEst, FacSer, FacRet, FacAno, FacObs, FacTar, FacEmp, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnBottom
        Appearance9.BackColor = System.Drawing.Color.Red
        Appearance9.BackColor2 = System.Drawing.Color.Red
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.ForeColor = System.Drawing.Color.White
        UltraGridBand1.Override.HeaderAppearance = Appearance9
        UltraGridBand1.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        UltraGridBand1.Override.RowSelectorAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Black
        Appearance11.BackColor2 = System.Drawing.Color.Black
        UltraGridBand1.Override.RowSelectorHeaderAppearance = Appearance11
        UltraGridBand1.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        UltraGridBand1.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridBand1.Override.TemplateAddRowAppearance = Appearance12
        UltraGridBand1.UseRowLayout = True
        Id2.Header.VisiblePosition = 21
        Id2.Hidden = True
        Id2.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        Id2.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        Id2.RowLayoutColumnInfo.OriginX = 2
        Id2.RowLayoutColumnInfo.OriginY = 0
        Id2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(68, 19)
        Id2.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(67, 27)
        Id2.RowLayoutColumnInfo.SpanX = 2
        Id2.RowLayoutColumnInfo.SpanY = 2
        PFaNum1.Header.VisiblePosition = 0
        PFaNum1.Hidden = True
        PFaNum1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaNum1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaNum1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(79, 19)
        PFaNum1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(79, 27)
        PFaRef1.Header.VisiblePosition = 1
        PFaRef1.Hidden = True
        PFaRef1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaRef1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaRef1.RowLayoutColumnInfo.OriginX = 4
        PFaRef1.RowLayoutColumnInfo.OriginY = 0
        PFaRef1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(119, 19)
        PFaRef1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(119, 27)
        PFaRef1.RowLayoutColumnInfo.SpanX = 2
        PFaRef1.RowLayoutColumnInfo.SpanY = 2
        PFaRef1.Width = 67
        Appearance13.TextHAlignAsString = "Right"
        PFaCod1.CellAppearance = Appearance13
        PFaCod1.Header.Caption = "Código"
        PFaCod1.Header.VisiblePosition = 2
        PFaCod1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(96, 21)
        PFaCod1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(95, 29)
        PFaCod1.RowLayoutColumnInfo.OriginX = 0
        PFaCod1.RowLayoutColumnInfo.OriginY = 0
        PFaCod1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(87, 19)
        PFaCod1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(61, 27)
        PFaCod1.RowLayoutColumnInfo.SpanX = 2
        PFaCod1.RowLayoutColumnInfo.SpanY = 2
        PFaCod1.Width = 77
        Appearance14.TextHAlignAsString = "Right"
        PFaUnd1.CellAppearance = Appearance14
        PFaUnd1.DefaultCellValue = "0"
        PFaUnd1.Header.Caption = "Unds."
        PFaUnd1.Header.VisiblePosition = 7
        PFaUnd1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(59, 21)
        PFaUnd1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(59, 29)
        PFaUnd1.RowLayoutColumnInfo.OriginX = 8
        PFaUnd1.RowLayoutColumnInfo.OriginY = 0
        PFaUnd1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(53, 0)
        PFaUnd1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(48, 27)
        PFaUnd1.RowLayoutColumnInfo.SpanX = 2
        PFaUnd1.RowLayoutColumnInfo.SpanY = 2
        PFaUnd1.Width = 90
        PFaCos1.Header.VisiblePosition = 3
        PFaCos1.Hidden = True
        PFaCos1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaCos1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaCos1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 19)
        PFaCos1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(96, 27)
        Appearance15.TextHAlignAsString = "Right"
        PFaBen1.CellAppearance = Appearance15
        PFaBen1.DefaultCellValue = "0"
        PFaBen1.Header.Caption = "% IVA"
        PFaBen1.Header.VisiblePosition = 4
        PFaBen1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(63, 21)
        PFaBen1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(63, 29)
        PFaBen1.RowLayoutColumnInfo.OriginX = 6
        PFaBen1.RowLayoutColumnInfo.OriginY = 0
        PFaBen1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(56, 19)
        PFaBen1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(54, 27)
        PFaBen1.RowLayoutColumnInfo.SpanX = 2
        PFaBen1.RowLayoutColumnInfo.SpanY = 2
        PFaBen1.Width = 47
        PFaDto1.DefaultCellValue = "0"
        PFaDto1.Header.VisiblePosition = 5
        PFaDto1.Hidden = True
        PFaDto1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaDto1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaDto1.RowLayoutColumnInfo.OriginX = 6
        PFaDto1.RowLayoutColumnInfo.OriginY = 0
        PFaDto1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 19)
        PFaDto1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(96, 27)
        PFaDto1.RowLayoutColumnInfo.SpanX = 2
        PFaDto1.RowLayoutColumnInfo.SpanY = 2
        Appearance16.TextHAlignAsString = "Right"
        PFaVen1.CellAppearance = Appearance16
        PFaVen1.DefaultCellValue = "0"
        PFaVen1.Format = "N2"
        PFaVen1.Header.Caption = "Precio"
        PFaVen1.Header.VisiblePosition = 8
        PFaVen1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(69, 21)
        PFaVen1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(69, 29)
        PFaVen1.RowLayoutColumnInfo.OriginX = 10
        PFaVen1.RowLayoutColumnInfo.OriginY = 0
        PFaVen1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(61, 0)
        PFaVen1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(58, 27)
        PFaVen1.RowLayoutColumnInfo.SpanX = 2
        PFaVen1.RowLayoutColumnInfo.SpanY = 2
        PFaCon1.Header.Caption = "Concepto"
        PFaCon1.Header.VisiblePosition = 6
        PFaCon1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(335, 21)
        PFaCon1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(335, 29)
        PFaCon1.RowLayoutColumnInfo.OriginX = 4
        PFaCon1.RowLayoutColumnInfo.OriginY = 0
        PFaCon1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(301, 0)
        PFaCon1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(199, 27)
        PFaCon1.RowLayoutColumnInfo.SpanX = 2
        PFaCon1.RowLayoutColumnInfo.SpanY = 2
        PFaCon1.Width = 51
        PFaSer1.DefaultCellValue = "F"
        PFaSer1.Header.VisiblePosition = 9
        PFaSer1.Hidden = True
        PFaSer1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaSer1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaSer1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(119, 19)
        PFaSer1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(119, 27)
        PFaAno1.Header.VisiblePosition = 10
        PFaAno1.Hidden = True
        PFaAno1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaAno1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaAno1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(119, 19)
        PFaAno1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(119, 27)
        FacUnd1.Header.VisiblePosition = 11
        FacUnd1.Hidden = True
        FacUnd1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        FacUnd1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        FacUnd1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 19)
        FacUnd1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(96, 27)
        Piezas1.Header.VisiblePosition = 12
        Piezas1.Hidden = True
        Piezas1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        Piezas1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        Piezas1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 19)
        Piezas1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(96, 27)
        Importe.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Importe.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance17.TextHAlignAsString = "Right"
        Importe.CellAppearance = Appearance17
        Importe.DefaultCellValue = "0"
        Importe.Format = "N2"
        Importe.Header.VisiblePosition = 13
        Importe.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(97, 21)
        Importe.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(97, 29)
        Importe.RowLayoutColumnInfo.OriginX = 12
        Importe.RowLayoutColumnInfo.OriginY = 0
        Importe.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(87, 19)
        Importe.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(78, 27)
        Importe.RowLayoutColumnInfo.SpanX = 2
        Importe.RowLayoutColumnInfo.SpanY = 2
        Importe.Width = 81
        PFaALB.Header.VisiblePosition = 14
        PFaALB.Hidden = True
        PFaALB.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaALB.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaALB.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(76, 19)
        PFaALB.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(76, 27)
        PFaASE.Header.VisiblePosition = 15
        PFaASE.Hidden = True
        PFaASE.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaASE.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaASE.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(119, 19)
        PFaASE.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(119, 27)
        PFaAAN.Header.VisiblePosition = 16
        PFaAAN.Hidden = True
        PFaAAN.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PFaAAN.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PFaAAN.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(119, 19)
        PFaAAN.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(119, 27)
        PED.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance18.TextHAlignAsString = "Right"
        PED.CellAppearance = Appearance18
        PED.Header.Caption = "Albarán"
        PED.Header.VisiblePosition = 17
        PED.Hidden = True
        PED.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        PED.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        PED.RowLayoutColumnInfo.OriginX = 0
        PED.RowLayoutColumnInfo.OriginY = 0
        PED.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(72, 19)
        PED.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(72, 27)
        PED.RowLayoutColumnInfo.SpanX = 2
        PED.RowLayoutColumnInfo.SpanY = 2
        FamMat1.DefaultCellValue = ""
        FamMat1.Header.Caption = "Familia"
        FamMat1.Header.VisiblePosition = 19
        FamMat1.Hidden = True
        FamMat1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        FamMat1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        FamMat1.RowLayoutColumnInfo.OriginX = 6
        FamMat1.RowLayoutColumnInfo.OriginY = 0
        FamMat1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(111, 19)
        FamMat1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(70, 27)
        FamMat1.RowLayoutColumnInfo.SpanX = 2
        FamMat1.RowLayoutColumnInfo.SpanY = 2
        ImpIva1.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        ImpIva1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance19.TextHAlignAsString = "Right"
        ImpIva1.CellAppearance = Appearance19
        ImpIva1.DataType = GetType(Double)
        ImpIva1.DefaultCellValue = 0
        ImpIva1.Format = "N2"
        ImpIva1.Header.Caption = "IVA"
        ImpIva1.Header.VisiblePosition = 18
        ImpIva1.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(70, 21)
        ImpIva1.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(70, 29)
        ImpIva1.RowLayoutColumnInfo.OriginX = 14
        ImpIva1.RowLayoutColumnInfo.OriginY = 0
        ImpIva1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(62, 19)
        ImpIva1.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(40, 27)
        ImpIva1.RowLayoutColumnInfo.SpanX = 2
        ImpIva1.RowLayoutColumnInfo.SpanY = 2
        ImpIva1.Width = 73
        total.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance20.TextHAlignAsString = "Right"
        total.CellAppearance = Appearance20
        total.DataType = GetType(Double)
        total.DefaultCellValue = 0
        total.Format = "N2"
        total.Header.Caption = "Total"
        total.Header.VisiblePosition = 20
        total.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(105, 21)
        total.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(105, 29)
        total.RowLayoutColumnInfo.OriginX = 16
        total.RowLayoutColumnInfo.OriginY = 0
        total.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(94, 19)
        total.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(73, 27)
        total.RowLayoutColumnInfo.SpanX = 2
        total.RowLayoutColumnInfo.SpanY = 2
        total.Width = 81
        Btn.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance21.BackColor = System.Drawing.Color.Teal
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.Cursor = System.Windows.Forms.Cursors.Hand
        Btn.CellAppearance = Appearance21
        Appearance22.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance22.Image = resources.GetObject("Appearance60.Image")
        Appearance22.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance22.ImageVAlign = Infragistics.Win.VAlign.Middle
        Btn.CellButtonAppearance = Appearance22
        Appearance23.ImageHAlign = Infragistics.Win.HAlign.Center
        Btn.Header.Appearance = Appearance23
        Btn.Header.Caption = ""
        Btn.Header.VisiblePosition = 22
        Btn.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(39, 21)
        Btn.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(39, 29)
        Btn.RowLayoutColumnInfo.OriginX = 2
        Btn.RowLayoutColumnInfo.OriginY = 0
        Btn.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(34, 0)
        Btn.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(35, 29)
        Btn.RowLayoutColumnInfo.SpanX = 2
        Btn.RowLayoutColumnInfo.SpanY = 2
        Btn.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Btndel.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance24.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance24.Image = resources.GetObject("Appearance62.Image")
        Appearance24.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance24.ImageVAlign = Infragistics.Win.VAlign.Middle
        Btndel.CellButtonAppearance = Appearance24
        Btndel.Header.Caption = ""
        Btndel.Header.VisiblePosition = 23
        Btndel.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(42, 21)
        Btndel.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(42, 29)
        Btndel.RowLayoutColumnInfo.OriginX = 18
        Btndel.RowLayoutColumnInfo.OriginY = 0
        Btndel.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(36, 0)
        Btndel.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(37, 29)
        Btndel.RowLayoutColumnInfo.SpanX = 2
        Btndel.RowLayoutColumnInfo.SpanY = 2
        Btndel.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridBand2.Columns.AddRange(New Object() {Id2, PFaNum1, PFaRef1, PFaCod1, PFaUnd1, PFaCos1, PFaBen1, PFaDto1, PFaVen1, PFaCon1, PFaSer1, PFaAno1, FacUnd1, Piezas1, Importe, PFaALB, PFaASE, PFaAAN, PED, FamMat1, ImpIva1, total, Btn, Btndel})
        UltraGridBand2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnBottom
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance25.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridBand2.Override.HeaderAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridBand2.Override.RowSelectorAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        UltraGridBand2.Override.RowSelectorHeaderAppearance = Appearance27
        UltraGridBand2.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        UltraGridBand2.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand2.UseRowLayout = True
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance28.BackColor = System.Drawing.Color.Silver
        Appearance28.BackColor2 = System.Drawing.Color.LightGray
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance28
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance29
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.GroupByBox.Prompt = "Arrastra aquí las cabeceras de las columnas para agrupar datos"
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance30.BackColor2 = System.Drawing.SystemColors.Control
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance30
        Me.UltraGrid1.DisplayLayout.InterBandSpacing = 20
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.SystemColors.Highlight
        Appearance32.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance32
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnBottom
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance33
        Appearance34.BorderColor = System.Drawing.Color.Silver
        Appearance34.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance34
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance35.BackColor = System.Drawing.SystemColors.Control
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance35
        Appearance36.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance37
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorWidth = 25
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(0, 81)
        Me.UltraGrid1.Margin = New System.Windows.Forms.Padding(0)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(1028, 559)
        Me.UltraGrid1.TabIndex = 0
        Me.UltraGrid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        Me.UltraGrid1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'DsfacturaslavBindingSource
        '
        Me.DsfacturaslavBindingSource.DataSource = GetType(ClassDatos.Dsfacturaslav)
        Me.DsfacturaslavBindingSource.Position = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Controls.Add(Me.UltraCombo1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TxtNUmfac)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1028, 81)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "FILTROS"
        '
        'UltraCombo1
        '
        Me.UltraCombo1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.UltraCombo1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraCombo1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraCombo1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.UltraCombo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraCombo1.Location = New System.Drawing.Point(297, 38)
        Me.UltraCombo1.Name = "UltraCombo1"
        Me.UltraCombo1.Size = New System.Drawing.Size(209, 23)
        Me.UltraCombo1.TabIndex = 16
        Me.UltraCombo1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(60, 38)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(121, 23)
        Me.DateTimePicker1.TabIndex = 15
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(685, 38)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 23)
        Me.Button4.TabIndex = 13
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(507, 38)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 23)
        Me.Button3.TabIndex = 12
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(182, 38)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(808, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 35)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "CONSULTA COMBINADA"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TxtNUmfac
        '
        Me.TxtNUmfac.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNUmfac.Location = New System.Drawing.Point(612, 38)
        Me.TxtNUmfac.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtNUmfac.Name = "TxtNUmfac"
        Me.TxtNUmfac.Size = New System.Drawing.Size(72, 23)
        Me.TxtNUmfac.TabIndex = 9
        Me.TxtNUmfac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(609, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Nº Factura"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(294, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Cliente"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(58, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Desde Fecha"
        '
        'UltraDataSource1
        '
        UltraDataColumn1.DataType = GetType(Integer)
        UltraDataColumn2.DataType = GetType(Integer)
        UltraDataColumn5.DataType = GetType(Double)
        UltraDataColumn6.DataType = GetType(Double)
        UltraDataColumn7.DataType = GetType(Double)
        UltraDataColumn8.DataType = GetType(Double)
        UltraDataColumn9.DataType = GetType(Double)
        det_fac_fk.Columns.AddRange(New Object() {UltraDataColumn1, UltraDataColumn2, UltraDataColumn3, UltraDataColumn4, UltraDataColumn5, UltraDataColumn6, UltraDataColumn7, UltraDataColumn8, UltraDataColumn9, UltraDataColumn10})
        Me.UltraDataSource1.Band.ChildBands.AddRange(New Object() {det_fac_fk})
        UltraDataColumn11.DataType = GetType(Integer)
        UltraDataColumn12.DataType = GetType(Integer)
        UltraDataColumn13.DataType = GetType(Integer)
        UltraDataColumn14.DataType = GetType(Date)
        UltraDataColumn15.DataType = GetType(Integer)
        UltraDataColumn16.DataType = GetType(Double)
        UltraDataColumn17.DataType = GetType(Double)
        Me.UltraDataSource1.Band.Columns.AddRange(New Object() {UltraDataColumn11, UltraDataColumn12, UltraDataColumn13, UltraDataColumn14, UltraDataColumn15, UltraDataColumn16, UltraDataColumn17})
        Me.UltraDataSource1.Band.Key = "facturaslav"
        '
        'UltraGridPrintDocument1
        '
        Me.UltraGridPrintDocument1.SaveSettings = True
        Me.UltraGridPrintDocument1.SettingsKey = "FrmFacturas.UltraGridPrintDocument1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Eliminar"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'GuardarToolStripButton
        '
        Me.GuardarToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GuardarToolStripButton.Image = CType(resources.GetObject("GuardarToolStripButton.Image"), System.Drawing.Image)
        Me.GuardarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GuardarToolStripButton.Name = "GuardarToolStripButton"
        Me.GuardarToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.GuardarToolStripButton.Text = "&Guardar"
        '
        'AbrirToolStripButton
        '
        Me.AbrirToolStripButton.Image = CType(resources.GetObject("AbrirToolStripButton.Image"), System.Drawing.Image)
        Me.AbrirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AbrirToolStripButton.Name = "AbrirToolStripButton"
        Me.AbrirToolStripButton.Size = New System.Drawing.Size(73, 22)
        Me.AbrirToolStripButton.Text = "&Consultar"
        '
        'ImprimirToolStripButton
        '
        Me.ImprimirToolStripButton.Image = CType(resources.GetObject("ImprimirToolStripButton.Image"), System.Drawing.Image)
        Me.ImprimirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimirToolStripButton.Name = "ImprimirToolStripButton"
        Me.ImprimirToolStripButton.Size = New System.Drawing.Size(65, 22)
        Me.ImprimirToolStripButton.Text = "&Imprimir"
        '
        'BuscarToolStripButton1
        '
        Me.BuscarToolStripButton1.Image = CType(resources.GetObject("BuscarToolStripButton1.Image"), System.Drawing.Image)
        Me.BuscarToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BuscarToolStripButton1.Name = "BuscarToolStripButton1"
        Me.BuscarToolStripButton1.Size = New System.Drawing.Size(59, 22)
        Me.BuscarToolStripButton1.Text = "&Buscar"
        Me.BuscarToolStripButton1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmFacturasLav
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 700)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmFacturasLav"
        Me.Text = "Facturas cliente"
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsfacturaslavBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGridPrintDocument1, System.Configuration.IPersistComponentSettings).LoadComponentSettings()
        Me.ResumeLayout(False)
    End Sub

End Class
