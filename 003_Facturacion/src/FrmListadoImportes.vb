Imports Infragistics.Win.UltraWinSchedule
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Public Class FrmListadoImportes

    Dim Dsn As New ClassDatos.Facturasimporte
    Dim Ws As New ClassDatos.Service

    Private Sub FrmListadoImportes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both dates start at today, giving a one-day range by default.
            UltraCalendarCombo1.Value = Date.Now
            UltraCalendarCombo2.Value = Date.Now
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim err As String = ""

        Try

            Cursor = Cursors.WaitCursor

            Dim Dc_desde, Dc_hasta, Df_desde, Df_hasta As String
            ' The slash in these patterns becomes the current culture's date separator. The
            ' service gets year-first strings and the report gets day-first ones.
            Df_desde = Format(UltraCalendarCombo1.Value, "yyyy/MM/dd")
            Df_hasta = Format(UltraCalendarCombo2.Value, "yyyy/MM/dd")

            Dc_desde = Format(UltraCalendarCombo1.Value, "dd/MM/yyyy")
            Dc_hasta = Format(UltraCalendarCombo2.Value, "dd/MM/yyyy")

            Dim sql As String = ""

            Dim ds As DataSet

            ds = Ws.Getimpfac(Df_desde, Df_hasta)

            'mostramos los datos con el formato DALRIVIK
            ConfigureCrystalReportsFac(ds, Dc_desde, Dc_hasta)

            ' The cursor is reset here and in the handler, so every path restores it.
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ConfigureCrystalReportsFac(ByVal DsImp As DataSet, ByVal fei As String, ByVal fef As String)
        ' Each call opens its own modeless preview, leaving the query form usable.
        Dim f As New FrmPreview
        Dim RepDoc As New ReportDocument

        ' The report file must exist at this fixed path, or Load throws and the caller shows the
        ' message.
        Dim archivo As String = "C:\reportsTPV\CrListadoFac10.rpt"
        'Cargar el archivo
        RepDoc.Load(archivo)

        'Rellenar el informe principal
        RepDoc.SetDataSource(DsImp)

        ' Obtenemos los datos de la Empresa
        Dim ds__ As DataSet
        ds__ = Ws.GetEmpresa

        ' Enlazamos las imagenes al igual que cualquier subinforme...
        Ensamblar_Informe_Imagenes_Explorar(RepDoc, ds__)

        'Parametros
        RepDoc.SetParameterValue("fechaini", fei)
        ' The report must define the parameters fechaini and fechafin; they receive the day-first
        ' strings.
        RepDoc.SetParameterValue("fechafin", fef)

        'Pasar el informe enlazado
        f.CrystalReportViewer1.ReportSource = RepDoc
        f.Show()

    End Sub

    ''' <summary>
    ''' Returns Nothing; its only effect is binding ds into the matching subreports.
    ''' </summary>
    Private Function Ensamblar_Informe_Imagenes_Explorar(ByRef Informe As ReportDocument, ByRef ds As DataSet)
        '######################################################################################################################################
        '########## ESTA RUTINA RELLENO LAS IMAGENES QUE HAY EN EL INFORME CON LOS DATOS DE LA BASE DE DATOS                         ############
        '########## LOS SUBINFORME IMAGEN DEBEN LLAMARSE IGUAL QUE EL OBJETO IMAGEN QUE LE FALTA                                     ############
        '########## OBLIGATORIAMENTE EL NOMBRE DEL CAMPO TIENE QUE SER IMAGEN_                                                        ############
        '########## SI SE ACTUALIZA EL INFORME EL SUBINFORME DEBE LLAMARSE IGUAL Y LA TABLA DEL SUBINFORME DEBE LLAMARSE TAMBIEN IGUAL############
        Dim rOt As ReportObject
        Dim nombre_Subinforme As String
        Dim subInfObjeto_1 As SubreportObject
        For Each rOt In Informe.ReportDefinition.ReportObjects
            ' Every report object name needs at least three characters for Substring, and the
            ' match is case-sensitive, so names starting "Ima" are skipped.
            If rOt.Name.Substring(0, 3) = "ima" Then
                ' Any object whose name starts with "ima" must be a subreport, or this cast
                ' throws.
                subInfObjeto_1 = CType(rOt, SubreportObject)
                ' OpenSubreport takes the name without ".rpt"; every occurrence of that text is
                ' removed.
                nombre_Subinforme = subInfObjeto_1.SubreportName.Replace(".rpt", "")
                ' The same company DataSet feeds each image subreport, so its table names must
                ' match the ones the subreports expect.
                Informe.OpenSubreport(nombre_Subinforme).SetDataSource(ds)
            End If
        Next
        Return Nothing
    End Function

    Private Function Ensamblar_Informe_Imagenes_Cargar(ByVal NombreSubInforme As String, ByRef ds As DataSet)
        '######################################################################################################################################
        '########## ESTA RUTINA RELLENO LAS IMAGENES QUE HAY EN EL INFORME CON LOS DATOS DE LA BASE DE DATOS                         ############
        '########## LOS SUBINFORME IMAGEN DEBEN LLAMARSE IGUAL QUE EL OBJETO IMAGEN QUE LE FALTA                                     ############
        '########## OBLIGATORIAMENTE EL NOMBRE DEL CAMPO TIENE QUE SER IMAGEN_                                                        ############
        '########## SI SE ACTUALIZA EL INFORME EL SUBINFORME DEBE LLAMARSE IGUAL Y LA TABLA DEL SUBINFORME DEBE LLAMARSE TAMBIEN IGUAL############

        ds.Tables.Add(NombreSubInforme)
        ' A table with this name already in ds makes the Add above throw.
        With ds.Tables(NombreSubInforme).Columns
            .Add("Compañia", Type.GetType("System.String"))          ' Creamos la columna Compañia
            .Add("Imagen_1", Type.GetType("System.Byte[]"))          ' Creamos la columna Imagen_1
        End With

        Dim Ruta As String = ""
        If NombreSubInforme = "Imagen_Logo_Grande" Then
            Ruta = System.Web.HttpContext.Current.Server.MapPath("../") + "Configuracion/Imagenes particulares/Cabecera_Informes_Grande.jpg"
        End If
        If NombreSubInforme = "Imagen_Logo_Pequeño" Then
            Ruta = System.Web.HttpContext.Current.Server.MapPath("../") + "Configuracion/Imagenes particulares/Cabecera_Informes_Pequeño.jpg"
        End If
        If NombreSubInforme = "imagen" Then
            Ruta = "C:/imagenes/TPVCOMERCIAL/2564308.png"
        End If
        Dim reg_3 As DataRow                                                    ' Definimos el objeto
        reg_3 = ds.Tables(NombreSubInforme).NewRow                               ' Creamos una nueva fila con el nombre reg_3
        reg_3.Item("Compañia") = "DALRIVIK"                                            ' Rellenamos el campo Compañia del reg_3 con el nombre "DALRIVIK" pudiendo ser otro valor
        Dim pictureReader1 As MemoryStream
        pictureReader1 = New MemoryStream()
        Dim fs1 As Image
        ' Ruta stays empty for any other subreport name, so this load fails.
        fs1 = Image.FromFile(Ruta)                                    ' Cargamos la imagen de la ruta indicada
        ' The picture is stored as JPEG bytes whatever the file's format.
        fs1.Save(pictureReader1, System.Drawing.Imaging.ImageFormat.Jpeg)      ' Guardamos la imagen en formato JPEG
        reg_3.Item("Imagen_1") = pictureReader1.ToArray                         ' Rellenamos el campo Imagen_1 en el reg_3
        pictureReader1.Close()                                                  ' Cerramos el objeto de la imagen
        ds.Tables(NombreSubInforme).Rows.Add(reg_3)                            ' Añadimos la fila a la tabla del subinforme
        Return Nothing
    End Function

End Class
