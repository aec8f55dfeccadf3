Partial Class printc

    Inherits System.Windows.Forms.Form

    Private WithEvents printButton As Button

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'printc
        '
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Name = "printc"
        Me.ResumeLayout(False)

    End Sub

End Class
