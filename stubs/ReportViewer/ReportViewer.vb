' Stand-in for Microsoft.Reporting.WinForms (the Report Viewer control), a report renderer that no
' registry serves here. Only the members that JalreNo's report forms call are here. The viewer draws
' nothing on screen; LocalReport.Render("PDF") reads the embedded report definition (RDLC), fills its
' text boxes from the rows of the data source that the definition names, and writes them as lines of
' text into a PDF document of its own making, in PDF's standard Helvetica font.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportViewer
        Inherits Control

        Public ReadOnly Property LocalReport As New LocalReport()

        ''' <summary>
        ''' An empty body, unlike the Report Viewer control, which switches between normal and
        ''' print-layout display.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        ''' <summary>
        ''' An empty body, unlike the Report Viewer control, which processes and draws the report on
        ''' screen; here nothing is shown and only Render produces output.
        ''' </summary>
        Public Sub RefreshReport()
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)()
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean

        Public Function Render(format As String) As Byte()
            ' Only PDF is accepted here; the real LocalReport.Render also produces other formats,
            ' such as Excel, Word and Image.
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException(format)
            Dim lineas As New List(Of String)
            Dim definicion = LeerDefinicion()
            Dim body = definicion.Descendants().First(Function(x) x.Name.LocalName = "Body")
            For Each item In body.Descendants().Where(Function(x) x.Name.LocalName = "Textbox" OrElse x.Name.LocalName = "Tablix")
                If item.Name.LocalName = "Tablix" Then
                    Dim cajas = item.Descendants().Where(Function(x) x.Name.LocalName = "Textbox").ToList()
                    For Each fila In Filas(Hijo(item, "DataSetName"))
                        lineas.AddRange(cajas.SelectMany(Function(c) Texto(c, fila)))
                    Next
                ElseIf Not item.Ancestors().Any(Function(x) x.Name.LocalName = "Tablix") Then
                    lineas.AddRange(Texto(item, Nothing))
                End If
            Next
            Return EscribirPdf(lineas)
        End Function

        Private Function LeerDefinicion() As XDocument
            For Each ensamblado In AppDomain.CurrentDomain.GetAssemblies()
                If ensamblado.IsDynamic OrElse Not ensamblado.GetManifestResourceNames().Contains(ReportEmbeddedResource) Then Continue For
                Using s = ensamblado.GetManifestResourceStream(ReportEmbeddedResource)
                    Return XDocument.Load(s)
                End Using
            Next
            Throw New FileNotFoundException("No embedded report definition " & ReportEmbeddedResource)
        End Function

        Private Shared Function Hijo(e As XElement, nombre As String) As String
            Return e.Elements().First(Function(x) x.Name.LocalName = nombre).Value
        End Function

        Private Function Filas(dataSetName As String) As IEnumerable(Of Object)
            Dim origen = DataSources.First(Function(d) d.Name = dataSetName).Value
            If TypeOf origen Is IListSource Then origen = CType(origen, IListSource).GetList()
            Return CType(origen, IEnumerable).Cast(Of Object)()
        End Function

        ' Each paragraph of a text box is a line: its runs joined, each literal text or =Fields!name.Value
        ' read from the row.
        Private Shared Function Texto(caja As XElement, fila As Object) As IEnumerable(Of String)
            Return caja.Descendants().Where(Function(x) x.Name.LocalName = "Paragraph").Select(
                Function(parrafo) String.Concat(parrafo.Descendants().Where(Function(x) x.Name.LocalName = "Value").Select(
                    Function(valor)
                        Dim m = Regex.Match(valor.Value, "^=Fields!(\w+)\.Value$")
                        If m.Success Then Return Convert.ToString(TypeDescriptor.GetProperties(fila)(m.Groups(1).Value).GetValue(fila))
                        ' Any expression other than a plain field reference is refused with
                        ' NotSupportedException, where the real report engine evaluates it.
                        If valor.Value.StartsWith("=") Then Throw New NotSupportedException(valor.Value)
                        Return valor.Value
                    End Function))).ToList()
        End Function

        Private Shared Function EscribirPdf(lineas As List(Of String)) As Byte()
            Const porPagina = 48
            Dim latin1 = Encoding.GetEncoding("iso-8859-1")
            Dim paginas = Math.Max(1, (lineas.Count + porPagina - 1) \ porPagina)
            Dim objetos As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, paginas).Select(Function(i) (4 + 2 * i) & " 0 R")) & "] /Count " & paginas & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"}
            For i = 0 To paginas - 1
                Dim contenido As New StringBuilder("BT /F1 11 Tf 14 TL 50 800 Td" & vbLf)
                For Each linea In lineas.Skip(i * porPagina).Take(porPagina)
                    contenido.Append("(" & linea.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
                Next
                contenido.Append("ET")
                objetos.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i) & " 0 R >>")
                objetos.Add("<< /Length " & latin1.GetByteCount(contenido.ToString()) & " >>" & vbLf & "stream" & vbLf & contenido.ToString() & vbLf & "endstream")
            Next
            Dim pdf As New MemoryStream()
            Dim escribir = Sub(t As String)
                               Dim b = latin1.GetBytes(t)
                               pdf.Write(b, 0, b.Length)
                           End Sub
            escribir("%PDF-1.4" & vbLf)
            Dim posiciones As New List(Of Long)
            For i = 0 To objetos.Count - 1
                posiciones.Add(pdf.Position)
                escribir((i + 1) & " 0 obj" & vbLf & objetos(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref = pdf.Position
            escribir("xref" & vbLf & "0 " & (objetos.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each p In posiciones
                escribir(p.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            escribir("trailer" & vbLf & "<< /Size " & (objetos.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return pdf.ToArray()
        End Function
    End Class

End Namespace
