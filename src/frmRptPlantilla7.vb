Public Class frmRptPlantilla7
    ''' <summary>
    ''' Set rptId and rptArchivoPDF before showing the form, because Load reads both.
    ''' </summary>
    Public rptArchivoPDF As String
    Public rptId As Long
    Private rutaArchivo As String = "c:\JalreNo\"

    Private Sub frmRptPlantilla7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.tblReportesTableAdapter.Fill(Me.bdatosDS.tblReportes, rptId)

        ' This must stay before Render so that external images also appear in the PDF.
        rptViewer.LocalReport.EnableExternalImages = True
        rptViewer.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        rptViewer.RefreshReport()
        'Generación de archivo PDF
        Dim bytes As Byte()

        bytes = rptViewer.LocalReport.Render("PDF")

        Dim file As IO.FileStream

        ' A file name such as "r1.pdf" gives c:\JalreNo\r1.pdf, and any existing file is
        ' overwritten.
        file = New IO.FileStream(rutaArchivo & rptArchivoPDF, IO.FileMode.Create)
        Try
            file.Write(bytes, 0, bytes.Length)
        Finally
            file.Close()
        End Try
    End Sub
End Class
