Module Principal
    Sub main()
        Dim frm As New Form1
        Dim frm2 As New Form3
        frm.Show()
        frm.Text = "formulario 1"
        frm2.Show()
        frm2.Text = "Formulario 2"
        ' Only closing frm2 ends the application; closing Form1 leaves it running.
        Application.Run(frm2)
    End Sub
End Module
