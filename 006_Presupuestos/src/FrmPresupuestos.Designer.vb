<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPresupuestos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPresupuestos))
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("presupuestos", -1)
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumPre", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DatPre")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ComPre")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CliPre")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstPre")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IvaPre")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("det_pre_fk")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base", 0)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total", 1)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva", 2)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("det_pre_fk", 0)
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrNum")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrRef")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrCod", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrUnd")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrCos")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrBen")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrVen")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrCon")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PPrDto")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste", 0)
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva", 1)
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base", 2)
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total", 3)
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("boton", 4)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("botondel", 5)
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SalirToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AbrirToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ImprimirToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TxtBuscar = New System.Windows.Forms.ToolStripTextBox
        Me.BuscarToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.PresupuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresupuestosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BackColor = System.Drawing.Color.AliceBlue
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirToolStripButton1, Me.ToolStripSeparator5, Me.AbrirToolStripButton, Me.ToolStripSeparator1, Me.GuardarToolStripButton, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripSeparator6, Me.ToolStripButton2, Me.ToolStripSeparator7, Me.ImprimirToolStripButton, Me.ToolStripSeparator4, Me.TxtBuscar, Me.BuscarToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripLabel1})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BindingNavigator1.Size = New System.Drawing.Size(1005, 60)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'SalirToolStripButton1
        '
        Me.SalirToolStripButton1.AutoSize = False
        Me.SalirToolStripButton1.Image = CType(resources.GetObject("SalirToolStripButton1.Image"), System.Drawing.Image)
        Me.SalirToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalirToolStripButton1.Name = "SalirToolStripButton1"
        Me.SalirToolStripButton1.Size = New System.Drawing.Size(70, 57)
        Me.SalirToolStripButton1.Text = "&Salir"
        Me.SalirToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 60)
        '
        'AbrirToolStripButton
        '
        Me.AbrirToolStripButton.AutoSize = False
        Me.AbrirToolStripButton.Image = CType(resources.GetObject("AbrirToolStripButton.Image"), System.Drawing.Image)
        Me.AbrirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AbrirToolStripButton.Name = "AbrirToolStripButton"
        Me.AbrirToolStripButton.Size = New System.Drawing.Size(70, 57)
        Me.AbrirToolStripButton.Text = "&Consultar"
        Me.AbrirToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 60)
        '
        'GuardarToolStripButton
        '
        Me.GuardarToolStripButton.AutoSize = False
        Me.GuardarToolStripButton.Image = CType(resources.GetObject("GuardarToolStripButton.Image"), System.Drawing.Image)
        Me.GuardarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GuardarToolStripButton.Name = "GuardarToolStripButton"
        Me.GuardarToolStripButton.Size = New System.Drawing.Size(70, 57)
        Me.GuardarToolStripButton.Text = "&Guardar"
        Me.GuardarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(132, 57)
        Me.ToolStripButton1.Text = "&Nuevo Presupuesto"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(138, 57)
        Me.ToolStripButton2.Text = "Eliminar presupuesto"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 60)
        '
        'ImprimirToolStripButton
        '
        Me.ImprimirToolStripButton.AutoSize = False
        Me.ImprimirToolStripButton.Image = CType(resources.GetObject("ImprimirToolStripButton.Image"), System.Drawing.Image)
        Me.ImprimirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimirToolStripButton.Name = "ImprimirToolStripButton"
        Me.ImprimirToolStripButton.Size = New System.Drawing.Size(70, 57)
        Me.ImprimirToolStripButton.Text = "&Imprimir"
        Me.ImprimirToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 60)
        '
        'TxtBuscar
        '
        Me.TxtBuscar.BackColor = System.Drawing.Color.White
        Me.TxtBuscar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBuscar.Name = "TxtBuscar"
        Me.TxtBuscar.Size = New System.Drawing.Size(100, 60)
        Me.TxtBuscar.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BuscarToolStripButton1
        '
        Me.BuscarToolStripButton1.AutoSize = False
        Me.BuscarToolStripButton1.BackColor = System.Drawing.Color.LightCyan
        Me.BuscarToolStripButton1.Image = CType(resources.GetObject("BuscarToolStripButton1.Image"), System.Drawing.Image)
        Me.BuscarToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BuscarToolStripButton1.Name = "BuscarToolStripButton1"
        Me.BuscarToolStripButton1.Size = New System.Drawing.Size(70, 57)
        Me.BuscarToolStripButton1.Text = "&Buscar"
        Me.BuscarToolStripButton1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BuscarToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(70, 1, 0, 2)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(302, 25)
        Me.ToolStripLabel1.Text = "GESTIÓN PRESUPUESTOS"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UltraGrid1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1005, 487)
        Me.Panel1.TabIndex = 1
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.PresupuestosBindingSource
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance20
        Me.UltraGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Appearance1.TextVAlignAsString = "Top"
        UltraGridColumn65.CellAppearance = Appearance1
        UltraGridColumn65.Header.Caption = "Nº"
        UltraGridColumn65.Header.VisiblePosition = 0
        UltraGridColumn65.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(49, 23)
        UltraGridColumn65.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(73, 29)
        UltraGridColumn65.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn65.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn65.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(47, 18)
        UltraGridColumn65.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(47, 20)
        UltraGridColumn65.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn65.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn66.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Appearance55.TextVAlignAsString = "Top"
        UltraGridColumn66.CellAppearance = Appearance55
        UltraGridColumn66.Header.Caption = "Fecha"
        UltraGridColumn66.Header.VisiblePosition = 1
        UltraGridColumn66.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(102, 23)
        UltraGridColumn66.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(102, 29)
        UltraGridColumn66.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn66.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn66.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(95, 18)
        UltraGridColumn66.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(75, 20)
        UltraGridColumn66.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn66.RowLayoutColumnInfo.SpanY = 2
        Appearance53.TextVAlignAsString = "Top"
        UltraGridColumn67.CellAppearance = Appearance53
        UltraGridColumn67.Header.Caption = "Observaciones"
        UltraGridColumn67.Header.VisiblePosition = 3
        UltraGridColumn67.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(260, 23)
        UltraGridColumn67.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(260, 29)
        UltraGridColumn67.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn67.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn67.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(244, 18)
        UltraGridColumn67.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(200, 20)
        UltraGridColumn67.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn67.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn67.Width = 265
        UltraGridColumn68.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Appearance54.TextVAlignAsString = "Top"
        UltraGridColumn68.CellAppearance = Appearance54
        UltraGridColumn68.Header.Caption = "Cliente"
        UltraGridColumn68.Header.VisiblePosition = 2
        UltraGridColumn68.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(247, 23)
        UltraGridColumn68.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(247, 29)
        UltraGridColumn68.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn68.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn68.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(232, 18)
        UltraGridColumn68.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(59, 20)
        UltraGridColumn68.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn68.RowLayoutColumnInfo.SpanY = 2
        Appearance57.TextVAlignAsString = "Top"
        UltraGridColumn69.CellAppearance = Appearance57
        UltraGridColumn69.Header.Caption = "Estado"
        UltraGridColumn69.Header.VisiblePosition = 4
        UltraGridColumn69.Hidden = True
        UltraGridColumn69.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn69.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn69.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(42, 18)
        UltraGridColumn69.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(42, 20)
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Top"
        UltraGridColumn70.CellAppearance = Appearance58
        UltraGridColumn70.DefaultCellValue = "0"
        UltraGridColumn70.Header.Caption = "% IVA"
        UltraGridColumn70.Header.VisiblePosition = 6
        UltraGridColumn70.Hidden = True
        UltraGridColumn70.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn70.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn70.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(47, 18)
        UltraGridColumn70.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(47, 20)
        Appearance72.TextVAlignAsString = "Top"
        UltraGridColumn71.CellAppearance = Appearance72
        UltraGridColumn71.Header.VisiblePosition = 9
        UltraGridColumn71.Hidden = True
        UltraGridColumn71.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn71.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn71.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(71, 21)
        UltraGridColumn71.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(70, 23)
        UltraGridColumn204.Header.VisiblePosition = 7
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Top"
        UltraGridColumn206.CellAppearance = Appearance13
        UltraGridColumn206.DataType = GetType(Double)
        UltraGridColumn206.DefaultCellValue = 0
        UltraGridColumn206.Header.VisiblePosition = 5
        UltraGridColumn206.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(92, 23)
        UltraGridColumn206.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(92, 29)
        UltraGridColumn206.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn206.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn206.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(86, 0)
        UltraGridColumn206.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(68, 20)
        UltraGridColumn206.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn206.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn206.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn72.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Top"
        UltraGridColumn72.CellAppearance = Appearance14
        UltraGridColumn72.DataType = GetType(Double)
        UltraGridColumn72.DefaultCellValue = 0
        UltraGridColumn72.Header.VisiblePosition = 8
        UltraGridColumn72.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(134, 23)
        UltraGridColumn72.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(134, 29)
        UltraGridColumn72.RowLayoutColumnInfo.OriginX = 12
        UltraGridColumn72.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn72.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(125, 18)
        UltraGridColumn72.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(81, 20)
        UltraGridColumn72.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn72.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn72.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.TextHAlignAsString = "Right"
        UltraGridColumn73.CellAppearance = Appearance2
        UltraGridColumn73.DataType = GetType(Double)
        UltraGridColumn73.DefaultCellValue = 0
        UltraGridColumn73.Header.VisiblePosition = 10
        UltraGridColumn73.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(82, 23)
        UltraGridColumn73.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(82, 29)
        UltraGridColumn73.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn73.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn73.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(76, 0)
        UltraGridColumn73.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(76, 24)
        UltraGridColumn73.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn73.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn73.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn204, UltraGridColumn206, UltraGridColumn72, UltraGridColumn73})
        UltraGridBand9.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        UltraGridBand9.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand9.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand9.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance15.BackColor = System.Drawing.Color.MediumSpringGreen
        Appearance15.BackColor2 = System.Drawing.Color.MediumSpringGreen
        UltraGridBand9.Override.HeaderAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.Green
        Appearance16.BackColor2 = System.Drawing.Color.Green
        UltraGridBand9.Override.RowSelectorAppearance = Appearance16
        UltraGridBand9.UseRowLayout = True
        UltraGridColumn74.Header.VisiblePosition = 0
        UltraGridColumn74.Hidden = True
        UltraGridColumn74.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn74.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn74.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(70, 22)
        UltraGridColumn74.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(81, 24)
        Appearance17.TextVAlignAsString = "Top"
        UltraGridColumn75.CellAppearance = Appearance17
        UltraGridColumn75.Header.Caption = "Referencia"
        UltraGridColumn75.Header.VisiblePosition = 1
        UltraGridColumn75.Hidden = True
        UltraGridColumn75.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn75.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn75.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn75.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn75.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(104, 22)
        UltraGridColumn75.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(115, 24)
        UltraGridColumn75.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn75.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn75.Width = 104
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Top"
        UltraGridColumn76.CellAppearance = Appearance18
        UltraGridColumn76.Header.Caption = "Código"
        UltraGridColumn76.Header.VisiblePosition = 2
        UltraGridColumn76.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(136, 23)
        UltraGridColumn76.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(160, 29)
        UltraGridColumn76.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn76.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn76.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(112, 22)
        UltraGridColumn76.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(100, 24)
        UltraGridColumn76.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn76.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn76.Width = 100
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Top"
        UltraGridColumn77.CellAppearance = Appearance19
        UltraGridColumn77.DefaultCellValue = "0"
        UltraGridColumn77.Header.Caption = "Unds"
        UltraGridColumn77.Header.VisiblePosition = 4
        UltraGridColumn77.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(57, 23)
        UltraGridColumn77.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(57, 29)
        UltraGridColumn77.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn77.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn77.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(46, 22)
        UltraGridColumn77.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(46, 24)
        UltraGridColumn77.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn77.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn77.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.[Double]
        UltraGridColumn77.Width = 56
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Top"
        UltraGridColumn78.CellAppearance = Appearance21
        UltraGridColumn78.DefaultCellValue = "0"
        UltraGridColumn78.Header.Caption = "Coste"
        UltraGridColumn78.Header.VisiblePosition = 5
        UltraGridColumn78.Hidden = True
        UltraGridColumn78.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn78.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn78.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn78.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn78.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(76, 22)
        UltraGridColumn78.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(75, 24)
        UltraGridColumn78.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn78.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn78.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn78.Width = 75
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Top"
        UltraGridColumn79.CellAppearance = Appearance22
        UltraGridColumn79.DefaultCellValue = "0"
        UltraGridColumn79.Header.Caption = "% Iva"
        UltraGridColumn79.Header.VisiblePosition = 6
        UltraGridColumn79.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(55, 23)
        UltraGridColumn79.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(55, 29)
        UltraGridColumn79.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn79.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn79.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(44, 22)
        UltraGridColumn79.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(44, 24)
        UltraGridColumn79.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn79.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn79.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.[Double]
        UltraGridColumn79.Width = 68
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Top"
        UltraGridColumn80.CellAppearance = Appearance23
        UltraGridColumn80.DefaultCellValue = "0"
        UltraGridColumn80.Header.Caption = "Precio"
        UltraGridColumn80.Header.VisiblePosition = 7
        UltraGridColumn80.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(72, 23)
        UltraGridColumn80.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(72, 29)
        UltraGridColumn80.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn80.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn80.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(58, 22)
        UltraGridColumn80.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(58, 24)
        UltraGridColumn80.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn80.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn80.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn80.Width = 74
        Appearance24.TextVAlignAsString = "Top"
        UltraGridColumn81.CellAppearance = Appearance24
        UltraGridColumn81.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn81.Header.Caption = "Concepto"
        UltraGridColumn81.Header.VisiblePosition = 3
        UltraGridColumn81.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(253, 23)
        UltraGridColumn81.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(253, 29)
        UltraGridColumn81.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn81.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn81.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(206, 22)
        UltraGridColumn81.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(195, 24)
        UltraGridColumn81.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn81.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn81.Width = 195
        Appearance30.TextVAlignAsString = "Top"
        UltraGridColumn82.CellAppearance = Appearance30
        UltraGridColumn82.Header.VisiblePosition = 9
        UltraGridColumn82.Hidden = True
        UltraGridColumn83.Header.VisiblePosition = 8
        UltraGridColumn83.Hidden = True
        UltraGridColumn83.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn83.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn83.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(111, 22)
        UltraGridColumn83.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(110, 24)
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Top"
        UltraGridColumn6.CellAppearance = Appearance35
        UltraGridColumn6.DataType = GetType(Double)
        UltraGridColumn6.DefaultCellValue = 0
        UltraGridColumn6.Header.VisiblePosition = 10
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(0, 0)
        UltraGridColumn6.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(0, 0)
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(70, 0)
        UltraGridColumn6.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(70, 24)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        Appearance36.TextHAlignAsString = "Right"
        UltraGridColumn84.CellAppearance = Appearance36
        UltraGridColumn84.DataType = GetType(Double)
        UltraGridColumn84.DefaultCellValue = 0
        UltraGridColumn84.Header.VisiblePosition = 11
        UltraGridColumn84.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(61, 23)
        UltraGridColumn84.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(61, 29)
        UltraGridColumn84.RowLayoutColumnInfo.OriginX = 14
        UltraGridColumn84.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn84.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(49, 0)
        UltraGridColumn84.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(49, 24)
        UltraGridColumn84.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn84.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn84.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        Appearance37.TextHAlignAsString = "Right"
        UltraGridColumn85.CellAppearance = Appearance37
        UltraGridColumn85.DataType = GetType(Double)
        UltraGridColumn85.DefaultCellValue = 0
        UltraGridColumn85.Header.VisiblePosition = 12
        UltraGridColumn85.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(87, 23)
        UltraGridColumn85.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(87, 29)
        UltraGridColumn85.RowLayoutColumnInfo.OriginX = 12
        UltraGridColumn85.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn85.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(71, 0)
        UltraGridColumn85.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(71, 24)
        UltraGridColumn85.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn85.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn85.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        Appearance38.TextHAlignAsString = "Right"
        UltraGridColumn86.CellAppearance = Appearance38
        UltraGridColumn86.DataType = GetType(Double)
        UltraGridColumn86.DefaultCellValue = 0
        UltraGridColumn86.Header.VisiblePosition = 13
        UltraGridColumn86.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(120, 23)
        UltraGridColumn86.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(120, 29)
        UltraGridColumn86.RowLayoutColumnInfo.OriginX = 16
        UltraGridColumn86.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn86.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(97, 22)
        UltraGridColumn86.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(96, 24)
        UltraGridColumn86.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn86.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn86.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn87.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance26.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance26.Image = resources.GetObject("Appearance26.Image")
        Appearance26.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance26.ImageVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn87.CellButtonAppearance = Appearance26
        UltraGridColumn87.Header.Caption = ""
        UltraGridColumn87.Header.VisiblePosition = 14
        UltraGridColumn87.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(54, 23)
        UltraGridColumn87.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(54, 29)
        UltraGridColumn87.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn87.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn87.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(42, 0)
        UltraGridColumn87.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(43, 29)
        UltraGridColumn87.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn87.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn87.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn88.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance27.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance27.Image = resources.GetObject("Appearance27.Image")
        Appearance27.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance27.ImageVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn88.CellButtonAppearance = Appearance27
        UltraGridColumn88.Header.Caption = ""
        UltraGridColumn88.Header.VisiblePosition = 15
        UltraGridColumn88.RowLayoutColumnInfo.ActualCellSize = New System.Drawing.Size(55, 23)
        UltraGridColumn88.RowLayoutColumnInfo.ActualLabelSize = New System.Drawing.Size(55, 29)
        UltraGridColumn88.RowLayoutColumnInfo.OriginX = 18
        UltraGridColumn88.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn88.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(43, 0)
        UltraGridColumn88.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(44, 29)
        UltraGridColumn88.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn88.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn88.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn6, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88})
        UltraGridBand10.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Appearance9.BackColor = System.Drawing.Color.GreenYellow
        Appearance9.BackColor2 = System.Drawing.Color.GreenYellow
        UltraGridBand10.Override.HeaderAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        UltraGridBand10.Override.RowSelectorAppearance = Appearance10
        UltraGridBand10.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        UltraGridBand10.Override.RowSizingArea = Infragistics.Win.UltraWinGrid.RowSizingArea.EntireRow
        UltraGridBand10.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        UltraGridBand10.SummaryFooterCaption = ""
        UltraGridBand10.UseRowLayout = True
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance3
        Me.UltraGrid1.DisplayLayout.GroupByBox.Prompt = "Arrastre las cabeceras de las columnas aqui para agrupar datos"
        Appearance4.FontData.SizeInPoints = 10.0!
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.UltraGrid1.DisplayLayout.InterBandSpacing = 10
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGrid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid1.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance25.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance25.ForeColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorWidth = 25
        Appearance7.BackColor = System.Drawing.Color.Navy
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.UltraGrid1.DisplayLayout.Override.SelectedRowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance8
        Me.UltraGrid1.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid1.Margin = New System.Windows.Forms.Padding(0)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(1005, 487)
        Me.UltraGrid1.TabIndex = 0
        Me.UltraGrid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChange
        Me.UltraGrid1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'PresupuestosBindingSource
        '
        Me.PresupuestosBindingSource.DataMember = "presupuestos"
        Me.PresupuestosBindingSource.DataSource = GetType(ClassDatos.DsPresupuestos)
        Me.PresupuestosBindingSource.Sort = ""
        '
        'FrmPresupuestos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 547)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmPresupuestos"
        Me.Text = "Presupuestos"
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresupuestosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AbrirToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImprimirToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TxtBuscar As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BuscarToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalirToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PresupuestosBindingSource As System.Windows.Forms.BindingSource
End Class
