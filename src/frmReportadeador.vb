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

#Region "Bases de datos"

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        'Guardar el Reporte
        If txtId.Text = "" Then Guardar_NuevoReporte() Else Actualizar_Reporte()

        ' These steps run only if the save did not throw.
        ActualizarLista()
        Habilitar(False)
        LimpiarCampos()
        LimpiarFotos()
        LlenarCampos()

    End Sub

    Private Sub Actualizar_Reporte()
        Dim tipo As String = ""
        ' ConnectionStrings returns Nothing for a missing "cnnString" entry, so ToString throws
        ' before anything is written.
        Dim conn = New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnnString").ToString())
        Try
            Dim query As String = "UPDATE tblReportes SET folio=@folio,fecha=@fecha,plantilla=@plantilla,exportador=@exportador,noRemision=@noRemision,naviera=@naviera,buque=@buque,contenedor=@contenedor,mercancia=@mercancia,noBultos=@noBultos,area=@area,danio=@danio,noBooking=@noBooking,inspector=@inspector,operador=@operador,tiempoins=@tiempoins,transportista=@transportista,placas=@placas,noEconomico=@noEconomico,resultado=@resultado,eliminado=@eliminado,sincronizado=@sincronizado,fotos=@fotos WHERE id=@id"
            Dim comm As New SqlCeCommand(query, conn)

            conn.Open()
            'obtener tipo de reporte
            tipo = ""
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
                GuardarFotos(CInt(txtId.Text))
            End If

        Finally
            ' The connection is disposed even when a step throws. The exception still reaches the
            ' caller.
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Builds the text that GenerarHorario2 reads back; it round-trips only when each box holds
    ''' exactly two characters.
    ''' </summary>
    Private Function GenerarHorario()
        Dim horario As String
        horario = cmbHoraIni.Text + ":" + cmbMinIni.Text + " - " + cmbHoraFin.Text + ":" + cmbMinFin.Text
        Return horario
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

#End Region

End Class
