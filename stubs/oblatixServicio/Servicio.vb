' Stand-in for the reports web service that JalreNo synchronises with (its client types are in
' src/oblatixReferencia/Reference.vb); the real service can't be had here. A small SOAP server on
' System.Net.HttpListener, on 127.0.0.1 and localhost at the port given as its argument (8085 by
' default). It keeps in memory the reports it is sent, keyed by id, and answers from them:
'   guardar_reporte(id, reporte)     stores a new report; one it already holds is refused
'   actualizar_reporte(id, reporte)  replaces a report it holds; an unknown one is refused
'   mostrar_reportes()               the ids it holds, separated by commas
'   enviar_respuesta(id, reporte)    acknowledges the report sent, naming its exporter
' A refusal is a SOAP fault with HTTP status 500.
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Servicio
    ReadOnly soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly reportes As New SortedDictionary(Of Long, String)

    Sub Main(args As String())
        Dim puerto As String = If(args.Length > 0, args(0), "8085")
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & puerto & "/")
        listener.Prefixes.Add("http://localhost:" & puerto & "/")
        listener.Start()
        Console.WriteLine("Escuchando en el puerto " & puerto)
        Do
            Dim contexto = listener.GetContext()
            Dim respuesta As XElement
            Try
                Dim peticion = XDocument.Load(contexto.Request.InputStream)
                Dim operacion = peticion.Descendants(soap + "Body").Elements().First()
                Dim resultado = Atender(operacion.Name.LocalName, operacion.Elements().ToDictionary(Function(x) x.Name.LocalName, Function(x) x.Value))
                respuesta = New XElement(operacion.Name.Namespace + (operacion.Name.LocalName & "Response"),
                                         New XElement(operacion.Name.Namespace + (operacion.Name.LocalName & "Result"), resultado))
                contexto.Response.StatusCode = 200
            Catch ex As Exception
                respuesta = New XElement(soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))
                contexto.Response.StatusCode = 500
            End Try
            Dim sobre As New XDocument(New XElement(soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", soap), New XElement(soap + "Body", respuesta)))
            Dim bytes = Encoding.UTF8.GetBytes(sobre.Declaration?.ToString() & sobre.ToString(SaveOptions.DisableFormatting))
            contexto.Response.ContentType = "text/xml; charset=utf-8"
            contexto.Response.ContentLength64 = bytes.Length
            contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
            contexto.Response.Close()
        Loop
    End Sub

    Function Atender(operacion As String, parametros As Dictionary(Of String, String)) As String
        SyncLock reportes
            Select Case operacion
                Case "mostrar_reportes"
                    Return String.Join(",", reportes.Keys)
                Case "guardar_reporte"
                    Dim id = CLng(parametros("id"))
                    If reportes.ContainsKey(id) Then Throw New InvalidOperationException("El reporte " & id & " ya existe")
                    reportes(id) = parametros("reporte")
                    Return "Reporte " & id & " guardado"
                Case "actualizar_reporte"
                    Dim id = CLng(parametros("id"))
                    If Not reportes.ContainsKey(id) Then Throw New KeyNotFoundException("El reporte " & id & " no existe")
                    reportes(id) = parametros("reporte")
                    Return "Reporte " & id & " actualizado"
                Case "enviar_respuesta"
                    Dim exportador = XDocument.Parse(parametros("reporte")).Descendants("exportador").Select(Function(x) x.Value).FirstOrDefault()
                    Return "Reporte " & parametros("id") & " de " & exportador & " enviado"
                Case Else
                    Throw New NotSupportedException("Operación desconocida: " & operacion)
            End Select
        End SyncLock
    End Function
End Module
