<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptPlantilla7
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptPlantilla7))
        Me.tblReportesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bdatosDS = New JalreNo.bdatosDS()
        Me.rptViewer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tblReportesTableAdapter = New JalreNo.bdatosDSTableAdapters.tblReportesTableAdapter()
        CType(Me.tblReportesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bdatosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblReportesBindingSource
        '
        Me.tblReportesBindingSource.DataMember = "tblReportes"
        Me.tblReportesBindingSource.DataSource = Me.bdatosDS
        '
        'bdatosDS
        '
        Me.bdatosDS.DataSetName = "bdatosDS"
        Me.bdatosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptViewer
        '
        Me.rptViewer.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tblReportesBindingSource
        Me.rptViewer.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptViewer.LocalReport.ReportEmbeddedResource = "JalreNo.infPlantilla7.rdlc"
        Me.rptViewer.Location = New System.Drawing.Point(0, 0)
        Me.rptViewer.Name = "rptViewer"
        Me.rptViewer.Size = New System.Drawing.Size(626, 419)
        Me.rptViewer.TabIndex = 1
        '
        'tblReportesTableAdapter
        '
        Me.tblReportesTableAdapter.ClearBeforeFill = True
        '
        'frmRptPlantilla7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 419)
        Me.Controls.Add(Me.rptViewer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRptPlantilla7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OBLATIX Photo Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tblReportesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdatosDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rptViewer As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblReportesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bdatosDS As JalreNo.bdatosDS
    Friend WithEvents tblReportesTableAdapter As JalreNo.bdatosDSTableAdapters.tblReportesTableAdapter
End Class
