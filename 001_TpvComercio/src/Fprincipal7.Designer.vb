Partial Class Fprincipal7
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fprincipal7))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("productosticket", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PtkNum")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PtkCaj")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PtkPro", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PtkCan")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PtkPre")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PtkDto")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PtkDes")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PtkIva", 0)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraDataColumn1 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PtkNum")
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PtkCaj")
        Dim UltraDataColumn3 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PtkPro")
        Dim UltraDataColumn4 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PtkCan")
        Dim UltraDataColumn5 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PtkPre")
        Dim UltraDataColumn6 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PtkDto")
        Dim UltraDataColumn7 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Importe")
        Dim UltraDataColumn8 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PtkDes")
        Dim UltraDataColumn9 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Id")
        Me.PnCtr = New System.Windows.Forms.Panel
        Me.PnCtrCtr = New System.Windows.Forms.Panel
        Me.PnProductos = New System.Windows.Forms.Panel
        Me.PnImgArticulos = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.LBP13 = New System.Windows.Forms.Label
        Me.LBP12 = New System.Windows.Forms.Label
        Me.LBP11 = New System.Windows.Forms.Label
        Me.LBP10 = New System.Windows.Forms.Label
        Me.LBP9 = New System.Windows.Forms.Label
        Me.LBP8 = New System.Windows.Forms.Label
        Me.LBP7 = New System.Windows.Forms.Label
        Me.LBP6 = New System.Windows.Forms.Label
        Me.LBP5 = New System.Windows.Forms.Label
        Me.LBP4 = New System.Windows.Forms.Label
        Me.LBP3 = New System.Windows.Forms.Label
        Me.LBP2 = New System.Windows.Forms.Label
        Me.PBPsig = New System.Windows.Forms.PictureBox
        Me.LBP1 = New System.Windows.Forms.Label
        Me.BtnProd1 = New System.Windows.Forms.Button
        Me.BtnProd2 = New System.Windows.Forms.Button
        Me.BtnProd3 = New System.Windows.Forms.Button
        Me.BtnProd4 = New System.Windows.Forms.Button
        Me.BtnProd5 = New System.Windows.Forms.Button
        Me.BtnProd6 = New System.Windows.Forms.Button
        Me.BtnProd7 = New System.Windows.Forms.Button
        Me.BtnProd8 = New System.Windows.Forms.Button
        Me.BtnProd9 = New System.Windows.Forms.Button
        Me.BtnProd10 = New System.Windows.Forms.Button
        Me.BtnProd11 = New System.Windows.Forms.Button
        Me.BtnProd12 = New System.Windows.Forms.Button
        Me.BtnProd13 = New System.Windows.Forms.Button
        Me.PBPant = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PnCabArticulos = New System.Windows.Forms.Panel
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.PnFamilias = New System.Windows.Forms.Panel
        Me.Pnizqfam = New System.Windows.Forms.Panel
        Me.PnImgFamilias = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.TblArticulos = New System.Windows.Forms.TableLayoutPanel
        Me.LB6 = New System.Windows.Forms.Label
        Me.LB5 = New System.Windows.Forms.Label
        Me.LB2 = New System.Windows.Forms.Label
        Me.LB4 = New System.Windows.Forms.Label
        Me.LB3 = New System.Windows.Forms.Label
        Me.LB1 = New System.Windows.Forms.Label
        Me.LB0 = New System.Windows.Forms.Label
        Me.btnfam1 = New System.Windows.Forms.Button
        Me.btnfam2 = New System.Windows.Forms.Button
        Me.btnfam3 = New System.Windows.Forms.Button
        Me.btnfam4 = New System.Windows.Forms.Button
        Me.btnfam5 = New System.Windows.Forms.Button
        Me.btnfam6 = New System.Windows.Forms.Button
        Me.btnfam7 = New System.Windows.Forms.Button
        Me.PBflechaant = New System.Windows.Forms.PictureBox
        Me.PBflechasig = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.PncabFamilias = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.PnCtrSup = New System.Windows.Forms.Panel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraDataSource1 = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtNumTicket = New System.Windows.Forms.Label
        Me.LbMesas = New System.Windows.Forms.Label
        Me.TxtNumMesa = New System.Windows.Forms.Label
        Me.TxtNumCaja = New System.Windows.Forms.Label
        Me.TxtFecha = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtTotal = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.BtnAbrirCajon = New System.Windows.Forms.Button
        Me.BtnCerrarCaja = New System.Windows.Forms.Button
        Me.BtnRetirarCambio = New System.Windows.Forms.Button
        Me.Btncambio = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Num2 = New System.Windows.Forms.Button
        Me.Num1 = New System.Windows.Forms.Button
        Me.Num3 = New System.Windows.Forms.Button
        Me.Num4 = New System.Windows.Forms.Button
        Me.Num5 = New System.Windows.Forms.Button
        Me.Num6 = New System.Windows.Forms.Button
        Me.Num9 = New System.Windows.Forms.Button
        Me.Num8 = New System.Windows.Forms.Button
        Me.Num7 = New System.Windows.Forms.Button
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.BtnCobrar = New System.Windows.Forms.Button
        Me.BtnNuevo = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.ProductosticketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.PnCtr.SuspendLayout()
        Me.PnCtrCtr.SuspendLayout()
        Me.PnProductos.SuspendLayout()
        Me.PnImgArticulos.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PBPsig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBPant, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnCabArticulos.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.PnFamilias.SuspendLayout()
        Me.Pnizqfam.SuspendLayout()
        Me.PnImgFamilias.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TblArticulos.SuspendLayout()
        CType(Me.PBflechaant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBflechasig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PncabFamilias.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PnCtrSup.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.ProductosticketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnCtr
        '
        Me.PnCtr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PnCtr.Controls.Add(Me.PnCtrCtr)
        Me.PnCtr.Controls.Add(Me.PnCtrSup)
        Me.PnCtr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnCtr.Location = New System.Drawing.Point(0, 0)
        Me.PnCtr.Name = "PnCtr"
        Me.PnCtr.Size = New System.Drawing.Size(1028, 677)
        Me.PnCtr.TabIndex = 6
        '
        'PnCtrCtr
        '
        Me.PnCtrCtr.BackColor = System.Drawing.Color.White
        Me.PnCtrCtr.Controls.Add(Me.PnProductos)
        Me.PnCtrCtr.Controls.Add(Me.PnFamilias)
        Me.PnCtrCtr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnCtrCtr.Location = New System.Drawing.Point(0, 393)
        Me.PnCtrCtr.Name = "PnCtrCtr"
        Me.PnCtrCtr.Size = New System.Drawing.Size(1028, 284)
        Me.PnCtrCtr.TabIndex = 2
        '
        'PnProductos
        '
        Me.PnProductos.BackColor = System.Drawing.Color.White
        Me.PnProductos.Controls.Add(Me.PnImgArticulos)
        Me.PnProductos.Controls.Add(Me.PnCabArticulos)
        Me.PnProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnProductos.Location = New System.Drawing.Point(420, 0)
        Me.PnProductos.Margin = New System.Windows.Forms.Padding(0)
        Me.PnProductos.Name = "PnProductos"
        Me.PnProductos.Size = New System.Drawing.Size(608, 284)
        Me.PnProductos.TabIndex = 3
        '
        'PnImgArticulos
        '
        Me.PnImgArticulos.BackColor = System.Drawing.Color.White
        Me.PnImgArticulos.Controls.Add(Me.TableLayoutPanel2)
        Me.PnImgArticulos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnImgArticulos.Location = New System.Drawing.Point(0, 20)
        Me.PnImgArticulos.Name = "PnImgArticulos"
        Me.PnImgArticulos.Size = New System.Drawing.Size(608, 264)
        Me.PnImgArticulos.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LBP13, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP12, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP11, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP10, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP9, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP8, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP7, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP6, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP5, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP4, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP3, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PBPsig, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.LBP1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd6, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd7, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd8, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd9, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd10, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd11, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd12, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProd13, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PBPant, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 4, 5)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(608, 264)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'LBP13
        '
        Me.LBP13.AutoSize = True
        Me.LBP13.BackColor = System.Drawing.Color.White
        Me.LBP13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP13.ForeColor = System.Drawing.Color.Black
        Me.LBP13.Location = New System.Drawing.Point(243, 238)
        Me.LBP13.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP13.Name = "LBP13"
        Me.LBP13.Size = New System.Drawing.Size(120, 25)
        Me.LBP13.TabIndex = 40
        Me.LBP13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP12
        '
        Me.LBP12.AutoSize = True
        Me.LBP12.BackColor = System.Drawing.Color.White
        Me.LBP12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP12.ForeColor = System.Drawing.Color.Black
        Me.LBP12.Location = New System.Drawing.Point(122, 238)
        Me.LBP12.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP12.Name = "LBP12"
        Me.LBP12.Size = New System.Drawing.Size(120, 25)
        Me.LBP12.TabIndex = 39
        Me.LBP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP11
        '
        Me.LBP11.AutoSize = True
        Me.LBP11.BackColor = System.Drawing.Color.White
        Me.LBP11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP11.ForeColor = System.Drawing.Color.Black
        Me.LBP11.Location = New System.Drawing.Point(1, 238)
        Me.LBP11.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP11.Name = "LBP11"
        Me.LBP11.Size = New System.Drawing.Size(120, 25)
        Me.LBP11.TabIndex = 38
        Me.LBP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP10
        '
        Me.LBP10.AutoSize = True
        Me.LBP10.BackColor = System.Drawing.Color.White
        Me.LBP10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP10.ForeColor = System.Drawing.Color.Black
        Me.LBP10.Location = New System.Drawing.Point(485, 152)
        Me.LBP10.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP10.Name = "LBP10"
        Me.LBP10.Size = New System.Drawing.Size(122, 20)
        Me.LBP10.TabIndex = 37
        Me.LBP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP9
        '
        Me.LBP9.AutoSize = True
        Me.LBP9.BackColor = System.Drawing.Color.White
        Me.LBP9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP9.ForeColor = System.Drawing.Color.Black
        Me.LBP9.Location = New System.Drawing.Point(364, 152)
        Me.LBP9.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP9.Name = "LBP9"
        Me.LBP9.Size = New System.Drawing.Size(120, 20)
        Me.LBP9.TabIndex = 36
        Me.LBP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP8
        '
        Me.LBP8.AutoSize = True
        Me.LBP8.BackColor = System.Drawing.Color.White
        Me.LBP8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP8.ForeColor = System.Drawing.Color.Black
        Me.LBP8.Location = New System.Drawing.Point(243, 152)
        Me.LBP8.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP8.Name = "LBP8"
        Me.LBP8.Size = New System.Drawing.Size(120, 20)
        Me.LBP8.TabIndex = 35
        Me.LBP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP7
        '
        Me.LBP7.AutoSize = True
        Me.LBP7.BackColor = System.Drawing.Color.White
        Me.LBP7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP7.ForeColor = System.Drawing.Color.Black
        Me.LBP7.Location = New System.Drawing.Point(122, 152)
        Me.LBP7.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP7.Name = "LBP7"
        Me.LBP7.Size = New System.Drawing.Size(120, 20)
        Me.LBP7.TabIndex = 34
        Me.LBP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP6
        '
        Me.LBP6.AutoSize = True
        Me.LBP6.BackColor = System.Drawing.Color.White
        Me.LBP6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP6.ForeColor = System.Drawing.Color.Black
        Me.LBP6.Location = New System.Drawing.Point(1, 152)
        Me.LBP6.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP6.Name = "LBP6"
        Me.LBP6.Size = New System.Drawing.Size(120, 20)
        Me.LBP6.TabIndex = 33
        Me.LBP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP5
        '
        Me.LBP5.AutoSize = True
        Me.LBP5.BackColor = System.Drawing.Color.White
        Me.LBP5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP5.ForeColor = System.Drawing.Color.Black
        Me.LBP5.Location = New System.Drawing.Point(485, 66)
        Me.LBP5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP5.Name = "LBP5"
        Me.LBP5.Size = New System.Drawing.Size(122, 20)
        Me.LBP5.TabIndex = 32
        Me.LBP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP4
        '
        Me.LBP4.AutoSize = True
        Me.LBP4.BackColor = System.Drawing.Color.White
        Me.LBP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP4.ForeColor = System.Drawing.Color.Black
        Me.LBP4.Location = New System.Drawing.Point(364, 66)
        Me.LBP4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP4.Name = "LBP4"
        Me.LBP4.Size = New System.Drawing.Size(120, 20)
        Me.LBP4.TabIndex = 31
        Me.LBP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP3
        '
        Me.LBP3.AutoSize = True
        Me.LBP3.BackColor = System.Drawing.Color.White
        Me.LBP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP3.ForeColor = System.Drawing.Color.Black
        Me.LBP3.Location = New System.Drawing.Point(243, 66)
        Me.LBP3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP3.Name = "LBP3"
        Me.LBP3.Size = New System.Drawing.Size(120, 20)
        Me.LBP3.TabIndex = 30
        Me.LBP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBP2
        '
        Me.LBP2.AutoSize = True
        Me.LBP2.BackColor = System.Drawing.Color.White
        Me.LBP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP2.ForeColor = System.Drawing.Color.Black
        Me.LBP2.Location = New System.Drawing.Point(122, 66)
        Me.LBP2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP2.Name = "LBP2"
        Me.LBP2.Size = New System.Drawing.Size(120, 20)
        Me.LBP2.TabIndex = 29
        Me.LBP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBPsig
        '
        Me.PBPsig.BackColor = System.Drawing.Color.White
        Me.PBPsig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBPsig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBPsig.Location = New System.Drawing.Point(485, 173)
        Me.PBPsig.Margin = New System.Windows.Forms.Padding(0)
        Me.PBPsig.Name = "PBPsig"
        Me.PBPsig.Padding = New System.Windows.Forms.Padding(1)
        Me.PBPsig.Size = New System.Drawing.Size(122, 64)
        Me.PBPsig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPsig.TabIndex = 23
        Me.PBPsig.TabStop = False
        '
        'LBP1
        '
        Me.LBP1.AutoSize = True
        Me.LBP1.BackColor = System.Drawing.Color.White
        Me.LBP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBP1.ForeColor = System.Drawing.Color.Black
        Me.LBP1.Location = New System.Drawing.Point(1, 66)
        Me.LBP1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBP1.Name = "LBP1"
        Me.LBP1.Size = New System.Drawing.Size(120, 20)
        Me.LBP1.TabIndex = 8
        Me.LBP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnProd1
        '
        Me.BtnProd1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd1.FlatAppearance.BorderSize = 0
        Me.BtnProd1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd1.Location = New System.Drawing.Point(1, 1)
        Me.BtnProd1.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd1.Name = "BtnProd1"
        Me.BtnProd1.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd1.TabIndex = 43
        Me.BtnProd1.Text = "Button2"
        Me.BtnProd1.UseVisualStyleBackColor = False
        '
        'BtnProd2
        '
        Me.BtnProd2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd2.FlatAppearance.BorderSize = 0
        Me.BtnProd2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd2.Location = New System.Drawing.Point(122, 1)
        Me.BtnProd2.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd2.Name = "BtnProd2"
        Me.BtnProd2.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd2.TabIndex = 44
        Me.BtnProd2.Text = "Button3"
        Me.BtnProd2.UseVisualStyleBackColor = False
        '
        'BtnProd3
        '
        Me.BtnProd3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd3.FlatAppearance.BorderSize = 0
        Me.BtnProd3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd3.Location = New System.Drawing.Point(243, 1)
        Me.BtnProd3.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd3.Name = "BtnProd3"
        Me.BtnProd3.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd3.TabIndex = 45
        Me.BtnProd3.Text = "Button4"
        Me.BtnProd3.UseVisualStyleBackColor = False
        '
        'BtnProd4
        '
        Me.BtnProd4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd4.FlatAppearance.BorderSize = 0
        Me.BtnProd4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd4.Location = New System.Drawing.Point(364, 1)
        Me.BtnProd4.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd4.Name = "BtnProd4"
        Me.BtnProd4.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd4.TabIndex = 46
        Me.BtnProd4.Text = "Button5"
        Me.BtnProd4.UseVisualStyleBackColor = False
        '
        'BtnProd5
        '
        Me.BtnProd5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd5.FlatAppearance.BorderSize = 0
        Me.BtnProd5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd5.Location = New System.Drawing.Point(485, 1)
        Me.BtnProd5.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd5.Name = "BtnProd5"
        Me.BtnProd5.Size = New System.Drawing.Size(122, 64)
        Me.BtnProd5.TabIndex = 47
        Me.BtnProd5.Text = "Button6"
        Me.BtnProd5.UseVisualStyleBackColor = False
        '
        'BtnProd6
        '
        Me.BtnProd6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd6.FlatAppearance.BorderSize = 0
        Me.BtnProd6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd6.Location = New System.Drawing.Point(1, 87)
        Me.BtnProd6.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd6.Name = "BtnProd6"
        Me.BtnProd6.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd6.TabIndex = 48
        Me.BtnProd6.Text = "Button7"
        Me.BtnProd6.UseVisualStyleBackColor = False
        '
        'BtnProd7
        '
        Me.BtnProd7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd7.FlatAppearance.BorderSize = 0
        Me.BtnProd7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd7.Location = New System.Drawing.Point(122, 87)
        Me.BtnProd7.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd7.Name = "BtnProd7"
        Me.BtnProd7.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd7.TabIndex = 49
        Me.BtnProd7.Text = "Button8"
        Me.BtnProd7.UseVisualStyleBackColor = False
        '
        'BtnProd8
        '
        Me.BtnProd8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd8.FlatAppearance.BorderSize = 0
        Me.BtnProd8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd8.Location = New System.Drawing.Point(243, 87)
        Me.BtnProd8.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd8.Name = "BtnProd8"
        Me.BtnProd8.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd8.TabIndex = 50
        Me.BtnProd8.Text = "Button9"
        Me.BtnProd8.UseVisualStyleBackColor = False
        '
        'BtnProd9
        '
        Me.BtnProd9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd9.FlatAppearance.BorderSize = 0
        Me.BtnProd9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd9.Location = New System.Drawing.Point(364, 87)
        Me.BtnProd9.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd9.Name = "BtnProd9"
        Me.BtnProd9.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd9.TabIndex = 51
        Me.BtnProd9.Text = "Button10"
        Me.BtnProd9.UseVisualStyleBackColor = False
        '
        'BtnProd10
        '
        Me.BtnProd10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd10.FlatAppearance.BorderSize = 0
        Me.BtnProd10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd10.Location = New System.Drawing.Point(485, 87)
        Me.BtnProd10.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd10.Name = "BtnProd10"
        Me.BtnProd10.Size = New System.Drawing.Size(122, 64)
        Me.BtnProd10.TabIndex = 52
        Me.BtnProd10.Text = "Button11"
        Me.BtnProd10.UseVisualStyleBackColor = False
        '
        'BtnProd11
        '
        Me.BtnProd11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd11.FlatAppearance.BorderSize = 0
        Me.BtnProd11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd11.Location = New System.Drawing.Point(1, 173)
        Me.BtnProd11.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd11.Name = "BtnProd11"
        Me.BtnProd11.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd11.TabIndex = 53
        Me.BtnProd11.Text = "Button12"
        Me.BtnProd11.UseVisualStyleBackColor = False
        '
        'BtnProd12
        '
        Me.BtnProd12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd12.FlatAppearance.BorderSize = 0
        Me.BtnProd12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd12.Location = New System.Drawing.Point(122, 173)
        Me.BtnProd12.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd12.Name = "BtnProd12"
        Me.BtnProd12.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd12.TabIndex = 54
        Me.BtnProd12.Text = "Button13"
        Me.BtnProd12.UseVisualStyleBackColor = False
        '
        'BtnProd13
        '
        Me.BtnProd13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnProd13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProd13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProd13.FlatAppearance.BorderSize = 0
        Me.BtnProd13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BtnProd13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProd13.Location = New System.Drawing.Point(243, 173)
        Me.BtnProd13.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnProd13.Name = "BtnProd13"
        Me.BtnProd13.Size = New System.Drawing.Size(120, 64)
        Me.BtnProd13.TabIndex = 55
        Me.BtnProd13.Text = "Button14"
        Me.BtnProd13.UseVisualStyleBackColor = False
        '
        'PBPant
        '
        Me.PBPant.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBPant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBPant.Location = New System.Drawing.Point(364, 173)
        Me.PBPant.Margin = New System.Windows.Forms.Padding(0)
        Me.PBPant.Name = "PBPant"
        Me.PBPant.Size = New System.Drawing.Size(120, 64)
        Me.PBPant.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPant.TabIndex = 56
        Me.PBPant.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(367, 238)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 25)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "PAG ANT"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(488, 238)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(116, 25)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "PAG SIG"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnCabArticulos
        '
        Me.PnCabArticulos.BackColor = System.Drawing.Color.White
        Me.PnCabArticulos.Controls.Add(Me.TableLayoutPanel5)
        Me.PnCabArticulos.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnCabArticulos.ForeColor = System.Drawing.Color.White
        Me.PnCabArticulos.Location = New System.Drawing.Point(0, 0)
        Me.PnCabArticulos.Margin = New System.Windows.Forms.Padding(0)
        Me.PnCabArticulos.Name = "PnCabArticulos"
        Me.PnCabArticulos.Size = New System.Drawing.Size(608, 20)
        Me.PnCabArticulos.TabIndex = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(608, 20)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Lavender
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(608, 20)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "PRODUCTOS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnFamilias
        '
        Me.PnFamilias.BackColor = System.Drawing.Color.White
        Me.PnFamilias.Controls.Add(Me.Pnizqfam)
        Me.PnFamilias.Controls.Add(Me.PncabFamilias)
        Me.PnFamilias.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnFamilias.Location = New System.Drawing.Point(0, 0)
        Me.PnFamilias.Name = "PnFamilias"
        Me.PnFamilias.Size = New System.Drawing.Size(420, 284)
        Me.PnFamilias.TabIndex = 2
        '
        'Pnizqfam
        '
        Me.Pnizqfam.BackColor = System.Drawing.Color.White
        Me.Pnizqfam.Controls.Add(Me.PnImgFamilias)
        Me.Pnizqfam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnizqfam.Location = New System.Drawing.Point(0, 20)
        Me.Pnizqfam.Name = "Pnizqfam"
        Me.Pnizqfam.Size = New System.Drawing.Size(420, 264)
        Me.Pnizqfam.TabIndex = 2
        '
        'PnImgFamilias
        '
        Me.PnImgFamilias.BackColor = System.Drawing.Color.White
        Me.PnImgFamilias.Controls.Add(Me.Panel7)
        Me.PnImgFamilias.Controls.Add(Me.Panel10)
        Me.PnImgFamilias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnImgFamilias.Location = New System.Drawing.Point(0, 0)
        Me.PnImgFamilias.Margin = New System.Windows.Forms.Padding(0)
        Me.PnImgFamilias.Name = "PnImgFamilias"
        Me.PnImgFamilias.Size = New System.Drawing.Size(420, 264)
        Me.PnImgFamilias.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel7.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(410, 264)
        Me.Panel7.TabIndex = 3
        '
        'TblArticulos
        '
        Me.TblArticulos.BackColor = System.Drawing.Color.White
        Me.TblArticulos.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TblArticulos.ColumnCount = 3
        Me.TblArticulos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.TblArticulos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TblArticulos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TblArticulos.Controls.Add(Me.LB6, 0, 5)
        Me.TblArticulos.Controls.Add(Me.LB5, 2, 3)
        Me.TblArticulos.Controls.Add(Me.LB2, 2, 1)
        Me.TblArticulos.Controls.Add(Me.LB4, 1, 3)
        Me.TblArticulos.Controls.Add(Me.LB3, 0, 3)
        Me.TblArticulos.Controls.Add(Me.LB1, 1, 1)
        Me.TblArticulos.Controls.Add(Me.LB0, 0, 1)
        Me.TblArticulos.Controls.Add(Me.btnfam1, 0, 0)
        Me.TblArticulos.Controls.Add(Me.btnfam2, 1, 0)
        Me.TblArticulos.Controls.Add(Me.btnfam3, 2, 0)
        Me.TblArticulos.Controls.Add(Me.btnfam4, 0, 2)
        Me.TblArticulos.Controls.Add(Me.btnfam5, 1, 2)
        Me.TblArticulos.Controls.Add(Me.btnfam6, 2, 2)
        Me.TblArticulos.Controls.Add(Me.btnfam7, 0, 4)
        Me.TblArticulos.Controls.Add(Me.PBflechaant, 1, 4)
        Me.TblArticulos.Controls.Add(Me.PBflechasig, 2, 4)
        Me.TblArticulos.Controls.Add(Me.Label8, 1, 5)
        Me.TblArticulos.Controls.Add(Me.Label9, 2, 5)
        Me.TblArticulos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblArticulos.Location = New System.Drawing.Point(77, 0)
        Me.TblArticulos.Margin = New System.Windows.Forms.Padding(0)
        Me.TblArticulos.Name = "TblArticulos"
        Me.TblArticulos.RowCount = 6
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TblArticulos.Size = New System.Drawing.Size(333, 264)
        Me.TblArticulos.TabIndex = 1
        '
        'LB6
        '
        Me.LB6.AutoSize = True
        Me.LB6.BackColor = System.Drawing.Color.MintCream
        Me.LB6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB6.ForeColor = System.Drawing.Color.Red
        Me.LB6.Location = New System.Drawing.Point(1, 238)
        Me.LB6.Margin = New System.Windows.Forms.Padding(0)
        Me.LB6.Name = "LB6"
        Me.LB6.Size = New System.Drawing.Size(109, 25)
        Me.LB6.TabIndex = 45
        Me.LB6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB5
        '
        Me.LB5.AutoSize = True
        Me.LB5.BackColor = System.Drawing.Color.MintCream
        Me.LB5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB5.ForeColor = System.Drawing.Color.Red
        Me.LB5.Location = New System.Drawing.Point(221, 152)
        Me.LB5.Margin = New System.Windows.Forms.Padding(0)
        Me.LB5.Name = "LB5"
        Me.LB5.Size = New System.Drawing.Size(111, 20)
        Me.LB5.TabIndex = 21
        Me.LB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB2
        '
        Me.LB2.AutoSize = True
        Me.LB2.BackColor = System.Drawing.Color.MintCream
        Me.LB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB2.ForeColor = System.Drawing.Color.Red
        Me.LB2.Location = New System.Drawing.Point(221, 66)
        Me.LB2.Margin = New System.Windows.Forms.Padding(0)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(111, 20)
        Me.LB2.TabIndex = 17
        Me.LB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB4
        '
        Me.LB4.AutoSize = True
        Me.LB4.BackColor = System.Drawing.Color.MintCream
        Me.LB4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB4.ForeColor = System.Drawing.Color.Red
        Me.LB4.Location = New System.Drawing.Point(111, 152)
        Me.LB4.Margin = New System.Windows.Forms.Padding(0)
        Me.LB4.Name = "LB4"
        Me.LB4.Size = New System.Drawing.Size(109, 20)
        Me.LB4.TabIndex = 15
        Me.LB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB3
        '
        Me.LB3.AutoSize = True
        Me.LB3.BackColor = System.Drawing.Color.MintCream
        Me.LB3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB3.ForeColor = System.Drawing.Color.Red
        Me.LB3.Location = New System.Drawing.Point(1, 152)
        Me.LB3.Margin = New System.Windows.Forms.Padding(0)
        Me.LB3.Name = "LB3"
        Me.LB3.Size = New System.Drawing.Size(109, 20)
        Me.LB3.TabIndex = 14
        Me.LB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB1
        '
        Me.LB1.AutoSize = True
        Me.LB1.BackColor = System.Drawing.Color.MintCream
        Me.LB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1.ForeColor = System.Drawing.Color.Red
        Me.LB1.Location = New System.Drawing.Point(111, 66)
        Me.LB1.Margin = New System.Windows.Forms.Padding(0)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(109, 20)
        Me.LB1.TabIndex = 2
        Me.LB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB0
        '
        Me.LB0.AutoSize = True
        Me.LB0.BackColor = System.Drawing.Color.MintCream
        Me.LB0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB0.ForeColor = System.Drawing.Color.Red
        Me.LB0.Location = New System.Drawing.Point(1, 66)
        Me.LB0.Margin = New System.Windows.Forms.Padding(0)
        Me.LB0.Name = "LB0"
        Me.LB0.Size = New System.Drawing.Size(109, 20)
        Me.LB0.TabIndex = 1
        Me.LB0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnfam1
        '
        Me.btnfam1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam1.FlatAppearance.BorderSize = 0
        Me.btnfam1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnfam1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam1.ForeColor = System.Drawing.Color.Navy
        Me.btnfam1.Location = New System.Drawing.Point(1, 1)
        Me.btnfam1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam1.Name = "btnfam1"
        Me.btnfam1.Size = New System.Drawing.Size(109, 64)
        Me.btnfam1.TabIndex = 55
        Me.btnfam1.UseVisualStyleBackColor = False
        '
        'btnfam2
        '
        Me.btnfam2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam2.FlatAppearance.BorderSize = 0
        Me.btnfam2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnfam2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam2.ForeColor = System.Drawing.Color.Navy
        Me.btnfam2.Location = New System.Drawing.Point(111, 1)
        Me.btnfam2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam2.Name = "btnfam2"
        Me.btnfam2.Size = New System.Drawing.Size(109, 64)
        Me.btnfam2.TabIndex = 56
        Me.btnfam2.Text = "Button2"
        Me.btnfam2.UseVisualStyleBackColor = False
        '
        'btnfam3
        '
        Me.btnfam3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam3.FlatAppearance.BorderSize = 0
        Me.btnfam3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnfam3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam3.ForeColor = System.Drawing.Color.Navy
        Me.btnfam3.Location = New System.Drawing.Point(221, 1)
        Me.btnfam3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam3.Name = "btnfam3"
        Me.btnfam3.Size = New System.Drawing.Size(111, 64)
        Me.btnfam3.TabIndex = 57
        Me.btnfam3.Text = "Button3"
        Me.btnfam3.UseVisualStyleBackColor = False
        '
        'btnfam4
        '
        Me.btnfam4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam4.FlatAppearance.BorderSize = 0
        Me.btnfam4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnfam4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam4.ForeColor = System.Drawing.Color.Navy
        Me.btnfam4.Location = New System.Drawing.Point(1, 87)
        Me.btnfam4.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam4.Name = "btnfam4"
        Me.btnfam4.Size = New System.Drawing.Size(109, 64)
        Me.btnfam4.TabIndex = 58
        Me.btnfam4.Text = "Button4"
        Me.btnfam4.UseVisualStyleBackColor = False
        '
        'btnfam5
        '
        Me.btnfam5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam5.FlatAppearance.BorderSize = 0
        Me.btnfam5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnfam5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam5.ForeColor = System.Drawing.Color.Navy
        Me.btnfam5.Location = New System.Drawing.Point(111, 87)
        Me.btnfam5.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam5.Name = "btnfam5"
        Me.btnfam5.Size = New System.Drawing.Size(109, 64)
        Me.btnfam5.TabIndex = 59
        Me.btnfam5.Text = "Button5"
        Me.btnfam5.UseVisualStyleBackColor = False
        '
        'btnfam6
        '
        Me.btnfam6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam6.FlatAppearance.BorderSize = 0
        Me.btnfam6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnfam6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam6.ForeColor = System.Drawing.Color.Navy
        Me.btnfam6.Location = New System.Drawing.Point(221, 87)
        Me.btnfam6.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam6.Name = "btnfam6"
        Me.btnfam6.Size = New System.Drawing.Size(111, 64)
        Me.btnfam6.TabIndex = 60
        Me.btnfam6.Text = "Button6"
        Me.btnfam6.UseVisualStyleBackColor = False
        '
        'btnfam7
        '
        Me.btnfam7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam7.FlatAppearance.BorderSize = 0
        Me.btnfam7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnfam7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam7.ForeColor = System.Drawing.Color.Navy
        Me.btnfam7.Location = New System.Drawing.Point(1, 173)
        Me.btnfam7.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam7.Name = "btnfam7"
        Me.btnfam7.Size = New System.Drawing.Size(109, 64)
        Me.btnfam7.TabIndex = 61
        Me.btnfam7.Text = "Button7"
        Me.btnfam7.UseVisualStyleBackColor = False
        '
        'PBflechaant
        '
        Me.PBflechaant.BackColor = System.Drawing.Color.White
        Me.PBflechaant.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBflechaant.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBflechaant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBflechaant.Location = New System.Drawing.Point(111, 173)
        Me.PBflechaant.Margin = New System.Windows.Forms.Padding(0)
        Me.PBflechaant.Name = "PBflechaant"
        Me.PBflechaant.Size = New System.Drawing.Size(109, 64)
        Me.PBflechaant.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBflechaant.TabIndex = 68
        Me.PBflechaant.TabStop = False
        '
        'PBflechasig
        '
        Me.PBflechasig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBflechasig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBflechasig.Location = New System.Drawing.Point(221, 173)
        Me.PBflechasig.Margin = New System.Windows.Forms.Padding(0)
        Me.PBflechasig.Name = "PBflechasig"
        Me.PBflechasig.Size = New System.Drawing.Size(111, 64)
        Me.PBflechasig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBflechasig.TabIndex = 66
        Me.PBflechasig.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(114, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 25)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "PAG ANT"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(224, 238)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 25)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "PAG SIG"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Lavender
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.ForeColor = System.Drawing.Color.Red
        Me.Panel10.Location = New System.Drawing.Point(410, 0)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(10, 264)
        Me.Panel10.TabIndex = 2
        '
        'PncabFamilias
        '
        Me.PncabFamilias.BackColor = System.Drawing.Color.White
        Me.PncabFamilias.Controls.Add(Me.Panel9)
        Me.PncabFamilias.Controls.Add(Me.Panel8)
        Me.PncabFamilias.Dock = System.Windows.Forms.DockStyle.Top
        Me.PncabFamilias.ForeColor = System.Drawing.Color.Black
        Me.PncabFamilias.Location = New System.Drawing.Point(0, 0)
        Me.PncabFamilias.Name = "PncabFamilias"
        Me.PncabFamilias.Size = New System.Drawing.Size(420, 20)
        Me.PncabFamilias.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel9.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.ForeColor = System.Drawing.Color.White
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(410, 20)
        Me.Panel9.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(410, 20)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(410, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "FAMILIAS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Lavender
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(410, 0)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(10, 20)
        Me.Panel8.TabIndex = 1
        '
        'PnCtrSup
        '
        Me.PnCtrSup.BackColor = System.Drawing.Color.White
        Me.PnCtrSup.Controls.Add(Me.TableLayoutPanel3)
        Me.PnCtrSup.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnCtrSup.Location = New System.Drawing.Point(0, 0)
        Me.PnCtrSup.Name = "PnCtrSup"
        Me.PnCtrSup.Size = New System.Drawing.Size(1028, 393)
        Me.PnCtrSup.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.25623!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.969855!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.969855!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.969855!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.94473!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.94473!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.94473!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel10, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.UltraGrid1, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel8, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnSalir, 6, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Button9, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Button2, 5, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Button8, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnAbrirCajon, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnCerrarCaja, 6, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnRetirarCambio, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Btncambio, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Button7, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button6, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button1, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button23, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Num2, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Num1, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Num3, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Num4, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Num5, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Num6, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Num9, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Num8, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Num7, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Button13, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Button14, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Button15, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button3, 1, 5)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1028, 393)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.Controls.Add(Me.Button11, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Button12, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Button10, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Button20, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Button19, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Button18, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 294)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel3.SetRowSpan(Me.TableLayoutPanel10, 2)
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(506, 99)
        Me.TableLayoutPanel10.TabIndex = 15
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Gray
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(2, 51)
        Me.Button11.Margin = New System.Windows.Forms.Padding(2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(164, 46)
        Me.Button11.TabIndex = 27
        Me.Button11.Text = "Borrar Artículo"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Gray
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(170, 51)
        Me.Button12.Margin = New System.Windows.Forms.Padding(2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(164, 46)
        Me.Button12.TabIndex = 26
        Me.Button12.Text = "Artículo Manual"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Gray
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(338, 51)
        Me.Button10.Margin = New System.Windows.Forms.Padding(2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(166, 46)
        Me.Button10.TabIndex = 25
        Me.Button10.Text = "Buscar Artículo"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.Location = New System.Drawing.Point(338, 2)
        Me.Button20.Margin = New System.Windows.Forms.Padding(2)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(166, 45)
        Me.Button20.TabIndex = 24
        Me.Button20.Text = "Recuperar Venta"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.Location = New System.Drawing.Point(170, 2)
        Me.Button19.Margin = New System.Windows.Forms.Padding(2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(164, 45)
        Me.Button19.TabIndex = 19
        Me.Button19.Text = "Borrar Venta"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Teal
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(2, 2)
        Me.Button18.Margin = New System.Windows.Forms.Padding(2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(164, 45)
        Me.Button18.TabIndex = 0
        Me.Button18.Text = "Suspender Venta"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.UseVisualStyleBackColor = False
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.UltraDataSource1
        Appearance7.BackColor = System.Drawing.Color.LightCyan
        Appearance7.BorderColor = System.Drawing.Color.AliceBlue
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance7
        Me.UltraGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn4.DefaultCellValue = "21"
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.Caption = "Código"
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn6.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(103, 18)
        UltraGridColumn6.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(103, 26)
        UltraGridColumn6.TabIndex = 1
        UltraGridColumn6.Width = 56
        Appearance1.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance1
        UltraGridColumn7.DefaultCellValue = "0"
        Appearance2.TextHAlignAsString = "Right"
        UltraGridColumn7.Header.Appearance = Appearance2
        UltraGridColumn7.Header.Caption = "Unds"
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridColumn7.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn7.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn7.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(43, 18)
        UltraGridColumn7.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(43, 26)
        UltraGridColumn7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.[Integer]
        UltraGridColumn7.TabIndex = 3
        UltraGridColumn7.TabStop = False
        UltraGridColumn7.Width = 45
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance3
        UltraGridColumn8.DefaultCellValue = "0"
        UltraGridColumn8.Format = ""
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn8.Header.Appearance = Appearance4
        UltraGridColumn8.Header.Caption = "Precio"
        UltraGridColumn8.Header.VisiblePosition = 5
        UltraGridColumn8.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn8.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(47, 18)
        UltraGridColumn8.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(47, 26)
        UltraGridColumn8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn8.TabIndex = 4
        UltraGridColumn8.TabStop = False
        UltraGridColumn8.Width = 54
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance5
        UltraGridColumn9.DefaultCellValue = "0"
        UltraGridColumn9.Header.Caption = "Dto"
        UltraGridColumn9.Header.VisiblePosition = 6
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn9.Width = 38
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance6
        UltraGridColumn10.DefaultCellValue = "0"
        UltraGridColumn10.Format = ""
        Appearance10.TextHAlignAsString = "Right"
        UltraGridColumn10.Header.Appearance = Appearance10
        UltraGridColumn10.Header.VisiblePosition = 7
        UltraGridColumn10.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn10.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(59, 18)
        UltraGridColumn10.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(59, 26)
        UltraGridColumn10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn10.TabStop = False
        UltraGridColumn10.Width = 70
        UltraGridColumn11.Header.Caption = "Articulo"
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn11.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn11.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn11.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(182, 18)
        UltraGridColumn11.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(182, 26)
        UltraGridColumn11.TabIndex = 2
        UltraGridColumn11.TabStop = False
        UltraGridColumn11.Width = 277
        UltraGridColumn12.Header.VisiblePosition = 8
        UltraGridColumn12.Hidden = True
        UltraGridColumn2.DataType = GetType(Integer)
        UltraGridColumn2.Header.VisiblePosition = 9
        UltraGridColumn2.Hidden = True
        Band1.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn2})
        Band1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Band1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.AliceBlue
        Appearance8.ForeColor = System.Drawing.Color.Black
        Band1.Override.HeaderAppearance = Appearance8
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(Band1)
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance12
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.GroupByBox.Hidden = True
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.UltraGrid1.DisplayLayout.InterBandSpacing = 0
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance14
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance9
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance16.BackColor = System.Drawing.SystemColors.Control
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.Silver
        Appearance17.BackColor2 = System.Drawing.Color.Silver
        Appearance17.FontData.BoldAsString = "False"
        Appearance17.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.Color.White
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance18
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.Color.Gold
        Appearance19.BackColor2 = System.Drawing.Color.Gold
        Appearance19.BorderColor = System.Drawing.Color.White
        Appearance19.BorderColor2 = System.Drawing.Color.White
        Me.UltraGrid1.DisplayLayout.Override.SelectedRowAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(2, 51)
        Me.UltraGrid1.Margin = New System.Windows.Forms.Padding(2)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.TableLayoutPanel3.SetRowSpan(Me.UltraGrid1, 5)
        Me.UltraGrid1.Size = New System.Drawing.Size(502, 241)
        Me.UltraGrid1.TabIndex = 13
        Me.UltraGrid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        Me.UltraGrid1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraDataSource1
        '
        UltraDataColumn1.DataType = GetType(Integer)
        UltraDataColumn2.DataType = GetType(Integer)
        UltraDataColumn4.DataType = GetType(Integer)
        UltraDataColumn5.DataType = GetType(Double)
        UltraDataColumn6.DataType = GetType(Double)
        UltraDataColumn7.DataType = GetType(Double)
        UltraDataColumn9.DataType = GetType(Integer)
        Me.UltraDataSource1.Band.Columns.AddRange(New Object() {UltraDataColumn1, UltraDataColumn2, UltraDataColumn3, UltraDataColumn4, UltraDataColumn5, UltraDataColumn6, UltraDataColumn7, UltraDataColumn8, UltraDataColumn9})
        Me.UltraDataSource1.Band.Key = "productosticket"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.AliceBlue
        Me.TableLayoutPanel8.ColumnCount = 10
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label7, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TxtNumTicket, 3, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.LbMesas, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TxtNumMesa, 4, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.TxtNumCaja, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.TxtFecha, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label2, 6, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TxtTotal, 8, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(502, 45)
        Me.TableLayoutPanel8.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(150, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 24)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Ticket"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(100, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Caja"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtNumTicket
        '
        Me.TxtNumTicket.AutoSize = True
        Me.TxtNumTicket.BackColor = System.Drawing.Color.White
        Me.TxtNumTicket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtNumTicket.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtNumTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumTicket.ForeColor = System.Drawing.Color.Black
        Me.TxtNumTicket.Location = New System.Drawing.Point(150, 24)
        Me.TxtNumTicket.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtNumTicket.Name = "TxtNumTicket"
        Me.TxtNumTicket.Size = New System.Drawing.Size(50, 21)
        Me.TxtNumTicket.TabIndex = 5
        Me.TxtNumTicket.Text = "0"
        Me.TxtNumTicket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbMesas
        '
        Me.LbMesas.AutoSize = True
        Me.LbMesas.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel8.SetColumnSpan(Me.LbMesas, 2)
        Me.LbMesas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbMesas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LbMesas.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbMesas.ForeColor = System.Drawing.Color.Black
        Me.LbMesas.Location = New System.Drawing.Point(200, 0)
        Me.LbMesas.Margin = New System.Windows.Forms.Padding(0)
        Me.LbMesas.Name = "LbMesas"
        Me.LbMesas.Size = New System.Drawing.Size(100, 24)
        Me.LbMesas.TabIndex = 6
        Me.LbMesas.Text = "Ubicación"
        Me.LbMesas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtNumMesa
        '
        Me.TxtNumMesa.AutoSize = True
        Me.TxtNumMesa.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel8.SetColumnSpan(Me.TxtNumMesa, 2)
        Me.TxtNumMesa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtNumMesa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtNumMesa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumMesa.ForeColor = System.Drawing.Color.Black
        Me.TxtNumMesa.Location = New System.Drawing.Point(200, 24)
        Me.TxtNumMesa.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtNumMesa.Name = "TxtNumMesa"
        Me.TxtNumMesa.Size = New System.Drawing.Size(100, 21)
        Me.TxtNumMesa.TabIndex = 7
        Me.TxtNumMesa.Text = "0"
        Me.TxtNumMesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtNumCaja
        '
        Me.TxtNumCaja.AutoSize = True
        Me.TxtNumCaja.BackColor = System.Drawing.Color.White
        Me.TxtNumCaja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtNumCaja.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumCaja.ForeColor = System.Drawing.Color.Black
        Me.TxtNumCaja.Location = New System.Drawing.Point(100, 24)
        Me.TxtNumCaja.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtNumCaja.Name = "TxtNumCaja"
        Me.TxtNumCaja.Size = New System.Drawing.Size(50, 21)
        Me.TxtNumCaja.TabIndex = 8
        Me.TxtNumCaja.Text = "0"
        Me.TxtNumCaja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtFecha
        '
        Me.TxtFecha.AutoSize = True
        Me.TxtFecha.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel8.SetColumnSpan(Me.TxtFecha, 2)
        Me.TxtFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFecha.ForeColor = System.Drawing.Color.Black
        Me.TxtFecha.Location = New System.Drawing.Point(0, 24)
        Me.TxtFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtFecha.Name = "TxtFecha"
        Me.TxtFecha.Size = New System.Drawing.Size(100, 21)
        Me.TxtFecha.TabIndex = 9
        Me.TxtFecha.Text = "Label1"
        Me.TxtFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TableLayoutPanel8.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(300, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.TableLayoutPanel8.SetRowSpan(Me.Label2, 2)
        Me.Label2.Size = New System.Drawing.Size(100, 45)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "TOTAL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTotal
        '
        Me.TxtTotal.AutoSize = True
        Me.TxtTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TableLayoutPanel8.SetColumnSpan(Me.TxtTotal, 2)
        Me.TxtTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotal.ForeColor = System.Drawing.Color.White
        Me.TxtTotal.Location = New System.Drawing.Point(400, 0)
        Me.TxtTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TableLayoutPanel8.SetRowSpan(Me.TxtTotal, 2)
        Me.TxtTotal.Size = New System.Drawing.Size(102, 45)
        Me.TxtTotal.TabIndex = 11
        Me.TxtTotal.Text = "0"
        Me.TxtTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel8.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 24)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Fecha"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Image = CType(resources.GetObject("BtnSalir.Image"), System.Drawing.Image)
        Me.BtnSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSalir.Location = New System.Drawing.Point(915, 296)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.BtnSalir, 2)
        Me.BtnSalir.Size = New System.Drawing.Size(111, 95)
        Me.BtnSalir.TabIndex = 52
        Me.BtnSalir.Text = "Salir Ventas"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(630, 198)
        Me.Button9.Margin = New System.Windows.Forms.Padding(2)
        Me.Button9.Name = "Button9"
        Me.Button9.Padding = New System.Windows.Forms.Padding(3)
        Me.Button9.Size = New System.Drawing.Size(57, 45)
        Me.Button9.TabIndex = 22
        Me.Button9.Text = "C"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(803, 296)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.Button2, 2)
        Me.Button2.Size = New System.Drawing.Size(108, 95)
        Me.Button2.TabIndex = 67
        Me.Button2.Text = "Facturar Ticket"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(508, 198)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.Padding = New System.Windows.Forms.Padding(3)
        Me.Button8.Size = New System.Drawing.Size(57, 45)
        Me.Button8.TabIndex = 21
        Me.Button8.Text = ","
        Me.Button8.UseVisualStyleBackColor = False
        '
        'BtnAbrirCajon
        '
        Me.BtnAbrirCajon.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAbrirCajon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnAbrirCajon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnAbrirCajon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnAbrirCajon.FlatAppearance.BorderSize = 0
        Me.BtnAbrirCajon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAbrirCajon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAbrirCajon.ForeColor = System.Drawing.Color.White
        Me.BtnAbrirCajon.Image = CType(resources.GetObject("BtnAbrirCajon.Image"), System.Drawing.Image)
        Me.BtnAbrirCajon.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnAbrirCajon.Location = New System.Drawing.Point(691, 296)
        Me.BtnAbrirCajon.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnAbrirCajon.Name = "BtnAbrirCajon"
        Me.BtnAbrirCajon.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.BtnAbrirCajon, 2)
        Me.BtnAbrirCajon.Size = New System.Drawing.Size(108, 95)
        Me.BtnAbrirCajon.TabIndex = 65
        Me.BtnAbrirCajon.Text = "Abrir Cajón"
        Me.BtnAbrirCajon.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAbrirCajon.UseVisualStyleBackColor = False
        '
        'BtnCerrarCaja
        '
        Me.BtnCerrarCaja.BackColor = System.Drawing.Color.Teal
        Me.BtnCerrarCaja.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnCerrarCaja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCerrarCaja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCerrarCaja.FlatAppearance.BorderSize = 0
        Me.BtnCerrarCaja.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCerrarCaja.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCerrarCaja.ForeColor = System.Drawing.Color.White
        Me.BtnCerrarCaja.Image = CType(resources.GetObject("BtnCerrarCaja.Image"), System.Drawing.Image)
        Me.BtnCerrarCaja.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCerrarCaja.Location = New System.Drawing.Point(915, 198)
        Me.BtnCerrarCaja.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnCerrarCaja.Name = "BtnCerrarCaja"
        Me.BtnCerrarCaja.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.BtnCerrarCaja, 2)
        Me.BtnCerrarCaja.Size = New System.Drawing.Size(111, 94)
        Me.BtnCerrarCaja.TabIndex = 62
        Me.BtnCerrarCaja.Text = "Cerrar Caja"
        Me.BtnCerrarCaja.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCerrarCaja.UseVisualStyleBackColor = False
        '
        'BtnRetirarCambio
        '
        Me.BtnRetirarCambio.BackColor = System.Drawing.Color.Teal
        Me.BtnRetirarCambio.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnRetirarCambio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRetirarCambio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnRetirarCambio.FlatAppearance.BorderSize = 0
        Me.BtnRetirarCambio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRetirarCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRetirarCambio.ForeColor = System.Drawing.Color.White
        Me.BtnRetirarCambio.Image = CType(resources.GetObject("BtnRetirarCambio.Image"), System.Drawing.Image)
        Me.BtnRetirarCambio.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnRetirarCambio.Location = New System.Drawing.Point(803, 198)
        Me.BtnRetirarCambio.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnRetirarCambio.Name = "BtnRetirarCambio"
        Me.BtnRetirarCambio.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.BtnRetirarCambio, 2)
        Me.BtnRetirarCambio.Size = New System.Drawing.Size(108, 94)
        Me.BtnRetirarCambio.TabIndex = 61
        Me.BtnRetirarCambio.Text = "Retirar Cambio"
        Me.BtnRetirarCambio.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnRetirarCambio.UseVisualStyleBackColor = False
        '
        'Btncambio
        '
        Me.Btncambio.BackColor = System.Drawing.Color.Teal
        Me.Btncambio.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Btncambio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btncambio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btncambio.FlatAppearance.BorderSize = 0
        Me.Btncambio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btncambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btncambio.ForeColor = System.Drawing.Color.White
        Me.Btncambio.Image = CType(resources.GetObject("Btncambio.Image"), System.Drawing.Image)
        Me.Btncambio.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btncambio.Location = New System.Drawing.Point(691, 198)
        Me.Btncambio.Margin = New System.Windows.Forms.Padding(2)
        Me.Btncambio.Name = "Btncambio"
        Me.Btncambio.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.Btncambio, 2)
        Me.Btncambio.Size = New System.Drawing.Size(108, 94)
        Me.Btncambio.TabIndex = 53
        Me.Btncambio.Text = "Poner Cambio"
        Me.Btncambio.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btncambio.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.Location = New System.Drawing.Point(915, 2)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.Button7, 2)
        Me.Button7.Size = New System.Drawing.Size(111, 94)
        Me.Button7.TabIndex = 70
        Me.Button7.Text = "Cerrar Salón"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(803, 2)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button6.Name = "Button6"
        Me.Button6.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.Button6, 2)
        Me.Button6.Size = New System.Drawing.Size(108, 94)
        Me.Button6.TabIndex = 69
        Me.Button6.Text = "Ver Salón"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(691, 2)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(0, 12, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.Button1, 2)
        Me.Button1.Size = New System.Drawing.Size(108, 94)
        Me.Button1.TabIndex = 68
        Me.Button1.Text = "Elegir Mesa"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(569, 198)
        Me.Button23.Margin = New System.Windows.Forms.Padding(2)
        Me.Button23.Name = "Button23"
        Me.Button23.Padding = New System.Windows.Forms.Padding(5)
        Me.Button23.Size = New System.Drawing.Size(57, 45)
        Me.Button23.TabIndex = 16
        Me.Button23.Text = "0"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Num2
        '
        Me.Num2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num2.FlatAppearance.BorderSize = 0
        Me.Num2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num2.Location = New System.Drawing.Point(569, 149)
        Me.Num2.Margin = New System.Windows.Forms.Padding(2)
        Me.Num2.Name = "Num2"
        Me.Num2.Padding = New System.Windows.Forms.Padding(3)
        Me.Num2.Size = New System.Drawing.Size(57, 45)
        Me.Num2.TabIndex = 15
        Me.Num2.Text = "2"
        Me.Num2.UseVisualStyleBackColor = False
        '
        'Num1
        '
        Me.Num1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num1.FlatAppearance.BorderSize = 0
        Me.Num1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num1.Location = New System.Drawing.Point(508, 149)
        Me.Num1.Margin = New System.Windows.Forms.Padding(2)
        Me.Num1.Name = "Num1"
        Me.Num1.Padding = New System.Windows.Forms.Padding(3)
        Me.Num1.Size = New System.Drawing.Size(57, 45)
        Me.Num1.TabIndex = 14
        Me.Num1.Text = "1"
        Me.Num1.UseVisualStyleBackColor = False
        '
        'Num3
        '
        Me.Num3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num3.FlatAppearance.BorderSize = 0
        Me.Num3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num3.Location = New System.Drawing.Point(630, 149)
        Me.Num3.Margin = New System.Windows.Forms.Padding(2)
        Me.Num3.Name = "Num3"
        Me.Num3.Padding = New System.Windows.Forms.Padding(3)
        Me.Num3.Size = New System.Drawing.Size(57, 45)
        Me.Num3.TabIndex = 13
        Me.Num3.Text = "3"
        Me.Num3.UseVisualStyleBackColor = False
        '
        'Num4
        '
        Me.Num4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num4.FlatAppearance.BorderSize = 0
        Me.Num4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num4.Location = New System.Drawing.Point(508, 100)
        Me.Num4.Margin = New System.Windows.Forms.Padding(2)
        Me.Num4.Name = "Num4"
        Me.Num4.Size = New System.Drawing.Size(57, 45)
        Me.Num4.TabIndex = 10
        Me.Num4.Text = "4"
        Me.Num4.UseVisualStyleBackColor = False
        '
        'Num5
        '
        Me.Num5.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num5.FlatAppearance.BorderSize = 0
        Me.Num5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num5.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num5.Location = New System.Drawing.Point(569, 100)
        Me.Num5.Margin = New System.Windows.Forms.Padding(2)
        Me.Num5.Name = "Num5"
        Me.Num5.Padding = New System.Windows.Forms.Padding(3)
        Me.Num5.Size = New System.Drawing.Size(57, 45)
        Me.Num5.TabIndex = 9
        Me.Num5.Text = "5"
        Me.Num5.UseVisualStyleBackColor = False
        '
        'Num6
        '
        Me.Num6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num6.FlatAppearance.BorderSize = 0
        Me.Num6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num6.Location = New System.Drawing.Point(630, 100)
        Me.Num6.Margin = New System.Windows.Forms.Padding(2)
        Me.Num6.Name = "Num6"
        Me.Num6.Padding = New System.Windows.Forms.Padding(3)
        Me.Num6.Size = New System.Drawing.Size(57, 45)
        Me.Num6.TabIndex = 8
        Me.Num6.Text = "6"
        Me.Num6.UseVisualStyleBackColor = False
        '
        'Num9
        '
        Me.Num9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num9.FlatAppearance.BorderSize = 0
        Me.Num9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num9.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num9.Location = New System.Drawing.Point(630, 51)
        Me.Num9.Margin = New System.Windows.Forms.Padding(2)
        Me.Num9.Name = "Num9"
        Me.Num9.Padding = New System.Windows.Forms.Padding(3)
        Me.Num9.Size = New System.Drawing.Size(57, 45)
        Me.Num9.TabIndex = 6
        Me.Num9.Text = "9"
        Me.Num9.UseVisualStyleBackColor = False
        '
        'Num8
        '
        Me.Num8.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num8.FlatAppearance.BorderSize = 0
        Me.Num8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num8.Location = New System.Drawing.Point(569, 51)
        Me.Num8.Margin = New System.Windows.Forms.Padding(2)
        Me.Num8.Name = "Num8"
        Me.Num8.Padding = New System.Windows.Forms.Padding(3)
        Me.Num8.Size = New System.Drawing.Size(57, 45)
        Me.Num8.TabIndex = 4
        Me.Num8.Text = "8"
        Me.Num8.UseVisualStyleBackColor = False
        '
        'Num7
        '
        Me.Num7.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Num7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num7.FlatAppearance.BorderSize = 0
        Me.Num7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num7.Location = New System.Drawing.Point(508, 51)
        Me.Num7.Margin = New System.Windows.Forms.Padding(2)
        Me.Num7.Name = "Num7"
        Me.Num7.Padding = New System.Windows.Forms.Padding(3)
        Me.Num7.Size = New System.Drawing.Size(57, 45)
        Me.Num7.TabIndex = 3
        Me.Num7.Text = "7"
        Me.Num7.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel6, 3)
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.BtnCobrar, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.BtnNuevo, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(506, 294)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel3.SetRowSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(183, 99)
        Me.TableLayoutPanel6.TabIndex = 71
        '
        'BtnCobrar
        '
        Me.BtnCobrar.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCobrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCobrar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCobrar.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.BtnCobrar.FlatAppearance.BorderSize = 0
        Me.BtnCobrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCobrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCobrar.ForeColor = System.Drawing.Color.White
        Me.BtnCobrar.Image = CType(resources.GetObject("BtnCobrar.Image"), System.Drawing.Image)
        Me.BtnCobrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCobrar.Location = New System.Drawing.Point(93, 2)
        Me.BtnCobrar.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnCobrar.Name = "BtnCobrar"
        Me.TableLayoutPanel6.SetRowSpan(Me.BtnCobrar, 2)
        Me.BtnCobrar.Size = New System.Drawing.Size(88, 95)
        Me.BtnCobrar.TabIndex = 3
        Me.BtnCobrar.Text = "COBRO DETALLE"
        Me.BtnCobrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCobrar.UseVisualStyleBackColor = False
        '
        'BtnNuevo
        '
        Me.BtnNuevo.BackColor = System.Drawing.Color.Teal
        Me.BtnNuevo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNuevo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnNuevo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnNuevo.FlatAppearance.BorderSize = 0
        Me.BtnNuevo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNuevo.ForeColor = System.Drawing.Color.White
        Me.BtnNuevo.Image = CType(resources.GetObject("BtnNuevo.Image"), System.Drawing.Image)
        Me.BtnNuevo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnNuevo.Location = New System.Drawing.Point(2, 2)
        Me.BtnNuevo.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnNuevo.Name = "BtnNuevo"
        Me.TableLayoutPanel6.SetRowSpan(Me.BtnNuevo, 2)
        Me.BtnNuevo.Size = New System.Drawing.Size(87, 95)
        Me.BtnNuevo.TabIndex = 4
        Me.BtnNuevo.Text = "COBRO RÁPIDO"
        Me.BtnNuevo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnNuevo.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.AutoSize = True
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button13.Location = New System.Drawing.Point(691, 100)
        Me.Button13.Margin = New System.Windows.Forms.Padding(2)
        Me.Button13.Name = "Button13"
        Me.Button13.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.Button13, 2)
        Me.Button13.Size = New System.Drawing.Size(108, 94)
        Me.Button13.TabIndex = 72
        Me.Button13.Text = "Elegir Barra"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.Location = New System.Drawing.Point(803, 100)
        Me.Button14.Margin = New System.Windows.Forms.Padding(2)
        Me.Button14.Name = "Button14"
        Me.Button14.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.Button14, 2)
        Me.Button14.Size = New System.Drawing.Size(108, 94)
        Me.Button14.TabIndex = 73
        Me.Button14.Text = "Ver Barra"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button15.Location = New System.Drawing.Point(915, 100)
        Me.Button15.Margin = New System.Windows.Forms.Padding(2)
        Me.Button15.Name = "Button15"
        Me.Button15.Padding = New System.Windows.Forms.Padding(0, 15, 0, 5)
        Me.TableLayoutPanel3.SetRowSpan(Me.Button15, 2)
        Me.Button15.Size = New System.Drawing.Size(111, 94)
        Me.Button15.TabIndex = 74
        Me.Button15.Text = "Cerrar Barra"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(508, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 45)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "CANTIDAD ARTÍCULO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel3.SetColumnSpan(Me.Button3, 3)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(508, 247)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(179, 45)
        Me.Button3.TabIndex = 76
        Me.Button3.Text = "TECLADO"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ProductosticketBindingSource
        '
        Me.ProductosticketBindingSource.DataMember = "productosticket"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.96025!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 81.03976!))
        Me.TableLayoutPanel4.Controls.Add(Me.TblArticulos, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel7, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(410, 264)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Button4, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Button5, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Button16, 0, 2)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(77, 264)
        Me.TableLayoutPanel7.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(3, 0)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(71, 84)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "BEBIDA"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(3, 90)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(71, 81)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "TAPAS"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(3, 177)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(71, 87)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = "PLATOS"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Fprincipal7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1028, 677)
        Me.Controls.Add(Me.PnCtr)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Fprincipal7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ventas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PnCtr.ResumeLayout(False)
        Me.PnCtrCtr.ResumeLayout(False)
        Me.PnProductos.ResumeLayout(False)
        Me.PnImgArticulos.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PBPsig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBPant, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnCabArticulos.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.PnFamilias.ResumeLayout(False)
        Me.Pnizqfam.ResumeLayout(False)
        Me.PnImgFamilias.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TblArticulos.ResumeLayout(False)
        Me.TblArticulos.PerformLayout()
        CType(Me.PBflechaant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBflechasig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PncabFamilias.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.PnCtrSup.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.ProductosticketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
