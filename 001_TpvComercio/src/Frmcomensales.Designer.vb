<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frmcomensales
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
        Me.TxtResultado = New System.Windows.Forms.TextBox
        Me.Num7 = New System.Windows.Forms.Button
        Me.Num8 = New System.Windows.Forms.Button
        Me.Num9 = New System.Windows.Forms.Button
        Me.Num4 = New System.Windows.Forms.Button
        Me.Num5 = New System.Windows.Forms.Button
        Me.Num6 = New System.Windows.Forms.Button
        Me.Num1 = New System.Windows.Forms.Button
        Me.Num2 = New System.Windows.Forms.Button
        Me.Num3 = New System.Windows.Forms.Button
        Me.BtnBorrar = New System.Windows.Forms.Button
        Me.Num0 = New System.Windows.Forms.Button
        Me.BtnAceptar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TxtResultado
        '
        Me.TxtResultado.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtResultado.Location = New System.Drawing.Point(12, 12)
        Me.TxtResultado.Name = "TxtResultado"
        Me.TxtResultado.ReadOnly = True
        Me.TxtResultado.Size = New System.Drawing.Size(234, 38)
        Me.TxtResultado.TabIndex = 0
        Me.TxtResultado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Num7
        '
        Me.Num7.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num7.ForeColor = System.Drawing.Color.Black
        Me.Num7.Location = New System.Drawing.Point(12, 60)
        Me.Num7.Name = "Num7"
        Me.Num7.Size = New System.Drawing.Size(74, 54)
        Me.Num7.TabIndex = 1
        Me.Num7.Text = "7"
        Me.Num7.UseVisualStyleBackColor = False
        '
        'Num8
        '
        Me.Num8.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num8.ForeColor = System.Drawing.Color.Black
        Me.Num8.Location = New System.Drawing.Point(92, 60)
        Me.Num8.Name = "Num8"
        Me.Num8.Size = New System.Drawing.Size(74, 54)
        Me.Num8.TabIndex = 2
        Me.Num8.Text = "8"
        Me.Num8.UseVisualStyleBackColor = False
        '
        'Num9
        '
        Me.Num9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num9.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num9.ForeColor = System.Drawing.Color.Black
        Me.Num9.Location = New System.Drawing.Point(172, 60)
        Me.Num9.Name = "Num9"
        Me.Num9.Size = New System.Drawing.Size(74, 54)
        Me.Num9.TabIndex = 3
        Me.Num9.Text = "9"
        Me.Num9.UseVisualStyleBackColor = False
        '
        'Num4
        '
        Me.Num4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num4.ForeColor = System.Drawing.Color.Black
        Me.Num4.Location = New System.Drawing.Point(12, 120)
        Me.Num4.Name = "Num4"
        Me.Num4.Size = New System.Drawing.Size(74, 54)
        Me.Num4.TabIndex = 4
        Me.Num4.Text = "4"
        Me.Num4.UseVisualStyleBackColor = False
        '
        'Num5
        '
        Me.Num5.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num5.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num5.ForeColor = System.Drawing.Color.Black
        Me.Num5.Location = New System.Drawing.Point(92, 120)
        Me.Num5.Name = "Num5"
        Me.Num5.Size = New System.Drawing.Size(74, 54)
        Me.Num5.TabIndex = 5
        Me.Num5.Text = "5"
        Me.Num5.UseVisualStyleBackColor = False
        '
        'Num6
        '
        Me.Num6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num6.ForeColor = System.Drawing.Color.Black
        Me.Num6.Location = New System.Drawing.Point(172, 120)
        Me.Num6.Name = "Num6"
        Me.Num6.Size = New System.Drawing.Size(74, 54)
        Me.Num6.TabIndex = 6
        Me.Num6.Text = "6"
        Me.Num6.UseVisualStyleBackColor = False
        '
        'Num1
        '
        Me.Num1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num1.ForeColor = System.Drawing.Color.Black
        Me.Num1.Location = New System.Drawing.Point(12, 180)
        Me.Num1.Name = "Num1"
        Me.Num1.Size = New System.Drawing.Size(74, 54)
        Me.Num1.TabIndex = 7
        Me.Num1.Text = "1"
        Me.Num1.UseVisualStyleBackColor = False
        '
        'Num2
        '
        Me.Num2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num2.ForeColor = System.Drawing.Color.Black
        Me.Num2.Location = New System.Drawing.Point(92, 180)
        Me.Num2.Name = "Num2"
        Me.Num2.Size = New System.Drawing.Size(74, 54)
        Me.Num2.TabIndex = 8
        Me.Num2.Text = "2"
        Me.Num2.UseVisualStyleBackColor = False
        '
        'Num3
        '
        Me.Num3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num3.ForeColor = System.Drawing.Color.Black
        Me.Num3.Location = New System.Drawing.Point(172, 180)
        Me.Num3.Name = "Num3"
        Me.Num3.Size = New System.Drawing.Size(74, 54)
        Me.Num3.TabIndex = 9
        Me.Num3.Text = "3"
        Me.Num3.UseVisualStyleBackColor = False
        '
        'BtnBorrar
        '
        Me.BtnBorrar.BackColor = System.Drawing.Color.PaleTurquoise
        Me.BtnBorrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBorrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBorrar.ForeColor = System.Drawing.Color.Black
        Me.BtnBorrar.Location = New System.Drawing.Point(12, 240)
        Me.BtnBorrar.Name = "BtnBorrar"
        Me.BtnBorrar.Size = New System.Drawing.Size(74, 54)
        Me.BtnBorrar.TabIndex = 10
        Me.BtnBorrar.Text = "C"
        Me.BtnBorrar.UseVisualStyleBackColor = False
        '
        'Num0
        '
        Me.Num0.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Num0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Num0.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num0.ForeColor = System.Drawing.Color.Black
        Me.Num0.Location = New System.Drawing.Point(92, 240)
        Me.Num0.Name = "Num0"
        Me.Num0.Size = New System.Drawing.Size(74, 54)
        Me.Num0.TabIndex = 11
        Me.Num0.Text = "0"
        Me.Num0.UseVisualStyleBackColor = False
        '
        'BtnAceptar
        '
        Me.BtnAceptar.BackColor = System.Drawing.Color.Teal
        Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.ForeColor = System.Drawing.Color.White
        Me.BtnAceptar.Location = New System.Drawing.Point(172, 240)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(74, 54)
        Me.BtnAceptar.TabIndex = 12
        Me.BtnAceptar.Text = "OK"
        Me.BtnAceptar.UseVisualStyleBackColor = False
        '
        'Frmcomensales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(258, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.TxtResultado)
        Me.Controls.Add(Me.Num7)
        Me.Controls.Add(Me.Num8)
        Me.Controls.Add(Me.Num9)
        Me.Controls.Add(Me.Num4)
        Me.Controls.Add(Me.Num5)
        Me.Controls.Add(Me.Num6)
        Me.Controls.Add(Me.Num1)
        Me.Controls.Add(Me.Num2)
        Me.Controls.Add(Me.Num3)
        Me.Controls.Add(Me.BtnBorrar)
        Me.Controls.Add(Me.Num0)
        Me.Controls.Add(Me.BtnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Frmcomensales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unidades"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtResultado As System.Windows.Forms.TextBox
    Friend WithEvents Num7 As System.Windows.Forms.Button
    Friend WithEvents Num8 As System.Windows.Forms.Button
    Friend WithEvents Num9 As System.Windows.Forms.Button
    Friend WithEvents Num4 As System.Windows.Forms.Button
    Friend WithEvents Num5 As System.Windows.Forms.Button
    Friend WithEvents Num6 As System.Windows.Forms.Button
    Friend WithEvents Num1 As System.Windows.Forms.Button
    Friend WithEvents Num2 As System.Windows.Forms.Button
    Friend WithEvents Num3 As System.Windows.Forms.Button
    Friend WithEvents BtnBorrar As System.Windows.Forms.Button
    Friend WithEvents Num0 As System.Windows.Forms.Button
    Friend WithEvents BtnAceptar As System.Windows.Forms.Button
End Class
