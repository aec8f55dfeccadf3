Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinSchedule.CalendarCombo
Public Class Dialog1
    ''' <summary>
    ''' Set only when the user accepts.
    ''' </summary>
    Public fi As Date
    Public ff As Date
    Public imp As Double
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Converted using the current culture; empty or non-numeric text leaves the dialog open,
        ' with no field or result set.
        Dim importe As Double
        If Not Double.TryParse(TextBox1.Text, importe) Then
            TextBox1.Focus()
            Exit Sub
        End If

        Me.fi = UltraCalendarCombo1.Value
        Me.ff = UltraCalendarCombo2.Value
        Me.imp = importe
        ' The result is set only after all the fields above are set.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
