Imports System.Data.SqlServerCe
Imports System.IO.Directory
Imports System.Configuration

Partial Public Class frmReportadeador
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents txtArea As System.Windows.Forms.TextBox
    Friend WithEvents lblNoBooking As System.Windows.Forms.Label
    Friend WithEvents txtNoBooking As System.Windows.Forms.TextBox
    Friend WithEvents txtContenedor2 As System.Windows.Forms.TextBox
    Friend WithEvents lblContenedor2 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtNaviera is a ComboBox, yet its Text is read and written like the text boxes', and Campos
    ''' includes it so it is enabled and cleared with them.
    ''' </summary>
    Friend WithEvents txtNaviera As System.Windows.Forms.ComboBox
    Friend WithEvents lbl2Contenedor2 As System.Windows.Forms.Label
    Friend WithEvents txt2Contenedor2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl2Contenedor As System.Windows.Forms.Label
    Friend WithEvents txt2Contenedor As System.Windows.Forms.TextBox
    Friend WithEvents lbl2NoBultos As System.Windows.Forms.Label
    Friend WithEvents txt2NoBultos As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl3Contenedor2 As System.Windows.Forms.Label
    Friend WithEvents txt3Contenedor2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl3Contenedor As System.Windows.Forms.Label
    Friend WithEvents txt3Contenedor As System.Windows.Forms.TextBox
    Friend WithEvents lbl3NoBultos As System.Windows.Forms.Label
    Friend WithEvents txt3NoBultos As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtId holds the id of the report on screen; an empty txtId is what makes btnGuardar insert a
    ''' new report instead of updating one.
    ''' </summary>
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlIstasa2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtI2Transportista As System.Windows.Forms.TextBox
    Friend WithEvents lblI2Exportador As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtI2Exportador As System.Windows.Forms.TextBox
    Friend WithEvents txtI2Producto As System.Windows.Forms.TextBox
    Friend WithEvents txtI2PesoNeto As System.Windows.Forms.TextBox
    Friend WithEvents txtI2Lote As System.Windows.Forms.TextBox
    Friend WithEvents txtI2NoCaja As System.Windows.Forms.TextBox
    Friend WithEvents txtI2Inspector As System.Windows.Forms.TextBox
    Friend WithEvents txtI2Placa As System.Windows.Forms.TextBox
    Friend WithEvents txtI2LineaTransportista As System.Windows.Forms.TextBox

    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive the Completed events raised for each Async
    ''' call made on this field.
    ''' </summary>
    Private WithEvents ws As New oblatixReferencia.wsReportes

    ''' <summary>
    ''' The grid is loaded before the fields are disabled, so the form opens showing the current
    ''' report read-only until Nuevo or Editar is pressed.
    ''' </summary>
    Private Sub frmReportadeador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' One loop fills all four lists: i from 0 to 23 also goes into the hour lists, so hours
        ' run 00–23 and minutes 00–59, always two digits, which keeps GenerarHorario and
        ' GenerarHorario2 in step.
        For i = 0 To 59
            If i < 24 Then
                cmbHoraIni.Items.Add(i.ToString("00"))
                cmbHoraFin.Items.Add(i.ToString("00"))
            End If
            cmbMinIni.Items.Add(i.ToString("00"))
            cmbMinFin.Items.Add(i.ToString("00"))
        Next
        ActualizarLista()
        Habilitar(False)
    End Sub

    Private Sub dGrid_SelectionChanged(sender As Object, e As EventArgs) Handles dGrid.SelectionChanged
        ' The grid clears its selection while the form is disposed; its boxes are gone by then.
        If Disposing Then Return
        ' Clearing first matters: LlenarCampos skips empty dates and unused container rows, so
        ' without it values of the previous report would stay on screen. LimpiarCampos also hides
        ' rows two and three, and LlenarCampos shows them again only as the new row needs.
        LimpiarCampos()
        LimpiarFotos()
        LlenarCampos()
    End Sub

    ''' <summary>
    ''' Clearing txtId here is what turns the next save into an insert through Guardar_NuevoReporte.
    ''' </summary>
    Private Sub btnNuevo_Click(sender As Object, e As EventArgs) Handles btnNuevo.Click
        LimpiarCampos()
        LimpiarFotos()
        Habilitar(True)
    End Sub

    ''' <summary>
    ''' txtId is kept, so saving after Editar updates the same row.
    ''' </summary>
    Private Sub btnEditar_Click(sender As Object, e As EventArgs) Handles btnEditar.Click
        Habilitar(True)
    End Sub

    ''' <summary>
    ''' Edits are discarded by refilling the form from the grid's current row, that is, from the
    ''' data ActualizarLista last read, not by undoing each box.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Habilitar(False)
        LimpiarCampos()
        LimpiarFotos()
        LlenarCampos()
    End Sub

    ''' <summary>
    ''' Button1 shows the second container row and Button2 the third; Actualizar_Reporte later
    ''' counts the containers to save by which of these rows is visible.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MostrarContenedor(FilaContenedor(2), True)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MostrarContenedor(FilaContenedor(3), True)
    End Sub

    ''' <summary>
    ''' Deleting only sets eliminado to 1; the row stays in tblReportes and ActualizarLista leaves
    ''' it out. txtId still holds the deleted id, which no longer matches any grid row, so the form
    ''' is refilled from whichever row the grid makes current.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        ActualizarColumna(txtId.Text, "eliminado", 1)
        ActualizarLista()
        LimpiarCampos()
        LimpiarFotos()
        LlenarCampos()
    End Sub

    ''' <summary>
    ''' The chosen images only become thumbnails here; nothing is copied or stored until btnGuardar
    ''' runs GuardarFotos.
    ''' </summary>
    Private Sub btnFotos_Click(sender As Object, e As EventArgs) Handles btnFotos.Click
        Using dialogo As New OpenFileDialog With {.Multiselect = True, .Filter = "Imágenes|*.jpg;*.jpeg;*.png;*.bmp;*.gif"}
            If dialogo.ShowDialog() <> DialogResult.OK Then Return
            For Each ruta In dialogo.FileNames
                AgregarFoto(ruta)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' PictureBox.Load sets ImageLocation to the given path, and GuardarFotos later copies from
    ''' that path. Load throws if the file cannot be read, so a missing photo named in the fotos
    ''' column stops LlenarCampos.
    ''' </summary>
    Private Sub AgregarFoto(ByVal ruta As String)
        Dim foto As New PictureBox With {.Size = New Size(100, 75), .SizeMode = PictureBoxSizeMode.Zoom}
        foto.Load(ruta)
        ' The lambda captures this thumbnail, so a click shows its own image in the large box.
        AddHandler foto.Click, Sub() PictureBox1.Image = foto.Image
        flPanel.Controls.Add(foto)
    End Sub

    ''' <summary>
    ''' frmZoom is used through its default instance, so repeated clicks reuse the same window and
    ''' only change its image.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        frmZoom.PictureBox1.Image = PictureBox1.Image
        frmZoom.Show()
    End Sub

    Private Sub btnCrecer_Click(sender As Object, e As EventArgs) Handles btnCrecer.Click
        SplitContainer1.Panel1Collapsed = Not SplitContainer1.Panel1Collapsed
    End Sub

    ''' <summary>
    ''' The file name is built from the id, e.g. id 42 gives "r42.pdf". CLng throws when txtId is
    ''' empty or not numeric, before any form opens.
    ''' </summary>
    Private Sub btnGenerar_Click(sender As Object, e As EventArgs) Handles btnGenerar.Click
        Dim archivo As String = "r" & txtId.Text & ".pdf"
        ' Only templates G, H and I (RadioButton7 to 9) have a print form; for the others the
        ' message is shown and archivoPDF keeps its value.
        If RadioButton7.Checked Then
            Dim frm As New frmRptPlantilla7 With {.rptId = CLng(txtId.Text), .rptArchivoPDF = archivo}
            frm.Show()
        ElseIf RadioButton8.Checked Then
            Dim frm As New frmRptPlantilla8 With {.rptId = CLng(txtId.Text), .rptArchivoPDF = archivo}
            frm.Show()
        ElseIf RadioButton9.Checked Then
            Dim frm As New frmRptPlantilla9 With {.rptId = CLng(txtId.Text), .rptArchivoPDF = archivo}
            frm.Show()
        Else
            MsgBox("La plantilla de este reporte no tiene formato de impresión.", MsgBoxStyle.Information)
            Return
        End If
        ' archivoPDF is recorded once the report form has been opened, not after its file is known
        ' to exist; sincronizado is not touched here.
        ActualizarColumna(txtId.Text, "archivoPDF", archivo)
        ActualizarLista()
    End Sub

    Private Sub btnArchivo_Click(sender As Object, e As EventArgs) Handles btnArchivo.Click
        ' The report forms write their PDF files under c:\JalreNo\. Windows opens a file with its viewer
        ' through the shell; elsewhere xdg-open does, given the path as Mono maps it (MONO_IOMAP=all).
        Dim ruta As String = IO.Path.GetFullPath("c:\JalreNo\" & txtArchivo.Text)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' The quotes keep a path with spaces as one argument, and backslashes become slashes,
            ' e.g. "c:\JalreNo\r42.pdf" becomes "c:/JalreNo/r42.pdf" before the mapping is
            ' applied.
            Process.Start("xdg-open", """" & ruta.Replace("\"c, "/"c) & """")
        Else
            Process.Start(ruta)
        End If
    End Sub

    Private Sub btnSincronizar_Click(sender As Object, e As EventArgs) Handles btnSincronizar.Click
        ' Synchronizing takes two steps: this call only asks for the list of ids, and
        ' ws_mostrar_reportesCompleted then sends each pending row.
        ws.mostrar_reportesAsync(Nothing)
    End Sub

    Private Sub btnEnviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click
        ' The XML is built from the grid's row, i.e. from the last data read from the database, so
        ' edits not yet saved are not sent.
        ws.enviar_respuestaAsync(CLng(txtId.Text), XmlReporte(CType(dGrid.CurrentRow.DataBoundItem, DataRowView).Row), Nothing)
    End Sub

    Private Sub ws_mostrar_reportesCompleted(sender As Object, e As oblatixReferencia.mostrar_reportesCompletedEventArgs) Handles ws.mostrar_reportesCompleted
        If e.Error IsNot Nothing Then
            MsgBox("No se pudo sincronizar: " & e.Error.Message, MsgBoxStyle.Exclamation)
            Return
        End If
        ' The service lists the ids of the reports it holds, separated by commas.
        Dim guardados = e.Result.Split(","c)
        Dim tabla As New DataTable("tblReportes")
        Using conn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnnString").ToString())
            ' Only rows not yet synchronized are read, and eliminado is not filtered, so deleted
            ' reports are sent too.
            Dim da As New SqlCeDataAdapter("SELECT * FROM tblReportes WHERE sincronizado = 0", conn)
            da.Fill(tabla)
        End Using
        For Each fila As DataRow In tabla.Rows
            If guardados.Contains(fila("id").ToString()) Then
                ' The row's id goes as the user state so that ws_reporteCompleted knows which
                ' report each reply belongs to; the calls are started one after another without
                ' waiting.
                ws.actualizar_reporteAsync(CLng(fila("id")), XmlReporte(fila), fila("id"))
            Else
                ws.guardar_reporteAsync(CLng(fila("id")), XmlReporte(fila), fila("id"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' One handler serves both the save and the update replies. A failed report keeps sincronizado
    ''' = 0 and is sent again on the next synchronization.
    ''' </summary>
    Private Sub ws_reporteCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles ws.guardar_reporteCompleted, ws.actualizar_reporteCompleted
        If e.Error IsNot Nothing Then
            MsgBox("El reporte " & e.UserState.ToString() & " no se sincronizó: " & e.Error.Message, MsgBoxStyle.Exclamation)
            Return
        End If
        ' UserState is the id object passed with the call, used here as the @id value.
        ActualizarColumna(e.UserState, "sincronizado", 1)
        ActualizarLista()
    End Sub

    Private Sub ws_enviar_respuestaCompleted(sender As Object, e As oblatixReferencia.enviar_respuestaCompletedEventArgs) Handles ws.enviar_respuestaCompleted
        If e.Error IsNot Nothing Then
            MsgBox("No se pudo enviar el reporte: " & e.Error.Message, MsgBoxStyle.Exclamation)
        Else
            ' Sending only shows the service's reply text; no column of the report changes.
            MsgBox(e.Result, MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>The report's row as the XML of a one-row tblReportes, as it is sent to the web service.</summary>
    Private Function XmlReporte(ByVal fila As DataRow) As String
        ' Clone copies the columns and the table name without rows, and ImportRow adds a copy of
        ' this one row, so the XML holds exactly one report under the name tblReportes.
        Dim tabla = fila.Table.Clone()
        tabla.ImportRow(fila)
        Dim escritor As New IO.StringWriter()
        ' WriteXml with no mode writes the data without the schema.
        tabla.WriteXml(escritor)
        Return escritor.ToString()
    End Function

    Private Sub Habilitar(ByVal habilitado As Boolean)
        ' txtId and txtArchivo are left out, so the enabled state never changes for them.
        For Each control As Control In Campos().Concat({fecha, gbPlantilla, Button1, Button2, btnFotos, btnGuardar})
            control.Enabled = habilitado
        Next
    End Sub

    Private Sub LimpiarCampos()
        ' txtId is cleared along with the fields, so a save right after clearing inserts a new
        ' report.
        For Each control As Control In Campos().Concat({txtId, txtArchivo})
            control.Text = ""
        Next
        fecha.Value = Today
        For Each plantilla In Plantillas()
            plantilla.Checked = False
        Next
        ' With both extra rows hidden, a cleared form saves a single container.
        MostrarContenedor(FilaContenedor(2), False)
        MostrarContenedor(FilaContenedor(3), False)
    End Sub

    Private Sub LimpiarFotos()
        flPanel.Controls.Clear()
        PictureBox1.Image = Nothing
    End Sub

    ''' <summary>Shows the report selected in the list.</summary>
    Private Sub LlenarCampos()
        ' With an empty list the form stays as LimpiarCampos left it.
        If dGrid.CurrentRow Is Nothing Then Return
        Dim fila As DataRow = CType(dGrid.CurrentRow.DataBoundItem, DataRowView).Row
        txtId.Text = fila("id").ToString()
        ' An empty date keeps the Today that LimpiarCampos set, since every caller clears first.
        If Not IsDBNull(fila("fecha")) Then fecha.Value = CDate(fila("fecha"))
        ' Template letters map to the buttons by position: i gives the letter A+i, e.g. "G" is i =
        ' 6, RadioButton7, the same mapping Actualizar_Reporte writes. An empty or unknown letter
        ' leaves all nine unchecked.
        For i = 0 To 8
            Plantillas()(i).Checked = fila("plantilla").ToString() = Chr(Asc("A") + i)
        Next
        txtExportador.Text = fila("exportador").ToString()
        txtNoRemision.Text = fila("noRemision").ToString()
        txtNaviera.Text = fila("naviera").ToString()
        txtBuque.Text = fila("buque").ToString()
        txtMercancia.Text = fila("mercancia").ToString()
        txtArea.Text = fila("area").ToString()
        txtDanio.Text = fila("danio").ToString()
        txtNoBooking.Text = fila("noBooking").ToString()
        txtInspector.Text = fila("inspector").ToString()
        txtOperador.Text = fila("operador").ToString()
        txtTransportista.Text = fila("transportista").ToString()
        txtPlacas.Text = fila("placas").ToString()
        txtNoEconomico.Text = fila("noEconomico").ToString()
        txtResultado.Text = fila("resultado").ToString()
        txtArchivo.Text = fila("archivoPDF").ToString()
        GenerarHorario2(fila("tiempoins").ToString())

        ' One row of boxes per entry of the comma-separated lists; a container's first box holds its
        ' four-letter prefix, the second the rest.
        Dim contenedores() As String = fila("contenedor").ToString().Split(","c)
        Dim bultos() As String = fila("noBultos").ToString().Split(","c)
        Dim cajas(,) As TextBox = {{txtContenedor, txtContenedor2, txtNoBultos}, {txt2Contenedor, txt2Contenedor2, txt2NoBultos}, {txt3Contenedor, txt3Contenedor2, txt3NoBultos}}
        ' At most three entries are shown and any further ones are ignored. E.g.
        ' "ABCU1234567,MSKU7654321" fills row one with "ABCU" and "1234567" and shows row two with
        ' "MSKU" and "7654321". An empty column still splits into one empty entry, and a shorter
        ' noBultos list leaves the remaining boxes blank.
        For i = 0 To Math.Min(contenedores.Length, 3) - 1
            If i > 0 Then MostrarContenedor(FilaContenedor(i + 1), True)
            cajas(i, 0).Text = Mid(contenedores(i), 1, 4)
            cajas(i, 1).Text = Mid(contenedores(i), 5)
            If i < bultos.Length Then cajas(i, 2).Text = bultos(i)
        Next

        ' The fotos column holds file names only; each one is joined to the report's folder from
        ' CarpetaFotos.
        If fila("fotos").ToString() <> "" Then
            For Each nombre In fila("fotos").ToString().Split(","c)
                AgregarFoto(IO.Path.Combine(CarpetaFotos(CInt(fila("id"))), nombre))
            Next
        End If
    End Sub

    ''' <summary>
    ''' This list is shared by Habilitar and LimpiarCampos; a new input must be added here to be
    ''' enabled, disabled and cleared with the rest.
    ''' </summary>
    Private Function Campos() As Control()
        Return {txtExportador, txtNoRemision, txtNaviera, txtBuque, txtMercancia, txtArea, txtDanio, txtNoBooking, txtInspector, txtOperador, txtTransportista, txtPlacas, txtNoEconomico, txtResultado,
                txtContenedor, txtContenedor2, txtNoBultos, txt2Contenedor, txt2Contenedor2, txt2NoBultos, txt3Contenedor, txt3Contenedor2, txt3NoBultos, cmbHoraIni, cmbMinIni, cmbHoraFin, cmbMinFin}
    End Function

    ''' <summary>
    ''' The order fixes the template letters: position i stands for the letter A+i in LlenarCampos.
    ''' </summary>
    Private Function Plantillas() As RadioButton()
        Return {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8, RadioButton9}
    End Function

    ''' <summary>The boxes and labels of the second or third container row.</summary>
    Private Function FilaContenedor(ByVal numero As Integer) As Control()
        If numero = 2 Then Return {lbl2Contenedor, txt2Contenedor, lbl2Contenedor2, txt2Contenedor2, lbl2NoBultos, txt2NoBultos}
        Return {lbl3Contenedor, txt3Contenedor, lbl3Contenedor2, txt3Contenedor2, lbl3NoBultos, txt3NoBultos}
    End Function

    Private Sub MostrarContenedor(ByVal fila As Control(), ByVal visible As Boolean)
        For Each control In fila
            control.Visible = visible
        Next
    End Sub

#Region "Bases de datos"

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        'Guardar el Reporte
        If txtId.Text = "" Then Guardar_NuevoReporte() Else Actualizar_Reporte()

        ' These steps run only if the save did not throw.
        ActualizarLista()
        ' The form is disabled, cleared and refilled from the row ActualizarLista reselected, so
        ' after saving it shows what was stored rather than what was typed.
        Habilitar(False)
        LimpiarCampos()
        LimpiarFotos()
        LlenarCampos()

    End Sub

    ''' <summary>
    ''' Writes every field of the form into the row whose id is in txtId; txtId must already be set,
    ''' either from the grid or by Guardar_NuevoReporte.
    ''' </summary>
    Private Sub Actualizar_Reporte()
        Dim tipo As String = ""
        ' ConnectionStrings returns Nothing for a missing "cnnString" entry, so ToString throws
        ' before anything is written.
        Dim conn = New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnnString").ToString())
        Dim comm As SqlCeCommand = Nothing
        Try
            Dim query As String = "UPDATE tblReportes SET folio=@folio,fecha=@fecha,plantilla=@plantilla,exportador=@exportador,noRemision=@noRemision,naviera=@naviera,buque=@buque,contenedor=@contenedor,mercancia=@mercancia,noBultos=@noBultos,area=@area,danio=@danio,noBooking=@noBooking,inspector=@inspector,operador=@operador,tiempoins=@tiempoins,transportista=@transportista,placas=@placas,noEconomico=@noEconomico,resultado=@resultado,eliminado=@eliminado,sincronizado=@sincronizado,fotos=@fotos WHERE id=@id"
            comm = New SqlCeCommand(query, conn)

            conn.Open()
            'obtener tipo de reporte
            ' Later checks overwrite earlier ones, so the highest-numbered checked button wins.
            ' With none checked the template is saved as "".
            If RadioButton1.Checked = True Then tipo = "A"
            If RadioButton2.Checked = True Then tipo = "B"
            If RadioButton3.Checked = True Then tipo = "C"
            If RadioButton4.Checked = True Then tipo = "D"
            If RadioButton5.Checked = True Then tipo = "E"
            If RadioButton6.Checked = True Then tipo = "F"
            If RadioButton7.Checked = True Then tipo = "G"
            If RadioButton8.Checked = True Then tipo = "H"
            If RadioButton9.Checked = True Then tipo = "I"


            ' folio is always written as an empty string.
            comm.Parameters.AddWithValue("@folio", "")
            ' The date is stored as text in yyyy-MM-dd form, not as a date value.
            comm.Parameters.AddWithValue("@fecha", fecha.Value.ToString("yyyy-MM-dd"))
            comm.Parameters.AddWithValue("@plantilla", tipo)
            comm.Parameters.AddWithValue("@exportador", txtExportador.Text)
            comm.Parameters.AddWithValue("@noRemision", txtNoRemision.Text)
            comm.Parameters.AddWithValue("@naviera", txtNaviera.Text)
            comm.Parameters.AddWithValue("@buque", txtBuque.Text)
            If txt3Contenedor.Visible = True Then
                ' Containers and package counts are saved as comma-separated lists in the same
                ' order, with each container's two text boxes joined with no separator. A visible
                ' third container always writes three entries, without checking the second.
                comm.Parameters.AddWithValue("@contenedor", txtContenedor.Text & txtContenedor2.Text & "," & txt2Contenedor.Text & txt2Contenedor2.Text & "," & txt3Contenedor.Text & txt3Contenedor2.Text)
                comm.Parameters.AddWithValue("@noBultos", txtNoBultos.Text & "," & txt2NoBultos.Text & "," & txt3NoBultos.Text)
            Else
                If txt2Contenedor.Visible = True Then
                    comm.Parameters.AddWithValue("@contenedor", txtContenedor.Text & txtContenedor2.Text & "," & txt2Contenedor.Text & txt2Contenedor2.Text)
                    comm.Parameters.AddWithValue("@noBultos", txtNoBultos.Text & "," & txt2NoBultos.Text)
                Else
                    comm.Parameters.AddWithValue("@contenedor", txtContenedor.Text & txtContenedor2.Text)
                    comm.Parameters.AddWithValue("@noBultos", txtNoBultos.Text)
                End If

            End If

            comm.Parameters.AddWithValue("@mercancia", txtMercancia.Text)

            comm.Parameters.AddWithValue("@area", txtArea.Text)
            comm.Parameters.AddWithValue("@danio", txtDanio.Text)
            comm.Parameters.AddWithValue("@noBooking", txtNoBooking.Text)

            comm.Parameters.AddWithValue("@inspector", txtInspector.Text)
            comm.Parameters.AddWithValue("@operador", txtOperador.Text)

            ' The schedule is saved as the single text GenerarHorario builds, e.g. "08:05 -
            ' 17:30".
            comm.Parameters.AddWithValue("@tiempoins", GenerarHorario())
            comm.Parameters.AddWithValue("@transportista", txtTransportista.Text)
            comm.Parameters.AddWithValue("@placas", txtPlacas.Text)
            comm.Parameters.AddWithValue("@noEconomico", txtNoEconomico.Text)

            comm.Parameters.AddWithValue("@resultado", txtResultado.Text)
            ' Every update sets eliminado and sincronizado back to 0, so an edited report counts
            ' as not synchronized again. folio and fotos are also overwritten with "".
            comm.Parameters.AddWithValue("@eliminado", 0)
            comm.Parameters.AddWithValue("@sincronizado", 0)

            comm.Parameters.AddWithValue("@fotos", "")
            ' The id is passed as the form's text. CInt below throws if it is not numeric, and by
            ' then the UPDATE has already run.
            comm.Parameters.AddWithValue("@id", txtId.Text)

            comm.ExecuteNonQuery()

            'Guardar las Fotos del Reporte

            If flPanel.Controls.Count > 0 Then
                ' With no thumbnails GuardarFotos is skipped and fotos keeps the "" written above.
                GuardarFotos(CInt(txtId.Text))
            End If

        Finally
            ' The command and the connection are disposed even when a step throws. The exception
            ' still reaches the caller.
            If comm IsNot Nothing Then comm.Dispose()
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Builds the text that GenerarHorario2 reads back; it round-trips only when each box holds
    ''' exactly two characters.
    ''' </summary>
    Private Function GenerarHorario() As String
        ' Empty boxes give ": - :", 5 characters, which GenerarHorario2 reads back as four empty
        ' boxes.
        Return cmbHoraIni.Text + ":" + cmbMinIni.Text + " - " + cmbHoraFin.Text + ":" + cmbMinFin.Text
    End Function

    Private Sub GenerarHorario2(ByVal horario As String)
        ' The stored schedule is "HH:MM - HH:MM", 13 characters, e.g. "08:05 - 17:30" gives 08,
        ' 05, 17 and 30 from positions 1, 4, 9 and 12. Any other length, such as "8:05 - 17:30"
        ' with 12 characters, clears all four boxes instead.
        If Len(horario) = 13 Then
            cmbHoraIni.Text = Mid(horario, 1, 2)
            cmbMinIni.Text = Mid(horario, 4, 2)
            cmbHoraFin.Text = Mid(horario, 9, 2)
            cmbMinFin.Text = Mid(horario, 12, 2)
        Else
            cmbHoraIni.Text = ""
            cmbMinIni.Text = ""
            cmbHoraFin.Text = ""
            cmbMinFin.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Inserts an empty report, takes its id and saves the fields into it with Actualizar_Reporte, so
    ''' that a new report gets the same columns and values as an edited one.
    ''' </summary>
    Private Sub Guardar_NuevoReporte()
        ' All three objects share one connection; MAX(id) is read right after the insert, on the
        ' same open connection, and taken as the id of the new row.
        Using conn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnnString").ToString()),
              comm As New SqlCeCommand("INSERT INTO tblReportes (eliminado, sincronizado) VALUES (@eliminado, @sincronizado)", conn),
              ultimo As New SqlCeCommand("SELECT MAX(id) FROM tblReportes", conn)
            comm.Parameters.AddWithValue("@eliminado", 0)
            comm.Parameters.AddWithValue("@sincronizado", 0)
            conn.Open()
            comm.ExecuteNonQuery()
            txtId.Text = ultimo.ExecuteScalar().ToString()
        End Using
        ' The connection is closed by the time Actualizar_Reporte runs, and it opens its own to
        ' fill the new row.
        Actualizar_Reporte()
    End Sub

    ''' <summary>Fills the list with the reports not deleted, keeping the shown report selected.</summary>
    Private Sub ActualizarLista()
        ' The id is read before the grid is rebound, because a selection change there runs
        ' dGrid_SelectionChanged, which rewrites txtId.
        Dim id As String = txtId.Text
        Dim tabla As New DataTable("tblReportes")
        Using conn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnnString").ToString())
            Dim da As New SqlCeDataAdapter("SELECT * FROM tblReportes WHERE eliminado = 0", conn)
            da.Fill(tabla)
        End Using
        dGrid.DataSource = tabla
        For Each fila As DataGridViewRow In dGrid.Rows
            ' Rows are matched by the id's text; an empty id matches none, leaving the grid's own
            ' current row.
            If fila.Cells("id").Value.ToString() = id Then dGrid.CurrentCell = fila.Cells(0)
        Next
    End Sub

    Private Function CarpetaFotos(ByVal id As Integer) As String
        ' E.g. id 42 gives the folder fotos\42 under the application's base directory.
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fotos", id.ToString())
    End Function

    ''' <summary>
    ''' Copies the photos in flPanel to the report's folder of photos and names them in its fotos column.
    ''' </summary>
    Private Sub GuardarFotos(ByVal id As Integer)
        Dim carpeta As String = CarpetaFotos(id)
        ' CreateDirectory comes from the imported System.IO.Directory and does nothing if the
        ' folder already exists.
        CreateDirectory(carpeta)
        Dim nombres As New List(Of String)
        For Each foto As PictureBox In flPanel.Controls
            Dim destino As String = IO.Path.Combine(carpeta, IO.Path.GetFileName(foto.ImageLocation))
            ' Photos loaded from the report's own folder already sit at their destination and are
            ' not copied onto themselves. Copying overwrites, so two photos with the same file
            ' name end up as one file, listed twice.
            If foto.ImageLocation <> destino Then IO.File.Copy(foto.ImageLocation, destino, True)
            nombres.Add(IO.Path.GetFileName(destino))
        Next
        ' The names are joined with commas, e.g. "a.jpg,b.png", the form LlenarCampos splits
        ' again.
        ActualizarColumna(id, "fotos", String.Join(",", nombres))
    End Sub

    ''' <summary>Sets one column of the report with the given id.</summary>
    Private Sub ActualizarColumna(ByVal id As Object, ByVal columna As String, ByVal valor As Object)
        ' columna becomes part of the SQL text, so it must be a column name; each caller here
        ' passes a fixed one: eliminado, archivoPDF, sincronizado or fotos.
        Using conn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnnString").ToString()),
              comm As New SqlCeCommand("UPDATE tblReportes SET " & columna & "=@valor WHERE id=@id", conn)
            comm.Parameters.AddWithValue("@valor", valor)
            comm.Parameters.AddWithValue("@id", id)
            conn.Open()
            comm.ExecuteNonQuery()
        End Using
    End Sub

#End Region

End Class
