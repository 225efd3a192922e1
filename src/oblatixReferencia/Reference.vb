Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace oblatixReferencia
    
    ''' <summary>
    ''' Handlers get the sender plus args whose Result holds the service's string reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub actualizar_reporteCompletedEventHandler(ByVal sender As Object, ByVal e As actualizar_reporteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class actualizar_reporteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array the base client returned for the call; the Result property reads only
        ''' element 0, the method's return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args; a Nothing results array is
        ''' not checked here and fails only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, cancel flag and caller state, so Error, Cancelled
            ' and UserState work here without extra code.
            MyBase.New(exception, cancelled, userState)
            ' Keeps a reference to the array so that Result can read it later, on demand.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call failed or was cancelled, so check Error and Cancelled
                ' before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Only the first element is read, as the method's return value; a Nothing element
                ' comes back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsReportesSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class wsReportes
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback passed to InvokeAsync for guardar_reporte; it stays Nothing until the first
        ''' async call, and every later call on this instance reuses the same delegate.
        ''' </summary>
        Private guardar_reporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for actualizar_reporte, built and reused the same way.
        ''' </summary>
        Private actualizar_reporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for mostrar_reportes.
        ''' </summary>
        Private mostrar_reportesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for enviar_respuesta.
        ''' </summary>
        Private enviar_respuestaOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor leaves the endpoint unset, so the next line must give it one
            ' before any call is made.
            MyBase.New
            ' The endpoint comes from the JalreNo project settings, so the target server can
            ' change in configuration; a caller may still assign Url after construction to point
            ' one instance elsewhere.
            Me.Url = Global.JalreNo.My.MySettings.Default.JalreNo_oblatixReferencia_wsReportes
        End Sub
        
        '''<remarks/>
        Public Event guardar_reporteCompleted As guardar_reporteCompletedEventHandler
        
        '''<remarks/>
        Public Event actualizar_reporteCompleted As actualizar_reporteCompletedEventHandler
        
        '''<remarks/>
        Public Event mostrar_reportesCompleted As mostrar_reportesCompletedEventHandler
        
        '''<remarks/>
        Public Event enviar_respuestaCompleted As enviar_respuestaCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/guardar_reporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function guardar_reporte(ByVal id As Long, ByVal reporte As String) As String
            ' Blocks until the reply arrives. The name string must match this method's name,
            ' because the base class looks up the SOAP action and namespaces from the attribute on
            ' the method of that name. The array order must match the parameter order. Server
            ' faults surface as SoapException and transport failures as WebException.
            Dim results() As Object = Me.Invoke("guardar_reporte", New Object() {id, reporte})
            ' Element 0 is the return value; for example, guardar_reporte(7, "texto") sends {7L,
            ' "texto"} and returns the service's reply string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub guardar_reporteAsync(ByVal id As Long, ByVal reporte As String, ByVal userState As Object)
            ' The delegate is built on first use only, so repeated async calls don't allocate a
            ' new one each time.
            If (Me.guardar_reporteOperationCompleted Is Nothing) Then
                Me.guardar_reporteOperationCompleted = AddressOf Me.Onguardar_reporteOperationCompleted
            End If
            ' Returns at once. The base class later posts the callback through the synchronization
            ' context captured here, so a call started on a UI thread raises its completed event
            ' on that thread. A non-Nothing userState must differ from those of calls still
            ' running on this instance, and it is also the key CancelAsync takes.
            Me.InvokeAsync("guardar_reporte", New Object() {id, reporte}, Me.guardar_reporteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onguardar_reporteOperationCompleted(ByVal arg As Object)
            ' guardar_reporteCompletedEvent is the hidden field behind the event; it is Nothing
            ' when no handler is attached, and then the outcome, including any error, is dropped.
            If (Not (Me.guardar_reporteCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs, which carries the results array
                ' together with the error, cancel flag and user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are forwarded even on failure; the args object throws only when a
                ' handler reads Result.
                RaiseEvent guardar_reporteCompleted(Me, New guardar_reporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/actualizar_reporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function actualizar_reporte(ByVal id As Long, ByVal reporte As String) As String
            ' Same request shape as guardar_reporte: id, then reporte, in parameter order, under
            ' this operation's own action.
            Dim results() As Object = Me.Invoke("actualizar_reporte", New Object() {id, reporte})
            ' Element 0 holds the service's string reply for the update.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub actualizar_reporteAsync(ByVal id As Long, ByVal reporte As String, ByVal userState As Object)
            ' Same lazy setup as the other async methods, keyed to this operation's own field.
            If (Me.actualizar_reporteOperationCompleted Is Nothing) Then
                Me.actualizar_reporteOperationCompleted = AddressOf Me.Onactualizar_reporteOperationCompleted
            End If
            ' userState lets a single handler tell apart several actualizar_reporte calls that are
            ' in flight together.
            Me.InvokeAsync("actualizar_reporte", New Object() {id, reporte}, Me.actualizar_reporteOperationCompleted, userState)
        End Sub
        
        Private Sub Onactualizar_reporteOperationCompleted(ByVal arg As Object)
            ' With no handler subscribed, the completion, error included, is not reported
            ' anywhere.
            If (Not (Me.actualizar_reporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives actualizar_reporteCompletedEventArgs, whose Result reads
                ' element 0 of the forwarded array.
                RaiseEvent actualizar_reporteCompleted(Me, New actualizar_reporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mostrar_reportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mostrar_reportes() As String
            ' Sends an empty parameter array, so the request body carries only the wrapper element
            ' for the operation.
            Dim results() As Object = Me.Invoke("mostrar_reportes", New Object() {})
            ' The whole list of reports comes back as one string, as element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mostrar_reportesAsync(ByVal userState As Object)
            ' Lazy setup of the mostrar_reportes callback.
            If (Me.mostrar_reportesOperationCompleted Is Nothing) Then
                Me.mostrar_reportesOperationCompleted = AddressOf Me.Onmostrar_reportesOperationCompleted
            End If
            ' Without parameters, only userState distinguishes one mostrar_reportes call from
            ' another.
            Me.InvokeAsync("mostrar_reportes", New Object() {}, Me.mostrar_reportesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmostrar_reportesOperationCompleted(ByVal arg As Object)
            ' Skips building the args when no handler is attached.
            If (Not (Me.mostrar_reportesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each subscribed handler gets the same args instance, so every handler sees the
                ' same Result.
                RaiseEvent mostrar_reportesCompleted(Me, New mostrar_reportesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/enviar_respuesta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function enviar_respuesta(ByVal id As Long, ByVal reporte As String) As String
            ' Takes the same id and reporte pair as the report methods, sent in that order under
            ' the enviar_respuesta action.
            Dim results() As Object = Me.Invoke("enviar_respuesta", New Object() {id, reporte})
            ' Element 0 is the service's reply to the answer sent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub enviar_respuestaAsync(ByVal id As Long, ByVal reporte As String, ByVal userState As Object)
            ' Lazy setup of the enviar_respuesta callback.
            If (Me.enviar_respuestaOperationCompleted Is Nothing) Then
                Me.enviar_respuestaOperationCompleted = AddressOf Me.Onenviar_respuestaOperationCompleted
            End If
            ' Completion is reported only through enviar_respuestaCompleted; nothing is returned
            ' to the caller.
            Me.InvokeAsync("enviar_respuesta", New Object() {id, reporte}, Me.enviar_respuestaOperationCompleted, userState)
        End Sub
        
        Private Sub Onenviar_respuestaOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing while no handler is attached.
            If (Not (Me.enviar_respuestaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base outcome in the typed args defined later in this namespace.
                RaiseEvent enviar_respuestaCompleted(Me, New enviar_respuestaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub enviar_respuestaCompletedEventHandler(ByVal sender As Object, ByVal e As enviar_respuestaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub guardar_reporteCompletedEventHandler(ByVal sender As Object, ByVal e As guardar_reporteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class enviar_respuestaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is used, as in the other args classes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds it; wsReportes does so when an
        ''' enviar_respuesta call ends.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call throws TargetInvocationException with the original error as
                ' InnerException; a cancelled call throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' The string reply of enviar_respuesta.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class guardar_reporteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array from a finished guardar_reporte call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly, when a guardar_reporte call ends.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Check Error and Cancelled first, since this throws for either.
                Me.RaiseExceptionIfNecessary
                ' The reply to saving the report is element 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mostrar_reportesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array from a finished mostrar_reportes call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly, when a mostrar_reportes call ends.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result after a failed or cancelled call throws instead of returning a
                ' value.
                Me.RaiseExceptionIfNecessary
                ' Returns the list of reports as one string, element 0 of the results.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub mostrar_reportesCompletedEventHandler(ByVal sender As Object, ByVal e As mostrar_reportesCompletedEventArgs)
    
End Namespace
