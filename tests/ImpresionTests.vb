Imports JalreNo.bdatosDSTableAdapters

''' <summary>
''' Each test starts with tblReportes emptied by the base constructor and the dialog timer running,
''' and checks the PDFs the report forms write by reading them back through pdftotext.
''' </summary>
Public Class ImpresionTests
    Inherits PruebaConFormulario

    ''' <summary>The text of a PDF file written under c:\JalreNo\, or of the file at a full path, as pdftotext reads it.</summary>
    Private Shared Function TextoPdf(archivo As String) As String
        ' A bare file name is placed under c:\JalreNo\ and its backslashes become slashes, so
        ' pdftotext gets the same form of path the program wrote, as in the last test, whose
        ' opened path ends in /c:/JalreNo/.
        Dim ruta = If(IO.Path.IsPathRooted(archivo), archivo, IO.Path.GetFullPath("c:\JalreNo\" & archivo).Replace("\"c, "/"c))
        ' The path is quoted for the argument string, and the trailing - makes pdftotext print the
        ' text to standard output, which is redirected.
        Dim info As New ProcessStartInfo("pdftotext", """" & ruta & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            ' Output is read to the end before WaitForExit, so a full pipe can't keep the tool
            ' waiting.
            Dim texto = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            ' A nonzero exit, as for a missing or unreadable PDF, fails the test here instead of
            ' returning empty text.
            Assert.Equal(0, p.ExitCode)
            Return texto
        End Using
    End Function

    ''' <summary>
    ''' Runs once for each template form, with the letter that form is expected to print as
    ''' "Plantilla &lt;letter&gt;".
    ''' </summary>
    <Theory>
    <InlineData(GetType(frmRptPlantilla7), "G")>
    <InlineData(GetType(frmRptPlantilla8), "H")>
    <InlineData(GetType(frmRptPlantilla9), "I")>
    Public Sub CadaPlantillaEscribeElPdfDeSuReporte(tipo As Type, letra As String)
        Dim adaptador As New tblReportesTableAdapter()
        ' Rows go straight in through the typed adapter. Only the first carries an inspection
        ' time, which is checked in its PDF below.
        adaptador.Insert("", #2026-02-03#, letra, "Exportadora Norte", "", "Naviera Azul", "Buque Uno", "ABCU1234567", "Mango", "12", "", "", "", "Ana", "", "08:05 - 17:30", "", "", "", "Aprobado", 0, 0, "", "")
        adaptador.Insert("", #2026-02-04#, letra, "Exportadora Sur", "", "Naviera Roja", "Buque Dos", "DEFU7654321", "Aguacate", "8", "", "", "", "Luis", "", "", "", "", "", "Rechazado", 0, 0, "", "")
        ' The table was emptied before the test, so exactly these two ids come back, and ascending
        ' order puts Exportadora Norte's row first.
        Dim ids = Consultar("SELECT id FROM tblReportes ORDER BY id").Rows.Cast(Of DataRow)().Select(Function(r) CLng(r(0))).ToArray()

        For Each id In ids
            ' Declaring the form as Object makes the calls late-bound, so one body can set rptId
            ' and rptArchivoPDF on any of the three form types. Showing each form is expected to
            ' write the PDF named by rptArchivoPDF.
            Dim frm As Object = Activator.CreateInstance(tipo)
            frm.rptId = id
            frm.rptArchivoPDF = "prueba" & letra & id & ".pdf"
            frm.Show()
        Next

        Dim primero = TextoPdf("prueba" & letra & ids(0) & ".pdf")
        Dim segundo = TextoPdf("prueba" & letra & ids(1) & ".pdf")
        Assert.Contains("Plantilla " & letra, primero)
        Assert.Contains("Exportador: Exportadora Norte", primero)
        Assert.Contains("Tiempo de inspección: 08:05 - 17:30", primero)
        ' Each form must print only its own row: the first PDF must not carry the second report's
        ' exporter.
        Assert.DoesNotContain("Exportadora Sur", primero)
        Assert.Contains("Exportador: Exportadora Sur", segundo)
        Assert.Contains("Resultado: Rechazado", segundo)
    End Sub

    <Fact>
    Public Sub GenerarGuardaElPdfDeUnaPlantillaGYAvisaConLaA()
        Dim frm = Abrir()
        ' RadioButton7 picks template G and RadioButton1 template A. The other tests show each
        ' RadioButtonN saving the Nth letter.
        Dim conG = NuevoReporte(frm, "Exportadora G", frm.RadioButton7)
        Dim conA = NuevoReporte(frm, "Exportadora A", frm.RadioButton1)

        Elegir(frm, conG)
        Clic(frm.btnGenerar)
        ' For G, generating is expected to name the file r<id>.pdf in both the text box and the
        ' archivoPDF column.
        Assert.Equal("r" & conG & ".pdf", frm.txtArchivo.Text)
        Assert.Equal("r" & conG & ".pdf", Consultar("SELECT archivoPDF FROM tblReportes WHERE id=" & conG).Rows(0)(0))
        Assert.Contains("Exportador: Exportadora G", TextoPdf("r" & conG & ".pdf"))

        Elegir(frm, conA)
        Clic(frm.btnGenerar)
        ' The warning for template A is caught by the base class's timer, which records its text
        ' and closes the box. Esperar polls for up to 15 seconds.
        Esperar(Function() Mensajes.Count = 1)
        Assert.Contains("plantilla", Mensajes(0))
        Assert.Equal("", frm.txtArchivo.Text)
        ' No file name is stored for A, so the column reads as empty.
        Assert.Equal("", Consultar("SELECT archivoPDF FROM tblReportes WHERE id=" & conA).Rows(0)(0).ToString())
    End Sub

    <Fact>
    Public Sub AbrirArchivoLoEntregaAlVisorDelSistema()
        ' A stand-in xdg-open that writes down what it was asked to open.
        Dim carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "jalreno-visor")
        IO.Directory.CreateDirectory(carpeta)
        Dim abierto = IO.Path.Combine(carpeta, "abierto.txt")
        ' The record is deleted first, so a path left by an earlier run can't satisfy the wait
        ' below.
        IO.File.Delete(abierto)
        ' printf with '%s' writes the first argument with no newline, so the file holds exactly
        ' the path the program handed over.
        IO.File.WriteAllText(IO.Path.Combine(carpeta, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > " & abierto & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(carpeta, "xdg-open")).WaitForExit()
        Dim ruta = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes first on PATH, using the Unix separator, so this script is found before
        ' any system xdg-open. The finally block restores PATH even when an assertion fails.
        Environment.SetEnvironmentVariable("PATH", carpeta & ":" & ruta)
        Try
            Dim frm = Abrir()
            Dim id = NuevoReporte(frm, "Exportadora H", frm.RadioButton8)
            Clic(frm.btnGenerar)
            ' btnGenerar must run first, so the report has a PDF and a file name for btnArchivo to
            ' open.
            Clic(frm.btnArchivo)
            Esperar(Function() IO.File.Exists(abierto) AndAlso IO.File.ReadAllText(abierto) <> "")
            Dim pdf = IO.File.ReadAllText(abierto)
            ' The path handed over must be absolute, so TextoPdf takes it as a rooted path
            ' unchanged.
            Assert.EndsWith("/c:/JalreNo/r" & id & ".pdf", pdf)
            Assert.Contains("Exportador: Exportadora H", TextoPdf(pdf))
        Finally
            Environment.SetEnvironmentVariable("PATH", ruta)
        End Try
    End Sub
End Class
