Imports MySql.Data.MySqlClient

''' <summary>
''' Shared by every test project (tests/Directory.Build.props links it): SQL on tpvman with
''' parameters @p0, @p1…, and an answer for each modal dialog (MsgBox, ShowDialog) that opens while
''' a handler runs.
''' </summary>
Public Module Pruebas
    Public Const CnStr As String = "Server=localhost; Database=tpvman; User Id=root"

    Public Function Sql(ByVal consulta As String, ByVal ParamArray valores() As Object) As Object
        Using cn As New MySqlConnection(CnStr)
            cn.Open()
            Using cmd As New MySqlCommand(consulta, cn)
                For i As Integer = 0 To valores.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, valores(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs accion; each modal form it opens is handed to responder (by default it is closed with
    ''' Yes). Returns the caption and message of each dialog seen.
    ''' </summary>
    Public Function ConDialogos(ByVal accion As Action, Optional ByVal responder As Action(Of Form) = Nothing) As List(Of String)
        Dim vistos As New List(Of String)
        Dim atendidos As New List(Of Form)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal AndAlso f.Visible AndAlso Not atendidos.Contains(f) Then
                                       atendidos.Add(f)
                                       Dim msg = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       vistos.Add(f.Text & If(msg Is Nothing, "", ": " & CStr(msg.GetValue(f))))
                                       If responder Is Nothing Then f.DialogResult = DialogResult.Yes Else responder(f)
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            accion()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return vistos
    End Function
End Module
