<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.BtnVentas = New System.Windows.Forms.Button
        Me.BtnControlCajas = New System.Windows.Forms.Button
        Me.BtnFamilias = New System.Windows.Forms.Button
        Me.BtnProductos = New System.Windows.Forms.Button
        Me.BtnClientes = New System.Windows.Forms.Button
        Me.BtnTicketsCliente = New System.Windows.Forms.Button
        Me.BtnFacturasLav = New System.Windows.Forms.Button
        Me.BtnFacturas = New System.Windows.Forms.Button
        Me.BtnCompras = New System.Windows.Forms.Button
        Me.BtnProveedores = New System.Windows.Forms.Button
        Me.BtnEmpresa = New System.Windows.Forms.Button
        Me.BtnPresupuestos = New System.Windows.Forms.Button
        Me.BtnListadoCajas = New System.Windows.Forms.Button
        Me.BtnVentasCompras = New System.Windows.Forms.Button
        Me.BtnImagenes = New System.Windows.Forms.Button
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BtnVentas, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnControlCajas, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnFamilias, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnProductos, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnClientes, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnTicketsCliente, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnFacturasLav, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnFacturas, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnCompras, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnProveedores, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnEmpresa, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnPresupuestos, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnListadoCajas, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnVentasCompras, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnImagenes, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnSalir, 3, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(112, 84)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 400)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'BtnVentas
        '
        Me.BtnVentas.BackColor = System.Drawing.Color.Teal
        Me.BtnVentas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnVentas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVentas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVentas.ForeColor = System.Drawing.Color.White
        Me.BtnVentas.Location = New System.Drawing.Point(3, 3)
        Me.BtnVentas.Name = "BtnVentas"
        Me.BtnVentas.Size = New System.Drawing.Size(194, 94)
        Me.BtnVentas.TabIndex = 0
        Me.BtnVentas.Text = "Ventas"
        Me.BtnVentas.UseVisualStyleBackColor = False
        '
        'BtnControlCajas
        '
        Me.BtnControlCajas.BackColor = System.Drawing.Color.Teal
        Me.BtnControlCajas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnControlCajas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnControlCajas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnControlCajas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnControlCajas.ForeColor = System.Drawing.Color.White
        Me.BtnControlCajas.Location = New System.Drawing.Point(203, 3)
        Me.BtnControlCajas.Name = "BtnControlCajas"
        Me.BtnControlCajas.Size = New System.Drawing.Size(194, 94)
        Me.BtnControlCajas.TabIndex = 1
        Me.BtnControlCajas.Text = "Control de cajas y tickets"
        Me.BtnControlCajas.UseVisualStyleBackColor = False
        '
        'BtnFamilias
        '
        Me.BtnFamilias.BackColor = System.Drawing.Color.Teal
        Me.BtnFamilias.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnFamilias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnFamilias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFamilias.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFamilias.ForeColor = System.Drawing.Color.White
        Me.BtnFamilias.Location = New System.Drawing.Point(403, 3)
        Me.BtnFamilias.Name = "BtnFamilias"
        Me.BtnFamilias.Size = New System.Drawing.Size(194, 94)
        Me.BtnFamilias.TabIndex = 2
        Me.BtnFamilias.Text = "Familias"
        Me.BtnFamilias.UseVisualStyleBackColor = False
        '
        'BtnProductos
        '
        Me.BtnProductos.BackColor = System.Drawing.Color.Teal
        Me.BtnProductos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProductos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProductos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProductos.ForeColor = System.Drawing.Color.White
        Me.BtnProductos.Location = New System.Drawing.Point(603, 3)
        Me.BtnProductos.Name = "BtnProductos"
        Me.BtnProductos.Size = New System.Drawing.Size(194, 94)
        Me.BtnProductos.TabIndex = 3
        Me.BtnProductos.Text = "Productos"
        Me.BtnProductos.UseVisualStyleBackColor = False
        '
        'BtnClientes
        '
        Me.BtnClientes.BackColor = System.Drawing.Color.Teal
        Me.BtnClientes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClientes.ForeColor = System.Drawing.Color.White
        Me.BtnClientes.Location = New System.Drawing.Point(3, 103)
        Me.BtnClientes.Name = "BtnClientes"
        Me.BtnClientes.Size = New System.Drawing.Size(194, 94)
        Me.BtnClientes.TabIndex = 4
        Me.BtnClientes.Text = "Clientes"
        Me.BtnClientes.UseVisualStyleBackColor = False
        '
        'BtnTicketsCliente
        '
        Me.BtnTicketsCliente.BackColor = System.Drawing.Color.Teal
        Me.BtnTicketsCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnTicketsCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnTicketsCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTicketsCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTicketsCliente.ForeColor = System.Drawing.Color.White
        Me.BtnTicketsCliente.Location = New System.Drawing.Point(203, 103)
        Me.BtnTicketsCliente.Name = "BtnTicketsCliente"
        Me.BtnTicketsCliente.Size = New System.Drawing.Size(194, 94)
        Me.BtnTicketsCliente.TabIndex = 5
        Me.BtnTicketsCliente.Text = "Tickets de un cliente"
        Me.BtnTicketsCliente.UseVisualStyleBackColor = False
        '
        'BtnFacturasLav
        '
        Me.BtnFacturasLav.BackColor = System.Drawing.Color.Teal
        Me.BtnFacturasLav.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnFacturasLav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnFacturasLav.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFacturasLav.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFacturasLav.ForeColor = System.Drawing.Color.White
        Me.BtnFacturasLav.Location = New System.Drawing.Point(403, 103)
        Me.BtnFacturasLav.Name = "BtnFacturasLav"
        Me.BtnFacturasLav.Size = New System.Drawing.Size(194, 94)
        Me.BtnFacturasLav.TabIndex = 6
        Me.BtnFacturasLav.Text = "Facturas cliente"
        Me.BtnFacturasLav.UseVisualStyleBackColor = False
        '
        'BtnFacturas
        '
        Me.BtnFacturas.BackColor = System.Drawing.Color.Teal
        Me.BtnFacturas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnFacturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnFacturas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFacturas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFacturas.ForeColor = System.Drawing.Color.White
        Me.BtnFacturas.Location = New System.Drawing.Point(603, 103)
        Me.BtnFacturas.Name = "BtnFacturas"
        Me.BtnFacturas.Size = New System.Drawing.Size(194, 94)
        Me.BtnFacturas.TabIndex = 7
        Me.BtnFacturas.Text = "Facturas"
        Me.BtnFacturas.UseVisualStyleBackColor = False
        '
        'BtnCompras
        '
        Me.BtnCompras.BackColor = System.Drawing.Color.Teal
        Me.BtnCompras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCompras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCompras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCompras.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCompras.ForeColor = System.Drawing.Color.White
        Me.BtnCompras.Location = New System.Drawing.Point(3, 203)
        Me.BtnCompras.Name = "BtnCompras"
        Me.BtnCompras.Size = New System.Drawing.Size(194, 94)
        Me.BtnCompras.TabIndex = 8
        Me.BtnCompras.Text = "Compras"
        Me.BtnCompras.UseVisualStyleBackColor = False
        '
        'BtnProveedores
        '
        Me.BtnProveedores.BackColor = System.Drawing.Color.Teal
        Me.BtnProveedores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnProveedores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProveedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnProveedores.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProveedores.ForeColor = System.Drawing.Color.White
        Me.BtnProveedores.Location = New System.Drawing.Point(203, 203)
        Me.BtnProveedores.Name = "BtnProveedores"
        Me.BtnProveedores.Size = New System.Drawing.Size(194, 94)
        Me.BtnProveedores.TabIndex = 9
        Me.BtnProveedores.Text = "Proveedores"
        Me.BtnProveedores.UseVisualStyleBackColor = False
        '
        'BtnEmpresa
        '
        Me.BtnEmpresa.BackColor = System.Drawing.Color.Teal
        Me.BtnEmpresa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnEmpresa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnEmpresa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEmpresa.ForeColor = System.Drawing.Color.White
        Me.BtnEmpresa.Location = New System.Drawing.Point(403, 203)
        Me.BtnEmpresa.Name = "BtnEmpresa"
        Me.BtnEmpresa.Size = New System.Drawing.Size(194, 94)
        Me.BtnEmpresa.TabIndex = 10
        Me.BtnEmpresa.Text = "Empresa"
        Me.BtnEmpresa.UseVisualStyleBackColor = False
        '
        'BtnPresupuestos
        '
        Me.BtnPresupuestos.BackColor = System.Drawing.Color.Teal
        Me.BtnPresupuestos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPresupuestos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnPresupuestos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPresupuestos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPresupuestos.ForeColor = System.Drawing.Color.White
        Me.BtnPresupuestos.Location = New System.Drawing.Point(603, 203)
        Me.BtnPresupuestos.Name = "BtnPresupuestos"
        Me.BtnPresupuestos.Size = New System.Drawing.Size(194, 94)
        Me.BtnPresupuestos.TabIndex = 11
        Me.BtnPresupuestos.Text = "Presupuestos"
        Me.BtnPresupuestos.UseVisualStyleBackColor = False
        '
        'BtnListadoCajas
        '
        Me.BtnListadoCajas.BackColor = System.Drawing.Color.Teal
        Me.BtnListadoCajas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnListadoCajas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnListadoCajas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnListadoCajas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnListadoCajas.ForeColor = System.Drawing.Color.White
        Me.BtnListadoCajas.Location = New System.Drawing.Point(3, 303)
        Me.BtnListadoCajas.Name = "BtnListadoCajas"
        Me.BtnListadoCajas.Size = New System.Drawing.Size(194, 94)
        Me.BtnListadoCajas.TabIndex = 12
        Me.BtnListadoCajas.Text = "Listado de cajas"
        Me.BtnListadoCajas.UseVisualStyleBackColor = False
        '
        'BtnVentasCompras
        '
        Me.BtnVentasCompras.BackColor = System.Drawing.Color.Teal
        Me.BtnVentasCompras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnVentasCompras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnVentasCompras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVentasCompras.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVentasCompras.ForeColor = System.Drawing.Color.White
        Me.BtnVentasCompras.Location = New System.Drawing.Point(203, 303)
        Me.BtnVentasCompras.Name = "BtnVentasCompras"
        Me.BtnVentasCompras.Size = New System.Drawing.Size(194, 94)
        Me.BtnVentasCompras.TabIndex = 13
        Me.BtnVentasCompras.Text = "Ventas y compras"
        Me.BtnVentasCompras.UseVisualStyleBackColor = False
        '
        'BtnImagenes
        '
        Me.BtnImagenes.BackColor = System.Drawing.Color.Teal
        Me.BtnImagenes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnImagenes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnImagenes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnImagenes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImagenes.ForeColor = System.Drawing.Color.White
        Me.BtnImagenes.Location = New System.Drawing.Point(403, 303)
        Me.BtnImagenes.Name = "BtnImagenes"
        Me.BtnImagenes.Size = New System.Drawing.Size(194, 94)
        Me.BtnImagenes.TabIndex = 14
        Me.BtnImagenes.Text = "Imágenes de productos"
        Me.BtnImagenes.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(603, 303)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(194, 94)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 568)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.IsMdiContainer = True
        Me.Name = "MDIParent1"
        Me.Text = "TPV"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BtnVentas As System.Windows.Forms.Button
    Friend WithEvents BtnControlCajas As System.Windows.Forms.Button
    Friend WithEvents BtnFamilias As System.Windows.Forms.Button
    Friend WithEvents BtnProductos As System.Windows.Forms.Button
    Friend WithEvents BtnClientes As System.Windows.Forms.Button
    Friend WithEvents BtnTicketsCliente As System.Windows.Forms.Button
    Friend WithEvents BtnFacturasLav As System.Windows.Forms.Button
    Friend WithEvents BtnFacturas As System.Windows.Forms.Button
    Friend WithEvents BtnCompras As System.Windows.Forms.Button
    Friend WithEvents BtnProveedores As System.Windows.Forms.Button
    Friend WithEvents BtnEmpresa As System.Windows.Forms.Button
    Friend WithEvents BtnPresupuestos As System.Windows.Forms.Button
    Friend WithEvents BtnListadoCajas As System.Windows.Forms.Button
    Friend WithEvents BtnVentasCompras As System.Windows.Forms.Button
    Friend WithEvents BtnImagenes As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
End Class
