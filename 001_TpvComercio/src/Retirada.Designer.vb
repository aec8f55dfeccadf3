<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Retirada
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Retirada))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtAcumulado = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtSalida = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BtnAceptar = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCan = New System.Windows.Forms.Button
        Me.Num0 = New System.Windows.Forms.Button
        Me.BtnDec = New System.Windows.Forms.Button
        Me.Num2 = New System.Windows.Forms.Button
        Me.Num1 = New System.Windows.Forms.Button
        Me.Num3 = New System.Windows.Forms.Button
        Me.Num4 = New System.Windows.Forms.Button
        Me.Num5 = New System.Windows.Forms.Button
        Me.Num6 = New System.Windows.Forms.Button
        Me.Num9 = New System.Windows.Forms.Button
        Me.Num8 = New System.Windows.Forms.Button
        Me.Num7 = New System.Windows.Forms.Button
        Me.TxtEventual = New System.Windows.Forms.TextBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PM10 = New System.Windows.Forms.PictureBox
        Me.PM20 = New System.Windows.Forms.PictureBox
        Me.PM1 = New System.Windows.Forms.PictureBox
        Me.PM2 = New System.Windows.Forms.PictureBox
        Me.P50 = New System.Windows.Forms.PictureBox
        Me.P10 = New System.Windows.Forms.PictureBox
        Me.P5 = New System.Windows.Forms.PictureBox
        Me.P20 = New System.Windows.Forms.PictureBox
        Me.P100 = New System.Windows.Forms.PictureBox
        Me.P200 = New System.Windows.Forms.PictureBox
        Me.PM50 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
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
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox12, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PM10, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PM20, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PM1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PM2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.P50, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P10, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P5, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P20, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P100, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.P200, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PM50, 2, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.74747!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249789!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.75295!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249789!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(670, 260)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(225, 243)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 17)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Alt + Z"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(114, 243)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 17)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Alt + F1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 243)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Alt + F2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(558, 243)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 17)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Alt + F10"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(447, 243)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 17)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Alt + D"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(336, 243)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 17)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Alt + V"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(558, 163)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Ctrl + D"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(447, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Ctrl + C"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(336, 163)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 16)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Ctrl + 5"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(225, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Ctrl + 2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(114, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 16)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Ctrl + 1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Ctrl + 0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.TxtAcumulado)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.TxtSalida)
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
        Me.Label2.Location = New System.Drawing.Point(12, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 31)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Acumulado:"
        '
        'TxtAcumulado
        '
        Me.TxtAcumulado.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAcumulado.Location = New System.Drawing.Point(213, 49)
        Me.TxtAcumulado.Name = "TxtAcumulado"
        Me.TxtAcumulado.ReadOnly = True
        Me.TxtAcumulado.Size = New System.Drawing.Size(150, 45)
        Me.TxtAcumulado.TabIndex = 17
        Me.TxtAcumulado.TabStop = False
        Me.TxtAcumulado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 31)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Salida Caja:"
        '
        'TxtSalida
        '
        Me.TxtSalida.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSalida.Location = New System.Drawing.Point(213, 119)
        Me.TxtSalida.Name = "TxtSalida"
        Me.TxtSalida.Size = New System.Drawing.Size(150, 45)
        Me.TxtSalida.TabIndex = 1
        Me.TxtSalida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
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
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.Color.White
        Me.BtnCancelar.Location = New System.Drawing.Point(14, 16)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(162, 50)
        Me.BtnCancelar.TabIndex = 15
        Me.BtnCancelar.Text = "&Cancelar (Esc)"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'BtnAceptar
        '
        Me.BtnAceptar.BackColor = System.Drawing.Color.Green
        Me.BtnAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.ForeColor = System.Drawing.Color.White
        Me.BtnAceptar.Location = New System.Drawing.Point(208, 16)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(168, 50)
        Me.BtnAceptar.TabIndex = 14
        Me.BtnAceptar.Text = "&Aceptar (Intro)"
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
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Tan
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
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
        Me.BtnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.Location = New System.Drawing.Point(191, 177)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(85, 48)
        Me.BtnOK.TabIndex = 22
        Me.BtnOK.TabStop = False
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnCan
        '
        Me.BtnCan.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnCan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCan.ForeColor = System.Drawing.Color.White
        Me.BtnCan.Location = New System.Drawing.Point(191, 234)
        Me.BtnCan.Name = "BtnCan"
        Me.BtnCan.Size = New System.Drawing.Size(85, 50)
        Me.BtnCan.TabIndex = 19
        Me.BtnCan.TabStop = False
        Me.BtnCan.Text = "CAN"
        Me.BtnCan.UseVisualStyleBackColor = False
        '
        'Num0
        '
        Me.Num0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num0.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num0.Location = New System.Drawing.Point(98, 177)
        Me.Num0.Name = "Num0"
        Me.Num0.Size = New System.Drawing.Size(84, 48)
        Me.Num0.TabIndex = 18
        Me.Num0.TabStop = False
        Me.Num0.Text = "0"
        Me.Num0.UseVisualStyleBackColor = True
        '
        'BtnDec
        '
        Me.BtnDec.BackColor = System.Drawing.Color.White
        Me.BtnDec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDec.Location = New System.Drawing.Point(6, 177)
        Me.BtnDec.Name = "BtnDec"
        Me.BtnDec.Size = New System.Drawing.Size(83, 48)
        Me.BtnDec.TabIndex = 16
        Me.BtnDec.TabStop = False
        Me.BtnDec.Text = ","
        Me.BtnDec.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnDec.UseVisualStyleBackColor = False
        '
        'Num2
        '
        Me.Num2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num2.Location = New System.Drawing.Point(98, 120)
        Me.Num2.Name = "Num2"
        Me.Num2.Size = New System.Drawing.Size(84, 48)
        Me.Num2.TabIndex = 15
        Me.Num2.TabStop = False
        Me.Num2.Text = "2"
        Me.Num2.UseVisualStyleBackColor = True
        '
        'Num1
        '
        Me.Num1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num1.Location = New System.Drawing.Point(6, 120)
        Me.Num1.Name = "Num1"
        Me.Num1.Size = New System.Drawing.Size(83, 48)
        Me.Num1.TabIndex = 14
        Me.Num1.TabStop = False
        Me.Num1.Text = "1"
        Me.Num1.UseVisualStyleBackColor = True
        '
        'Num3
        '
        Me.Num3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num3.Location = New System.Drawing.Point(191, 120)
        Me.Num3.Name = "Num3"
        Me.Num3.Size = New System.Drawing.Size(85, 48)
        Me.Num3.TabIndex = 13
        Me.Num3.TabStop = False
        Me.Num3.Text = "3"
        Me.Num3.UseVisualStyleBackColor = True
        '
        'Num4
        '
        Me.Num4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num4.Location = New System.Drawing.Point(6, 63)
        Me.Num4.Name = "Num4"
        Me.Num4.Size = New System.Drawing.Size(83, 48)
        Me.Num4.TabIndex = 10
        Me.Num4.TabStop = False
        Me.Num4.Text = "4"
        Me.Num4.UseVisualStyleBackColor = True
        '
        'Num5
        '
        Me.Num5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num5.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num5.Location = New System.Drawing.Point(98, 63)
        Me.Num5.Name = "Num5"
        Me.Num5.Size = New System.Drawing.Size(84, 48)
        Me.Num5.TabIndex = 9
        Me.Num5.TabStop = False
        Me.Num5.Text = "5"
        Me.Num5.UseVisualStyleBackColor = True
        '
        'Num6
        '
        Me.Num6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num6.Location = New System.Drawing.Point(191, 63)
        Me.Num6.Name = "Num6"
        Me.Num6.Size = New System.Drawing.Size(85, 48)
        Me.Num6.TabIndex = 8
        Me.Num6.TabStop = False
        Me.Num6.Text = "6"
        Me.Num6.UseVisualStyleBackColor = True
        '
        'Num9
        '
        Me.Num9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num9.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num9.Location = New System.Drawing.Point(191, 6)
        Me.Num9.Name = "Num9"
        Me.Num9.Size = New System.Drawing.Size(85, 48)
        Me.Num9.TabIndex = 6
        Me.Num9.TabStop = False
        Me.Num9.Text = "9"
        Me.Num9.UseVisualStyleBackColor = True
        '
        'Num8
        '
        Me.Num8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num8.Location = New System.Drawing.Point(98, 6)
        Me.Num8.Name = "Num8"
        Me.Num8.Size = New System.Drawing.Size(84, 48)
        Me.Num8.TabIndex = 4
        Me.Num8.TabStop = False
        Me.Num8.Text = "8"
        Me.Num8.UseVisualStyleBackColor = True
        '
        'Num7
        '
        Me.Num7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Num7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num7.Location = New System.Drawing.Point(6, 6)
        Me.Num7.Name = "Num7"
        Me.Num7.Size = New System.Drawing.Size(83, 48)
        Me.Num7.TabIndex = 3
        Me.Num7.TabStop = False
        Me.Num7.Text = "7"
        Me.Num7.UseVisualStyleBackColor = True
        '
        'TxtEventual
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TxtEventual, 2)
        Me.TxtEventual.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TxtEventual.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEventual.Location = New System.Drawing.Point(6, 234)
        Me.TxtEventual.Name = "TxtEventual"
        Me.TxtEventual.Size = New System.Drawing.Size(176, 53)
        Me.TxtEventual.TabIndex = 23
        Me.TxtEventual.TabStop = False
        Me.TxtEventual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(558, 182)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(109, 58)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        '
        'PM10
        '
        Me.PM10.BackColor = System.Drawing.Color.White
        Me.PM10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM10.Image = CType(resources.GetObject("PM10.Image"), System.Drawing.Image)
        Me.PM10.Location = New System.Drawing.Point(447, 182)
        Me.PM10.Name = "PM10"
        Me.PM10.Size = New System.Drawing.Size(105, 58)
        Me.PM10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM10.TabIndex = 10
        Me.PM10.TabStop = False
        '
        'PM20
        '
        Me.PM20.BackColor = System.Drawing.Color.White
        Me.PM20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM20.Image = CType(resources.GetObject("PM20.Image"), System.Drawing.Image)
        Me.PM20.Location = New System.Drawing.Point(336, 182)
        Me.PM20.Name = "PM20"
        Me.PM20.Size = New System.Drawing.Size(105, 58)
        Me.PM20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM20.TabIndex = 9
        Me.PM20.TabStop = False
        '
        'PM1
        '
        Me.PM1.BackColor = System.Drawing.Color.White
        Me.PM1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM1.Image = CType(resources.GetObject("PM1.Image"), System.Drawing.Image)
        Me.PM1.Location = New System.Drawing.Point(114, 182)
        Me.PM1.Name = "PM1"
        Me.PM1.Size = New System.Drawing.Size(105, 58)
        Me.PM1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM1.TabIndex = 8
        Me.PM1.TabStop = False
        '
        'PM2
        '
        Me.PM2.BackColor = System.Drawing.Color.White
        Me.PM2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM2.Image = CType(resources.GetObject("PM2.Image"), System.Drawing.Image)
        Me.PM2.Location = New System.Drawing.Point(3, 182)
        Me.PM2.Name = "PM2"
        Me.PM2.Size = New System.Drawing.Size(105, 58)
        Me.PM2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM2.TabIndex = 7
        Me.PM2.TabStop = False
        '
        'P50
        '
        Me.P50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P50.Image = CType(resources.GetObject("P50.Image"), System.Drawing.Image)
        Me.P50.Location = New System.Drawing.Point(336, 3)
        Me.P50.Name = "P50"
        Me.P50.Size = New System.Drawing.Size(105, 157)
        Me.P50.TabIndex = 3
        Me.P50.TabStop = False
        '
        'P10
        '
        Me.P10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P10.Image = CType(resources.GetObject("P10.Image"), System.Drawing.Image)
        Me.P10.Location = New System.Drawing.Point(114, 3)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(105, 157)
        Me.P10.TabIndex = 2
        Me.P10.TabStop = False
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.SystemColors.Control
        Me.P5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P5.Image = CType(resources.GetObject("P5.Image"), System.Drawing.Image)
        Me.P5.Location = New System.Drawing.Point(3, 3)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(105, 157)
        Me.P5.TabIndex = 1
        Me.P5.TabStop = False
        '
        'P20
        '
        Me.P20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P20.Image = CType(resources.GetObject("P20.Image"), System.Drawing.Image)
        Me.P20.Location = New System.Drawing.Point(225, 3)
        Me.P20.Name = "P20"
        Me.P20.Size = New System.Drawing.Size(105, 157)
        Me.P20.TabIndex = 0
        Me.P20.TabStop = False
        '
        'P100
        '
        Me.P100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P100.Image = CType(resources.GetObject("P100.Image"), System.Drawing.Image)
        Me.P100.Location = New System.Drawing.Point(447, 3)
        Me.P100.Name = "P100"
        Me.P100.Size = New System.Drawing.Size(105, 157)
        Me.P100.TabIndex = 4
        Me.P100.TabStop = False
        '
        'P200
        '
        Me.P200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P200.Image = CType(resources.GetObject("P200.Image"), System.Drawing.Image)
        Me.P200.Location = New System.Drawing.Point(558, 3)
        Me.P200.Name = "P200"
        Me.P200.Size = New System.Drawing.Size(109, 157)
        Me.P200.TabIndex = 5
        Me.P200.TabStop = False
        '
        'PM50
        '
        Me.PM50.BackColor = System.Drawing.Color.White
        Me.PM50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM50.Image = CType(resources.GetObject("PM50.Image"), System.Drawing.Image)
        Me.PM50.Location = New System.Drawing.Point(225, 182)
        Me.PM50.Name = "PM50"
        Me.PM50.Size = New System.Drawing.Size(105, 58)
        Me.PM50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PM50.TabIndex = 6
        Me.PM50.TabStop = False
        '
        'Retirada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(670, 550)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Retirada"
        Me.Text = "Retirada Caja"
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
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
    Friend WithEvents TxtSalida As System.Windows.Forms.TextBox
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
    Friend WithEvents TxtAcumulado As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
