' Styles parts of the form: one routine sets Label4's text and paints the family header panel and
' the seven LB labels, another colours the grid border from rcolor, gcolor and bcolor, and a third
' docks btnfam1 and loads its image.
Partial Public Class Fprincipal7
    Inherits System.Windows.Forms.Form

    Private Sub AsignarColor(ByVal LabelColor As Color, ByVal FamColor As Color, ByVal v_Texto As String)
        Me.Label4.Text = v_Texto
        Me.PncabFamilias.BackColor = FamColor
        Me.LB0.BackColor = LabelColor
        Me.LB1.BackColor = LabelColor
        Me.LB2.BackColor = LabelColor
        Me.LB3.BackColor = LabelColor
        Me.LB4.BackColor = LabelColor
        Me.LB5.BackColor = LabelColor
        Me.LB6.BackColor = LabelColor

    End Sub
    ''' <summary>
    ''' Gives the ticket grid the border colour set in rcolor, gcolor and bcolor.
    ''' </summary>
    Private Sub INICIALIZARCOLOR()
        ' Color.FromArgb throws ArgumentException if any of the three values lies outside 0 to
        ' 255.
        Me.UltraGrid1.DisplayLayout.Appearance.BorderColor = Color.FromArgb(rcolor, gcolor, bcolor)
    End Sub
    Private Sub confimagen()
        ' Lookups use the resource file tied to the Fprincipal7 type, so the btnfam1.Image key
        ' must exist there.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fprincipal7))
        btnfam1.Dock = DockStyle.Fill
        btnfam1.FlatAppearance.BorderSize = 0
        btnfam1.FlatStyle = System.Windows.Forms.FlatStyle.Flat

        btnfam1.Image = CType(resources.GetObject("btnfam1.Image"), System.Drawing.Image)
        btnfam1.Image = CType(resources.GetObject("btnfam1.Image"), System.Drawing.Image)


        ' With Dock set to Fill above, the parent's layout overrides this location and size.
        Me.btnfam1.Location = New System.Drawing.Point(4, 4)
        Me.btnfam1.Name = "btnfam1"
        Me.btnfam1.Size = New System.Drawing.Size(78, 51)
        Me.btnfam1.TabIndex = 55
        Me.btnfam1.UseVisualStyleBackColor = True

    End Sub

End Class
