<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    Me.Form1_Fill_Panel = New System.Windows.Forms.Panel
    Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
    Me.Form1_Fill_Panel.SuspendLayout()
    Me.SuspendLayout()
    '
    'Form1_Fill_Panel
    '
    Me.Form1_Fill_Panel.Controls.Add(Me.ReportViewer1)
    Me.Form1_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
    Me.Form1_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Form1_Fill_Panel.Location = New System.Drawing.Point(0, 0)
    Me.Form1_Fill_Panel.Name = "Form1_Fill_Panel"
    Me.Form1_Fill_Panel.Size = New System.Drawing.Size(749, 430)
    Me.Form1_Fill_Panel.TabIndex = 0
    '
    'ReportViewer1
    '
    Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
    Me.ReportViewer1.Name = "ReportViewer1"
    Me.ReportViewer1.Size = New System.Drawing.Size(749, 430)
    Me.ReportViewer1.TabIndex = 0
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(749, 430)
    Me.Controls.Add(Me.Form1_Fill_Panel)
    Me.Name = "Form1"
    Me.Text = "Listado cajas"
    Me.Form1_Fill_Panel.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Form1_Fill_Panel As System.Windows.Forms.Panel
  Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
