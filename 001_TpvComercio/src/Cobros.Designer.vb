<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cobros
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cobros))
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
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnAceptar = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtNumCopias = New System.Windows.Forms.TextBox()
        Me.RbNoImp = New System.Windows.Forms.RadioButton()
        Me.RbImp = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnNuevoCliente = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Rbtarjeta = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RbPC = New System.Windows.Forms.RadioButton()
        Me.RbEfectivo = New System.Windows.Forms.RadioButton()
        Me.TxtNumCli = New System.Windows.Forms.TextBox()
        Me.TxtNomCli = New System.Windows.Forms.TextBox()
        Me.BtnBuscarCliente = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TxtCambio = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtEntrega = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtTotal = New System.Windows.Forms.TextBox()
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
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(833, 260)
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
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 71.37296!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.62705!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(833, 260)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(691, 185)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(141, 74)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        '
        'PM10
        '
        Me.PM10.BackColor = System.Drawing.Color.White
        Me.PM10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PM10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM10.Image = CType(resources.GetObject("PM10.Image"), System.Drawing.Image)
        Me.PM10.Location = New System.Drawing.Point(553, 185)
        Me.PM10.Margin = New System.Windows.Forms.Padding(0)
        Me.PM10.Name = "PM10"
        Me.PM10.Size = New System.Drawing.Size(137, 74)
        Me.PM10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PM10.TabIndex = 10
        Me.PM10.TabStop = False
        '
        'PM20
        '
        Me.PM20.BackColor = System.Drawing.Color.White
        Me.PM20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PM20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM20.Image = CType(resources.GetObject("PM20.Image"), System.Drawing.Image)
        Me.PM20.Location = New System.Drawing.Point(415, 185)
        Me.PM20.Margin = New System.Windows.Forms.Padding(0)
        Me.PM20.Name = "PM20"
        Me.PM20.Size = New System.Drawing.Size(137, 74)
        Me.PM20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PM20.TabIndex = 9
        Me.PM20.TabStop = False
        '
        'PM1
        '
        Me.PM1.BackColor = System.Drawing.Color.White
        Me.PM1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PM1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM1.Image = CType(resources.GetObject("PM1.Image"), System.Drawing.Image)
        Me.PM1.Location = New System.Drawing.Point(139, 185)
        Me.PM1.Margin = New System.Windows.Forms.Padding(0)
        Me.PM1.Name = "PM1"
        Me.PM1.Size = New System.Drawing.Size(137, 74)
        Me.PM1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PM1.TabIndex = 8
        Me.PM1.TabStop = False
        '
        'PM2
        '
        Me.PM2.BackColor = System.Drawing.Color.White
        Me.PM2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PM2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM2.Image = CType(resources.GetObject("PM2.Image"), System.Drawing.Image)
        Me.PM2.Location = New System.Drawing.Point(1, 185)
        Me.PM2.Margin = New System.Windows.Forms.Padding(0)
        Me.PM2.Name = "PM2"
        Me.PM2.Size = New System.Drawing.Size(137, 74)
        Me.PM2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PM2.TabIndex = 7
        Me.PM2.TabStop = False
        '
        'P50
        '
        Me.P50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P50.Image = CType(resources.GetObject("P50.Image"), System.Drawing.Image)
        Me.P50.Location = New System.Drawing.Point(415, 1)
        Me.P50.Margin = New System.Windows.Forms.Padding(0)
        Me.P50.Name = "P50"
        Me.P50.Size = New System.Drawing.Size(137, 183)
        Me.P50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P50.TabIndex = 3
        Me.P50.TabStop = False
        '
        'P10
        '
        Me.P10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P10.Image = CType(resources.GetObject("P10.Image"), System.Drawing.Image)
        Me.P10.Location = New System.Drawing.Point(139, 1)
        Me.P10.Margin = New System.Windows.Forms.Padding(0)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(137, 183)
        Me.P10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P10.TabIndex = 2
        Me.P10.TabStop = False
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.White
        Me.P5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P5.Image = CType(resources.GetObject("P5.Image"), System.Drawing.Image)
        Me.P5.Location = New System.Drawing.Point(1, 1)
        Me.P5.Margin = New System.Windows.Forms.Padding(0)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(137, 183)
        Me.P5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P5.TabIndex = 1
        Me.P5.TabStop = False
        '
        'P20
        '
        Me.P20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P20.Image = CType(resources.GetObject("P20.Image"), System.Drawing.Image)
        Me.P20.Location = New System.Drawing.Point(277, 1)
        Me.P20.Margin = New System.Windows.Forms.Padding(0)
        Me.P20.Name = "P20"
        Me.P20.Size = New System.Drawing.Size(137, 183)
        Me.P20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P20.TabIndex = 0
        Me.P20.TabStop = False
        '
        'P100
        '
        Me.P100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P100.Image = CType(resources.GetObject("P100.Image"), System.Drawing.Image)
        Me.P100.Location = New System.Drawing.Point(553, 1)
        Me.P100.Margin = New System.Windows.Forms.Padding(0)
        Me.P100.Name = "P100"
        Me.P100.Size = New System.Drawing.Size(137, 183)
        Me.P100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P100.TabIndex = 4
        Me.P100.TabStop = False
        '
        'P200
        '
        Me.P200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P200.Image = CType(resources.GetObject("P200.Image"), System.Drawing.Image)
        Me.P200.Location = New System.Drawing.Point(691, 1)
        Me.P200.Margin = New System.Windows.Forms.Padding(0)
        Me.P200.Name = "P200"
        Me.P200.Size = New System.Drawing.Size(141, 183)
        Me.P200.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P200.TabIndex = 5
        Me.P200.TabStop = False
        '
        'PM50
        '
        Me.PM50.BackColor = System.Drawing.Color.White
        Me.PM50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PM50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM50.Image = CType(resources.GetObject("PM50.Image"), System.Drawing.Image)
        Me.PM50.Location = New System.Drawing.Point(277, 185)
        Me.PM50.Margin = New System.Windows.Forms.Padding(0)
        Me.PM50.Name = "PM50"
        Me.PM50.Size = New System.Drawing.Size(137, 74)
        Me.PM50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PM50.TabIndex = 6
        Me.PM50.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 260)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(833, 299)
        Me.Panel2.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(833, 299)
        Me.Panel4.TabIndex = 9
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Panel3)
        Me.Panel7.Controls.Add(Me.GroupBox2)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 198)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(833, 101)
        Me.Panel7.TabIndex = 18
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Controls.Add(Me.BtnCancelar)
        Me.Panel3.Controls.Add(Me.BtnAceptar)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(461, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(372, 101)
        Me.Panel3.TabIndex = 7
        '
        'BtnCancelar
        '
        Me.BtnCancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancelar.FlatAppearance.BorderSize = 0
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.Color.White
        Me.BtnCancelar.Location = New System.Drawing.Point(28, 32)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(143, 45)
        Me.BtnCancelar.TabIndex = 15
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'BtnAceptar
        '
        Me.BtnAceptar.BackColor = System.Drawing.Color.Green
        Me.BtnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnAceptar.FlatAppearance.BorderSize = 0
        Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.ForeColor = System.Drawing.Color.White
        Me.BtnAceptar.Location = New System.Drawing.Point(200, 33)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(149, 45)
        Me.BtnAceptar.TabIndex = 14
        Me.BtnAceptar.Text = "Aceptar"
        Me.BtnAceptar.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.TxtNumCopias)
        Me.GroupBox2.Controls.Add(Me.RbNoImp)
        Me.GroupBox2.Controls.Add(Me.RbImp)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(461, 101)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATOS IMPRESIÓN"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(269, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 17)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Nº copias"
        '
        'TxtNumCopias
        '
        Me.TxtNumCopias.BackColor = System.Drawing.Color.White
        Me.TxtNumCopias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNumCopias.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumCopias.Location = New System.Drawing.Point(351, 42)
        Me.TxtNumCopias.Name = "TxtNumCopias"
        Me.TxtNumCopias.Size = New System.Drawing.Size(51, 29)
        Me.TxtNumCopias.TabIndex = 3
        Me.TxtNumCopias.Text = "1"
        Me.TxtNumCopias.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RbNoImp
        '
        Me.RbNoImp.AutoSize = True
        Me.RbNoImp.Checked = True
        Me.RbNoImp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RbNoImp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbNoImp.Location = New System.Drawing.Point(135, 47)
        Me.RbNoImp.Name = "RbNoImp"
        Me.RbNoImp.Size = New System.Drawing.Size(104, 24)
        Me.RbNoImp.TabIndex = 2
        Me.RbNoImp.TabStop = True
        Me.RbNoImp.Text = "No imprimir"
        Me.RbNoImp.UseVisualStyleBackColor = True
        '
        'RbImp
        '
        Me.RbImp.AutoSize = True
        Me.RbImp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RbImp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbImp.Location = New System.Drawing.Point(26, 47)
        Me.RbImp.Name = "RbImp"
        Me.RbImp.Size = New System.Drawing.Size(82, 24)
        Me.RbImp.TabIndex = 0
        Me.RbImp.Text = "Imprimir"
        Me.RbImp.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel6.Controls.Add(Me.GroupBox5)
        Me.Panel6.Controls.Add(Me.GroupBox4)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(833, 198)
        Me.Panel6.TabIndex = 17
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Controls.Add(Me.BtnNuevoCliente)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Rbtarjeta)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.RbPC)
        Me.GroupBox5.Controls.Add(Me.RbEfectivo)
        Me.GroupBox5.Controls.Add(Me.TxtNumCli)
        Me.GroupBox5.Controls.Add(Me.TxtNomCli)
        Me.GroupBox5.Controls.Add(Me.BtnBuscarCliente)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(270, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(563, 198)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "FORMA DE PAGO"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(214, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 20)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "DATOS CLIENTE"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(-15, 220)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(643, 109)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Forma de pago"
        '
        'BtnNuevoCliente
        '
        Me.BtnNuevoCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnNuevoCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNuevoCliente.FlatAppearance.BorderSize = 0
        Me.BtnNuevoCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNuevoCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNuevoCliente.Image = CType(resources.GetObject("BtnNuevoCliente.Image"), System.Drawing.Image)
        Me.BtnNuevoCliente.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnNuevoCliente.Location = New System.Drawing.Point(219, 132)
        Me.BtnNuevoCliente.Name = "BtnNuevoCliente"
        Me.BtnNuevoCliente.Size = New System.Drawing.Size(143, 45)
        Me.BtnNuevoCliente.TabIndex = 8
        Me.BtnNuevoCliente.Text = "&Nuevo Cliente"
        Me.BtnNuevoCliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnNuevoCliente.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(288, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Nombre"
        '
        'Rbtarjeta
        '
        Me.Rbtarjeta.AutoSize = True
        Me.Rbtarjeta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rbtarjeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rbtarjeta.Location = New System.Drawing.Point(27, 93)
        Me.Rbtarjeta.Name = "Rbtarjeta"
        Me.Rbtarjeta.Size = New System.Drawing.Size(75, 24)
        Me.Rbtarjeta.TabIndex = 3
        Me.Rbtarjeta.Text = "Tarjeta"
        Me.Rbtarjeta.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(215, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Código"
        '
        'RbPC
        '
        Me.RbPC.AutoSize = True
        Me.RbPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RbPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbPC.Location = New System.Drawing.Point(27, 141)
        Me.RbPC.Name = "RbPC"
        Me.RbPC.Size = New System.Drawing.Size(164, 24)
        Me.RbPC.TabIndex = 2
        Me.RbPC.Text = "Pendiente de cobro"
        Me.RbPC.UseVisualStyleBackColor = True
        '
        'RbEfectivo
        '
        Me.RbEfectivo.AutoSize = True
        Me.RbEfectivo.Checked = True
        Me.RbEfectivo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RbEfectivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbEfectivo.Location = New System.Drawing.Point(27, 44)
        Me.RbEfectivo.Name = "RbEfectivo"
        Me.RbEfectivo.Size = New System.Drawing.Size(83, 24)
        Me.RbEfectivo.TabIndex = 4
        Me.RbEfectivo.TabStop = True
        Me.RbEfectivo.Text = "Efectivo"
        Me.RbEfectivo.UseVisualStyleBackColor = True
        '
        'TxtNumCli
        '
        Me.TxtNumCli.BackColor = System.Drawing.Color.White
        Me.TxtNumCli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNumCli.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumCli.Location = New System.Drawing.Point(219, 81)
        Me.TxtNumCli.Name = "TxtNumCli"
        Me.TxtNumCli.Size = New System.Drawing.Size(63, 29)
        Me.TxtNumCli.TabIndex = 5
        '
        'TxtNomCli
        '
        Me.TxtNomCli.BackColor = System.Drawing.Color.White
        Me.TxtNomCli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNomCli.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNomCli.Location = New System.Drawing.Point(290, 81)
        Me.TxtNomCli.Name = "TxtNomCli"
        Me.TxtNomCli.Size = New System.Drawing.Size(250, 29)
        Me.TxtNomCli.TabIndex = 6
        '
        'BtnBuscarCliente
        '
        Me.BtnBuscarCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnBuscarCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnBuscarCliente.FlatAppearance.BorderSize = 0
        Me.BtnBuscarCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBuscarCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscarCliente.Image = CType(resources.GetObject("BtnBuscarCliente.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnBuscarCliente.Location = New System.Drawing.Point(391, 132)
        Me.BtnBuscarCliente.Name = "BtnBuscarCliente"
        Me.BtnBuscarCliente.Size = New System.Drawing.Size(149, 45)
        Me.BtnBuscarCliente.TabIndex = 7
        Me.BtnBuscarCliente.Text = "Buscar Cliente"
        Me.BtnBuscarCliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnBuscarCliente.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.TxtCambio)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.TxtEntrega)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.TxtTotal)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(270, 198)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "CANTIDADES"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(220, 93)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 26)
        Me.Button1.TabIndex = 20
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TxtCambio
        '
        Me.TxtCambio.BackColor = System.Drawing.Color.White
        Me.TxtCambio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCambio.Location = New System.Drawing.Point(121, 142)
        Me.TxtCambio.Name = "TxtCambio"
        Me.TxtCambio.ReadOnly = True
        Me.TxtCambio.Size = New System.Drawing.Size(97, 26)
        Me.TxtCambio.TabIndex = 19
        Me.TxtCambio.TabStop = False
        Me.TxtCambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Total Ticket:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 20)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "A Devolver:"
        '
        'TxtEntrega
        '
        Me.TxtEntrega.BackColor = System.Drawing.Color.White
        Me.TxtEntrega.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtEntrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEntrega.Location = New System.Drawing.Point(121, 93)
        Me.TxtEntrega.Name = "TxtEntrega"
        Me.TxtEntrega.Size = New System.Drawing.Size(97, 26)
        Me.TxtEntrega.TabIndex = 1
        Me.TxtEntrega.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 20)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Entregado:"
        '
        'TxtTotal
        '
        Me.TxtTotal.BackColor = System.Drawing.Color.White
        Me.TxtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotal.Location = New System.Drawing.Point(121, 44)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.ReadOnly = True
        Me.TxtTotal.Size = New System.Drawing.Size(97, 26)
        Me.TxtTotal.TabIndex = 14
        Me.TxtTotal.TabStop = False
        Me.TxtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cobros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(833, 559)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Cobros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cobros"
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
        Me.Panel7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnAceptar As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TxtCambio As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtTotal As System.Windows.Forms.TextBox
    Friend WithEvents TxtEntrega As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents RbImp As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RbNoImp As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PM10 As System.Windows.Forms.PictureBox
    Friend WithEvents PM20 As System.Windows.Forms.PictureBox
    Friend WithEvents PM1 As System.Windows.Forms.PictureBox
    Friend WithEvents PM2 As System.Windows.Forms.PictureBox
    Friend WithEvents P50 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents P20 As System.Windows.Forms.PictureBox
    Friend WithEvents P100 As System.Windows.Forms.PictureBox
    Friend WithEvents P200 As System.Windows.Forms.PictureBox
    Friend WithEvents PM50 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtNumCopias As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnNuevoCliente As System.Windows.Forms.Button
    Friend WithEvents BtnBuscarCliente As System.Windows.Forms.Button
    Friend WithEvents TxtNomCli As System.Windows.Forms.TextBox
    Friend WithEvents TxtNumCli As System.Windows.Forms.TextBox
    Friend WithEvents RbEfectivo As System.Windows.Forms.RadioButton
    Friend WithEvents RbPC As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtarjeta As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
