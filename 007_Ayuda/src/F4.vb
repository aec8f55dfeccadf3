' Product search dialog: the user enters text, picks whether it matches by code or by description,
' and runs the search with the button or F10. The Service call's first table is shown in the grid.
' Double-clicking a row copies its code and description into the public fields and closes the
' form.
Imports ClassDatos
Imports System.Windows.Forms
Public Class F4
    Dim Ws As New Service
    Dim Ds As DataSet
    ''' <summary>
    ''' Set only by a row double-click, so after the form closes the caller reads Codpro and DesPro,
    ''' which stay Nothing if no row was picked.
    ''' </summary>
    Public Codpro As String
    Public DesPro As String
    Dim V_Tipo As String = ""
    Dim v_Code As String = ""
    Dim v_Desc As String = ""

    Private Sub F4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            Me.CenterToScreen()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        Try
            Buscar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Buscar()
        V_Tipo = ""
        v_Code = ""
        v_Desc = ""
        ' With neither radio button checked, no call runs and Ds keeps the previous result. On a
        ' first search it is Nothing, so the next line throws and the caller's MsgBox shows the
        ' error.
        If RbCode.Checked = True Then
            v_Code = TxtBuscar.Text
            Ds = Ws.GetProdCode(v_Code)
        End If

        If RbDesc.Checked = True Then
            v_Desc = TxtBuscar.Text
            Ds = Ws.GetProdDesc(v_Desc)
        End If

        UltraGrid1.DataSource = Ds.Tables(0)

    End Sub

    Private Sub F4_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyCode
                ' F10 runs the same search as the button.
                Case Keys.F10
                    Buscar()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UltraGrid1_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles UltraGrid1.DoubleClickRow
        Try
            ' These column keys must match the column names in the table the service returns.
            Codpro = UltraGrid1.ActiveRow.Cells("codpro").Value
            DesPro = UltraGrid1.ActiveRow.Cells("despro").Value
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
