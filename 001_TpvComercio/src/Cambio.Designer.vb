<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Cambio
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cambio))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PM10 = New System.Windows.Forms.PictureBox()
        Me.PM20 = New System.Windows.Forms.PictureBox()
        Me.PM1 = New System.Windows.Forms.PictureBox()
        Me.PM2 = New System.Windows.Forms.PictureBox()
        Me.P50 = New System.Windows.Forms.PictureBox()
        Me.P10 = New System.Windows.Forms.PictureBox()
        Me.P5 = New System.Windows.Forms.PictureBox()
        Me.P20 = New System.Windows.Forms.PictureBox()
        Me.P100 = New System.Windows.Forms.PictureBox()
        Me.P200 = New System.Windows.Forms.PictureBox()
        Me.PM50 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCambioActual = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtTotalCambio = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnAceptar = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.BtnCan = New System.Windows.Forms.Button()
        Me.Num0 = New System.Windows.Forms.Button()
        Me.BtnDec = New System.Windows.Forms.Button()
        Me.Num2 = New System.Windows.Forms.Button()
        Me.Num1 = New System.Windows.Forms.Button()
        Me.Num3 = New System.Windows.Forms.Button()
        Me.Num4 = New System.Windows.Forms.Button()
        Me.Num5 = New System.Windows.Forms.Button()
        Me.Num6 = New System.Windows.Forms.Button()
        Me.Num9 = New System.Windows.Forms.Button()
        Me.Num8 = New System.Windows.Forms.Button()
        Me.Num7 = New System.Windows.Forms.Button()
        Me.TxtEventual = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(670, 260)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox12, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PM10, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PM20, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PM1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PM2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.P50, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P10, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P5, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P20, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P100, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P200, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PM50, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(670, 260)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(556, 181)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(113, 78)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        '
        'PM10
        '
        Me.PM10.BackColor = System.Drawing.Color.White
        Me.PM10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM10.Image = CType(resources.GetObject("PM10.Image"), System.Drawing.Image)
        Me.PM10.Location = New System.Drawing.Point(445, 181)
        Me.PM10.Margin = New System.Windows.Forms.Padding(0)
        Me.PM10.Name = "PM10"
        Me.PM10.Size = New System.Drawing.Size(110, 78)
        Me.PM10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM10.TabIndex = 10
        Me.PM10.TabStop = False
        '
        'PM20
        '
        Me.PM20.BackColor = System.Drawing.Color.White
        Me.PM20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM20.Image = CType(resources.GetObject("PM20.Image"), System.Drawing.Image)
        Me.PM20.Location = New System.Drawing.Point(334, 181)
        Me.PM20.Margin = New System.Windows.Forms.Padding(0)
        Me.PM20.Name = "PM20"
        Me.PM20.Size = New System.Drawing.Size(110, 78)
        Me.PM20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM20.TabIndex = 9
        Me.PM20.TabStop = False
        '
        'PM1
        '
        Me.PM1.BackColor = System.Drawing.Color.White
        Me.PM1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM1.Image = CType(resources.GetObject("PM1.Image"), System.Drawing.Image)
        Me.PM1.Location = New System.Drawing.Point(112, 181)
        Me.PM1.Margin = New System.Windows.Forms.Padding(0)
        Me.PM1.Name = "PM1"
        Me.PM1.Size = New System.Drawing.Size(110, 78)
        Me.PM1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM1.TabIndex = 8
        Me.PM1.TabStop = False
        '
        'PM2
        '
        Me.PM2.BackColor = System.Drawing.Color.White
        Me.PM2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM2.Image = CType(resources.GetObject("PM2.Image"), System.Drawing.Image)
        Me.PM2.Location = New System.Drawing.Point(1, 181)
        Me.PM2.Margin = New System.Windows.Forms.Padding(0)
        Me.PM2.Name = "PM2"
        Me.PM2.Size = New System.Drawing.Size(110, 78)
        Me.PM2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM2.TabIndex = 7
        Me.PM2.TabStop = False
        '
        'P50
        '
        Me.P50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P50.Image = CType(resources.GetObject("P50.Image"), System.Drawing.Image)
        Me.P50.Location = New System.Drawing.Point(334, 1)
        Me.P50.Margin = New System.Windows.Forms.Padding(0)
        Me.P50.Name = "P50"
        Me.P50.Size = New System.Drawing.Size(110, 179)
        Me.P50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P50.TabIndex = 3
        Me.P50.TabStop = False
        '
        'P10
        '
        Me.P10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P10.Image = CType(resources.GetObject("P10.Image"), System.Drawing.Image)
        Me.P10.Location = New System.Drawing.Point(112, 1)
        Me.P10.Margin = New System.Windows.Forms.Padding(0)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(110, 179)
        Me.P10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P10.TabIndex = 2
        Me.P10.TabStop = False
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.SystemColors.Control
        Me.P5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P5.Image = CType(resources.GetObject("P5.Image"), System.Drawing.Image)
        Me.P5.Location = New System.Drawing.Point(1, 1)
        Me.P5.Margin = New System.Windows.Forms.Padding(0)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(110, 179)
        Me.P5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P5.TabIndex = 1
        Me.P5.TabStop = False
        '
        'P20
        '
        Me.P20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P20.Image = CType(resources.GetObject("P20.Image"), System.Drawing.Image)
        Me.P20.Location = New System.Drawing.Point(223, 1)
        Me.P20.Margin = New System.Windows.Forms.Padding(0)
        Me.P20.Name = "P20"
        Me.P20.Size = New System.Drawing.Size(110, 179)
        Me.P20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P20.TabIndex = 0
        Me.P20.TabStop = False
        '
        'P100
        '
        Me.P100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P100.Image = CType(resources.GetObject("P100.Image"), System.Drawing.Image)
        Me.P100.Location = New System.Drawing.Point(445, 1)
        Me.P100.Margin = New System.Windows.Forms.Padding(0)
        Me.P100.Name = "P100"
        Me.P100.Size = New System.Drawing.Size(110, 179)
        Me.P100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P100.TabIndex = 4
        Me.P100.TabStop = False
        '
        'P200
        '
        Me.P200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P200.Image = CType(resources.GetObject("P200.Image"), System.Drawing.Image)
        Me.P200.Location = New System.Drawing.Point(556, 1)
        Me.P200.Margin = New System.Windows.Forms.Padding(0)
        Me.P200.Name = "P200"
        Me.P200.Size = New System.Drawing.Size(113, 179)
        Me.P200.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.P200.TabIndex = 5
        Me.P200.TabStop = False
        '
        'PM50
        '
        Me.PM50.BackColor = System.Drawing.Color.White
        Me.PM50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM50.Image = CType(resources.GetObject("PM50.Image"), System.Drawing.Image)
        Me.PM50.Location = New System.Drawing.Point(223, 181)
        Me.PM50.Margin = New System.Windows.Forms.Padding(0)
        Me.PM50.Name = "PM50"
        Me.PM50.Size = New System.Drawing.Size(110, 78)
        Me.PM50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM50.TabIndex = 6
        Me.PM50.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 260)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(670, 290)
        Me.Panel2.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(388, 290)
        Me.Panel4.TabIndex = 9
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.TxtCambioActual)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.TxtTotalCambio)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(388, 208)
        Me.Panel6.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 31)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Acumulado:"
        '
        'TxtCambioActual
        '
        Me.TxtCambioActual.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TxtCambioActual.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCambioActual.Enabled = False
        Me.TxtCambioActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCambioActual.Location = New System.Drawing.Point(199, 55)
        Me.TxtCambioActual.Name = "TxtCambioActual"
        Me.TxtCambioActual.ReadOnly = True
        Me.TxtCambioActual.Size = New System.Drawing.Size(164, 38)
        Me.TxtCambioActual.TabIndex = 17
        Me.TxtCambioActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 31)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Entrada Caja:"
        '
        'TxtTotalCambio
        '
        Me.TxtTotalCambio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TxtTotalCambio.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTotalCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotalCambio.Location = New System.Drawing.Point(199, 125)
        Me.TxtTotalCambio.Name = "TxtTotalCambio"
        Me.TxtTotalCambio.Size = New System.Drawing.Size(164, 38)
        Me.TxtTotalCambio.TabIndex = 14
        Me.TxtTotalCambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.BtnCancelar)
        Me.Panel5.Controls.Add(Me.BtnAceptar)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 208)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(388, 82)
        Me.Panel5.TabIndex = 16
        '
        'BtnCancelar
        '
        Me.BtnCancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancelar.FlatAppearance.BorderSize = 0
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.Color.White
        Me.BtnCancelar.Location = New System.Drawing.Point(19, 21)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(140, 40)
        Me.BtnCancelar.TabIndex = 15
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'BtnAceptar
        '
        Me.BtnAceptar.BackColor = System.Drawing.Color.Green
        Me.BtnAceptar.FlatAppearance.BorderSize = 0
        Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.ForeColor = System.Drawing.Color.White
        Me.BtnAceptar.Location = New System.Drawing.Point(227, 21)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(140, 40)
        Me.BtnAceptar.TabIndex = 14
        Me.BtnAceptar.Text = "Aceptar"
        Me.BtnAceptar.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(388, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(282, 290)
        Me.Panel3.TabIndex = 8
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel3.Controls.Add(Me.BtnOK, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnCan, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Num0, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnDec, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Num2, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Num1, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Num3, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Num4, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Num5, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Num6, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Num9, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Num8, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Num7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TxtEventual, 0, 4)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(282, 290)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnOK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnOK.FlatAppearance.BorderSize = 0
        Me.BtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.Location = New System.Drawing.Point(187, 172)
        Me.BtnOK.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(94, 56)
        Me.BtnOK.TabIndex = 22
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnCan
        '
        Me.BtnCan.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnCan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCan.FlatAppearance.BorderSize = 0
        Me.BtnCan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCan.ForeColor = System.Drawing.Color.White
        Me.BtnCan.Location = New System.Drawing.Point(187, 229)
        Me.BtnCan.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCan.Name = "BtnCan"
        Me.BtnCan.Size = New System.Drawing.Size(94, 60)
        Me.BtnCan.TabIndex = 19
        Me.BtnCan.Text = "CAN"
        Me.BtnCan.UseVisualStyleBackColor = False
        '
        'Num0
        '
        Me.Num0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num0.FlatAppearance.BorderSize = 0
        Me.Num0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num0.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num0.Location = New System.Drawing.Point(94, 172)
        Me.Num0.Margin = New System.Windows.Forms.Padding(0)
        Me.Num0.Name = "Num0"
        Me.Num0.Size = New System.Drawing.Size(92, 56)
        Me.Num0.TabIndex = 18
        Me.Num0.Text = "0"
        Me.Num0.UseVisualStyleBackColor = True
        '
        'BtnDec
        '
        Me.BtnDec.BackColor = System.Drawing.Color.White
        Me.BtnDec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnDec.FlatAppearance.BorderSize = 0
        Me.BtnDec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDec.Location = New System.Drawing.Point(1, 172)
        Me.BtnDec.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnDec.Name = "BtnDec"
        Me.BtnDec.Size = New System.Drawing.Size(92, 56)
        Me.BtnDec.TabIndex = 16
        Me.BtnDec.Text = ","
        Me.BtnDec.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnDec.UseVisualStyleBackColor = False
        '
        'Num2
        '
        Me.Num2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num2.FlatAppearance.BorderSize = 0
        Me.Num2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num2.Location = New System.Drawing.Point(94, 115)
        Me.Num2.Margin = New System.Windows.Forms.Padding(0)
        Me.Num2.Name = "Num2"
        Me.Num2.Size = New System.Drawing.Size(92, 56)
        Me.Num2.TabIndex = 15
        Me.Num2.Text = "2"
        Me.Num2.UseVisualStyleBackColor = True
        '
        'Num1
        '
        Me.Num1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num1.FlatAppearance.BorderSize = 0
        Me.Num1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num1.Location = New System.Drawing.Point(1, 115)
        Me.Num1.Margin = New System.Windows.Forms.Padding(0)
        Me.Num1.Name = "Num1"
        Me.Num1.Size = New System.Drawing.Size(92, 56)
        Me.Num1.TabIndex = 14
        Me.Num1.Text = "1"
        Me.Num1.UseVisualStyleBackColor = True
        '
        'Num3
        '
        Me.Num3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num3.FlatAppearance.BorderSize = 0
        Me.Num3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num3.Location = New System.Drawing.Point(187, 115)
        Me.Num3.Margin = New System.Windows.Forms.Padding(0)
        Me.Num3.Name = "Num3"
        Me.Num3.Size = New System.Drawing.Size(94, 56)
        Me.Num3.TabIndex = 13
        Me.Num3.Text = "3"
        Me.Num3.UseVisualStyleBackColor = True
        '
        'Num4
        '
        Me.Num4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num4.FlatAppearance.BorderSize = 0
        Me.Num4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num4.Location = New System.Drawing.Point(1, 58)
        Me.Num4.Margin = New System.Windows.Forms.Padding(0)
        Me.Num4.Name = "Num4"
        Me.Num4.Size = New System.Drawing.Size(92, 56)
        Me.Num4.TabIndex = 10
        Me.Num4.Text = "4"
        Me.Num4.UseVisualStyleBackColor = True
        '
        'Num5
        '
        Me.Num5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num5.FlatAppearance.BorderSize = 0
        Me.Num5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num5.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num5.Location = New System.Drawing.Point(94, 58)
        Me.Num5.Margin = New System.Windows.Forms.Padding(0)
        Me.Num5.Name = "Num5"
        Me.Num5.Size = New System.Drawing.Size(92, 56)
        Me.Num5.TabIndex = 9
        Me.Num5.Text = "5"
        Me.Num5.UseVisualStyleBackColor = True
        '
        'Num6
        '
        Me.Num6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num6.FlatAppearance.BorderSize = 0
        Me.Num6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num6.Location = New System.Drawing.Point(187, 58)
        Me.Num6.Margin = New System.Windows.Forms.Padding(0)
        Me.Num6.Name = "Num6"
        Me.Num6.Size = New System.Drawing.Size(94, 56)
        Me.Num6.TabIndex = 8
        Me.Num6.Text = "6"
        Me.Num6.UseVisualStyleBackColor = True
        '
        'Num9
        '
        Me.Num9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num9.FlatAppearance.BorderSize = 0
        Me.Num9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num9.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num9.Location = New System.Drawing.Point(187, 1)
        Me.Num9.Margin = New System.Windows.Forms.Padding(0)
        Me.Num9.Name = "Num9"
        Me.Num9.Size = New System.Drawing.Size(94, 56)
        Me.Num9.TabIndex = 6
        Me.Num9.Text = "9"
        Me.Num9.UseVisualStyleBackColor = True
        '
        'Num8
        '
        Me.Num8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num8.FlatAppearance.BorderSize = 0
        Me.Num8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num8.Location = New System.Drawing.Point(94, 1)
        Me.Num8.Margin = New System.Windows.Forms.Padding(0)
        Me.Num8.Name = "Num8"
        Me.Num8.Size = New System.Drawing.Size(92, 56)
        Me.Num8.TabIndex = 4
        Me.Num8.Text = "8"
        Me.Num8.UseVisualStyleBackColor = True
        '
        'Num7
        '
        Me.Num7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num7.FlatAppearance.BorderSize = 0
        Me.Num7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num7.Location = New System.Drawing.Point(1, 1)
        Me.Num7.Margin = New System.Windows.Forms.Padding(0)
        Me.Num7.Name = "Num7"
        Me.Num7.Size = New System.Drawing.Size(92, 56)
        Me.Num7.TabIndex = 3
        Me.Num7.Text = "7"
        Me.Num7.UseVisualStyleBackColor = True
        '
        'TxtEventual
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TxtEventual, 2)
        Me.TxtEventual.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TxtEventual.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEventual.Location = New System.Drawing.Point(1, 229)
        Me.TxtEventual.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtEventual.Name = "TxtEventual"
        Me.TxtEventual.Size = New System.Drawing.Size(185, 60)
        Me.TxtEventual.TabIndex = 23
        Me.TxtEventual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cambio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 550)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Cambio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambio Inicial"
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents P20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents P50 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnAceptar As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BtnCan As System.Windows.Forms.Button
    Friend WithEvents Num0 As System.Windows.Forms.Button
    Friend WithEvents BtnDec As System.Windows.Forms.Button
    Friend WithEvents Num2 As System.Windows.Forms.Button
    Friend WithEvents Num1 As System.Windows.Forms.Button
    Friend WithEvents Num3 As System.Windows.Forms.Button
    Friend WithEvents Num4 As System.Windows.Forms.Button
    Friend WithEvents Num5 As System.Windows.Forms.Button
    Friend WithEvents Num6 As System.Windows.Forms.Button
    Friend WithEvents Num9 As System.Windows.Forms.Button
    Friend WithEvents Num8 As System.Windows.Forms.Button
    Friend WithEvents Num7 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtTotalCambio As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents P100 As System.Windows.Forms.PictureBox
    Friend WithEvents P200 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PM10 As System.Windows.Forms.PictureBox
    Friend WithEvents PM20 As System.Windows.Forms.PictureBox
    Friend WithEvents PM1 As System.Windows.Forms.PictureBox
    Friend WithEvents PM2 As System.Windows.Forms.PictureBox
    Friend WithEvents PM50 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents TxtEventual As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCambioActual As System.Windows.Forms.TextBox
End Class
