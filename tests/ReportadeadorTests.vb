Imports JalreNo.bdatosDSTableAdapters

''' <summary>
''' Drives frmReportadeador through its buttons and boxes as a user would, then checks both the
''' controls and the rows in tblReportes, which the base constructor empties before each test.
''' </summary>
Public Class ReportadeadorTests
    Inherits PruebaConFormulario

    <Fact>
    Public Sub AlIniciarMuestraLaListaYElReporteElegido()
        Dim adaptador As New tblReportesTableAdapter()
        adaptador.Insert("", #2026-01-02#, "B", "Exportadora Uno", "R1", "Naviera", "Buque", "MSCU7654321", "Café", "5", "", "", "", "", "", "09:00 - 10:15", "", "", "", "", 0, 0, "", "")
        ' This row has eliminado set to 1, so it must be left out of the list. The template B row
        ' must be the one loaded on opening.
        adaptador.Insert("", #2026-01-03#, "A", "Borrado", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", 1, 0, "", "")

        Dim frm = Abrir()

        ' Only the row that isn't marked is listed, and it is shown without any selection being
        ' made.
        Assert.Equal(1, frm.dGrid.Rows.Count)
        Assert.Equal("Exportadora Uno", frm.txtExportador.Text)
        Assert.True(frm.RadioButton2.Checked)
        Assert.Equal(New Date(2026, 1, 2), frm.fecha.Value.Date)
        ' The stored container MSCU7654321 is split into its four-letter prefix and its
        ' seven-digit number. The package count 5 goes in its own box.
        Assert.Equal({"MSCU", "7654321", "5"}, {frm.txtContenedor.Text, frm.txtContenedor2.Text, frm.txtNoBultos.Text})
        ' The time 09:00 - 10:15 is split into two-digit hour and minute boxes.
        Assert.Equal({"09", "00", "10", "15"}, {frm.cmbHoraIni.Text, frm.cmbMinIni.Text, frm.cmbHoraFin.Text, frm.cmbMinFin.Text})
        ' There are 24 hours, and the minute list starts at "00".
        Assert.Equal(24, frm.cmbHoraIni.Items.Count)
        Assert.Equal("00", frm.cmbMinFin.Items(0))
        ' A loaded report stays read-only until btnNuevo or btnEditar unlocks the form.
        Assert.False(frm.txtExportador.Enabled)
        Assert.False(frm.btnGuardar.Enabled)
    End Sub

    <Fact>
    Public Sub NuevoReporteConTresContenedoresSeGuarda()
        Dim frm = Abrir()
        Clic(frm.btnNuevo)
        Assert.True(frm.btnGuardar.Enabled)
        ' A new report starts with only the first container row visible.
        Assert.False(frm.txt2Contenedor.Visible)
        frm.fecha.Value = #2026-03-04#
        frm.txtExportador.Text = "Frutas del Sur"
        frm.txtContenedor.Text = "ABCU" : frm.txtContenedor2.Text = "1111111" : frm.txtNoBultos.Text = "10"
        ' Button1 reveals the second container row and Button2 the third.
        Clic(frm.Button1)
        Assert.True(frm.txt2Contenedor.Visible)
        frm.txt2Contenedor.Text = "DEFU" : frm.txt2Contenedor2.Text = "2222222" : frm.txt2NoBultos.Text = "20"
        Clic(frm.Button2)
        frm.txt3Contenedor.Text = "GHIU" : frm.txt3Contenedor2.Text = "3333333" : frm.txt3NoBultos.Text = "30"
        ' RadioButton3 saves as template C.
        frm.RadioButton3.Checked = True
        frm.cmbHoraIni.Text = "08" : frm.cmbMinIni.Text = "05" : frm.cmbHoraFin.Text = "17" : frm.cmbMinFin.Text = "30"
        Clic(frm.btnGuardar)

        ' The helper's fixed container, ABCU plus 1234567, covers the single-container case.
        Dim segundo = NuevoReporte(frm, "Segundo", frm.RadioButton1)

        Dim filas = Consultar("SELECT * FROM tblReportes ORDER BY id").Rows
        Assert.Equal(2, filas.Count)
        Assert.Equal("Frutas del Sur", filas(0)("exportador"))
        Assert.Equal("C", filas(0)("plantilla"))
        ' Several containers are stored as one comma-joined column, and their package counts are
        ' joined in the same order, giving 10,20,30.
        Assert.Equal("ABCU1111111,DEFU2222222,GHIU3333333", filas(0)("contenedor"))
        Assert.Equal("10,20,30", filas(0)("noBultos"))
        ' The boxes 08, 05, 17 and 30 are joined into the form HH:MM - HH:MM.
        Assert.Equal("08:05 - 17:30", filas(0)("tiempoins"))
        Assert.Equal(New Date(2026, 3, 4), CDate(filas(0)("fecha")))
        ' A new report is stored as neither deleted nor synchronised.
        Assert.Equal({0L, 0L}, {CLng(filas(0)("eliminado")), CLng(filas(0)("sincronizado"))})
        Assert.Equal("A", filas(1)("plantilla"))
        Assert.Equal("ABCU1234567", filas(1)("contenedor"))
        ' The list holds both, the form is locked again and shows the saved report.
        Assert.Equal(2, frm.dGrid.Rows.Count)
        Assert.False(frm.btnGuardar.Enabled)
        Assert.Equal(segundo.ToString(), frm.txtId.Text)
        Assert.Equal("Segundo", frm.txtExportador.Text)
        ' After saving, the extra container rows are hidden again, because the report now shown
        ' has one container.
        Assert.False(frm.txt2Contenedor.Visible)
    End Sub

    <Fact>
    Public Sub AbrirEditarYCancelar()
        Dim adaptador As New tblReportesTableAdapter()
        ' This row has two containers and a time with a one-digit hour, which is checked below.
        adaptador.Insert("", #2026-01-02#, "D", "Uno", "", "", "", "ABCU1,DEFU2", "", "1,2", "", "", "", "", "", "8:05 - 17:30", "", "", "", "", 0, 0, "", "")
        adaptador.Insert("", #2026-01-03#, "E", "Dos", "", "", "", "GHIU3", "", "3", "", "", "", "", "", "", "", "", "", "", 0, 0, "", "")
        Dim primero = CLng(Consultar("SELECT MIN(id) FROM tblReportes").Rows(0)(0))
        ' The second id is taken as the first plus one, because the two inserts run one right
        ' after the other.
        Dim segundo = primero + 1
        Dim frm = Abrir()

        Elegir(frm, primero)
        Assert.Equal("Uno", frm.txtExportador.Text)
        ' Template D shows as RadioButton4, and its two containers reveal the second row but not
        ' the third.
        Assert.True(frm.RadioButton4.Checked)
        Assert.True(frm.txt2Contenedor.Visible)
        Assert.False(frm.txt3Contenedor.Visible)
        ' The second stored container, DEFU2, splits into DEFU and 2, and its count 2 fills the
        ' second row.
        Assert.Equal({"DEFU", "2", "2"}, {frm.txt2Contenedor.Text, frm.txt2Contenedor2.Text, frm.txt2NoBultos.Text})
        ' A stored time that is not "HH:MM - HH:MM" leaves the boxes empty.
        Assert.Equal("", frm.cmbHoraIni.Text)

        Clic(frm.btnEditar)
        frm.txtExportador.Text = "Uno editado"
        frm.RadioButton6.Checked = True
        ' Saving after btnEditar updates the chosen row instead of inserting one, so the row count
        ' below stays at 2.
        Clic(frm.btnGuardar)
        Dim fila = Consultar("SELECT * FROM tblReportes WHERE id=" & primero).Rows(0)
        Assert.Equal("Uno editado", fila("exportador"))
        Assert.Equal("F", fila("plantilla"))
        ' Containers the edit didn't touch are written back unchanged.
        Assert.Equal("ABCU1,DEFU2", fila("contenedor"))
        Assert.Equal("Uno editado", frm.txtExportador.Text)

        Elegir(frm, segundo)
        Clic(frm.btnEditar)
        frm.txtExportador.Text = "Dos cambiado"
        ' btnCancelar reloads the stored values and locks the form again, leaving the database as
        ' it was.
        Clic(frm.btnCancelar)
        Assert.Equal("Dos", frm.txtExportador.Text)
        Assert.False(frm.txtExportador.Enabled)
        Assert.Equal("Dos", Consultar("SELECT exportador FROM tblReportes WHERE id=" & segundo).Rows(0)(0))
        Assert.Equal(2, Consultar("SELECT * FROM tblReportes").Rows.Count)
    End Sub

    <Fact>
    Public Sub CerrarConUnReporteElegidoNoFalla()
        Dim adaptador As New tblReportesTableAdapter()
        adaptador.Insert("", #2026-01-02#, "D", "Uno", "", "", "", "ABCU1,DEFU2", "", "1,2", "", "", "", "", "", "", "", "", "", "", 0, 0, "", "")
        Dim frm = Abrir()
        Dim errores As New List(Of Exception)
        ' An exception thrown inside a form's event handler during DoEvents reaches
        ' Application.ThreadException, not the test, so it is collected here and the list must
        ' stay empty.
        Dim anotar As Threading.ThreadExceptionEventHandler = Sub(s, e) errores.Add(e.Exception)
        AddHandler Application.ThreadException, anotar
        Try
            frm.Close()
            Application.DoEvents()
        Finally
            RemoveHandler Application.ThreadException, anotar
        End Try
        Assert.Empty(errores)
        ' Closing a form shown modelessly disposes it.
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub EliminarMarcaElReporte()
        Dim frm = Abrir()
        Dim primero = NuevoReporte(frm, "Uno", frm.RadioButton1)
        Dim segundo = NuevoReporte(frm, "Dos", frm.RadioButton1)
        NuevoReporte(frm, "Tres", frm.RadioButton1)

        Elegir(frm, segundo)
        ' btnEliminar marks the report instead of deleting it: the row stays, with eliminado set
        ' to 1.
        Clic(frm.btnEliminar)

        Assert.Equal(2, frm.dGrid.Rows.Count)
        Assert.DoesNotContain(frm.dGrid.Rows.Cast(Of DataGridViewRow)(), Function(r) r.Cells("id").Value.ToString() = segundo.ToString())
        Assert.Equal(1L, CLng(Consultar("SELECT eliminado FROM tblReportes WHERE id=" & segundo).Rows(0)(0)))
        ' Querying the marked id through the adapter is expected to return nothing, while an
        ' unmarked id returns its single row.
        Assert.Empty(New tblReportesTableAdapter().GetData(segundo).Rows)
        Assert.Single(New tblReportesTableAdapter().GetData(primero).Rows)
    End Sub

    <Fact>
    Public Sub FotosSeGuardanSeMuestranYSeAmplian()
        Dim carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "jalreno-fotos")
        IO.Directory.CreateDirectory(carpeta)
        ' Two 40x30 PNG files, red and blue, are written as foto0.png and foto1.png.
        Dim rutas = {Color.Red, Color.Blue}.Select(
            Function(c, i)
                Dim ruta = IO.Path.Combine(carpeta, "foto" & i & ".png")
                Using bmp As New Bitmap(40, 30)
                    Graphics.FromImage(bmp).Clear(c)
                    bmp.Save(ruta, Imaging.ImageFormat.Png)
                End Using
                Return ruta
            End Function).ToArray()
        Dim frm = Abrir()
        Dim id = NuevoReporte(frm, "Con fotos", frm.RadioButton1)
        NuevoReporte(frm, "Sin fotos", frm.RadioButton1)

        Elegir(frm, id)
        Clic(frm.btnEditar)
        ' This is set before the click: the base class's timer fills the file dialog that btnFotos
        ' opens with both quoted paths, then presses Open.
        Elegir(rutas)
        Clic(frm.btnFotos)
        Assert.Equal(2, frm.flPanel.Controls.Count)
        Clic(frm.btnGuardar)
        ' Only the file names are stored, comma-joined in the order they were chosen.
        Assert.Equal("foto0.png,foto1.png", Consultar("SELECT fotos FROM tblReportes WHERE id=" & id).Rows(0)(0))
        ' With the source folder gone, the photos shown below must come from the program's own
        ' stored copies.
        IO.Directory.Delete(carpeta, True)

        ' Choosing the other report empties the panel, and choosing this one again reloads both
        ' photos.
        Elegir(frm, id + 1)
        Assert.Equal(0, frm.flPanel.Controls.Count)
        Elegir(frm, id)
        Assert.Equal(2, frm.flPanel.Controls.Count)
        Dim segunda = CType(frm.flPanel.Controls(1), PictureBox)
        ' A pixel check shows the second thumbnail holds the blue image.
        Assert.Equal(Color.Blue.ToArgb(), CType(segunda.Image, Bitmap).GetPixel(5, 5).ToArgb())
        ' OnClick is protected, so it is called through reflection to act as a click on a
        ' PictureBox.
        Dim clicEnFoto = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        clicEnFoto.Invoke(segunda, {EventArgs.Empty})
        ' A thumbnail click shows that same Image object in PictureBox1.
        Assert.Same(segunda.Image, frm.PictureBox1.Image)
        clicEnFoto.Invoke(frm.PictureBox1, {EventArgs.Empty})
        ' Clicking the large picture opens exactly one frmZoom, showing the same image.
        Dim zoom = Application.OpenForms.OfType(Of frmZoom)().Single()
        Assert.Same(segunda.Image, zoom.PictureBox1.Image)

        ' Each click of btnCrecer toggles whether the split container's first panel is collapsed.
        Clic(frm.btnCrecer)
        Assert.True(frm.SplitContainer1.Panel1Collapsed)
        Clic(frm.btnCrecer)
        Assert.False(frm.SplitContainer1.Panel1Collapsed)
    End Sub

    <Fact>
    Public Sub AdaptadorInsertaLeeActualizaYBorra()
        Dim adaptador As New tblReportesTableAdapter()
        ' Insert takes every column in order and returns the number of rows written, 1.
        Assert.Equal(1, adaptador.Insert("F1", #2026-05-06#, "G", "Exportador", "R", "N", "B", "C", "M", "1", "A", "D", "BK", "I", "O", "08:00 - 09:00", "T", "P", "E", "OK", 0, 0, "", "r.pdf"))
        Dim id = CLng(Consultar("SELECT MAX(id) FROM tblReportes").Rows(0)(0))

        Dim ds As New bdatosDS()
        ' Fill with an id loads only that row into the typed table.
        adaptador.Fill(ds.tblReportes, id)
        Dim fila = ds.tblReportes.Single()
        Assert.Equal("Exportador", fila.exportador)
        Assert.Equal(New Date(2026, 5, 6), fila.fecha)
        fila.exportador = "Cambiado"
        ' Update(ds) writes the changed row and returns 1.
        Assert.Equal(1, adaptador.Update(ds))
        Assert.Equal("Cambiado", adaptador.GetData(id).Single().exportador)
        ' The overload taking values ends with the id of the row to change; here the template goes
        ' from G to H.
        Assert.Equal(1, adaptador.Update("F1", #2026-05-07#, "H", "Otro", "R", "N", "B", "C", "M", "1", "A", "D", "BK", "I", "O", "", "T", "P", "E", "OK", 0, 1, "", "", id))
        Assert.Equal("H", adaptador.GetData(id).Single().plantilla)

        ' Delete removes the row for good, unlike btnEliminar, which only marks it.
        Assert.Equal(1, adaptador.Delete(id))
        Assert.Empty(Consultar("SELECT * FROM tblReportes").Rows)
    End Sub
End Class
