' Shows a maximized form that fills a local RDLC report viewer with four tables from a shared
' dataset. On load, Populate wraps each named table of ds in a BindingSource and registers it
' under the name the report file expects. It then points the viewer at NombreReporte and sets a
' print-layout, full-page display, and the load handler refreshes the viewer once more. Callers
' fill ds before the form loads, because Populate only reads it.
Imports System.Windows.Forms
Imports System.Data
Public Class ReporteTicket
    ''' <summary>
    ''' Read only when Populate runs, so a caller can assign another layout path before the form is
    ''' shown.
    ''' </summary>
    Public NombreReporte As String = "C:\ReportsTPV\ReportTicket.rdlc"
    Public ds As New ClassDatos.Dsfacturaslav
    Private Sub ReporteTicket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Call Populate()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Adds to the viewer's data sources rather than replacing them, so each call adds another set
    ''' of four.
    ''' </summary>
    Sub Populate()

        ' These empty tables are replaced below by the dataset's own tables of the same names.
        Dim Empresa As New DataTable
        Dim Cliente As New DataTable
        Dim Facturaslav As New DataTable
        Dim Productosfacturalav As New DataTable

        Try
            Dim BsEmpresa As New BindingSource
            Dim Bscliente As New BindingSource
            Dim Bsfacturaslav As New BindingSource
            Dim Bsproductosfacturalav As New BindingSource

            ' BeginInit and EndInit bracket the DataSource assignments, so each BindingSource
            ' applies its settings once they are all set.
            CType(BsEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Bscliente, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Bsfacturaslav, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Bsproductosfacturalav, System.ComponentModel.ISupportInitialize).BeginInit()

            Empresa = ds.Tables("empresa")
            Cliente = ds.Tables("cliente")
            Facturaslav = ds.Tables("facturaslav")
            Productosfacturalav = ds.Tables("productosfacturalav")

            BsEmpresa.DataSource = Empresa
            Bscliente.DataSource = Cliente
            Bsfacturaslav.DataSource = Facturaslav
            Bsproductosfacturalav.DataSource = Productosfacturalav

            CType(BsEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Bscliente, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Bsfacturaslav, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Bsproductosfacturalav, System.ComponentModel.ISupportInitialize).EndInit()

            ' Each name must match a dataset name declared inside the RDLC file, or rendering
            ' fails for lack of that source.
            Dim ReportDataSource1 As New Microsoft.Reporting.WinForms.ReportDataSource("Dsfacturaslav_empresa")
            Dim ReportDataSource2 As New Microsoft.Reporting.WinForms.ReportDataSource("Dsfacturaslav_cliente")
            Dim ReportDataSource3 As New Microsoft.Reporting.WinForms.ReportDataSource("Dsfacturaslav_facturaslav")
            Dim ReportDataSource4 As New Microsoft.Reporting.WinForms.ReportDataSource("Dsfacturaslav_productosfacturalav")

            ReportDataSource1.Value = BsEmpresa
            ReportDataSource2.Value = Bscliente
            ReportDataSource3.Value = Bsfacturaslav
            ReportDataSource4.Value = Bsproductosfacturalav

            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)

            ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
            ReportViewer1.LocalReport.ReportPath = NombreReporte
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Binding or report-loading errors are shown with the form caption as the title, and
            ' the form stays open.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
