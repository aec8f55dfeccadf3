Module ModResize
    Dim SizeAux As SizeF
    Public Sub BeginResize(ByRef Frm As Form)
        ' The size before the drag, which EndResize reads as the old size.
        SizeAux = New SizeF(Frm.Width, Frm.Height)
        Frm.SuspendLayout()
    End Sub
    Public Sub EndResize(ByRef Frm As Form)
        Dim fhs, fws As Single

        fws = SizeAux.Width
        fhs = SizeAux.Height

        ' SizeAux now holds ratios: old width 300, new 450 gives 1.5.
        SizeAux.Height = Frm.Height / SizeAux.Height
        SizeAux.Width = Frm.Width / SizeAux.Width

        ' Scale multiplies current bounds, so restore the old size first or the form grows twice.
        Frm.Height = CInt(fhs)
        Frm.Width = CInt(fws)
        Frm.Scale(SizeAux)
        RedimensionaFuente(Frm, SizeAux.Width, SizeAux.Height)
        Frm.ResumeLayout()
    End Sub

    Private Sub RedimensionaFuente(ByVal Control As Control, ByVal XProp As Single, ByVal YProp As Single)
        Dim Ctr As Control

        Dim YPropAux As Single 'variable auxiliar
        YPropAux = YProp

        'cambio la fuente del formulario
        Try
            ' Fonts follow the height ratio only: 10 pt times 1.5 gives 15 pt.
            ' A font inherited from the parent was already scaled with the parent.
            If TypeOf Control Is Form OrElse Control.Parent Is Nothing OrElse Control.Font IsNot Control.Parent.Font Then
                Control.Font = New Font(Control.Font.OriginalFontName, (Control.Font.Size * (YPropAux)), Control.Font.Style, GraphicsUnit.Point)
            End If
        Catch ex As Exception
            'si no esta agregado el nombre original de la
        End Try

        For Each Ctr In Control.Controls
            ' Containers get their own font scaled by the nested call.
            If Ctr.Controls.Count >= 1 Then
                'como es un container vuelvo a entrar
                RedimensionaFuente(Ctr, XProp, YProp)
            Else

                Try
                    If Ctr.Font IsNot Control.Font Then
                        Ctr.Font = New Font(Ctr.Font.OriginalFontName, (Ctr.Font.Size * (YPropAux)), _
                                            Ctr.Font.Style, GraphicsUnit.Point)
                    End If
                Catch ex As Exception
                    'si no esta agregado el nombre original de la 
                End Try
            End If
        Next

    End Sub
End Module
