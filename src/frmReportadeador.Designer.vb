<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportadeador
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnNuevo = New System.Windows.Forms.Button()
        Me.btnEditar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnEliminar = New System.Windows.Forms.Button()
        Me.btnFotos = New System.Windows.Forms.Button()
        Me.btnGenerar = New System.Windows.Forms.Button()
        Me.btnArchivo = New System.Windows.Forms.Button()
        Me.btnCrecer = New System.Windows.Forms.Button()
        Me.btnSincronizar = New System.Windows.Forms.Button()
        Me.btnEnviar = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.dGrid = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.fecha = New System.Windows.Forms.DateTimePicker()
        Me.lblExportador = New System.Windows.Forms.Label()
        Me.txtExportador = New System.Windows.Forms.TextBox()
        Me.lblRemision = New System.Windows.Forms.Label()
        Me.txtNoRemision = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNaviera = New System.Windows.Forms.ComboBox()
        Me.lblBuque = New System.Windows.Forms.Label()
        Me.txtBuque = New System.Windows.Forms.TextBox()
        Me.lblMercancia = New System.Windows.Forms.Label()
        Me.txtMercancia = New System.Windows.Forms.TextBox()
        Me.lblArea = New System.Windows.Forms.Label()
        Me.txtArea = New System.Windows.Forms.TextBox()
        Me.lblNoBooking = New System.Windows.Forms.Label()
        Me.txtNoBooking = New System.Windows.Forms.TextBox()
        Me.lblInspector = New System.Windows.Forms.Label()
        Me.txtInspector = New System.Windows.Forms.TextBox()
        Me.lblOperador = New System.Windows.Forms.Label()
        Me.txtOperador = New System.Windows.Forms.TextBox()
        Me.lblTransportista = New System.Windows.Forms.Label()
        Me.txtTransportista = New System.Windows.Forms.TextBox()
        Me.lblPlacas = New System.Windows.Forms.Label()
        Me.txtPlacas = New System.Windows.Forms.TextBox()
        Me.lblNoEconomico = New System.Windows.Forms.Label()
        Me.txtNoEconomico = New System.Windows.Forms.TextBox()
        Me.lblResultado = New System.Windows.Forms.Label()
        Me.txtResultado = New System.Windows.Forms.TextBox()
        Me.lblDanio = New System.Windows.Forms.Label()
        Me.txtDanio = New System.Windows.Forms.TextBox()
        Me.lblArchivo = New System.Windows.Forms.Label()
        Me.txtArchivo = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtContenedor = New System.Windows.Forms.TextBox()
        Me.lblContenedor2 = New System.Windows.Forms.Label()
        Me.txtContenedor2 = New System.Windows.Forms.TextBox()
        Me.lblNoBultos = New System.Windows.Forms.Label()
        Me.txtNoBultos = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl2Contenedor = New System.Windows.Forms.Label()
        Me.txt2Contenedor = New System.Windows.Forms.TextBox()
        Me.lbl2Contenedor2 = New System.Windows.Forms.Label()
        Me.txt2Contenedor2 = New System.Windows.Forms.TextBox()
        Me.lbl2NoBultos = New System.Windows.Forms.Label()
        Me.txt2NoBultos = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lbl3Contenedor = New System.Windows.Forms.Label()
        Me.txt3Contenedor = New System.Windows.Forms.TextBox()
        Me.lbl3Contenedor2 = New System.Windows.Forms.Label()
        Me.txt3Contenedor2 = New System.Windows.Forms.TextBox()
        Me.lbl3NoBultos = New System.Windows.Forms.Label()
        Me.txt3NoBultos = New System.Windows.Forms.TextBox()
        Me.gbPlantilla = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.lblTiempoIns = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbHoraIni = New System.Windows.Forms.ComboBox()
        Me.cmbMinIni = New System.Windows.Forms.ComboBox()
        Me.cmbHoraFin = New System.Windows.Forms.ComboBox()
        Me.cmbMinFin = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.flPanel = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.dGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnNuevo)
        Me.Panel1.Controls.Add(Me.btnEditar)
        Me.Panel1.Controls.Add(Me.btnGuardar)
        Me.Panel1.Controls.Add(Me.btnCancelar)
        Me.Panel1.Controls.Add(Me.btnEliminar)
        Me.Panel1.Controls.Add(Me.btnFotos)
        Me.Panel1.Controls.Add(Me.btnGenerar)
        Me.Panel1.Controls.Add(Me.btnArchivo)
        Me.Panel1.Controls.Add(Me.btnCrecer)
        Me.Panel1.Controls.Add(Me.btnSincronizar)
        Me.Panel1.Controls.Add(Me.btnEnviar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(1000, 36)
        Me.Panel1.Name = "Panel1"
        '
        'btnNuevo
        '
        Me.btnNuevo.Location = New System.Drawing.Point(5, 5)
        Me.btnNuevo.Size = New System.Drawing.Size(86, 26)
        Me.btnNuevo.TabIndex = 1
        Me.btnNuevo.Text = "Nuevo"
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Location = New System.Drawing.Point(95, 5)
        Me.btnEditar.Size = New System.Drawing.Size(86, 26)
        Me.btnEditar.TabIndex = 2
        Me.btnEditar.Text = "Editar"
        Me.btnEditar.Name = "btnEditar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(185, 5)
        Me.btnGuardar.Size = New System.Drawing.Size(86, 26)
        Me.btnGuardar.TabIndex = 3
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(275, 5)
        Me.btnCancelar.Size = New System.Drawing.Size(86, 26)
        Me.btnCancelar.TabIndex = 4
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.Name = "btnCancelar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(365, 5)
        Me.btnEliminar.Size = New System.Drawing.Size(86, 26)
        Me.btnEliminar.TabIndex = 5
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnFotos
        '
        Me.btnFotos.Location = New System.Drawing.Point(455, 5)
        Me.btnFotos.Size = New System.Drawing.Size(86, 26)
        Me.btnFotos.TabIndex = 6
        Me.btnFotos.Text = "Fotos..."
        Me.btnFotos.Name = "btnFotos"
        '
        'btnGenerar
        '
        Me.btnGenerar.Location = New System.Drawing.Point(545, 5)
        Me.btnGenerar.Size = New System.Drawing.Size(86, 26)
        Me.btnGenerar.TabIndex = 7
        Me.btnGenerar.Text = "Generar PDF"
        Me.btnGenerar.Name = "btnGenerar"
        '
        'btnArchivo
        '
        Me.btnArchivo.Location = New System.Drawing.Point(635, 5)
        Me.btnArchivo.Size = New System.Drawing.Size(86, 26)
        Me.btnArchivo.TabIndex = 8
        Me.btnArchivo.Text = "Abrir PDF"
        Me.btnArchivo.Name = "btnArchivo"
        '
        'btnCrecer
        '
        Me.btnCrecer.Location = New System.Drawing.Point(725, 5)
        Me.btnCrecer.Size = New System.Drawing.Size(86, 26)
        Me.btnCrecer.TabIndex = 9
        Me.btnCrecer.Text = "Ampliar"
        Me.btnCrecer.Name = "btnCrecer"
        '
        'btnSincronizar
        '
        Me.btnSincronizar.Location = New System.Drawing.Point(815, 5)
        Me.btnSincronizar.Size = New System.Drawing.Size(86, 26)
        Me.btnSincronizar.TabIndex = 10
        Me.btnSincronizar.Text = "Sincronizar"
        Me.btnSincronizar.Name = "btnSincronizar"
        '
        'btnEnviar
        '
        Me.btnEnviar.Location = New System.Drawing.Point(905, 5)
        Me.btnEnviar.Size = New System.Drawing.Size(86, 26)
        Me.btnEnviar.TabIndex = 11
        Me.btnEnviar.Text = "Enviar"
        Me.btnEnviar.Name = "btnEnviar"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.flPanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblTiempoIns)
        Me.SplitContainer1.Panel2.Controls.Add(Me.gbPlantilla)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txt3NoBultos)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3NoBultos)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txt3Contenedor2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3Contenedor2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txt3Contenedor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3Contenedor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txt2NoBultos)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2NoBultos)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txt2Contenedor2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2Contenedor2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txt2Contenedor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2Contenedor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtNoBultos)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblNoBultos)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtContenedor2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblContenedor2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtContenedor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtArchivo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblArchivo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDanio)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblDanio)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtResultado)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblResultado)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtNoEconomico)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblNoEconomico)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtPlacas)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblPlacas)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtTransportista)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblTransportista)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtOperador)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblOperador)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtInspector)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblInspector)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtNoBooking)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblNoBooking)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtArea)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblArea)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtMercancia)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblMercancia)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtBuque)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblBuque)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtNaviera)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtNoRemision)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblRemision)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtExportador)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblExportador)
        Me.SplitContainer1.Panel2.Controls.Add(Me.fecha)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label16)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtId)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dGrid)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 36)
        Me.SplitContainer1.Size = New System.Drawing.Size(1000, 604)
        Me.SplitContainer1.SplitterDistance = 250
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'dGrid
        '
        Me.dGrid.AllowUserToAddRows = False
        Me.dGrid.AllowUserToDeleteRows = False
        Me.dGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dGrid.MultiSelect = False
        Me.dGrid.ReadOnly = True
        Me.dGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dGrid.TabIndex = 12
        Me.dGrid.Name = "dGrid"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 13)
        Me.Label1.Text = "Id"
        Me.Label1.Name = "Label1"
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(125, 10)
        Me.txtId.Size = New System.Drawing.Size(220, 20)
        Me.txtId.TabIndex = 13
        Me.txtId.ReadOnly = True
        Me.txtId.Name = "txtId"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 41)
        Me.Label16.Text = "Fecha"
        Me.Label16.Name = "Label16"
        '
        'fecha
        '
        Me.fecha.Location = New System.Drawing.Point(125, 38)
        Me.fecha.Size = New System.Drawing.Size(220, 20)
        Me.fecha.TabIndex = 14
        Me.fecha.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.fecha.Name = "fecha"
        '
        'lblExportador
        '
        Me.lblExportador.AutoSize = True
        Me.lblExportador.Location = New System.Drawing.Point(10, 69)
        Me.lblExportador.Text = "Exportador"
        Me.lblExportador.Name = "lblExportador"
        '
        'txtExportador
        '
        Me.txtExportador.Location = New System.Drawing.Point(125, 66)
        Me.txtExportador.Size = New System.Drawing.Size(220, 20)
        Me.txtExportador.TabIndex = 15
        Me.txtExportador.Name = "txtExportador"
        '
        'lblRemision
        '
        Me.lblRemision.AutoSize = True
        Me.lblRemision.Location = New System.Drawing.Point(10, 97)
        Me.lblRemision.Text = "No. de remisión"
        Me.lblRemision.Name = "lblRemision"
        '
        'txtNoRemision
        '
        Me.txtNoRemision.Location = New System.Drawing.Point(125, 94)
        Me.txtNoRemision.Size = New System.Drawing.Size(220, 20)
        Me.txtNoRemision.TabIndex = 16
        Me.txtNoRemision.Name = "txtNoRemision"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 125)
        Me.Label5.Text = "Naviera"
        Me.Label5.Name = "Label5"
        '
        'txtNaviera
        '
        Me.txtNaviera.Location = New System.Drawing.Point(125, 122)
        Me.txtNaviera.Size = New System.Drawing.Size(220, 20)
        Me.txtNaviera.TabIndex = 17
        Me.txtNaviera.Name = "txtNaviera"
        '
        'lblBuque
        '
        Me.lblBuque.AutoSize = True
        Me.lblBuque.Location = New System.Drawing.Point(10, 153)
        Me.lblBuque.Text = "Buque"
        Me.lblBuque.Name = "lblBuque"
        '
        'txtBuque
        '
        Me.txtBuque.Location = New System.Drawing.Point(125, 150)
        Me.txtBuque.Size = New System.Drawing.Size(220, 20)
        Me.txtBuque.TabIndex = 18
        Me.txtBuque.Name = "txtBuque"
        '
        'lblMercancia
        '
        Me.lblMercancia.AutoSize = True
        Me.lblMercancia.Location = New System.Drawing.Point(10, 181)
        Me.lblMercancia.Text = "Mercancía"
        Me.lblMercancia.Name = "lblMercancia"
        '
        'txtMercancia
        '
        Me.txtMercancia.Location = New System.Drawing.Point(125, 178)
        Me.txtMercancia.Size = New System.Drawing.Size(220, 20)
        Me.txtMercancia.TabIndex = 19
        Me.txtMercancia.Name = "txtMercancia"
        '
        'lblArea
        '
        Me.lblArea.AutoSize = True
        Me.lblArea.Location = New System.Drawing.Point(10, 209)
        Me.lblArea.Text = "Área"
        Me.lblArea.Name = "lblArea"
        '
        'txtArea
        '
        Me.txtArea.Location = New System.Drawing.Point(125, 206)
        Me.txtArea.Size = New System.Drawing.Size(220, 20)
        Me.txtArea.TabIndex = 20
        Me.txtArea.Name = "txtArea"
        '
        'lblNoBooking
        '
        Me.lblNoBooking.AutoSize = True
        Me.lblNoBooking.Location = New System.Drawing.Point(10, 237)
        Me.lblNoBooking.Text = "No. de booking"
        Me.lblNoBooking.Name = "lblNoBooking"
        '
        'txtNoBooking
        '
        Me.txtNoBooking.Location = New System.Drawing.Point(125, 234)
        Me.txtNoBooking.Size = New System.Drawing.Size(220, 20)
        Me.txtNoBooking.TabIndex = 21
        Me.txtNoBooking.Name = "txtNoBooking"
        '
        'lblInspector
        '
        Me.lblInspector.AutoSize = True
        Me.lblInspector.Location = New System.Drawing.Point(360, 13)
        Me.lblInspector.Text = "Inspector"
        Me.lblInspector.Name = "lblInspector"
        '
        'txtInspector
        '
        Me.txtInspector.Location = New System.Drawing.Point(475, 10)
        Me.txtInspector.Size = New System.Drawing.Size(220, 20)
        Me.txtInspector.TabIndex = 22
        Me.txtInspector.Name = "txtInspector"
        '
        'lblOperador
        '
        Me.lblOperador.AutoSize = True
        Me.lblOperador.Location = New System.Drawing.Point(360, 41)
        Me.lblOperador.Text = "Operador"
        Me.lblOperador.Name = "lblOperador"
        '
        'txtOperador
        '
        Me.txtOperador.Location = New System.Drawing.Point(475, 38)
        Me.txtOperador.Size = New System.Drawing.Size(220, 20)
        Me.txtOperador.TabIndex = 23
        Me.txtOperador.Name = "txtOperador"
        '
        'lblTransportista
        '
        Me.lblTransportista.AutoSize = True
        Me.lblTransportista.Location = New System.Drawing.Point(360, 69)
        Me.lblTransportista.Text = "Transportista"
        Me.lblTransportista.Name = "lblTransportista"
        '
        'txtTransportista
        '
        Me.txtTransportista.Location = New System.Drawing.Point(475, 66)
        Me.txtTransportista.Size = New System.Drawing.Size(220, 20)
        Me.txtTransportista.TabIndex = 24
        Me.txtTransportista.Name = "txtTransportista"
        '
        'lblPlacas
        '
        Me.lblPlacas.AutoSize = True
        Me.lblPlacas.Location = New System.Drawing.Point(360, 97)
        Me.lblPlacas.Text = "Placas"
        Me.lblPlacas.Name = "lblPlacas"
        '
        'txtPlacas
        '
        Me.txtPlacas.Location = New System.Drawing.Point(475, 94)
        Me.txtPlacas.Size = New System.Drawing.Size(220, 20)
        Me.txtPlacas.TabIndex = 25
        Me.txtPlacas.Name = "txtPlacas"
        '
        'lblNoEconomico
        '
        Me.lblNoEconomico.AutoSize = True
        Me.lblNoEconomico.Location = New System.Drawing.Point(360, 125)
        Me.lblNoEconomico.Text = "No. económico"
        Me.lblNoEconomico.Name = "lblNoEconomico"
        '
        'txtNoEconomico
        '
        Me.txtNoEconomico.Location = New System.Drawing.Point(475, 122)
        Me.txtNoEconomico.Size = New System.Drawing.Size(220, 20)
        Me.txtNoEconomico.TabIndex = 26
        Me.txtNoEconomico.Name = "txtNoEconomico"
        '
        'lblResultado
        '
        Me.lblResultado.AutoSize = True
        Me.lblResultado.Location = New System.Drawing.Point(360, 153)
        Me.lblResultado.Text = "Resultado"
        Me.lblResultado.Name = "lblResultado"
        '
        'txtResultado
        '
        Me.txtResultado.Location = New System.Drawing.Point(475, 150)
        Me.txtResultado.Size = New System.Drawing.Size(220, 20)
        Me.txtResultado.TabIndex = 27
        Me.txtResultado.Name = "txtResultado"
        '
        'lblDanio
        '
        Me.lblDanio.AutoSize = True
        Me.lblDanio.Location = New System.Drawing.Point(360, 181)
        Me.lblDanio.Text = "Daño"
        Me.lblDanio.Name = "lblDanio"
        '
        'txtDanio
        '
        Me.txtDanio.Location = New System.Drawing.Point(475, 178)
        Me.txtDanio.Size = New System.Drawing.Size(220, 20)
        Me.txtDanio.TabIndex = 28
        Me.txtDanio.Name = "txtDanio"
        '
        'lblArchivo
        '
        Me.lblArchivo.AutoSize = True
        Me.lblArchivo.Location = New System.Drawing.Point(360, 209)
        Me.lblArchivo.Text = "Archivo PDF"
        Me.lblArchivo.Name = "lblArchivo"
        '
        'txtArchivo
        '
        Me.txtArchivo.Location = New System.Drawing.Point(475, 206)
        Me.txtArchivo.Size = New System.Drawing.Size(220, 20)
        Me.txtArchivo.TabIndex = 29
        Me.txtArchivo.ReadOnly = True
        Me.txtArchivo.Name = "txtArchivo"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 273)
        Me.Label7.Text = "Contenedor"
        Me.Label7.Name = "Label7"
        '
        'txtContenedor
        '
        Me.txtContenedor.Location = New System.Drawing.Point(125, 270)
        Me.txtContenedor.MaxLength = 4
        Me.txtContenedor.Size = New System.Drawing.Size(60, 20)
        Me.txtContenedor.TabIndex = 30
        Me.txtContenedor.Name = "txtContenedor"
        '
        'lblContenedor2
        '
        Me.lblContenedor2.AutoSize = True
        Me.lblContenedor2.Location = New System.Drawing.Point(190, 273)
        Me.lblContenedor2.Text = "Número"
        Me.lblContenedor2.Name = "lblContenedor2"
        '
        'txtContenedor2
        '
        Me.txtContenedor2.Location = New System.Drawing.Point(250, 270)
        Me.txtContenedor2.Size = New System.Drawing.Size(95, 20)
        Me.txtContenedor2.TabIndex = 31
        Me.txtContenedor2.Name = "txtContenedor2"
        '
        'lblNoBultos
        '
        Me.lblNoBultos.AutoSize = True
        Me.lblNoBultos.Location = New System.Drawing.Point(360, 273)
        Me.lblNoBultos.Text = "No. de bultos"
        Me.lblNoBultos.Name = "lblNoBultos"
        '
        'txtNoBultos
        '
        Me.txtNoBultos.Location = New System.Drawing.Point(475, 270)
        Me.txtNoBultos.Size = New System.Drawing.Size(80, 20)
        Me.txtNoBultos.TabIndex = 32
        Me.txtNoBultos.Name = "txtNoBultos"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(565, 268)
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "+ Contenedor 2"
        Me.Button1.Name = "Button1"
        '
        'lbl2Contenedor
        '
        Me.lbl2Contenedor.AutoSize = True
        Me.lbl2Contenedor.Location = New System.Drawing.Point(10, 301)
        Me.lbl2Contenedor.Text = "Contenedor 2"
        Me.lbl2Contenedor.Visible = False
        Me.lbl2Contenedor.Name = "lbl2Contenedor"
        '
        'txt2Contenedor
        '
        Me.txt2Contenedor.Location = New System.Drawing.Point(125, 298)
        Me.txt2Contenedor.MaxLength = 4
        Me.txt2Contenedor.Size = New System.Drawing.Size(60, 20)
        Me.txt2Contenedor.TabIndex = 34
        Me.txt2Contenedor.Visible = False
        Me.txt2Contenedor.Name = "txt2Contenedor"
        '
        'lbl2Contenedor2
        '
        Me.lbl2Contenedor2.AutoSize = True
        Me.lbl2Contenedor2.Location = New System.Drawing.Point(190, 301)
        Me.lbl2Contenedor2.Text = "Número"
        Me.lbl2Contenedor2.Visible = False
        Me.lbl2Contenedor2.Name = "lbl2Contenedor2"
        '
        'txt2Contenedor2
        '
        Me.txt2Contenedor2.Location = New System.Drawing.Point(250, 298)
        Me.txt2Contenedor2.Size = New System.Drawing.Size(95, 20)
        Me.txt2Contenedor2.TabIndex = 35
        Me.txt2Contenedor2.Visible = False
        Me.txt2Contenedor2.Name = "txt2Contenedor2"
        '
        'lbl2NoBultos
        '
        Me.lbl2NoBultos.AutoSize = True
        Me.lbl2NoBultos.Location = New System.Drawing.Point(360, 301)
        Me.lbl2NoBultos.Text = "No. de bultos"
        Me.lbl2NoBultos.Visible = False
        Me.lbl2NoBultos.Name = "lbl2NoBultos"
        '
        'txt2NoBultos
        '
        Me.txt2NoBultos.Location = New System.Drawing.Point(475, 298)
        Me.txt2NoBultos.Size = New System.Drawing.Size(80, 20)
        Me.txt2NoBultos.TabIndex = 36
        Me.txt2NoBultos.Visible = False
        Me.txt2NoBultos.Name = "txt2NoBultos"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(565, 296)
        Me.Button2.Size = New System.Drawing.Size(120, 24)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "+ Contenedor 3"
        Me.Button2.Name = "Button2"
        '
        'lbl3Contenedor
        '
        Me.lbl3Contenedor.AutoSize = True
        Me.lbl3Contenedor.Location = New System.Drawing.Point(10, 329)
        Me.lbl3Contenedor.Text = "Contenedor 3"
        Me.lbl3Contenedor.Visible = False
        Me.lbl3Contenedor.Name = "lbl3Contenedor"
        '
        'txt3Contenedor
        '
        Me.txt3Contenedor.Location = New System.Drawing.Point(125, 326)
        Me.txt3Contenedor.MaxLength = 4
        Me.txt3Contenedor.Size = New System.Drawing.Size(60, 20)
        Me.txt3Contenedor.TabIndex = 38
        Me.txt3Contenedor.Visible = False
        Me.txt3Contenedor.Name = "txt3Contenedor"
        '
        'lbl3Contenedor2
        '
        Me.lbl3Contenedor2.AutoSize = True
        Me.lbl3Contenedor2.Location = New System.Drawing.Point(190, 329)
        Me.lbl3Contenedor2.Text = "Número"
        Me.lbl3Contenedor2.Visible = False
        Me.lbl3Contenedor2.Name = "lbl3Contenedor2"
        '
        'txt3Contenedor2
        '
        Me.txt3Contenedor2.Location = New System.Drawing.Point(250, 326)
        Me.txt3Contenedor2.Size = New System.Drawing.Size(95, 20)
        Me.txt3Contenedor2.TabIndex = 39
        Me.txt3Contenedor2.Visible = False
        Me.txt3Contenedor2.Name = "txt3Contenedor2"
        '
        'lbl3NoBultos
        '
        Me.lbl3NoBultos.AutoSize = True
        Me.lbl3NoBultos.Location = New System.Drawing.Point(360, 329)
        Me.lbl3NoBultos.Text = "No. de bultos"
        Me.lbl3NoBultos.Visible = False
        Me.lbl3NoBultos.Name = "lbl3NoBultos"
        '
        'txt3NoBultos
        '
        Me.txt3NoBultos.Location = New System.Drawing.Point(475, 326)
        Me.txt3NoBultos.Size = New System.Drawing.Size(80, 20)
        Me.txt3NoBultos.TabIndex = 40
        Me.txt3NoBultos.Visible = False
        Me.txt3NoBultos.Name = "txt3NoBultos"
        '
        'gbPlantilla
        '
        Me.gbPlantilla.Controls.Add(Me.RadioButton1)
        Me.gbPlantilla.Controls.Add(Me.RadioButton2)
        Me.gbPlantilla.Controls.Add(Me.RadioButton3)
        Me.gbPlantilla.Controls.Add(Me.RadioButton4)
        Me.gbPlantilla.Controls.Add(Me.RadioButton5)
        Me.gbPlantilla.Controls.Add(Me.RadioButton6)
        Me.gbPlantilla.Controls.Add(Me.RadioButton7)
        Me.gbPlantilla.Controls.Add(Me.RadioButton8)
        Me.gbPlantilla.Controls.Add(Me.RadioButton9)
        Me.gbPlantilla.Location = New System.Drawing.Point(10, 360)
        Me.gbPlantilla.Size = New System.Drawing.Size(680, 48)
        Me.gbPlantilla.TabIndex = 41
        Me.gbPlantilla.TabStop = False
        Me.gbPlantilla.Text = "Plantilla"
        Me.gbPlantilla.Name = "gbPlantilla"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(10, 18)
        Me.RadioButton1.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton1.TabIndex = 42
        Me.RadioButton1.Text = "A"
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(80, 18)
        Me.RadioButton2.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton2.TabIndex = 43
        Me.RadioButton2.Text = "B"
        Me.RadioButton2.Name = "RadioButton2"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(150, 18)
        Me.RadioButton3.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton3.TabIndex = 44
        Me.RadioButton3.Text = "C"
        Me.RadioButton3.Name = "RadioButton3"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(220, 18)
        Me.RadioButton4.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton4.TabIndex = 45
        Me.RadioButton4.Text = "D"
        Me.RadioButton4.Name = "RadioButton4"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(290, 18)
        Me.RadioButton5.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton5.TabIndex = 46
        Me.RadioButton5.Text = "E"
        Me.RadioButton5.Name = "RadioButton5"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(360, 18)
        Me.RadioButton6.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton6.TabIndex = 47
        Me.RadioButton6.Text = "F"
        Me.RadioButton6.Name = "RadioButton6"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(430, 18)
        Me.RadioButton7.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton7.TabIndex = 48
        Me.RadioButton7.Text = "G"
        Me.RadioButton7.Name = "RadioButton7"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(500, 18)
        Me.RadioButton8.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton8.TabIndex = 49
        Me.RadioButton8.Text = "H"
        Me.RadioButton8.Name = "RadioButton8"
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(570, 18)
        Me.RadioButton9.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton9.TabIndex = 50
        Me.RadioButton9.Text = "I"
        Me.RadioButton9.Name = "RadioButton9"
        '
        'lblTiempoIns
        '
        Me.lblTiempoIns.Controls.Add(Me.Label2)
        Me.lblTiempoIns.Controls.Add(Me.Label3)
        Me.lblTiempoIns.Controls.Add(Me.cmbHoraIni)
        Me.lblTiempoIns.Controls.Add(Me.cmbMinIni)
        Me.lblTiempoIns.Controls.Add(Me.cmbHoraFin)
        Me.lblTiempoIns.Controls.Add(Me.cmbMinFin)
        Me.lblTiempoIns.Location = New System.Drawing.Point(10, 414)
        Me.lblTiempoIns.Size = New System.Drawing.Size(680, 50)
        Me.lblTiempoIns.TabIndex = 51
        Me.lblTiempoIns.TabStop = False
        Me.lblTiempoIns.Text = "Tiempo de inspección"
        Me.lblTiempoIns.Name = "lblTiempoIns"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 23)
        Me.Label2.Text = "Inicio (hh:mm)"
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(240, 23)
        Me.Label3.Text = "Fin (hh:mm)"
        Me.Label3.Name = "Label3"
        '
        'cmbHoraIni
        '
        Me.cmbHoraIni.Location = New System.Drawing.Point(100, 20)
        Me.cmbHoraIni.Size = New System.Drawing.Size(50, 21)
        Me.cmbHoraIni.TabIndex = 52
        Me.cmbHoraIni.Name = "cmbHoraIni"
        '
        'cmbMinIni
        '
        Me.cmbMinIni.Location = New System.Drawing.Point(155, 20)
        Me.cmbMinIni.Size = New System.Drawing.Size(50, 21)
        Me.cmbMinIni.TabIndex = 53
        Me.cmbMinIni.Name = "cmbMinIni"
        '
        'cmbHoraFin
        '
        Me.cmbHoraFin.Location = New System.Drawing.Point(330, 20)
        Me.cmbHoraFin.Size = New System.Drawing.Size(50, 21)
        Me.cmbHoraFin.TabIndex = 54
        Me.cmbHoraFin.Name = "cmbHoraFin"
        '
        'cmbMinFin
        '
        Me.cmbMinFin.Location = New System.Drawing.Point(385, 20)
        Me.cmbMinFin.Size = New System.Drawing.Size(50, 21)
        Me.cmbMinFin.TabIndex = 55
        Me.cmbMinFin.Name = "cmbMinFin"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(700, 10)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 220)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Name = "PictureBox1"
        '
        'flPanel
        '
        Me.flPanel.AutoScroll = True
        Me.flPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.flPanel.Location = New System.Drawing.Point(10, 472)
        Me.flPanel.Size = New System.Drawing.Size(930, 120)
        Me.flPanel.TabIndex = 56
        Me.flPanel.Name = "flPanel"
        '
        'frmReportadeador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmReportadeador"
        Me.Text = "JalreNo - Reportes de inspección"
        CType(Me.dGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents btnFotos As System.Windows.Forms.Button
    Friend WithEvents flPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents dGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnGenerar As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtContenedor As System.Windows.Forms.TextBox
    Friend WithEvents lblBuque As System.Windows.Forms.Label
    Friend WithEvents txtBuque As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblRemision As System.Windows.Forms.Label
    Friend WithEvents txtNoRemision As System.Windows.Forms.TextBox
    Friend WithEvents lblExportador As System.Windows.Forms.Label
    Friend WithEvents txtExportador As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblResultado As System.Windows.Forms.Label
    Friend WithEvents txtResultado As System.Windows.Forms.TextBox
    Friend WithEvents lblPlacas As System.Windows.Forms.Label
    Friend WithEvents txtPlacas As System.Windows.Forms.TextBox
    Friend WithEvents lblNoEconomico As System.Windows.Forms.Label
    Friend WithEvents txtNoEconomico As System.Windows.Forms.TextBox
    Friend WithEvents lblTransportista As System.Windows.Forms.Label
    Friend WithEvents txtTransportista As System.Windows.Forms.TextBox
    Friend WithEvents lblInspector As System.Windows.Forms.Label
    Friend WithEvents txtInspector As System.Windows.Forms.TextBox
    Friend WithEvents lblNoBultos As System.Windows.Forms.Label
    Friend WithEvents txtNoBultos As System.Windows.Forms.TextBox
    Friend WithEvents lblMercancia As System.Windows.Forms.Label
    Friend WithEvents txtMercancia As System.Windows.Forms.TextBox
    Friend WithEvents gbPlantilla As GroupBox
    Friend WithEvents Label16 As Label
    Friend WithEvents fecha As DateTimePicker
    Friend WithEvents btnCancelar As Button
    Friend WithEvents btnEnviar As Button
    Friend WithEvents btnEliminar As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents lblOperador As Label
    Friend WithEvents txtOperador As TextBox
    Friend WithEvents lblFolio As Label
    Friend WithEvents txtFolio As TextBox
    Friend WithEvents btnCrecer As Button
    Friend WithEvents btnNuevo As Button
    Friend WithEvents btnEditar As Button
    Friend WithEvents txtFotos As TextBox
    Friend WithEvents btnArchivo As Button
    Friend WithEvents lblArchivo As Label
    Friend WithEvents txtArchivo As TextBox
    Friend WithEvents cmbMinIni As ComboBox
    Friend WithEvents cmbHoraIni As ComboBox
    Friend WithEvents btnSincronizar As Button
    Friend WithEvents lblTiempoIns As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cmbMinFin As ComboBox
    Friend WithEvents cmbHoraFin As ComboBox
    Friend WithEvents lblLoad As Label
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents lblDanio As Label
    Friend WithEvents txtDanio As TextBox
End Class
