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
        ' The form closes only after this handler returns, so the fields below still get set.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.fi = UltraCalendarCombo1.Value
        Me.ff = UltraCalendarCombo2.Value
        ' Converted using the current culture; empty or non-numeric text throws
        ' InvalidCastException.
        Me.imp = TextBox1.Text
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
