''' <summary>
''' Checks the form's sync and send buttons against a web service run as a separate mono process,
''' reading results from tblReportes, from the service and from Mensajes. Each test creates reports
''' through the form, clicks buttons, then polls with Esperar because the work finishes after the
''' click returns. The second test starts no service.
''' </summary>
Public Class SincronizacionTests
    Inherits PruebaConFormulario

    ''' <summary>Starts the stand-in web service on the port that the program's setting names.</summary>
    Private Shared Function IniciarServicio() As Process
        ' The port comes from the configured service URL, so the process listens where the client
        ' calls.
        Dim puerto = New Uri(Global.JalreNo.My.MySettings.Default.JalreNo_oblatixReferencia_wsReportes).Port
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "oblatixServicio.exe") & """ " & puerto) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim servicio = Process.Start(info)
        ' Reading one output line makes the process print something before any test uses it.
        servicio.StandardOutput.ReadLine()
        Return servicio
    End Function

    Private Shared Function Sincronizado(id As Long) As Long
        ' Throws if no row has this id.
        Return CLng(Consultar("SELECT sincronizado FROM tblReportes WHERE id=" & id).Rows(0)(0))
    End Function

    <Fact>
    Public Sub SincronizaNuevosYEditadosYEnviaUnReporte()
        Dim servicio = IniciarServicio()
        Try
            Dim frm = Abrir()
            Dim uno = NuevoReporte(frm, "Uno", frm.RadioButton1)
            Dim dos = NuevoReporte(frm, "Dos", frm.RadioButton2)

            Clic(frm.btnSincronizar)
            Esperar(Function() Sincronizado(uno) = 1 AndAlso Sincronizado(dos) = 1)
            ' The service lists the ids it holds, comma-separated in creation order, e.g. "5,6".
            Assert.Equal(uno & "," & dos, New oblatixReferencia.wsReportes().mostrar_reportes())

            Elegir(frm, uno)
            Clic(frm.btnEditar)
            frm.txtExportador.Text = "Uno editado"
            Clic(frm.btnGuardar)
            ' Saving an edit resets the flag to 0, so the next sync sends the report again.
            Assert.Equal(0L, Sincronizado(uno))
            ' The service already holds it, so it goes as an update: a second guardar_reporte is refused.
            Clic(frm.btnSincronizar)
            Esperar(Function() Sincronizado(uno) = 1)
            Assert.Empty(Mensajes)

            Elegir(frm, uno)
            Clic(frm.btnEnviar)
            Esperar(Function() Mensajes.Count = 1)
            Assert.Equal("Reporte " & uno & " de Uno editado enviado", Mensajes(0))
        Finally
            ' Runs even when an assert fails, so the process never outlives the test.
            servicio.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub SinServicioAvisaYNoMarcaNada()
        Dim frm = Abrir()
        Dim id = NuevoReporte(frm, "Sin red", frm.RadioButton1)

        Clic(frm.btnSincronizar)
        Esperar(Function() Mensajes.Count = 1)

        Assert.Contains("No se pudo sincronizar", Mensajes(0))
        ' A failed sync leaves the row pending.
        Assert.Equal(0L, Sincronizado(id))
    End Sub
End Class
