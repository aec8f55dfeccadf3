' Shows a local report maximized when the form loads, binding the first table of ds as the
' report's data and passing fecha1, fecha2 and nomemp as its three parameters. Callers must fill
' ds and these fields before the form loads, because Populate reads them only once, at Load. Any
' error is shown in a message box rather than raised.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Convert

Public Class Form1

  Public NombreReporte As String = "C:\ReportsTPV\ReporteVina.rdlc"
  Public FormaReporte As String = "Normal"
  Public ds As New ClassDatos.DsGetCajas
  Public fecha1 As Date
  Public fecha2 As Date
  Public nomemp As String

  Private Sub ReporteForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.WindowState = FormWindowState.Maximized
    Populate()
  End Sub
  Sub Populate()

    Dim dt As New DataTable
    Try
      Dim datas As New BindingSource

      CType(datas, System.ComponentModel.ISupportInitialize).BeginInit()
      dt = ds.Tables(0)
      datas.DataSource = dt '4º detapa: Establece como Origen de Datos el objeto BindingSource
      CType(datas, System.ComponentModel.ISupportInitialize).EndInit()

      ' The name must match the dataset name inside the report definition, or the data will not
      ' bind.
      Dim reportDataSource1 As New ReportDataSource("DsGetCajas_cajas")
      reportDataSource1.Value = datas
      Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)


      Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

      Me.ReportViewer1.LocalReport.ReportPath = NombreReporte
      Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

      ' CStr formats each date using the current culture's settings.
      Dim par1 As New ReportParameter("par1", CStr(fecha1))
      Dim par2 As New ReportParameter("par2", CStr(fecha2))
      Dim par3 As New ReportParameter("par3", nomemp)
      ' An upper bound of 2 gives three slots.
      Dim repParams(2) As ReportParameter
      repParams(0) = par1
      repParams(1) = par2
      repParams(2) = par3
      Me.ReportViewer1.LocalReport.SetParameters(repParams)

      Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
      ' This replaces the PageWidth zoom set earlier.
      Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
      Me.ReportViewer1.ZoomPercent = 100


      Me.ReportViewer1.RefreshReport()
    Catch ex As Exception
      MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

End Class
