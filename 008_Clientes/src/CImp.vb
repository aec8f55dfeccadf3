''' <summary>
''' Turns the product rows of a sale ticket into an invoice and prints it. ImprimirFactura builds
''' one header row and one detail row per product in DsF, saves DsF through the service, reads the
''' invoice back as a print dataset and shows it in a Crystal Reports viewer. Set g_NumFac, g_Iva,
''' DtPt2 and optionally serie and g_Fecha before calling.
''' </summary>
Public Class CImp
    ''' <summary>
    ''' Must hold a productosticketDataTable, because ImprimirFactura casts it to that type and the
    ''' cast throws otherwise.
    ''' </summary>
    Public DtPt2 As New DataTable
    Dim DsF As New ClassDatos.Dsfacturaslav
    Private Ws As New ClassDatos.Service
    Public serie As String = "F"
    Public g_Fecha As Date = Now.Date

    ''' <summary>
    ''' Set g_NumFac and g_Iva (and g_Fecha and serie, else today and "F") before calling
    ''' ImprimirFactura, because the invoice number is not generated here.
    ''' </summary>
    Public g_NumFac As Integer
    Public g_Iva As Integer

    Public Sub ImprimirFactura(ByVal p_Numticket As Integer, ByVal p_NumCaja As Integer, ByVal numcli As Integer)
        Dim DsImp = New ClassDatos.Dsfacturaslav()
        Dim estado, ser As String
        Dim numfac As Integer
        ser = serie
        estado = Getformadepago()
        numfac = g_NumFac
        ConvertMaestroFactura(numfac, numcli, g_Fecha, g_Iva, estado, ser)
        ConvertDetalleFactura(numfac, p_Numticket, CType(DtPt2, ClassDatos.DsProductosTicket.productosticketDataTable), g_Fecha, ser)
        Ws.SaveAllFacturaslav(DsF)
        ' The year key is the four-digit year with its first two characters dropped, the same
        ' value written into FacAno and PFaAno.
        DsImp = Ws.GetImpFacturalav(numfac, ser, g_Fecha.Year.ToString.Substring(2), numcli)
        Call ConfigureCrystalReports(DsImp)
    End Sub


    ''' <summary>
    ''' Always returns "Efectivo" in the shown code, so every invoice header gets that status.
    ''' </summary>
    Private Function Getformadepago() As String
        Dim forma As String
        forma = ""
        forma = "Efectivo"
        Return forma
    End Function

    Private Sub ConvertMaestroFactura(ByVal Numfac As Integer, ByVal NumCli As Integer, ByVal Fecha As Date, ByVal Iva As Integer, ByVal Estado As String, ByVal ser As String)
        Dim r As ClassDatos.Dsfacturaslav.facturaslavRow
        r = DsF.Tables("facturaslav").NewRow
        r.FacNum = Numfac
        r.FacCli = NumCli
        r.FacDat = Fecha
        ' FacIva is always zero here; the rate passed in as Iva is stored in FacTar instead.
        r.FacIva = 0
        r.FacTar = Iva
        r.FacEst = Estado
        r.FacAno = CStr(Fecha.Year.ToString.Substring(2))
        r.FacSer = ser
        r.FacRet = 0
        DsF.Tables("facturaslav").Rows.Add(r)
    End Sub

    Private Sub ConvertDetalleFactura(ByVal Numfac As Integer, ByVal Numticket As Integer, ByVal DsP As ClassDatos.DsProductosTicket.productosticketDataTable, ByVal Fecha As Date, ByVal ser As String)
        Dim i As Integer
        Dim r As ClassDatos.Dsfacturaslav.productosfacturalavRow
        Dim Tarifa As Integer = g_Iva
        i = 0

        For i = 0 To DsP.Rows.Count - 1
            r = DsF.Tables("productosfacturalav").NewRow
            r.PFaNum = Numfac
            ' The ticket number is kept as text in the line's reference, which links each invoice
            ' line back to its ticket.
            r.PFaRef = CStr(Numticket)
            r.PFaCod = CType(DsP.Rows(i).Item("PtkPro"), String)
            ' Gets the price without tax by dividing the ticket price by one plus the product
            ' rate, e.g. PtkPre 121 with IvaPro 21 gives 121 / 1.21 = 100. The columns are read as
            ' Object, so the division is late-bound.
            r.PFaVen = DsP.Rows(i).Item("PtkPre") / ((DsP.Rows(i).Item("IvaPro") / 100) + 1)
            r.PFaDto = CType(DsP.Rows(i).Item("PtkDto"), Double)
            r.PFaUnd = CType(DsP.Rows(i).Item("PtkCan"), Double)
            r.PFaCon = CType(DsP.Rows(i).Item("DesPro"), String)
            r.PFaAno = CStr(Fecha.Year.ToString.Substring(2))
            r.PFaSer = ser
            ' The product's own tax rate is kept per line in PFaBen, separate from the
            ' invoice-wide rate.
            r.PFaBen = CType(DsP.Rows(i).Item("IvaPro"), Double)
            DsF.Tables("productosfacturalav").Rows.Add(r)
        Next

    End Sub

    Private Sub ConfigureCrystalReports(ByVal DsImp As DataSet)
        Dim informe As System.String
        Dim crað As New FormRep
        Dim MyReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        ' Loads the report layout from a fixed local path, and Load fails if the file is not
        ' there.
        informe = "C:\reportstpv\CRFacturaAgrupadaNEW.rpt"
        MyReport.Load(informe)
        MyReport.SetDataSource(DsImp)
        crað.CrystalReportViewer1.ReportSource = MyReport
        crað.Show()
    End Sub

End Class
