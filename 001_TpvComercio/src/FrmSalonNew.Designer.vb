<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSalonNew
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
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
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TblArticulos.SuspendLayout()
        CType(Me.PBflechaant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBflechasig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.55821!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.44179!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TblArticulos, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.82109!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 88.17892!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(733, 528)
        Me.TableLayoutPanel1.TabIndex = 0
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
        Me.TblArticulos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblArticulos.Location = New System.Drawing.Point(3, 57)
        Me.TblArticulos.Name = "TblArticulos"
        Me.TblArticulos.RowCount = 6
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TblArticulos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TblArticulos.Size = New System.Drawing.Size(364, 401)
        Me.TblArticulos.TabIndex = 2
        '
        'LB6
        '
        Me.LB6.AutoSize = True
        Me.LB6.BackColor = System.Drawing.Color.White
        Me.LB6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB6.ForeColor = System.Drawing.Color.Red
        Me.LB6.Location = New System.Drawing.Point(1, 365)
        Me.LB6.Margin = New System.Windows.Forms.Padding(0)
        Me.LB6.Name = "LB6"
        Me.LB6.Size = New System.Drawing.Size(119, 35)
        Me.LB6.TabIndex = 45
        Me.LB6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB5
        '
        Me.LB5.AutoSize = True
        Me.LB5.BackColor = System.Drawing.Color.White
        Me.LB5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB5.ForeColor = System.Drawing.Color.Red
        Me.LB5.Location = New System.Drawing.Point(242, 233)
        Me.LB5.Margin = New System.Windows.Forms.Padding(0)
        Me.LB5.Name = "LB5"
        Me.LB5.Size = New System.Drawing.Size(121, 31)
        Me.LB5.TabIndex = 21
        Me.LB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB2
        '
        Me.LB2.AutoSize = True
        Me.LB2.BackColor = System.Drawing.Color.White
        Me.LB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB2.ForeColor = System.Drawing.Color.Red
        Me.LB2.Location = New System.Drawing.Point(242, 101)
        Me.LB2.Margin = New System.Windows.Forms.Padding(0)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(121, 31)
        Me.LB2.TabIndex = 17
        Me.LB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB4
        '
        Me.LB4.AutoSize = True
        Me.LB4.BackColor = System.Drawing.Color.White
        Me.LB4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB4.ForeColor = System.Drawing.Color.Red
        Me.LB4.Location = New System.Drawing.Point(121, 233)
        Me.LB4.Margin = New System.Windows.Forms.Padding(0)
        Me.LB4.Name = "LB4"
        Me.LB4.Size = New System.Drawing.Size(120, 31)
        Me.LB4.TabIndex = 15
        Me.LB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB3
        '
        Me.LB3.AutoSize = True
        Me.LB3.BackColor = System.Drawing.Color.White
        Me.LB3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB3.ForeColor = System.Drawing.Color.Red
        Me.LB3.Location = New System.Drawing.Point(1, 233)
        Me.LB3.Margin = New System.Windows.Forms.Padding(0)
        Me.LB3.Name = "LB3"
        Me.LB3.Size = New System.Drawing.Size(119, 31)
        Me.LB3.TabIndex = 14
        Me.LB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB1
        '
        Me.LB1.AutoSize = True
        Me.LB1.BackColor = System.Drawing.Color.White
        Me.LB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1.ForeColor = System.Drawing.Color.Red
        Me.LB1.Location = New System.Drawing.Point(121, 101)
        Me.LB1.Margin = New System.Windows.Forms.Padding(0)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(120, 31)
        Me.LB1.TabIndex = 2
        Me.LB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB0
        '
        Me.LB0.AutoSize = True
        Me.LB0.BackColor = System.Drawing.Color.White
        Me.LB0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB0.ForeColor = System.Drawing.Color.Red
        Me.LB0.Location = New System.Drawing.Point(1, 101)
        Me.LB0.Margin = New System.Windows.Forms.Padding(0)
        Me.LB0.Name = "LB0"
        Me.LB0.Size = New System.Drawing.Size(119, 31)
        Me.LB0.TabIndex = 1
        Me.LB0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnfam1
        '
        Me.btnfam1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam1.FlatAppearance.BorderSize = 0
        Me.btnfam1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam1.ForeColor = System.Drawing.Color.Navy
        Me.btnfam1.Location = New System.Drawing.Point(1, 1)
        Me.btnfam1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam1.Name = "btnfam1"
        Me.btnfam1.Size = New System.Drawing.Size(119, 99)
        Me.btnfam1.TabIndex = 55
        Me.btnfam1.UseVisualStyleBackColor = False
        '
        'btnfam2
        '
        Me.btnfam2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam2.FlatAppearance.BorderSize = 0
        Me.btnfam2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam2.ForeColor = System.Drawing.Color.Navy
        Me.btnfam2.Location = New System.Drawing.Point(121, 1)
        Me.btnfam2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam2.Name = "btnfam2"
        Me.btnfam2.Size = New System.Drawing.Size(120, 99)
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
        Me.btnfam3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam3.ForeColor = System.Drawing.Color.Navy
        Me.btnfam3.Location = New System.Drawing.Point(242, 1)
        Me.btnfam3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam3.Name = "btnfam3"
        Me.btnfam3.Size = New System.Drawing.Size(121, 99)
        Me.btnfam3.TabIndex = 57
        Me.btnfam3.Text = "Button3"
        Me.btnfam3.UseVisualStyleBackColor = True
        '
        'btnfam4
        '
        Me.btnfam4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam4.FlatAppearance.BorderSize = 0
        Me.btnfam4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam4.ForeColor = System.Drawing.Color.Navy
        Me.btnfam4.Location = New System.Drawing.Point(1, 133)
        Me.btnfam4.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam4.Name = "btnfam4"
        Me.btnfam4.Size = New System.Drawing.Size(119, 99)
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
        Me.btnfam5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam5.ForeColor = System.Drawing.Color.Navy
        Me.btnfam5.Location = New System.Drawing.Point(121, 133)
        Me.btnfam5.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam5.Name = "btnfam5"
        Me.btnfam5.Size = New System.Drawing.Size(120, 99)
        Me.btnfam5.TabIndex = 59
        Me.btnfam5.Text = "Button5"
        Me.btnfam5.UseVisualStyleBackColor = True
        '
        'btnfam6
        '
        Me.btnfam6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam6.FlatAppearance.BorderSize = 0
        Me.btnfam6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam6.ForeColor = System.Drawing.Color.Navy
        Me.btnfam6.Location = New System.Drawing.Point(242, 133)
        Me.btnfam6.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam6.Name = "btnfam6"
        Me.btnfam6.Size = New System.Drawing.Size(121, 99)
        Me.btnfam6.TabIndex = 60
        Me.btnfam6.Text = "Button6"
        Me.btnfam6.UseVisualStyleBackColor = True
        '
        'btnfam7
        '
        Me.btnfam7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnfam7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnfam7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnfam7.FlatAppearance.BorderSize = 0
        Me.btnfam7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfam7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfam7.ForeColor = System.Drawing.Color.Navy
        Me.btnfam7.Location = New System.Drawing.Point(1, 265)
        Me.btnfam7.Margin = New System.Windows.Forms.Padding(0)
        Me.btnfam7.Name = "btnfam7"
        Me.btnfam7.Size = New System.Drawing.Size(119, 99)
        Me.btnfam7.TabIndex = 61
        Me.btnfam7.Text = "Button7"
        Me.btnfam7.UseVisualStyleBackColor = True
        '
        'PBflechaant
        '
        Me.PBflechaant.BackColor = System.Drawing.Color.White
        Me.PBflechaant.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBflechaant.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBflechaant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBflechaant.Location = New System.Drawing.Point(121, 265)
        Me.PBflechaant.Margin = New System.Windows.Forms.Padding(0)
        Me.PBflechaant.Name = "PBflechaant"
        Me.TblArticulos.SetRowSpan(Me.PBflechaant, 2)
        Me.PBflechaant.Size = New System.Drawing.Size(120, 135)
        Me.PBflechaant.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBflechaant.TabIndex = 68
        Me.PBflechaant.TabStop = False
        '
        'PBflechasig
        '
        Me.PBflechasig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBflechasig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBflechasig.Location = New System.Drawing.Point(242, 265)
        Me.PBflechasig.Margin = New System.Windows.Forms.Padding(0)
        Me.PBflechasig.Name = "PBflechasig"
        Me.TblArticulos.SetRowSpan(Me.PBflechasig, 2)
        Me.PBflechasig.Size = New System.Drawing.Size(121, 135)
        Me.PBflechasig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBflechasig.TabIndex = 66
        Me.PBflechasig.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button4, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Button5, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Button6, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Button7, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox1, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox2, 2, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(373, 57)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.25253!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.080808!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(357, 401)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(1, 365)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 35)
        Me.Label1.TabIndex = 45
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(237, 233)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 31)
        Me.Label2.TabIndex = 21
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(237, 101)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 31)
        Me.Label3.TabIndex = 17
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(119, 233)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 31)
        Me.Label4.TabIndex = 15
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(1, 233)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 31)
        Me.Label5.TabIndex = 14
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(119, 101)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 31)
        Me.Label6.TabIndex = 2
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(1, 101)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 31)
        Me.Label7.TabIndex = 1
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Navy
        Me.Button1.Location = New System.Drawing.Point(1, 1)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 99)
        Me.Button1.TabIndex = 55
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Navy
        Me.Button2.Location = New System.Drawing.Point(119, 1)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(117, 99)
        Me.Button2.TabIndex = 56
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Navy
        Me.Button3.Location = New System.Drawing.Point(237, 1)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 99)
        Me.Button3.TabIndex = 57
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Navy
        Me.Button4.Location = New System.Drawing.Point(1, 133)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(117, 99)
        Me.Button4.TabIndex = 58
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Navy
        Me.Button5.Location = New System.Drawing.Point(119, 133)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(117, 99)
        Me.Button5.TabIndex = 59
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Navy
        Me.Button6.Location = New System.Drawing.Point(237, 133)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(119, 99)
        Me.Button6.TabIndex = 60
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Navy
        Me.Button7.Location = New System.Drawing.Point(1, 265)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(117, 99)
        Me.Button7.TabIndex = 61
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(119, 265)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.TableLayoutPanel2.SetRowSpan(Me.PictureBox1, 2)
        Me.PictureBox1.Size = New System.Drawing.Size(117, 135)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(237, 265)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.TableLayoutPanel2.SetRowSpan(Me.PictureBox2, 2)
        Me.PictureBox2.Size = New System.Drawing.Size(119, 135)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 66
        Me.PictureBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(364, 54)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Salón"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(373, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(357, 54)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Barra"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 464)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(727, 61)
        Me.TableLayoutPanel3.TabIndex = 6
        '
        'FrmSalonNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 528)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmSalonNew"
        Me.Text = "Salón / Barra"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TblArticulos.ResumeLayout(False)
        Me.TblArticulos.PerformLayout()
        CType(Me.PBflechaant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBflechasig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TblArticulos As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LB6 As System.Windows.Forms.Label
    Friend WithEvents LB5 As System.Windows.Forms.Label
    Friend WithEvents LB2 As System.Windows.Forms.Label
    Friend WithEvents LB4 As System.Windows.Forms.Label
    Friend WithEvents LB3 As System.Windows.Forms.Label
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents LB0 As System.Windows.Forms.Label
    Friend WithEvents btnfam1 As System.Windows.Forms.Button
    Friend WithEvents btnfam2 As System.Windows.Forms.Button
    Friend WithEvents btnfam3 As System.Windows.Forms.Button
    Friend WithEvents btnfam4 As System.Windows.Forms.Button
    Friend WithEvents btnfam5 As System.Windows.Forms.Button
    Friend WithEvents btnfam6 As System.Windows.Forms.Button
    Friend WithEvents btnfam7 As System.Windows.Forms.Button
    Friend WithEvents PBflechaant As System.Windows.Forms.PictureBox
    Friend WithEvents PBflechasig As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
End Class
