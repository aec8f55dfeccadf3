' Displays a local RDLC ticket report: the caller sets ds, fecha1, fecha2 and iva before showing
' the form, and Load runs Populate to bind the Tickets table and pass those values as parameters.
Imports Microsoft.Reporting.WinForms
Imports ClassDatos
Imports System.ComponentModel


Public Class REPORTE
End Class
Public Class Reporte2
    Public NombreReporte As String = "C:\ReportsTPV\Reporte2Vina.rdlc"
    Public ds As New ClassDatos.DsControlTickets
    Public fecha1 As Date
    Public fecha2 As Date
    Public iva As Double

    ''' <summary>
    ''' Populate runs first so the data, path and parameters exist when RefreshReport renders.
    ''' </summary>
    Private Sub Reporte2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        Populate()
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub Populate()
        Dim ds2 As DataTable = New DataTable

        Try
            Dim TicketBS As BindingSource = New BindingSource()
            CType(TicketBS, System.ComponentModel.ISupportInitialize).BeginInit()
            ds2 = ds.Tables("Tickets")

            TicketBS.DataSource = ds2
            CType(TicketBS, System.ComponentModel.ISupportInitialize).EndInit()

            ' This name must match the dataset name declared inside the RDLC file.
            Dim ventas As New ReportDataSource("DsControlTickets_Tickets")
            ventas.Value = TicketBS
            Me.ReportViewer1.LocalReport.DataSources.Add(ventas)


            ReportViewer1.ProcessingMode = ProcessingMode.Local

            Me.ReportViewer1.LocalReport.ReportPath = NombreReporte

            ' CStr formats with the current culture, so the report receives these values as text.
            Dim par1 As New ReportParameter("par1", CStr(fecha1))
            Dim par2 As New ReportParameter("par2", CStr(fecha2))
            Dim par3 As New ReportParameter("IVA", CStr(iva))


            Dim param(2) As ReportParameter
            param(0) = par1
            param(1) = par2
            param(2) = par3


            ' Runs after ReportPath is set, since parameters belong to the loaded definition.
            Me.ReportViewer1.LocalReport.SetParameters(param)

            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

        Catch ex As Exception
            ' Errors are shown to the user, not rethrown.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

   
End Class
