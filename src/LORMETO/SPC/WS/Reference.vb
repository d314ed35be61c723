' Sends consultation requests to a SOAP web service and turns the replies into typed objects, or
' returns them as raw strings. The Consulta class exposes five remote operations, each in three
' forms: a blocking call, an asynchronous call, and a completion event. A blocking call packs its
' arguments into an object array in parameter order, sends it through the inherited Invoke, and
' casts the first returned element. An asynchronous call caches one SendOrPostCallback per
' operation and hands it to InvokeAsync with the caller's userState; that callback repackages the
' outcome into typed event args whose Result rethrows any failure. The remaining classes are the
' XML shapes of ParametrosConsulta and of the nested Resposta tree.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LORMETO.SPC.WS
    
    ''' <summary>
    ''' Consulta is the entry point to the remote service. It inherits request building, XML
    ''' serialization, HTTP transport, Timeout, Proxy and Credentials from SoapHttpClientProtocol
    ''' and adds only typed wrappers. The XmlInclude attributes register CodigoNome, Registro and
    ''' CpfCnpjPessoa with the serializer built for this class. An element carrying an xsi:type of
    ''' one of their derived types can then be read or written through a base-typed slot.
    ''' DebuggerStepThrough makes the debugger step over these members, and DesignerCategory("code")
    ''' opens the file in code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CodigoNome)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Registro)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CpfCnpjPessoa)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ConsultaSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Consulta
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion delegate for ConsultarSPCAsync. It stays Nothing until the first
        ''' asynchronous call points it at OnConsultarSPCOperationCompleted; every later call reuses
        ''' that same delegate. Its SendOrPostCallback type lets the base class post the completion
        ''' through the synchronization context captured when the call started.
        ''' </summary>
        Private ConsultarSPCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same lazily filled cache, serving ConsultarSPC_OBJAsync; it leads to
        ''' OnConsultarSPC_OBJOperationCompleted and from there to the ConsultarSPC_OBJCompleted
        ''' event.
        ''' </summary>
        Private ConsultarSPC_OBJOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for ConsultarSPC_XMLAsync, filled on its first call and reused afterwards; it
        ''' routes completions to OnConsultarSPC_XMLOperationCompleted.
        ''' </summary>
        Private ConsultarSPC_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for ConsultarSPC_UsoInternoAsync, pointing at
        ''' OnConsultarSPC_UsoInternoOperationCompleted once the first asynchronous call of that
        ''' operation has run.
        ''' </summary>
        Private ConsultarSPC_UsoInternoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for RecuperaModeloXMLAsync. Like its siblings, it is assigned only inside its
        ''' matching Async overload, never cleared, and never shared with another operation.
        ''' </summary>
        Private RecuperaModeloXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True means a caller has set UseDefaultCredentials, or the constructor started on a
        ''' non-local endpoint; False means the constructor turned credentials on implicitly for a
        ''' local endpoint. The Url setter reads it to decide whether leaving a local endpoint
        ''' should switch default credentials off. Only the implicit case is reverted, so a caller's
        ''' explicit choice survives any later change of endpoint. Only the constructor and the
        ''' shadowed UseDefaultCredentials setter write it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Points the client at the configured endpoint. When that endpoint is localhost on a port
        ''' of 1024 or higher, it turns on the current user's default credentials and records that
        ''' choice as implicit.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so the inherited protocol state exists before Url
            ' and UseDefaultCredentials are touched below.
            MyBase.New
            ' Assigns through the shadowed Url property rather than MyBase.Url, so that setter's
            ' local-to-remote check runs here too, while useDefaultCredentialsSetExplicitly still
            ' holds its default False. The address comes from a My.Settings entry, so the endpoint
            ' follows the application's settings.
            Me.Url = Global.ConsultaSPC.My.MySettings.Default.ConsultaSPC_br_com_cdlpoa_webserver_Consulta
            ' Parses the configured address. A value that is not an absolute URI makes the Uri
            ' constructor inside IsLocalFileSystemWebService throw UriFormatException, and
            ' construction fails. Example: host localhost with port 8080 takes the first branch;
            ' the same host on the default HTTP port 80 takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowed property, whose setter also sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Undoes the side effect of the assignment just above so the credential choice
                ' counts as implicit. Without this line, a later move to a remote Url would keep
                ' sending default credentials. Swapping the two lines would leave the flag True.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any non-local endpoint the flag becomes True even though no caller chose
                ' credentials. Nothing sets it back to False later, so for this object the Url
                ' setter never alters credentials. UseDefaultCredentials keeps whatever value the
                ' base class started with.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides the inherited Url, so the credential logic runs only when
        ''' the property is reached through a Consulta-typed reference. Code holding this object as
        ''' SoapHttpClientProtocol sets the base URL directly and skips the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base class; no separate copy of the address is kept
                ' here.
                Return MyBase.Url
            End Get
            Set
                ' Reverts implicit default credentials only when three things hold: the current
                ' base URL is local, credentials were not set explicitly, and the new value is not
                ' local. Trace: constructed for localhost:8080 (credentials True, flag False),
                ' then Url set to a remote host gives True, True, True, so credentials become
                ' False. Setting localhost again does not turn them back on. AndAlso
                ' short-circuits, so the new value is parsed only when the first two tests pass; a
                ' malformed value then throws before the base URL changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase.UseDefaultCredentials directly instead of the shadowed
                    ' property, so useDefaultCredentialsSetExplicitly stays False. Going through
                    ' Me.UseDefaultCredentials would record this automatic change as a caller's
                    ' explicit choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored last, so the test above compares the old base URL with the incoming one.
                ' Moving this assignment first would make both tests look at the same address, and
                ' the condition could never be true.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the inherited property for the same reason as Url: any assignment made through a
        ''' Consulta reference is recorded as explicit, which protects it from the automatic revert
        ''' in the Url setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reports the base value, so it also reflects changes made by the Url setter.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Marks the choice as explicit even when the assigned value equals the current
                ' one. Assigning either True or False here therefore stops the Url setter from
                ' touching credentials for the rest of the object's life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised when a ConsultarSPCAsync call finishes, whether it succeeded, failed or was
        ''' cancelled. Handlers read ConsultarSPCCompletedEventArgs.Result, which rethrows a
        ''' failure. Declaring the event makes VB add a hidden ConsultarSPCCompletedEvent field,
        ''' which the completion handler tests so it can skip raising the event when nobody has
        ''' subscribed.
        ''' </summary>
        Public Event ConsultarSPCCompleted As ConsultarSPCCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for ConsultarSPC_OBJAsync. Its Result is a Resposta, the same as for
        ''' ConsultarSPCCompleted, because both operations return that type.
        ''' </summary>
        Public Event ConsultarSPC_OBJCompleted As ConsultarSPC_OBJCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for ConsultarSPC_XMLAsync. Its Result is the String the service
        ''' returned, not a deserialized Resposta.
        ''' </summary>
        Public Event ConsultarSPC_XMLCompleted As ConsultarSPC_XMLCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for ConsultarSPC_UsoInternoAsync, also carrying a Resposta.
        ''' </summary>
        Public Event ConsultarSPC_UsoInternoCompleted As ConsultarSPC_UsoInternoCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for RecuperaModeloXMLAsync, whose Result is a String.
        ''' </summary>
        Public Event RecuperaModeloXMLCompleted As RecuperaModeloXMLCompletedEventHandler
        
        ''' <summary>
        ''' Describes the wire format the base class builds for this method: the SOAP action value,
        ''' request and response namespaces, literal use and wrapped style. With wrapped style, the
        ''' arguments become child elements of one element named after the operation, each named
        ''' after its VB parameter. Renaming a parameter such as CodigoAssociado therefore changes
        ''' the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarSPC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarSPC(ByVal CodigoLORMETO As String, ByVal CodigoAssociado As Integer, ByVal CodigoFilial As Integer, ByVal Senha As String, ByVal Usuario As String, ByVal Ocorrencia As Integer, ByVal Operacao As Integer, ByVal Documento As Long, ByVal TipoDocumento As Integer, ByVal DDD As Integer, ByVal Telefone As Integer, ByVal CodigoBanco As Integer, ByVal CodigoAgencia As Integer, ByVal ContaCorrente As String, ByVal NumeroCheque As Integer, ByVal QuantidadeCheques As Integer, ByVal FlagConsultaCreditoNacional As Boolean, ByVal FlagConsultaChequeNacional As Boolean, ByVal FlagConsultaBanrisul As Boolean) As Resposta
            ' Blocks the calling thread until the response arrives or the inherited Timeout
            ' elapses. Invoke finds this method through reflection by the name string and reads
            ' the attribute above, so the string must equal the method's own name. The array must
            ' list the nineteen values in parameter order, because position ties each value to its
            ' element. A SOAP fault surfaces as SoapException and transport failures as
            ' WebException.
            Dim results() As Object = Me.Invoke("ConsultarSPC", New Object() {CodigoLORMETO, CodigoAssociado, CodigoFilial, Senha, Usuario, Ocorrencia, Operacao, Documento, TipoDocumento, DDD, Telefone, CodigoBanco, CodigoAgencia, ContaCorrente, NumeroCheque, QuantidadeCheques, FlagConsultaCreditoNacional, FlagConsultaChequeNacional, FlagConsultaBanrisul})
            ' Invoke returns the return value at index 0, followed by any ByRef parameters, of
            ' which this method has none. The cast can yield Nothing when the response holds no
            ' result element, so test it before reading Resposta's members.
            Return CType(results(0),Resposta)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. The outcome is delivered only through
        ''' ConsultarSPCCompleted, so subscribe before calling; with no subscriber the result is
        ''' discarded.
        ''' </summary>
        Public Overloads Sub ConsultarSPCAsync(ByVal CodigoLORMETO As String, ByVal CodigoAssociado As Integer, ByVal CodigoFilial As Integer, ByVal Senha As String, ByVal Usuario As String, ByVal Ocorrencia As Integer, ByVal Operacao As Integer, ByVal Documento As Long, ByVal TipoDocumento As Integer, ByVal DDD As Integer, ByVal Telefone As Integer, ByVal CodigoBanco As Integer, ByVal CodigoAgencia As Integer, ByVal ContaCorrente As String, ByVal NumeroCheque As Integer, ByVal QuantidadeCheques As Integer, ByVal FlagConsultaCreditoNacional As Boolean, ByVal FlagConsultaChequeNacional As Boolean, ByVal FlagConsultaBanrisul As Boolean)
            Me.ConsultarSPCAsync(CodigoLORMETO, CodigoAssociado, CodigoFilial, Senha, Usuario, Ocorrencia, Operacao, Documento, TipoDocumento, DDD, Telefone, CodigoBanco, CodigoAgencia, ContaCorrente, NumeroCheque, QuantidadeCheques, FlagConsultaCreditoNacional, FlagConsultaChequeNacional, FlagConsultaBanrisul, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking. userState travels untouched to the completion
        ''' event and is the key CancelAsync uses to find this call, so give each concurrent call
        ''' its own object if it may need cancelling.
        ''' </summary>
        Public Overloads Sub ConsultarSPCAsync(ByVal CodigoLORMETO As String, ByVal CodigoAssociado As Integer, ByVal CodigoFilial As Integer, ByVal Senha As String, ByVal Usuario As String, ByVal Ocorrencia As Integer, ByVal Operacao As Integer, ByVal Documento As Long, ByVal TipoDocumento As Integer, ByVal DDD As Integer, ByVal Telefone As Integer, ByVal CodigoBanco As Integer, ByVal CodigoAgencia As Integer, ByVal ContaCorrente As String, ByVal NumeroCheque As Integer, ByVal QuantidadeCheques As Integer, ByVal FlagConsultaCreditoNacional As Boolean, ByVal FlagConsultaChequeNacional As Boolean, ByVal FlagConsultaBanrisul As Boolean, ByVal userState As Object)
            ' Only the first asynchronous call takes this branch; later calls reuse the stored
            ' delegate.
            If (Me.ConsultarSPCOperationCompleted Is Nothing) Then
                Me.ConsultarSPCOperationCompleted = AddressOf Me.OnConsultarSPCOperationCompleted
            End If
            ' Sends the same ordered argument array as the blocking method, together with the
            ' cached callback and userState, and returns at once. The base class later calls
            ' OnConsultarSPCOperationCompleted with an InvokeCompletedEventArgs.
            Me.InvokeAsync("ConsultarSPC", New Object() {CodigoLORMETO, CodigoAssociado, CodigoFilial, Senha, Usuario, Ocorrencia, Operacao, Documento, TipoDocumento, DDD, Telefone, CodigoBanco, CodigoAgencia, ContaCorrente, NumeroCheque, QuantidadeCheques, FlagConsultaCreditoNacional, FlagConsultaChequeNacional, FlagConsultaBanrisul}, Me.ConsultarSPCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped callback and the typed event. The fields of the
        ''' incoming InvokeCompletedEventArgs are copied into a ConsultarSPCCompletedEventArgs, so
        ''' handlers get a Result typed as Resposta.
        ''' </summary>
        Private Sub OnConsultarSPCOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field of ConsultarSPCCompleted. With no subscribers the
            ' outcome, including any error, is dropped and nothing is thrown.
            If (Not (Me.ConsultarSPCCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync delivering an InvokeCompletedEventArgs as the
                ' callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results without unpacking it, so a failed call does not throw here; the
                ' exception surfaces only when a handler reads Result.
                RaiseEvent ConsultarSPCCompleted(Me, New ConsultarSPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same transport settings as ConsultarSPC, but the request carries one element
        ''' named parametrosConsulta holding a serialized ParametrosConsulta instead of nineteen
        ''' separate elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarSPC_OBJ", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarSPC_OBJ(ByVal parametrosConsulta As ParametrosConsulta) As Resposta
            ' The object is serialized as it stands. Unset numeric fields go out as 0 and Boolean
            ' flags as false, while a Nothing string property is left out of the XML. Example: a
            ' ParametrosConsulta with only Documento set sends CodigoAssociado 0 and all three
            ' Flag values as false.
            Dim results() As Object = Me.Invoke("ConsultarSPC_OBJ", New Object() {parametrosConsulta})
            ' Unpacked like ConsultarSPC. The result is built from the same classes, so code that
            ' reads one response also reads the other.
            Return CType(results(0),Resposta)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; without a ConsultarSPC_OBJCompleted subscriber the response
        ''' is never seen.
        ''' </summary>
        Public Overloads Sub ConsultarSPC_OBJAsync(ByVal parametrosConsulta As ParametrosConsulta)
            Me.ConsultarSPC_OBJAsync(parametrosConsulta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors ConsultarSPCAsync step for step: fill the cached delegate once, then queue the
        ''' call with userState as the cancellation key.
        ''' </summary>
        Public Overloads Sub ConsultarSPC_OBJAsync(ByVal parametrosConsulta As ParametrosConsulta, ByVal userState As Object)
            If (Me.ConsultarSPC_OBJOperationCompleted Is Nothing) Then
                Me.ConsultarSPC_OBJOperationCompleted = AddressOf Me.OnConsultarSPC_OBJOperationCompleted
            End If
            ' The one-element array must match the single parameter of ConsultarSPC_OBJ, because
            ' InvokeAsync looks that method up by the name string to learn how to serialize the
            ' value.
            Me.InvokeAsync("ConsultarSPC_OBJ", New Object() {parametrosConsulta}, Me.ConsultarSPC_OBJOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion adapter for the object-based query. It differs from
        ''' OnConsultarSPCOperationCompleted only in the event and event-args types.
        ''' </summary>
        Private Sub OnConsultarSPC_OBJOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultarSPC_OBJCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, the cancellation flag and userState pass into the event args
                ' unchanged; nothing is thrown at this point.
                RaiseEvent ConsultarSPC_OBJCompleted(Me, New ConsultarSPC_OBJCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String-in, string-out variant. The caller supplies the request as text and receives the
        ''' reply as text, so none of the Resposta classes are involved, and this class neither
        ''' validates nor parses either string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarSPC_XML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarSPC_XML(ByVal parametrosConsulta As String) As String
            ' The string is sent as the text of a single parametrosConsulta element. The
            ' serializer escapes characters such as < and &, so markup inside the string reaches
            ' the service as text, not as child elements.
            Dim results() As Object = Me.Invoke("ConsultarSPC_XML", New Object() {parametrosConsulta})
            ' Returns the service's reply after XML unescaping; it can be Nothing when the
            ' response has no result element.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; the string result arrives only through
        ''' ConsultarSPC_XMLCompleted.
        ''' </summary>
        Public Overloads Sub ConsultarSPC_XMLAsync(ByVal parametrosConsulta As String)
            Me.ConsultarSPC_XMLAsync(parametrosConsulta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async overloads, then queues the single-string
        ''' request with the caller's userState.
        ''' </summary>
        Public Overloads Sub ConsultarSPC_XMLAsync(ByVal parametrosConsulta As String, ByVal userState As Object)
            If (Me.ConsultarSPC_XMLOperationCompleted Is Nothing) Then
                Me.ConsultarSPC_XMLOperationCompleted = AddressOf Me.OnConsultarSPC_XMLOperationCompleted
            End If
            ' The name string must stay identical to the blocking method's name, since InvokeAsync
            ' resolves serialization metadata from it.
            Me.InvokeAsync("ConsultarSPC_XML", New Object() {parametrosConsulta}, Me.ConsultarSPC_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the raw results to ConsultarSPC_XMLCompletedEventArgs, whose Result later casts
        ''' index 0 to String.
        ''' </summary>
        Private Sub OnConsultarSPC_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultarSPC_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No unpacking here, so a failed call surfaces only when a handler reads Result.
                RaiseEvent ConsultarSPC_XMLCompleted(Me, New ConsultarSPC_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a ParametrosConsulta together with two separate strings, usuario and senha, as
        ''' three sibling elements in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarSPC_UsoInterno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarSPC_UsoInterno(ByVal parametrosConsulta As ParametrosConsulta, ByVal usuario As String, ByVal senha As String) As Resposta
            ' The object's own Usuario and Senha properties are still serialized inside
            ' parametrosConsulta, so the request carries both pairs. This method does not copy one
            ' pair into the other.
            Dim results() As Object = Me.Invoke("ConsultarSPC_UsoInterno", New Object() {parametrosConsulta, usuario, senha})
            ' Unpacked exactly like the other operations that return a Resposta.
            Return CType(results(0),Resposta)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; listen on ConsultarSPC_UsoInternoCompleted for the result.
        ''' </summary>
        Public Overloads Sub ConsultarSPC_UsoInternoAsync(ByVal parametrosConsulta As ParametrosConsulta, ByVal usuario As String, ByVal senha As String)
            Me.ConsultarSPC_UsoInternoAsync(parametrosConsulta, usuario, senha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async overloads.
        ''' </summary>
        Public Overloads Sub ConsultarSPC_UsoInternoAsync(ByVal parametrosConsulta As ParametrosConsulta, ByVal usuario As String, ByVal senha As String, ByVal userState As Object)
            If (Me.ConsultarSPC_UsoInternoOperationCompleted Is Nothing) Then
                Me.ConsultarSPC_UsoInternoOperationCompleted = AddressOf Me.OnConsultarSPC_UsoInternoOperationCompleted
            End If
            ' The three values must stay in the order parametrosConsulta, usuario, senha to match
            ' the method that InvokeAsync reflects on.
            Me.InvokeAsync("ConsultarSPC_UsoInterno", New Object() {parametrosConsulta, usuario, senha}, Me.ConsultarSPC_UsoInternoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome of an internal-use query to its typed event, and only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnConsultarSPC_UsoInternoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultarSPC_UsoInternoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args casts index 0 to Resposta after rethrowing any failure.
                RaiseEvent ConsultarSPC_UsoInternoCompleted(Me, New ConsultarSPC_UsoInternoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string, modelo, and returns a string. Like ConsultarSPC_XML, it involves none
        ''' of the data classes below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RecuperaModeloXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RecuperaModeloXML(ByVal modelo As String) As String
            ' Single-element argument array matching the one parameter; the name string must match
            ' this method's name.
            Dim results() As Object = Me.Invoke("RecuperaModeloXML", New Object() {modelo})
            ' Returns the reply text after XML unescaping, or Nothing when the result element is
            ' absent.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; the result is delivered through RecuperaModeloXMLCompleted.
        ''' </summary>
        Public Overloads Sub RecuperaModeloXMLAsync(ByVal modelo As String)
            Me.RecuperaModeloXMLAsync(modelo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the cached delegate on first use, then queues the call keyed by userState.
        ''' </summary>
        Public Overloads Sub RecuperaModeloXMLAsync(ByVal modelo As String, ByVal userState As Object)
            If (Me.RecuperaModeloXMLOperationCompleted Is Nothing) Then
                Me.RecuperaModeloXMLOperationCompleted = AddressOf Me.OnRecuperaModeloXMLOperationCompleted
            End If
            ' Returns immediately; the base class later calls
            ' OnRecuperaModeloXMLOperationCompleted.
            Me.InvokeAsync("RecuperaModeloXML", New Object() {modelo}, Me.RecuperaModeloXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last of the five completion adapters; it wraps the outcome in
        ''' RecuperaModeloXMLCompletedEventArgs.
        ''' </summary>
        Private Sub OnRecuperaModeloXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecuperaModeloXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation flag and userState are passed on as received.
                RaiseEvent RecuperaModeloXMLCompleted(Me, New RecuperaModeloXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call registered under userState, and the completion
        ''' event reports it as cancelled, so Result throws. A call that has already finished is
        ''' unaffected. The body only forwards to the base method, so Consulta-typed and base-typed
        ''' callers get the same behaviour.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            ' With no address there is nothing to parse, and the method reports False without
            ' reaching the Uri constructor.
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' Requires an absolute URI. A relative or malformed string makes this constructor
            ' throw UriFormatException, which propagates to the constructor or Url setter that
            ' called here.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            ' Uri.Host excludes the port, so the comparison sees only the name. AndAlso skips the
            ' host test when the port is below 1024.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Root of every typed result from ConsultarSPC, ConsultarSPC_OBJ and ConsultarSPC_UsoInterno.
    ''' It only holds references, and each part stays Nothing when its element is missing from the
    ''' response. The serializer matches element names to property names, so renaming a property
    ''' silently stops that part from being filled. Serializable also allows the whole graph to be
    ''' saved with a runtime formatter.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Resposta
        
        ''' <summary>
        ''' Local result section, itself a tree of identification, credit, check, company and score
        ''' parts.
        ''' </summary>
        Private sPCLocalField As SPCLocal
        
        ''' <summary>
        ''' Section typed SPCNacional; left Nothing when the response has no such element.
        ''' </summary>
        Private sPCNacionalField As SPCNacional
        
        ''' <summary>
        ''' Array properties are filled from a wrapper element holding one child per item. If the
        ''' wrapper is absent the array stays Nothing, so test for Nothing before iterating or
        ''' reading Length.
        ''' </summary>
        Private retornoMensagensInformacoesCEPField() As RetornoMensagemInformacaoCEP
        
        ''' <summary>
        ''' The same Nothing rule applies; each item is a RetornoMensagemInformacaoCPFNOME made of
        ''' four strings and one Long.
        ''' </summary>
        Private retornoMensagensInformacaoCPFNOMEField() As RetornoMensagemInformacaoCPFNOME
        
        ''' <summary>
        ''' Free-text entries, each a RetornoMensagemMensagemDiversa with a single TextoMensagem
        ''' string.
        ''' </summary>
        Private retornoMensagensMensagensDiversasField() As RetornoMensagemMensagemDiversa
        
        ''' <summary>
        ''' Coded messages, each pairing an Integer CodigoMensagem with a DescricaoMensagem. Nothing
        ''' here interprets the codes; callers decide what a given code means.
        ''' </summary>
        Private mensagensField() As Mensagens
        
        Public Property SPCLocal() As SPCLocal
            Get
                Return Me.sPCLocalField
            End Get
            Set
                Me.sPCLocalField = value
            End Set
        End Property
        
        Public Property SPCNacional() As SPCNacional
            Get
                Return Me.sPCNacionalField
            End Get
            Set
                Me.sPCNacionalField = value
            End Set
        End Property
        
        Public Property RetornoMensagensInformacoesCEP() As RetornoMensagemInformacaoCEP()
            Get
                Return Me.retornoMensagensInformacoesCEPField
            End Get
            Set
                Me.retornoMensagensInformacoesCEPField = value
            End Set
        End Property
        
        Public Property RetornoMensagensInformacaoCPFNOME() As RetornoMensagemInformacaoCPFNOME()
            Get
                Return Me.retornoMensagensInformacaoCPFNOMEField
            End Get
            Set
                Me.retornoMensagensInformacaoCPFNOMEField = value
            End Set
        End Property
        
        Public Property RetornoMensagensMensagensDiversas() As RetornoMensagemMensagemDiversa()
            Get
                Return Me.retornoMensagensMensagensDiversasField
            End Get
            Set
                Me.retornoMensagensMensagensDiversasField = value
            End Set
        End Property
        
        Public Property Mensagens() As Mensagens()
            Get
                Return Me.mensagensField
            End Get
            Set
                Me.mensagensField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the local result into identification, cadastral entries, associate addresses, credit,
    ''' check and company sections, document-loss entries, score and SRF data. Each section is
    ''' filled independently from its own child element, so any subset can be present, and an absent
    ''' section leaves its property Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42")>  _
    Public Class SPCLocal
        
        ''' <summary>
        ''' Identification block for the person the query resolved to; Nothing when the response
        ''' omits it.
        ''' </summary>
        Private identificacaoPessoaField As IdentificacaoPessoa
        
        Private informacoesCadastraisField() As InformacaoCadastral
        
        ''' <summary>
        ''' Associate addresses as an array of EnderecoAssociado, each with its own Telefone object
        ''' and an Integer CEP.
        ''' </summary>
        Private enderecosAssociadosField() As EnderecoAssociado
        
        ''' <summary>
        ''' Credit section: a status, RegistroCredito entries, ObservacaoComplementar entries and
        ''' one PassagemSintetico block.
        ''' </summary>
        Private creditoField As CreditoSPCLocal
        
        ''' <summary>
        ''' Check section, the widest branch: status, RegistroCheque entries, Bacen entries, alerts,
        ''' a separate bank-return object, a PassagemSintetico and LoteChequePreDatado lots.
        ''' </summary>
        Private chequeField As ChequeSPCLocal
        
        ''' <summary>
        ''' Company section. It holds RegistroJuridico entries, which do not derive from Registro,
        ''' so code written for Registro cannot take them.
        ''' </summary>
        Private pessoaJuridicaField As PessoaJuridicaSPCLocal
        
        ''' <summary>
        ''' Array of PerdaDocumento; Nothing when the response has no such wrapper element.
        ''' </summary>
        Private perdasDocumentoField() As PerdaDocumento
        
        ''' <summary>
        ''' Single Score object, not an array; Nothing when absent.
        ''' </summary>
        Private scoreField As Score
        
        ''' <summary>
        ''' Single SRF object; Nothing when absent.
        ''' </summary>
        Private sRFField As SRF
        
        Public Property IdentificacaoPessoa() As IdentificacaoPessoa
            Get
                Return Me.identificacaoPessoaField
            End Get
            Set
                Me.identificacaoPessoaField = value
            End Set
        End Property
        
        Public Property InformacoesCadastrais() As InformacaoCadastral()
            Get
                Return Me.informacoesCadastraisField
            End Get
            Set
                Me.informacoesCadastraisField = value
            End Set
        End Property
        
        Public Property EnderecosAssociados() As EnderecoAssociado()
            Get
                Return Me.enderecosAssociadosField
            End Get
            Set
                Me.enderecosAssociadosField = value
            End Set
        End Property
        
        Public Property Credito() As CreditoSPCLocal
            Get
                Return Me.creditoField
            End Get
            Set
                Me.creditoField = value
            End Set
        End Property
        
        Public Property Cheque() As ChequeSPCLocal
            Get
                Return Me.chequeField
            End Get
            Set
                Me.chequeField = value
            End Set
        End Property
        
        Public Property PessoaJuridica() As PessoaJuridicaSPCLocal
            Get
                Return Me.pessoaJuridicaField
            End Get
            Set
                Me.pessoaJuridicaField = value
            End Set
        End Property
        
        Public Property PerdasDocumento() As PerdaDocumento()
            Get
                Return Me.perdasDocumentoField
            End Get
            Set
                Me.perdasDocumentoField = value
            End Set
        End Property
        
        Public Property Score() As Score
            Get
                Return Me.scoreField
            End Get
            Set
                Me.scoreField = value
            End Set
        End Property
        
        Public Property SRF() As SRF
            Get
                Return Me.sRFField
            End Get
            Set
                Me.sRFField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identity of the queried person. Dates here and throughout these classes are Strings, so the
    ''' client does no date parsing or validation. Comparing them as text orders them correctly only
    ''' if the service sends a sortable format, which this code does not enforce.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class IdentificacaoPessoa
        
        ''' <summary>
        ''' Typed as the TipoDocumento class, a CodigoNome subclass that carries Codigo and Nome as
        ''' XML attributes, unlike ParametrosConsulta.TipoDocumento, which is a plain Integer.
        ''' </summary>
        Private tipoDocumentoField As TipoDocumento
        
        ''' <summary>
        ''' A Long; a missing element leaves 0, which cannot be told apart from a real zero.
        ''' </summary>
        Private codigoPessoaField As Long
        
        Private nomePessoaField As String
        
        ''' <summary>
        ''' Birth date kept as text exactly as sent.
        ''' </summary>
        Private dataNascimentoPessoaField As String
        
        ''' <summary>
        ''' Serialized by member name. With no element the field keeps 0, which is Feminino. Any
        ''' text other than Feminino or Masculino makes deserialization of the whole response throw
        ''' InvalidOperationException.
        ''' </summary>
        Private sexoPessoaField As SexoPessoaEnum
        
        Private nomeMaeField As String
        
        ''' <summary>
        ''' A String here, while ParametrosConsulta.Documento is a Long, so this value can keep
        ''' leading zeros and punctuation that the request field cannot represent.
        ''' </summary>
        Private numeroDocumentoField As String
        
        Public Property TipoDocumento() As TipoDocumento
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property
        
        Public Property CodigoPessoa() As Long
            Get
                Return Me.codigoPessoaField
            End Get
            Set
                Me.codigoPessoaField = value
            End Set
        End Property
        
        Public Property NomePessoa() As String
            Get
                Return Me.nomePessoaField
            End Get
            Set
                Me.nomePessoaField = value
            End Set
        End Property
        
        Public Property DataNascimentoPessoa() As String
            Get
                Return Me.dataNascimentoPessoaField
            End Get
            Set
                Me.dataNascimentoPessoaField = value
            End Set
        End Property
        
        Public Property SexoPessoa() As SexoPessoaEnum
            Get
                Return Me.sexoPessoaField
            End Get
            Set
                Me.sexoPessoaField = value
            End Set
        End Property
        
        Public Property NomeMae() As String
            Get
                Return Me.nomeMaeField
            End Get
            Set
                Me.nomeMaeField = value
            End Set
        End Property
        
        Public Property NumeroDocumento() As String
            Get
                Return Me.numeroDocumentoField
            End Get
            Set
                Me.numeroDocumentoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds nothing to CodigoNome. It exists as its own XML type name, which is why CodigoNome's
    ''' XmlInclude list names it, letting the serializer write and accept it through a
    ''' CodigoNome-typed slot.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TipoDocumento
        Inherits CodigoNome
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CrediscoreServer)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Associado)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Filial)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Agencia)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Banco)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TipoDocumento)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Crediscore)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MotivoDevolucao))>  _
    Partial Public Class CodigoNome
        
        ''' <summary>
        ''' CodigoNome is the shared base of TipoDocumento, Associado, Filial and the other types in
        ''' its XmlInclude list; those attributes let a CodigoNome-typed slot carry any of them via
        ''' xsi:type. Codigo is written as an XML attribute rather than a child element, and reads
        ''' as 0 when the attribute is absent.
        ''' </summary>
        Private codigoField As Integer
        
        ''' <summary>
        ''' Nome is also an attribute; an absent attribute leaves it Nothing.
        ''' </summary>
        Private nomeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ParametrosConsulta
        
        ''' <summary>
        ''' Request object for ConsultarSPC_OBJ and ConsultarSPC_UsoInterno. Its nineteen fields
        ''' match the nineteen parameters of ConsultarSPC in name, type and order, so a caller can
        ''' move between the two forms field by field. Every member is a value type or a String with
        ''' no validation, so zeros or Nothing in required positions reach the service unchecked.
        ''' </summary>
        Private codigoLORMETOField As String
        
        ''' <summary>
        ''' Integer code; an unset field is sent as 0.
        ''' </summary>
        Private codigoAssociadoField As Integer
        
        ''' <summary>
        ''' Integer code; like CodigoAssociado, it cannot be omitted from the XML and defaults to 0.
        ''' </summary>
        Private codigoFilialField As Integer
        
        ''' <summary>
        ''' Held as plain text and serialized as element text inside the SOAP body, so how it
        ''' travels depends on the transport behind Url.
        ''' </summary>
        Private senhaField As String
        
        ''' <summary>
        ''' Sent as element text; a Nothing value is left out of the XML.
        ''' </summary>
        Private usuarioField As String
        
        ''' <summary>
        ''' Numeric selector passed through unchanged; its meaning is defined by the service.
        ''' </summary>
        Private ocorrenciaField As Integer
        
        ''' <summary>
        ''' Another Integer passed through unchanged, defaulting to 0.
        ''' </summary>
        Private operacaoField As Integer
        
        ''' <summary>
        ''' A Long, so leading zeros cannot be stored. Long.MaxValue is 9,223,372,036,854,775,807,
        ''' nineteen digits, so a fourteen-digit number fits; strip any formatting characters before
        ''' assigning.
        ''' </summary>
        Private documentoField As Long
        
        ''' <summary>
        ''' Integer code, unlike the CodigoNome-derived TipoDocumento class that comes back in
        ''' responses.
        ''' </summary>
        Private tipoDocumentoField As Integer
        
        ''' <summary>
        ''' Integer, so any leading zero is lost when the value is sent.
        ''' </summary>
        Private dDDField As Integer
        
        ''' <summary>
        ''' Integer.MaxValue is 2,147,483,647. A nine-digit number such as 987654321 fits, but a
        ''' larger value overflows when converted into this property, and a leading zero is lost.
        ''' </summary>
        Private telefoneField As Integer
        
        ''' <summary>
        ''' Integer code sent as is.
        ''' </summary>
        Private codigoBancoField As Integer
        
        ''' <summary>
        ''' Integer code; any leading zero is dropped.
        ''' </summary>
        Private codigoAgenciaField As Integer
        
        ''' <summary>
        ''' A String, so the account keeps leading zeros, check digits and separators exactly as
        ''' given.
        ''' </summary>
        Private contaCorrenteField As String
        
        ''' <summary>
        ''' Integer with no range check.
        ''' </summary>
        Private numeroChequeField As Integer
        
        ''' <summary>
        ''' Integer with no range check; 0 is sent when unset.
        ''' </summary>
        Private quantidadeChequesField As Integer
        
        ''' <summary>
        ''' The three Boolean flags default to False and are always written to the XML, because
        ''' value types here have no way to be omitted.
        ''' </summary>
        Private flagConsultaCreditoNacionalField As Boolean
        
        Private flagConsultaChequeNacionalField As Boolean
        
        Private flagConsultaBanrisulField As Boolean
        
        '''<remarks/>
        Public Property CodigoLORMETO() As String
            Get
                Return Me.codigoLORMETOField
            End Get
            Set
                Me.codigoLORMETOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodigoAssociado() As Integer
            Get
                Return Me.codigoAssociadoField
            End Get
            Set
                Me.codigoAssociadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodigoFilial() As Integer
            Get
                Return Me.codigoFilialField
            End Get
            Set
                Me.codigoFilialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Senha() As String
            Get
                Return Me.senhaField
            End Get
            Set
                Me.senhaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Ocorrencia() As Integer
            Get
                Return Me.ocorrenciaField
            End Get
            Set
                Me.ocorrenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Operacao() As Integer
            Get
                Return Me.operacaoField
            End Get
            Set
                Me.operacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Documento() As Long
            Get
                Return Me.documentoField
            End Get
            Set
                Me.documentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoDocumento() As Integer
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DDD() As Integer
            Get
                Return Me.dDDField
            End Get
            Set
                Me.dDDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Telefone() As Integer
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodigoBanco() As Integer
            Get
                Return Me.codigoBancoField
            End Get
            Set
                Me.codigoBancoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodigoAgencia() As Integer
            Get
                Return Me.codigoAgenciaField
            End Get
            Set
                Me.codigoAgenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContaCorrente() As String
            Get
                Return Me.contaCorrenteField
            End Get
            Set
                Me.contaCorrenteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroCheque() As Integer
            Get
                Return Me.numeroChequeField
            End Get
            Set
                Me.numeroChequeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QuantidadeCheques() As Integer
            Get
                Return Me.quantidadeChequesField
            End Get
            Set
                Me.quantidadeChequesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FlagConsultaCreditoNacional() As Boolean
            Get
                Return Me.flagConsultaCreditoNacionalField
            End Get
            Set
                Me.flagConsultaCreditoNacionalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FlagConsultaChequeNacional() As Boolean
            Get
                Return Me.flagConsultaChequeNacionalField
            End Get
            Set
                Me.flagConsultaChequeNacionalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FlagConsultaBanrisul() As Boolean
            Get
                Return Me.flagConsultaBanrisulField
            End Get
            Set
                Me.flagConsultaBanrisulField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Mensagens
        
        ''' <summary>
        ''' One coded message in the response; CodigoMensagem reads 0 when its element is absent.
        ''' </summary>
        Private codigoMensagemField As Integer
        
        Private descricaoMensagemField As String
        
        '''<remarks/>
        Public Property CodigoMensagem() As Integer
            Get
                Return Me.codigoMensagemField
            End Get
            Set
                Me.codigoMensagemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DescricaoMensagem() As String
            Get
                Return Me.descricaoMensagemField
            End Get
            Set
                Me.descricaoMensagemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RetornoMensagemMensagemDiversa
        
        ''' <summary>
        ''' Single free-text field; Nothing when the element is absent.
        ''' </summary>
        Private textoMensagemField As String
        
        '''<remarks/>
        Public Property TextoMensagem() As String
            Get
                Return Me.textoMensagemField
            End Get
            Set
                Me.textoMensagemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RetornoMensagemInformacaoCPFNOME
        
        ''' <summary>
        ''' Name text as returned by the service.
        ''' </summary>
        Private nomePessoaReceitaField As String
        
        ''' <summary>
        ''' Date kept as a String with no parsing.
        ''' </summary>
        Private dataNascimentoField As String
        
        Private nomeMaeField As String
        
        ''' <summary>
        ''' A Long, so a missing value reads as 0 and leading zeros are not kept.
        ''' </summary>
        Private tituloEleitorField As Long
        
        ''' <summary>
        ''' A String rather than a numeric type, so it holds whatever text the service sends.
        ''' </summary>
        Private nonoDigitoCPFEsperadoField As String
        
        '''<remarks/>
        Public Property NomePessoaReceita() As String
            Get
                Return Me.nomePessoaReceitaField
            End Get
            Set
                Me.nomePessoaReceitaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataNascimento() As String
            Get
                Return Me.dataNascimentoField
            End Get
            Set
                Me.dataNascimentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NomeMae() As String
            Get
                Return Me.nomeMaeField
            End Get
            Set
                Me.nomeMaeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TituloEleitor() As Long
            Get
                Return Me.tituloEleitorField
            End Get
            Set
                Me.tituloEleitorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NonoDigitoCPFEsperado() As String
            Get
                Return Me.nonoDigitoCPFEsperadoField
            End Get
            Set
                Me.nonoDigitoCPFEsperadoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RetornoMensagemInformacaoCEP
        
        ''' <summary>
        ''' A Long here, while JNInformacaoCadastralEnderecamento,
        ''' DadoRelacionadoTelefoneConsultadoChequeNacional and EnderecoAssociado declare CEP as
        ''' Integer. Option Strict Off lets a copy into those compile without an explicit
        ''' conversion, which throws OverflowException only above Integer.MaxValue. A leading 0 is
        ''' lost in both types.
        ''' </summary>
        Private codigoCEPField As Long
        
        Private ufField As String
        
        Private enderecoField As String
        
        Private complementoField As String
        
        Private bairroField As String
        
        Private cidadeField As String
        
        Private tipoEnderecoField As String
        
        ''' <summary>
        ''' Reads Sim when absent, because Sim is the first member of SimNaoEnum.
        ''' </summary>
        Private flagCEPGeralField As SimNaoEnum
        
        '''<remarks/>
        Public Property CodigoCEP() As Long
            Get
                Return Me.codigoCEPField
            End Get
            Set
                Me.codigoCEPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UF() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cidade() As String
            Get
                Return Me.cidadeField
            End Get
            Set
                Me.cidadeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoEndereco() As String
            Get
                Return Me.tipoEnderecoField
            End Get
            Set
                Me.tipoEnderecoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FlagCEPGeral() As SimNaoEnum
            Get
                Return Me.flagCEPGeralField
            End Get
            Set
                Me.flagCEPGeralField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TraillerConsultaSPCNacional
        
        ''' <summary>
        ''' Integer counters plus an error code and message. A CodigoErro of 0 is also what an
        ''' absent element produces, so a zero alone does not show that the element was sent.
        ''' </summary>
        Private totalRegistrosField As Integer
        
        Private totalPassagensField As Integer
        
        Private codigoErroField As Integer
        
        ''' <summary>
        ''' Text accompanying CodigoErro; Nothing when absent.
        ''' </summary>
        Private mensagemErroField As String
        
        '''<remarks/>
        Public Property TotalRegistros() As Integer
            Get
                Return Me.totalRegistrosField
            End Get
            Set
                Me.totalRegistrosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalPassagens() As Integer
            Get
                Return Me.totalPassagensField
            End Get
            Set
                Me.totalPassagensField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodigoErro() As Integer
            Get
                Return Me.codigoErroField
            End Get
            Set
                Me.codigoErroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MensagemErro() As String
            Get
                Return Me.mensagemErroField
            End Get
            Set
                Me.mensagemErroField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ProtestoPessoaFisicaTituloVencidoNaoPago
        
        ''' <summary>
        ''' QuantidadeTitulos and Valor are separate fields; nothing in this class ties the amount
        ''' to the count.
        ''' </summary>
        Private quantidadeTitulosField As Integer
        
        Private dataField As String
        
        Private razaoSocialField As String
        
        ''' <summary>
        ''' TipoMoedaEnum has the single member Real, so any other currency text makes
        ''' deserialization throw, and an absent Moeda still reads as Real.
        ''' </summary>
        Private moedaField As TipoMoedaEnum
        
        ''' <summary>
        ''' Decimal keeps monetary amounts exact; 0.1 + 0.2 gives 0.3 without the binary rounding a
        ''' Double would show.
        ''' </summary>
        Private valorField As Decimal
        
        Private contratoField As String
        
        '''<remarks/>
        Public Property QuantidadeTitulos() As Integer
            Get
                Return Me.quantidadeTitulosField
            End Get
            Set
                Me.quantidadeTitulosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Data() As String
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RazaoSocial() As String
            Get
                Return Me.razaoSocialField
            End Get
            Set
                Me.razaoSocialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Moeda() As TipoMoedaEnum
            Get
                Return Me.moedaField
            End Get
            Set
                Me.moedaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valor() As Decimal
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Contrato() As String
            Get
                Return Me.contratoField
            End Get
            Set
                Me.contratoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ProtestoPessoaFisicaInformacaoPessoaFisica
        
        ''' <summary>
        ''' A Long, so leading zeros are not stored; pad when displaying.
        ''' </summary>
        Private cPFConsultadoField As Long
        
        ''' <summary>
        ''' Date and time kept as one String with no parsing.
        ''' </summary>
        Private dataHoraConsultaField As String
        
        '''<remarks/>
        Public Property CPFConsultado() As Long
            Get
                Return Me.cPFConsultadoField
            End Get
            Set
                Me.cPFConsultadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataHoraConsulta() As String
            Get
                Return Me.dataHoraConsultaField
            End Get
            Set
                Me.dataHoraConsultaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PessoaFisicaSPCNacional
        
        ''' <summary>
        ''' Status values are matched by exact member name: Consta, ConstaTemMaisRegistros,
        ''' Indisponivel or NadaConsta. Consta is the first member, so a response without a Status
        ''' element reads as Consta rather than NadaConsta. Check the arrays too before concluding
        ''' that entries exist.
        ''' </summary>
        Private statusField As StatusConsultaEnum
        
        ''' <summary>
        ''' Array of ProtestoPessoaFisicaInformacaoPessoaFisica; it may be Nothing or empty, so
        ''' check before indexing 0.
        ''' </summary>
        Private dadosPessoaField() As ProtestoPessoaFisicaInformacaoPessoaFisica
        
        ''' <summary>
        ''' Uses the same type as PessoaJuridicaSPCNacional.Participacoes, so one display routine
        ''' can serve both.
        ''' </summary>
        Private participacoesField() As JNProtestoPessoaFisicaInformacaoParticipacaoOutraEmpresa
        
        ''' <summary>
        ''' Same summary type as PessoaJuridicaSPCNacional.ResumoProtestos.
        ''' </summary>
        Private resumoProtestosField() As JNProtestoPessoaFisicaInformacaoProtesto
        
        ''' <summary>
        ''' Typed JNInformacaoAcaoJuridicaUltimoTituloProtestadoOutros, the same class
        ''' PessoaJuridicaSPCNacional exposes under the name Registros.
        ''' </summary>
        Private protestosField() As JNInformacaoAcaoJuridicaUltimoTituloProtestadoOutros
        
        ''' <summary>
        ''' Shares its element type with PessoaJuridicaSPCNacional.ChequesSemFundos.
        ''' </summary>
        Private chequesSemFundosField() As JNProtestoPessoaFisicaInformacaoChequeSemFundos
        
        ''' <summary>
        ''' Present only in the person section; PessoaJuridicaSPCNacional has no counterpart.
        ''' </summary>
        Private titulosVencidosField() As ProtestoPessoaFisicaTituloVencidoNaoPago
        
        '''<remarks/>
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DadosPessoa() As ProtestoPessoaFisicaInformacaoPessoaFisica()
            Get
                Return Me.dadosPessoaField
            End Get
            Set
                Me.dadosPessoaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Participacoes() As JNProtestoPessoaFisicaInformacaoParticipacaoOutraEmpresa()
            Get
                Return Me.participacoesField
            End Get
            Set
                Me.participacoesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ResumoProtestos() As JNProtestoPessoaFisicaInformacaoProtesto()
            Get
                Return Me.resumoProtestosField
            End Get
            Set
                Me.resumoProtestosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Protestos() As JNInformacaoAcaoJuridicaUltimoTituloProtestadoOutros()
            Get
                Return Me.protestosField
            End Get
            Set
                Me.protestosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChequesSemFundos() As JNProtestoPessoaFisicaInformacaoChequeSemFundos()
            Get
                Return Me.chequesSemFundosField
            End Get
            Set
                Me.chequesSemFundosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TitulosVencidos() As ProtestoPessoaFisicaTituloVencidoNaoPago()
            Get
                Return Me.titulosVencidosField
            End Get
            Set
                Me.titulosVencidosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class JNProtestoPessoaFisicaInformacaoParticipacaoOutraEmpresa
        
        ''' <summary>
        ''' Stored as a Long, so leading zeros are dropped.
        ''' </summary>
        Private cNPJField As Long
        
        Private razaoSocialField As String
        
        ''' <summary>
        ''' TipoRelacionamentoEnum has only Socio, so the default and the only accepted text are
        ''' both Socio; any other text makes deserialization fail.
        ''' </summary>
        Private tipoRelacionamentoField As TipoRelacionamentoEnum
        
        ''' <summary>
        ''' A Decimal stored exactly as received, with no range check.
        ''' </summary>
        Private participacaoField As Decimal
        
        Private cargoField As String
        
        ''' <summary>
        ''' Entry and exit dates are independent Strings; DataSaida can be Nothing.
        ''' </summary>
        Private dataEntradaField As String
        
        Private dataSaidaField As String
        
        ''' <summary>
        ''' Kept alongside RazaoSocial as a separate String; neither is derived from the other.
        ''' </summary>
        Private nomeField As String
        
        '''<remarks/>
        Public Property CNPJ() As Long
            Get
                Return Me.cNPJField
            End Get
            Set
                Me.cNPJField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RazaoSocial() As String
            Get
                Return Me.razaoSocialField
            End Get
            Set
                Me.razaoSocialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoRelacionamento() As TipoRelacionamentoEnum
            Get
                Return Me.tipoRelacionamentoField
            End Get
            Set
                Me.tipoRelacionamentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Participacao() As Decimal
            Get
                Return Me.participacaoField
            End Get
            Set
                Me.participacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataEntrada() As String
            Get
                Return Me.dataEntradaField
            End Get
            Set
                Me.dataEntradaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataSaida() As String
            Get
                Return Me.dataSaidaField
            End Get
            Set
                Me.dataSaidaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class JNProtestoPessoaFisicaInformacaoProtesto
        
        ''' <summary>
        ''' Counts, totals, and first and largest values are independent fields. Nothing here
        ''' recomputes ValorProtestosAcumulados from the other values.
        ''' </summary>
        Private quantidadeProtestosAcumuladosField As Integer
        
        ''' <summary>
        ''' Same single-member TipoMoedaEnum: absent reads Real, and any other text makes
        ''' deserialization fail.
        ''' </summary>
        Private moedaProtestosField As TipoMoedaEnum
        
        Private valorProtestosAcumuladosField As Decimal
        
        Private dataPrimeiroProtestoField As String
        
        ''' <summary>
        ''' Decimal, exact for currency amounts.
        ''' </summary>
        Private valorPrimeiroProtestoField As Decimal
        
        Private dataMaiorProtestoField As String
        
        ''' <summary>
        ''' Independent of ValorPrimeiroProtesto; no ordering between the two is checked.
        ''' </summary>
        Private valorMaiorProtestoField As Decimal
        
        '''<remarks/>
        Public Property QuantidadeProtestosAcumulados() As Integer
            Get
                Return Me.quantidadeProtestosAcumuladosField
            End Get
            Set
                Me.quantidadeProtestosAcumuladosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MoedaProtestos() As TipoMoedaEnum
            Get
                Return Me.moedaProtestosField
            End Get
            Set
                Me.moedaProtestosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValorProtestosAcumulados() As Decimal
            Get
                Return Me.valorProtestosAcumuladosField
            End Get
            Set
                Me.valorProtestosAcumuladosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataPrimeiroProtesto() As String
            Get
                Return Me.dataPrimeiroProtestoField
            End Get
            Set
                Me.dataPrimeiroProtestoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValorPrimeiroProtesto() As Decimal
            Get
                Return Me.valorPrimeiroProtestoField
            End Get
            Set
                Me.valorPrimeiroProtestoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataMaiorProtesto() As String
            Get
                Return Me.dataMaiorProtestoField
            End Get
            Set
                Me.dataMaiorProtestoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValorMaiorProtesto() As Decimal
            Get
                Return Me.valorMaiorProtestoField
            End Get
            Set
                Me.valorMaiorProtestoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class JNInformacaoAcaoJuridicaUltimoTituloProtestadoOutros
        
        ''' <summary>
        ''' TipoInformacaoJuridicaEnum has only Protesto, so an absent TipoInformacao reads Protesto
        ''' and any other name in the XML makes deserialization fail.
        ''' </summary>
        Private tipoInformacaoField As TipoInformacaoJuridicaEnum
        
        Private quantidadeField As Integer
        
        Private dataField As String
        
        Private cidadeField As String
        
        ''' <summary>
        ''' Integer code kept next to the textual Cidade and UF; the two are not cross-checked.
        ''' </summary>
        Private codigoCidadeReceitaFederalField As Integer
        
        Private ufField As String
        
        ''' <summary>
        ''' Integer; 0 when absent.
        ''' </summary>
        Private varaField As Integer
        
        Private moedaField As TipoMoedaEnum
        
        Private valorField As Decimal
        
        ''' <summary>
        ''' Integer; a missing element cannot be told apart from 0.
        ''' </summary>
        Private numeroCartorioField As Integer
        
        Private nomeField As String
        
        '''<remarks/>
        Public Property TipoInformacao() As TipoInformacaoJuridicaEnum
            Get
                Return Me.tipoInformacaoField
            End Get
            Set
                Me.tipoInformacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Data() As String
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cidade() As String
            Get
                Return Me.cidadeField
            End Get
            Set
                Me.cidadeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodigoCidadeReceitaFederal() As Integer
            Get
                Return Me.codigoCidadeReceitaFederalField
            End Get
            Set
                Me.codigoCidadeReceitaFederalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UF() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Vara() As Integer
            Get
                Return Me.varaField
            End Get
            Set
                Me.varaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Moeda() As TipoMoedaEnum
            Get
                Return Me.moedaField
            End Get
            Set
                Me.moedaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valor() As Decimal
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroCartorio() As Integer
            Get
                Return Me.numeroCartorioField
            End Get
            Set
                Me.numeroCartorioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class JNProtestoPessoaFisicaInformacaoChequeSemFundos
        
        ''' <summary>
        ''' Dates here are Strings kept as sent.
        ''' </summary>
        Private dataUltimaAtualizacaoField As String
        
        Private quantidadeField As Integer
        
        Private dataUltimoChequeSemFundosField As String
        
        ''' <summary>
        ''' A String, while the agency beside it is an Integer, so a bank value keeps leading zeros
        ''' but the agency loses them.
        ''' </summary>
        Private bancoUltimoChequeSemFundosField As String
        
        Private agenciaUltimoChequeSemFundosField As Integer
        
        Private nomeUltimoChequeSemFundosField As String
        
        '''<remarks/>
        Public Property DataUltimaAtualizacao() As String
            Get
                Return Me.dataUltimaAtualizacaoField
            End Get
            Set
                Me.dataUltimaAtualizacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataUltimoChequeSemFundos() As String
            Get
                Return Me.dataUltimoChequeSemFundosField
            End Get
            Set
                Me.dataUltimoChequeSemFundosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BancoUltimoChequeSemFundos() As String
            Get
                Return Me.bancoUltimoChequeSemFundosField
            End Get
            Set
                Me.bancoUltimoChequeSemFundosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AgenciaUltimoChequeSemFundos() As Integer
            Get
                Return Me.agenciaUltimoChequeSemFundosField
            End Get
            Set
                Me.agenciaUltimoChequeSemFundosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NomeUltimoChequeSemFundos() As String
            Get
                Return Me.nomeUltimoChequeSemFundosField
            End Get
            Set
                Me.nomeUltimoChequeSemFundosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class JNInformacaoSocioAdministrador
        
        ''' <summary>
        ''' Plain Integer type code. CPFSocioAdministrador and CNPJSocioAdministrador both exist,
        ''' and the class does not enforce which one is filled, so the unused one reads 0.
        ''' </summary>
        Private tipoSocioAdministradorField As Integer
        
        Private cPFSocioAdministradorField As Long
        
        Private cNPJSocioAdministradorField As Long
        
        Private razaoSocialNomeField As String
        
        ''' <summary>
        ''' Same single-member enum as in the participation class: Socio or a deserialization
        ''' failure.
        ''' </summary>
        Private tipoRelacionamentoField As TipoRelacionamentoEnum
        
        Private participacaoField As Decimal
        
        Private cargoField As String
        
        Private dataEntradaField As String
        
        Private dataSaidaField As String
        
        '''<remarks/>
        Public Property TipoSocioAdministrador() As Integer
            Get
                Return Me.tipoSocioAdministradorField
            End Get
            Set
                Me.tipoSocioAdministradorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CPFSocioAdministrador() As Long
            Get
                Return Me.cPFSocioAdministradorField
            End Get
            Set
                Me.cPFSocioAdministradorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CNPJSocioAdministrador() As Long
            Get
                Return Me.cNPJSocioAdministradorField
            End Get
            Set
                Me.cNPJSocioAdministradorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RazaoSocialNome() As String
            Get
                Return Me.razaoSocialNomeField
            End Get
            Set
                Me.razaoSocialNomeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoRelacionamento() As TipoRelacionamentoEnum
            Get
                Return Me.tipoRelacionamentoField
            End Get
            Set
                Me.tipoRelacionamentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Participacao() As Decimal
            Get
                Return Me.participacaoField
            End Get
            Set
                Me.participacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataEntrada() As String
            Get
                Return Me.dataEntradaField
            End Get
            Set
                Me.dataEntradaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataSaida() As String
            Get
                Return Me.dataSaidaField
            End Get
            Set
                Me.dataSaidaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class JNInformacaoCadastralEnderecamento
        
        ''' <summary>
        ''' NumeroCNPJConsultado is a Long; leading zeros are dropped.
        ''' </summary>
        Private numeroCNPJConsultadoField As Long
        
        Private dataConsultaField As String
        
        Private razaoSocialField As String
        
        Private dataFundacaoEmpresaField As String
        
        Private tipoEnderecoField As String
        
        Private enderecoField As String
        
        ''' <summary>
        ''' Integer, so a street number containing letters cannot be represented, and a missing
        ''' number reads as 0.
        ''' </summary>
        Private numeroField As Integer
        
        Private complementoField As String
        
        Private cEPField As Integer
        
        Private cidadeField As String
        
        Private codigoCidadeReceitaFederalField As Integer
        
        Private ufField As String
        
        '''<remarks/>
        Public Property NumeroCNPJConsultado() As Long
            Get
                Return Me.numeroCNPJConsultadoField
            End Get
            Set
                Me.numeroCNPJConsultadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataConsulta() As String
            Get
                Return Me.dataConsultaField
            End Get
            Set
                Me.dataConsultaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RazaoSocial() As String
            Get
                Return Me.razaoSocialField
            End Get
            Set
                Me.razaoSocialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataFundacaoEmpresa() As String
            Get
                Return Me.dataFundacaoEmpresaField
            End Get
            Set
                Me.dataFundacaoEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoEndereco() As String
            Get
                Return Me.tipoEnderecoField
            End Get
            Set
                Me.tipoEnderecoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Numero() As Integer
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CEP() As Integer
            Get
                Return Me.cEPField
            End Get
            Set
                Me.cEPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cidade() As String
            Get
                Return Me.cidadeField
            End Get
            Set
                Me.cidadeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodigoCidadeReceitaFederal() As Integer
            Get
                Return Me.codigoCidadeReceitaFederalField
            End Get
            Set
                Me.codigoCidadeReceitaFederalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UF() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PessoaJuridicaSPCNacional
        
        ''' <summary>
        ''' Company counterpart of PessoaFisicaSPCNacional. It shares the participation,
        ''' protest-summary, protest-entry and ChequeSemFundos types, replaces person data with
        ''' Enderecos and Socios, and names its protest entries Registros instead of Protestos.
        ''' Status has the same Consta default when absent.
        ''' </summary>
        Private statusField As StatusConsultaEnum
        
        Private enderecosField() As JNInformacaoCadastralEnderecamento
        
        Private sociosField() As JNInformacaoSocioAdministrador
        
        Private participacoesField() As JNProtestoPessoaFisicaInformacaoParticipacaoOutraEmpresa
        
        Private resumoProtestosField() As JNProtestoPessoaFisicaInformacaoProtesto
        
        Private registrosField() As JNInformacaoAcaoJuridicaUltimoTituloProtestadoOutros
        
        Private chequesSemFundosField() As JNProtestoPessoaFisicaInformacaoChequeSemFundos
        
        '''<remarks/>
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Enderecos() As JNInformacaoCadastralEnderecamento()
            Get
                Return Me.enderecosField
            End Get
            Set
                Me.enderecosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Socios() As JNInformacaoSocioAdministrador()
            Get
                Return Me.sociosField
            End Get
            Set
                Me.sociosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Participacoes() As JNProtestoPessoaFisicaInformacaoParticipacaoOutraEmpresa()
            Get
                Return Me.participacoesField
            End Get
            Set
                Me.participacoesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ResumoProtestos() As JNProtestoPessoaFisicaInformacaoProtesto()
            Get
                Return Me.resumoProtestosField
            End Get
            Set
                Me.resumoProtestosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Registros() As JNInformacaoAcaoJuridicaUltimoTituloProtestadoOutros()
            Get
                Return Me.registrosField
            End Get
            Set
                Me.registrosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChequesSemFundos() As JNProtestoPessoaFisicaInformacaoChequeSemFundos()
            Get
                Return Me.chequesSemFundosField
            End Get
            Set
                Me.chequesSemFundosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DadoRelacionadoTelefoneConsultadoChequeNacional
        
        ''' <summary>
        ''' Telefone is an object here, not the Integer pair used in ParametrosConsulta.
        ''' </summary>
        Private telefoneField As Telefone
        
        ''' <summary>
        ''' One Long holds either kind of number. TipoCpfCnpj says which, and it reads CPF when
        ''' absent because CPF is the first member of CPFCNPJEnum.
        ''' </summary>
        Private cPFCNPJPessoaField As Long
        
        Private tipoCpfCnpjField As CPFCNPJEnum
        
        Private nomeField As String
        
        Private cEPField As Integer
        
        Private enderecoField As String
        
        Private bairroField As String
        
        Private cidadeField As String
        
        ''' <summary>
        ''' State kept as free text.
        ''' </summary>
        Private estadoField As String
        
        '''<remarks/>
        Public Property Telefone() As Telefone
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CPFCNPJPessoa() As Long
            Get
                Return Me.cPFCNPJPessoaField
            End Get
            Set
                Me.cPFCNPJPessoaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoCpfCnpj() As CPFCNPJEnum
            Get
                Return Me.tipoCpfCnpjField
            End Get
            Set
                Me.tipoCpfCnpjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CEP() As Integer
            Get
                Return Me.cEPField
            End Get
            Set
                Me.cEPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cidade() As String
            Get
                Return Me.cidadeField
            End Get
            Set
                Me.cidadeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' Entry in the company section. It shares ten of Registro's fourteen fields and adds
    ''' TipoDocumento, DataCompra, DataVencimento and PossuiProtesto. It does not inherit Registro,
    ''' so it cannot go where a Registro is expected, and changes to Registro do not reach it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RegistroJuridico
        
        ''' <summary>
        ''' Typed SPCAssociadoFilial, which nests three objects, whereas QualificacaoAssociado keeps
        ''' related values as flat attributes.
        ''' </summary>
        Private associadoField As SPCAssociadoFilial
        
        Private qualificacaoField As QualificacaoAssociado
        
        Private tipoDocumentoField As TipoDocumento
        
        Private numeroDocumentoField As String
        
        Private dataCadastroField As String
        
        Private dataInclusaoField As String
        
        Private dataCompraField As String
        
        Private dataVencimentoField As String
        
        Private dataCancelamentoProvisorioField As String
        
        ''' <summary>
        ''' Decimal, so the amount is exact.
        ''' </summary>
        Private valorDividaField As Decimal
        
        Private observacaoField As String
        
        ''' <summary>
        ''' Reads Sim when absent, since Sim is the first member of SimNaoEnum.
        ''' </summary>
        Private possuiProtestoField As SimNaoEnum
        
        Private dataNotificacaoField As String
        
        Private dataLiberacaoConsultaField As String
        
        Public Property Associado() As SPCAssociadoFilial
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
            End Set
        End Property
        
        Public Property Qualificacao() As QualificacaoAssociado
            Get
                Return Me.qualificacaoField
            End Get
            Set
                Me.qualificacaoField = value
            End Set
        End Property
        
        Public Property TipoDocumento() As TipoDocumento
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property
        
        Public Property NumeroDocumento() As String
            Get
                Return Me.numeroDocumentoField
            End Get
            Set
                Me.numeroDocumentoField = value
            End Set
        End Property
        
        Public Property DataCadastro() As String
            Get
                Return Me.dataCadastroField
            End Get
            Set
                Me.dataCadastroField = value
            End Set
        End Property
        
        Public Property DataInclusao() As String
            Get
                Return Me.dataInclusaoField
            End Get
            Set
                Me.dataInclusaoField = value
            End Set
        End Property
        
        Public Property DataCompra() As String
            Get
                Return Me.dataCompraField
            End Get
            Set
                Me.dataCompraField = value
            End Set
        End Property
        
        Public Property DataVencimento() As String
            Get
                Return Me.dataVencimentoField
            End Get
            Set
                Me.dataVencimentoField = value
            End Set
        End Property
        
        Public Property DataCancelamentoProvisorio() As String
            Get
                Return Me.dataCancelamentoProvisorioField
            End Get
            Set
                Me.dataCancelamentoProvisorioField = value
            End Set
        End Property
        
        Public Property ValorDivida() As Decimal
            Get
                Return Me.valorDividaField
            End Get
            Set
                Me.valorDividaField = value
            End Set
        End Property
        
        Public Property Observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
            End Set
        End Property
        
        Public Property PossuiProtesto() As SimNaoEnum
            Get
                Return Me.possuiProtestoField
            End Get
            Set
                Me.possuiProtestoField = value
            End Set
        End Property
        
        Public Property DataNotificacao() As String
            Get
                Return Me.dataNotificacaoField
            End Get
            Set
                Me.dataNotificacaoField = value
            End Set
        End Property
        
        Public Property DataLiberacaoConsulta() As String
            Get
                Return Me.dataLiberacaoConsultaField
            End Get
            Set
                Me.dataLiberacaoConsultaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies the associate behind an entry through three nested objects. Each can be Nothing
    ''' independently, so test each one before reading its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SPCAssociadoFilial
        
        Private sPCField As SPC
        
        ''' <summary>
        ''' Associado derives from CodigoNome, so its code and name arrive as attributes of its
        ''' element.
        ''' </summary>
        Private associadoField As Associado
        
        ''' <summary>
        ''' Filial also derives from CodigoNome, with the same attribute layout.
        ''' </summary>
        Private filialField As Filial
        
        Public Property SPC() As SPC
            Get
                Return Me.sPCField
            End Get
            Set
                Me.sPCField = value
            End Set
        End Property
        
        Public Property Associado() As Associado
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
            End Set
        End Property
        
        Public Property Filial() As Filial
            Get
                Return Me.filialField
            End Get
            Set
                Me.filialField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds nothing to CodigoNome; it gives the element its own type name, which CodigoNome's
    ''' XmlInclude list names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Associado
        Inherits CodigoNome
    End Class
    
    ''' <summary>
    ''' Same pattern as Associado: an empty subclass of CodigoNome kept as a separate XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Filial
        Inherits CodigoNome
    End Class
    
    ''' <summary>
    ''' Every property carries XmlAttribute, so the object is one element with six attributes and no
    ''' children. Boolean attributes follow XML Schema rules and accept true, false, 1 and 0; any
    ''' other text makes deserialization fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QualificacaoAssociado
        
        ''' <summary>
        ''' A String here, whereas SPCAssociadoFilial.SPC is an object.
        ''' </summary>
        Private sPCField As String
        
        Private associadoField As Integer
        
        Private filialField As Integer
        
        ''' <summary>
        ''' The three flags are independent of the three values; nothing here links a flag to
        ''' whether its value is present.
        ''' </summary>
        Private flagSPCField As Boolean
        
        Private flagAssociadoField As Boolean
        
        Private flagFilialField As Boolean
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SPC() As String
            Get
                Return Me.sPCField
            End Get
            Set
                Me.sPCField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Associado() As Integer
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Filial() As Integer
            Get
                Return Me.filialField
            End Get
            Set
                Me.filialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property FlagSPC() As Boolean
            Get
                Return Me.flagSPCField
            End Get
            Set
                Me.flagSPCField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property FlagAssociado() As Boolean
            Get
                Return Me.flagAssociadoField
            End Get
            Set
                Me.flagAssociadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property FlagFilial() As Boolean
            Get
                Return Me.flagFilialField
            End Get
            Set
                Me.flagFilialField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Local company section: a status, RegistroJuridico entries and one PassagemSintetico block,
    ''' following the same Nothing and Consta-default rules as the other sections.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PessoaJuridicaSPCLocal
        
        Private statusField As StatusConsultaEnum
        
        Private registrosField() As RegistroJuridico
        
        Private passagensField As PassagemSintetico
        
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Registros() As RegistroJuridico()
            Get
                Return Me.registrosField
            End Get
            Set
                Me.registrosField = value
            End Set
        End Property
        
        Public Property Passagens() As PassagemSintetico
            Get
                Return Me.passagensField
            End Get
            Set
                Me.passagensField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Summary block reused by the credit, check and company sections. QuantidadePassagens is a
    ''' stored total, not recomputed from Registros.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PassagemSintetico
        
        ''' <summary>
        ''' TipoPassagemEnum has only Consulta, so TipoPassagem reads Consulta whenever the response
        ''' deserializes at all.
        ''' </summary>
        Private tipoPassagemField As TipoPassagemEnum
        
        Private dataInicialConsultaField As String
        
        Private quantidadePassagensField As Integer
        
        ''' <summary>
        ''' Integer passed through as received; 0 when absent.
        ''' </summary>
        Private periodoAvaliadoField As Integer
        
        ''' <summary>
        ''' Detailed entries come from a separate element, so this may be Nothing even when
        ''' QuantidadePassagens is positive.
        ''' </summary>
        Private registrosField() As PassagemAnalitico
        
        Public Property TipoPassagem() As TipoPassagemEnum
            Get
                Return Me.tipoPassagemField
            End Get
            Set
                Me.tipoPassagemField = value
            End Set
        End Property
        
        Public Property DataInicialConsulta() As String
            Get
                Return Me.dataInicialConsultaField
            End Get
            Set
                Me.dataInicialConsultaField = value
            End Set
        End Property
        
        Public Property QuantidadePassagens() As Integer
            Get
                Return Me.quantidadePassagensField
            End Get
            Set
                Me.quantidadePassagensField = value
            End Set
        End Property
        
        Public Property PeriodoAvaliado() As Integer
            Get
                Return Me.periodoAvaliadoField
            End Get
            Set
                Me.periodoAvaliadoField = value
            End Set
        End Property
        
        Public Property Registros() As PassagemAnalitico()
            Get
                Return Me.registrosField
            End Get
            Set
                Me.registrosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Detailed entry with its own SPCAssociadoFilial, Telefone and QualificacaoAssociado, plus the
    ''' code, name and UF of the base consulted, all as Strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PassagemAnalitico
        
        Private associadoField As SPCAssociadoFilial
        
        Private telefoneField As Telefone
        
        Private qualificacaoField As QualificacaoAssociado
        
        Private tipoPassagemField As TipoPassagemEnum
        
        Private dataConsultaField As String
        
        Private codigoLORMETOBaseConsultadaField As String
        
        Private nomeLORMETOBaseConsultadaField As String
        
        Private uFBaseConsultadaField As String
        
        ''' <summary>
        ''' Per-entry count, separate from the summary total.
        ''' </summary>
        Private quantidadePassagensField As Integer
        
        ''' <summary>
        ''' Reads Sintetico when absent, because Sintetico is the first member of ModoPassagemEnum.
        ''' </summary>
        Private flagModoPassagemField As ModoPassagemEnum
        
        Public Property Associado() As SPCAssociadoFilial
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
            End Set
        End Property
        
        Public Property Telefone() As Telefone
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
            End Set
        End Property
        
        Public Property Qualificacao() As QualificacaoAssociado
            Get
                Return Me.qualificacaoField
            End Get
            Set
                Me.qualificacaoField = value
            End Set
        End Property
        
        Public Property TipoPassagem() As TipoPassagemEnum
            Get
                Return Me.tipoPassagemField
            End Get
            Set
                Me.tipoPassagemField = value
            End Set
        End Property
        
        Public Property DataConsulta() As String
            Get
                Return Me.dataConsultaField
            End Get
            Set
                Me.dataConsultaField = value
            End Set
        End Property
        
        Public Property CodigoLORMETOBaseConsultada() As String
            Get
                Return Me.codigoLORMETOBaseConsultadaField
            End Get
            Set
                Me.codigoLORMETOBaseConsultadaField = value
            End Set
        End Property
        
        Public Property NomeLORMETOBaseConsultada() As String
            Get
                Return Me.nomeLORMETOBaseConsultadaField
            End Get
            Set
                Me.nomeLORMETOBaseConsultadaField = value
            End Set
        End Property
        
        Public Property UFBaseConsultada() As String
            Get
                Return Me.uFBaseConsultadaField
            End Get
            Set
                Me.uFBaseConsultadaField = value
            End Set
        End Property
        
        Public Property QuantidadePassagens() As Integer
            Get
                Return Me.quantidadePassagensField
            End Get
            Set
                Me.quantidadePassagensField = value
            End Set
        End Property
        
        Public Property FlagModoPassagem() As ModoPassagemEnum
            Get
                Return Me.flagModoPassagemField
            End Get
            Set
                Me.flagModoPassagemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One check in a lot. NumeroLote repeats the owning lot's number as a plain Integer rather
    ''' than a reference, so the two values are not kept in step by this code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ChequePreDatado
        
        Private numeroLoteField As Integer
        
        Private numeroChequeField As Integer
        
        Private dataCadastroField As String
        
        Private dataDepositoField As String
        
        ''' <summary>
        ''' Decimal, exact for currency.
        ''' </summary>
        Private valorChequeField As Decimal
        
        Public Property NumeroLote() As Integer
            Get
                Return Me.numeroLoteField
            End Get
            Set
                Me.numeroLoteField = value
            End Set
        End Property
        
        Public Property NumeroCheque() As Integer
            Get
                Return Me.numeroChequeField
            End Get
            Set
                Me.numeroChequeField = value
            End Set
        End Property
        
        Public Property DataCadastro() As String
            Get
                Return Me.dataCadastroField
            End Get
            Set
                Me.dataCadastroField = value
            End Set
        End Property
        
        Public Property DataDeposito() As String
            Get
                Return Me.dataDepositoField
            End Get
            Set
                Me.dataDepositoField = value
            End Set
        End Property
        
        Public Property ValorCheque() As Decimal
            Get
                Return Me.valorChequeField
            End Get
            Set
                Me.valorChequeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ChequeInicial and ChequeFinal are stored apart from the ChequesPreDatados list, and no code
    ''' here checks that each NumeroCheque falls between them. Example: ChequeInicial 100,
    ''' ChequeFinal 105 and an entry numbered 200 are all accepted as received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoteChequePreDatado
        
        Private bancoField As Banco
        
        Private agenciaField As Agencia
        
        Private associadoField As SPCAssociadoFilial
        
        Private qualificacaoField As QualificacaoAssociado
        
        Private numeroLoteField As Integer
        
        Private dataOperacaoField As String
        
        Private contaCorrenteField As String
        
        ''' <summary>
        ''' Integer; 0 when absent.
        ''' </summary>
        Private contaDesdeField As Integer
        
        Private chequeInicialField As Integer
        
        Private chequeFinalField As Integer
        
        Private chequesPreDatadosField() As ChequePreDatado
        
        Public Property Banco() As Banco
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
            End Set
        End Property
        
        Public Property Agencia() As Agencia
            Get
                Return Me.agenciaField
            End Get
            Set
                Me.agenciaField = value
            End Set
        End Property
        
        Public Property Associado() As SPCAssociadoFilial
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
            End Set
        End Property
        
        Public Property Qualificacao() As QualificacaoAssociado
            Get
                Return Me.qualificacaoField
            End Get
            Set
                Me.qualificacaoField = value
            End Set
        End Property
        
        Public Property NumeroLote() As Integer
            Get
                Return Me.numeroLoteField
            End Get
            Set
                Me.numeroLoteField = value
            End Set
        End Property
        
        Public Property DataOperacao() As String
            Get
                Return Me.dataOperacaoField
            End Get
            Set
                Me.dataOperacaoField = value
            End Set
        End Property
        
        Public Property ContaCorrente() As String
            Get
                Return Me.contaCorrenteField
            End Get
            Set
                Me.contaCorrenteField = value
            End Set
        End Property
        
        Public Property ContaDesde() As Integer
            Get
                Return Me.contaDesdeField
            End Get
            Set
                Me.contaDesdeField = value
            End Set
        End Property
        
        Public Property ChequeInicial() As Integer
            Get
                Return Me.chequeInicialField
            End Get
            Set
                Me.chequeInicialField = value
            End Set
        End Property
        
        Public Property ChequeFinal() As Integer
            Get
                Return Me.chequeFinalField
            End Get
            Set
                Me.chequeFinalField = value
            End Set
        End Property
        
        Public Property ChequesPreDatados() As ChequePreDatado()
            Get
                Return Me.chequesPreDatadosField
            End Get
            Set
                Me.chequesPreDatadosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a MotivoDevolucao object with the check number it applies to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RetornoConsultaBanrisulMotivodevolucao
        
        Private motivoDevolucaoField As MotivoDevolucao
        
        Private numeroChequeField As Integer
        
        Public Property MotivoDevolucao() As MotivoDevolucao
            Get
                Return Me.motivoDevolucaoField
            End Get
            Set
                Me.motivoDevolucaoField = value
            End Set
        End Property
        
        Public Property NumeroCheque() As Integer
            Get
                Return Me.numeroChequeField
            End Get
            Set
                Me.numeroChequeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CodigoRetornoEnum has only Sucesso, so CodigoRetorno reads Sucesso whenever the response
    ''' deserializes; any other code text makes the whole response fail to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RetornoConsultaBanrisul
        
        Private statusField As StatusConsultaEnum
        
        Private codigoRetornoField As CodigoRetornoEnum
        
        Private mensagemField As String
        
        ''' <summary>
        ''' Array of blocked-check entries; Nothing when the wrapper element is absent.
        ''' </summary>
        Private chequesBloqueadosField() As RetornoConsultaBanrisulMotivodevolucao
        
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property CodigoRetorno() As CodigoRetornoEnum
            Get
                Return Me.codigoRetornoField
            End Get
            Set
                Me.codigoRetornoField = value
            End Set
        End Property
        
        Public Property Mensagem() As String
            Get
                Return Me.mensagemField
            End Get
            Set
                Me.mensagemField = value
            End Set
        End Property
        
        Public Property ChequesBloqueados() As RetornoConsultaBanrisulMotivodevolucao()
            Get
                Return Me.chequesBloqueadosField
            End Get
            Set
                Me.chequesBloqueadosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Banco, Agencia and MotivoDevolucao are nested objects that are Nothing when absent.
    ''' TipoAlerta is free text rather than an enum, so unexpected values are kept instead of
    ''' breaking deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Alerta
        
        Private bancoField As Banco
        
        Private agenciaField As Agencia
        
        Private motivoDevolucaoField As MotivoDevolucao
        
        Private sequencialField As Integer
        
        Private tipoAlertaField As String
        
        ''' <summary>
        ''' ChequeInicial and ChequeFinal are independent Integers; their order is not checked.
        ''' </summary>
        Private chequeInicialField As Integer
        
        Private chequeFinalField As Integer
        
        Private contaCorrenteField As String
        
        Private dataInclusaoField As String
        
        Private dataOcorrenciaField As String
        
        Public Property Banco() As Banco
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
            End Set
        End Property
        
        Public Property Agencia() As Agencia
            Get
                Return Me.agenciaField
            End Get
            Set
                Me.agenciaField = value
            End Set
        End Property
        
        Public Property MotivoDevolucao() As MotivoDevolucao
            Get
                Return Me.motivoDevolucaoField
            End Get
            Set
                Me.motivoDevolucaoField = value
            End Set
        End Property
        
        Public Property Sequencial() As Integer
            Get
                Return Me.sequencialField
            End Get
            Set
                Me.sequencialField = value
            End Set
        End Property
        
        Public Property TipoAlerta() As String
            Get
                Return Me.tipoAlertaField
            End Get
            Set
                Me.tipoAlertaField = value
            End Set
        End Property
        
        Public Property ChequeInicial() As Integer
            Get
                Return Me.chequeInicialField
            End Get
            Set
                Me.chequeInicialField = value
            End Set
        End Property
        
        Public Property ChequeFinal() As Integer
            Get
                Return Me.chequeFinalField
            End Get
            Set
                Me.chequeFinalField = value
            End Set
        End Property
        
        Public Property ContaCorrente() As String
            Get
                Return Me.contaCorrenteField
            End Get
            Set
                Me.contaCorrenteField = value
            End Set
        End Property
        
        Public Property DataInclusao() As String
            Get
                Return Me.dataInclusaoField
            End Get
            Set
                Me.dataInclusaoField = value
            End Set
        End Property
        
        Public Property DataOcorrencia() As String
            Get
                Return Me.dataOcorrenciaField
            End Get
            Set
                Me.dataOcorrenciaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds two separate inclusion dates, DataInclusaoBacen and DataInclusaoSPC, both as Strings,
    ''' plus a check count and DataBloqueioJudicial.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Bacen
        
        Private bancoField As Banco
        
        Private agenciaField As Agencia
        
        Private motivoDevolucaoField As MotivoDevolucao
        
        Private quantidadeChequesField As Integer
        
        Private dataInclusaoBacenField As String
        
        Private dataInclusaoSPCField As String
        
        Private dataBloqueioJudicialField As String
        
        Public Property Banco() As Banco
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
            End Set
        End Property
        
        Public Property Agencia() As Agencia
            Get
                Return Me.agenciaField
            End Get
            Set
                Me.agenciaField = value
            End Set
        End Property
        
        Public Property MotivoDevolucao() As MotivoDevolucao
            Get
                Return Me.motivoDevolucaoField
            End Get
            Set
                Me.motivoDevolucaoField = value
            End Set
        End Property
        
        Public Property QuantidadeCheques() As Integer
            Get
                Return Me.quantidadeChequesField
            End Get
            Set
                Me.quantidadeChequesField = value
            End Set
        End Property
        
        Public Property DataInclusaoBacen() As String
            Get
                Return Me.dataInclusaoBacenField
            End Get
            Set
                Me.dataInclusaoBacenField = value
            End Set
        End Property
        
        Public Property DataInclusaoSPC() As String
            Get
                Return Me.dataInclusaoSPCField
            End Get
            Set
                Me.dataInclusaoSPCField = value
            End Set
        End Property
        
        Public Property DataBloqueioJudicial() As String
            Get
                Return Me.dataBloqueioJudicialField
            End Get
            Set
                Me.dataBloqueioJudicialField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Check section. Registros is typed RegistroCheque, so each entry carries the common Registro
    ''' fields plus Banco, MotivoDevolucao and DataEmissao. Each array can be Nothing regardless of
    ''' Status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ChequeSPCLocal
        
        Private statusField As StatusConsultaEnum
        
        Private registrosField() As RegistroCheque
        
        Private bacenField() As Bacen
        
        Private alertasField() As Alerta
        
        ''' <summary>
        ''' A single nested object, not an array; Nothing when the response carries no such block.
        ''' </summary>
        Private banrisulField As RetornoConsultaBanrisul
        
        Private passagensField As PassagemSintetico
        
        ''' <summary>
        ''' Array of lots; each lot also holds its own array of checks.
        ''' </summary>
        Private lotesChequePreField() As LoteChequePreDatado
        
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Registros() As RegistroCheque()
            Get
                Return Me.registrosField
            End Get
            Set
                Me.registrosField = value
            End Set
        End Property
        
        Public Property Bacen() As Bacen()
            Get
                Return Me.bacenField
            End Get
            Set
                Me.bacenField = value
            End Set
        End Property
        
        Public Property Alertas() As Alerta()
            Get
                Return Me.alertasField
            End Get
            Set
                Me.alertasField = value
            End Set
        End Property
        
        Public Property Banrisul() As RetornoConsultaBanrisul
            Get
                Return Me.banrisulField
            End Get
            Set
                Me.banrisulField = value
            End Set
        End Property
        
        Public Property Passagens() As PassagemSintetico
            Get
                Return Me.passagensField
            End Get
            Set
                Me.passagensField = value
            End Set
        End Property
        
        Public Property LotesChequePre() As LoteChequePreDatado()
            Get
                Return Me.lotesChequePreField
            End Get
            Set
                Me.lotesChequePreField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inherits every Registro field and, when serialized, writes them before its own three;
    ''' Registro's XmlInclude lets it appear where a Registro is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RegistroCheque
        Inherits Registro
        
        Private bancoField As Banco
        
        Private motivoDevolucaoField As MotivoDevolucao
        
        Private dataEmissaoField As String
        
        Public Property Banco() As Banco
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
            End Set
        End Property
        
        Public Property MotivoDevolucao() As MotivoDevolucao
            Get
                Return Me.motivoDevolucaoField
            End Get
            Set
                Me.motivoDevolucaoField = value
            End Set
        End Property
        
        Public Property DataEmissao() As String
            Get
                Return Me.dataEmissaoField
            End Get
            Set
                Me.dataEmissaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Common entry shape for the credit and check sections. The XmlInclude attributes name
    ''' RegistroCheque and RegistroCredito so the serializer can handle them through a
    ''' Registro-typed slot using xsi:type. A new subclass needs its own XmlInclude here, or
    ''' serializing it through such a slot fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RegistroCheque)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RegistroCredito))>  _
    Public Class Registro
        
        Private associadoField As SPCAssociadoFilial
        
        Private qualificacaoField As QualificacaoAssociado
        
        Private numeroDocumentoField As String
        
        Private dataCadastroField As String
        
        Private dataInclusaoField As String
        
        Private dataAtrasoField As String
        
        Private dataCancelamentoProvisorioField As String
        
        ''' <summary>
        ''' Decimal, exact for currency amounts.
        ''' </summary>
        Private valorDividaField As Decimal
        
        Private observacaoField As String
        
        Private empresaCredoraField As String
        
        ''' <summary>
        ''' Held as a String, not as CompradorFiadorEnum, so any text the service sends is kept and
        ''' nothing here maps it to Comprador or Fiador.
        ''' </summary>
        Private flagCompradorFiadorField As String
        
        Private nomeAfiancadoField As String
        
        Private dataNotificacaoField As String
        
        Private dataLiberacaoConsultaField As String
        
        Public Property Associado() As SPCAssociadoFilial
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
            End Set
        End Property
        
        Public Property Qualificacao() As QualificacaoAssociado
            Get
                Return Me.qualificacaoField
            End Get
            Set
                Me.qualificacaoField = value
            End Set
        End Property
        
        Public Property NumeroDocumento() As String
            Get
                Return Me.numeroDocumentoField
            End Get
            Set
                Me.numeroDocumentoField = value
            End Set
        End Property
        
        Public Property DataCadastro() As String
            Get
                Return Me.dataCadastroField
            End Get
            Set
                Me.dataCadastroField = value
            End Set
        End Property
        
        Public Property DataInclusao() As String
            Get
                Return Me.dataInclusaoField
            End Get
            Set
                Me.dataInclusaoField = value
            End Set
        End Property
        
        Public Property DataAtraso() As String
            Get
                Return Me.dataAtrasoField
            End Get
            Set
                Me.dataAtrasoField = value
            End Set
        End Property
        
        Public Property DataCancelamentoProvisorio() As String
            Get
                Return Me.dataCancelamentoProvisorioField
            End Get
            Set
                Me.dataCancelamentoProvisorioField = value
            End Set
        End Property
        
        Public Property ValorDivida() As Decimal
            Get
                Return Me.valorDividaField
            End Get
            Set
                Me.valorDividaField = value
            End Set
        End Property
        
        Public Property Observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
            End Set
        End Property
        
        Public Property EmpresaCredora() As String
            Get
                Return Me.empresaCredoraField
            End Get
            Set
                Me.empresaCredoraField = value
            End Set
        End Property
        
        Public Property FlagCompradorFiador() As String
            Get
                Return Me.flagCompradorFiadorField
            End Get
            Set
                Me.flagCompradorFiadorField = value
            End Set
        End Property
        
        Public Property NomeAfiancado() As String
            Get
                Return Me.nomeAfiancadoField
            End Get
            Set
                Me.nomeAfiancadoField = value
            End Set
        End Property
        
        Public Property DataNotificacao() As String
            Get
                Return Me.dataNotificacaoField
            End Get
            Set
                Me.dataNotificacaoField = value
            End Set
        End Property
        
        Public Property DataLiberacaoConsulta() As String
            Get
                Return Me.dataLiberacaoConsultaField
            End Get
            Set
                Me.dataLiberacaoConsultaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds only DataCompra to the inherited Registro fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RegistroCredito
        Inherits Registro
        
        Private dataCompraField As String
        
        Public Property DataCompra() As String
            Get
                Return Me.dataCompraField
            End Get
            Set
                Me.dataCompraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Free-text observation tied to an associate and a Sequencial number. The array keeps document
    ''' order, so sorting by Sequencial is up to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ObservacaoComplementar
        
        Private associadoField As SPCAssociadoFilial
        
        Private sequencialField As Integer
        
        Private dataOcorrenciaField As String
        
        Private observacaoField As String
        
        Public Property Associado() As SPCAssociadoFilial
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
            End Set
        End Property
        
        Public Property Sequencial() As Integer
            Get
                Return Me.sequencialField
            End Get
            Set
                Me.sequencialField = value
            End Set
        End Property
        
        Public Property DataOcorrencia() As String
            Get
                Return Me.dataOcorrenciaField
            End Get
            Set
                Me.dataOcorrenciaField = value
            End Set
        End Property
        
        Public Property Observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Credit section: Status, RegistroCredito entries, ObservacaoComplementar entries and a
    ''' PassagemSintetico, each filled from its own element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CreditoSPCLocal
        
        Private statusField As StatusConsultaEnum
        
        Private registrosField() As RegistroCredito
        
        Private observacoesField() As ObservacaoComplementar
        
        Private passagensField As PassagemSintetico
        
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Registros() As RegistroCredito()
            Get
                Return Me.registrosField
            End Get
            Set
                Me.registrosField = value
            End Set
        End Property
        
        Public Property Observacoes() As ObservacaoComplementar()
            Get
                Return Me.observacoesField
            End Get
            Set
                Me.observacoesField = value
            End Set
        End Property
        
        Public Property Passagens() As PassagemSintetico
            Get
                Return Me.passagensField
            End Get
            Set
                Me.passagensField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CodigoSPC is a String, while CodigoAssociado and CodigoFilial are Integers, matching the
    ''' types ParametrosConsulta uses for those two codes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class EnderecoAssociado
        
        Private telefoneField As Telefone
        
        Private codigoSPCField As String
        
        Private codigoAssociadoField As Integer
        
        Private codigoFilialField As Integer
        
        ''' <summary>
        ''' Integer, unlike the Long CodigoCEP in RetornoMensagemInformacaoCEP.
        ''' </summary>
        Private cEPField As Integer
        
        Private enderecoField As String
        
        Private numeroField As Integer
        
        Private complementoField As String
        
        Private bairroField As String
        
        Private cidadeField As String
        
        Private ufField As String
        
        Public Property Telefone() As Telefone
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
            End Set
        End Property
        
        Public Property CodigoSPC() As String
            Get
                Return Me.codigoSPCField
            End Get
            Set
                Me.codigoSPCField = value
            End Set
        End Property
        
        Public Property CodigoAssociado() As Integer
            Get
                Return Me.codigoAssociadoField
            End Get
            Set
                Me.codigoAssociadoField = value
            End Set
        End Property
        
        Public Property CodigoFilial() As Integer
            Get
                Return Me.codigoFilialField
            End Get
            Set
                Me.codigoFilialField = value
            End Set
        End Property
        
        Public Property CEP() As Integer
            Get
                Return Me.cEPField
            End Get
            Set
                Me.cEPField = value
            End Set
        End Property
        
        Public Property Endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property
        
        Public Property Numero() As Integer
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
            End Set
        End Property
        
        Public Property Complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
            End Set
        End Property
        
        Public Property Bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
            End Set
        End Property
        
        Public Property Cidade() As String
            Get
                Return Me.cidadeField
            End Get
            Set
                Me.cidadeField = value
            End Set
        End Property
        
        Public Property UF() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
            End Set
        End Property
    End Class
    
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum StatusConsultaEnum
        
        '''<remarks/>
        Consta
        
        '''<remarks/>
        ConstaTemMaisRegistros
        
        '''<remarks/>
        Indisponivel
        
        '''<remarks/>
        NadaConsta
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum SexoPessoaEnum
        
        '''<remarks/>
        Feminino
        
        '''<remarks/>
        Masculino
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum DespachoRetornoChequeEnum
        
        '''<remarks/>
        ComInformacao
        
        '''<remarks/>
        NadaConsta
        
        '''<remarks/>
        ErroNaConsulta
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoInformacaoEnum
        
        '''<remarks/>
        ChequeSustado
        
        '''<remarks/>
        ChequeSustadodeoutrosCPFsCNPJs
        
        '''<remarks/>
        DevolucoesInformadaspeloUsuarioeSustados
        
        '''<remarks/>
        NaoInformado
        
        '''<remarks/>
        TalaoSustado
        
        '''<remarks/>
        TalaoSustadodeoutrosCPFsCNPJs
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoMoedaEnum
        
        '''<remarks/>
        Real
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum CPFCNPJEnum
        
        '''<remarks/>
        CPF
        
        '''<remarks/>
        CNPJ
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoRelacionamentoEnum
        
        '''<remarks/>
        Socio
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoPassagemEnum
        
        '''<remarks/>
        Consulta
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum SimNaoEnum
        
        '''<remarks/>
        Sim
        
        '''<remarks/>
        Nao
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoInformacaoJuridicaEnum
        
        '''<remarks/>
        Protesto
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ModoPassagemEnum
        
        '''<remarks/>
        Sintetico
        
        '''<remarks/>
        Analitico
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum DespachoRetornoEnum
        
        '''<remarks/>
        ComInformacao
        
        '''<remarks/>
        NadaConsta
        
        '''<remarks/>
        ErroNaConsulta
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ConceitoExposicaoEnum
        
        '''<remarks/>
        Exposicao
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum CompradorFiadorEnum
        
        '''<remarks/>
        Comprador
        
        '''<remarks/>
        Fiador
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum CodigoRetornoEnum
        
        '''<remarks/>
        Sucesso
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class InformacaoCadastral
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ConsultarSPCCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultarSPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultarSPCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the untyped array produced by the base class; Result reads only index 0, the
        ''' operation's return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these objects, such as the Consulta
        ''' completion handler. The base constructor stores the error, cancellation flag and
        ''' userState behind the inherited properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference as given; the array is not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Resposta
            Get
                ' Throws before the array is touched when the call failed or was cancelled,
                ' wrapping a failure in TargetInvocationException. A handler should check Error
                ' and Cancelled first, or catch here.
                Me.RaiseExceptionIfNecessary
                ' The cast gives the deserialized Resposta, which can be Nothing.
                Return CType(Me.results(0),Resposta)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ConsultarSPC_OBJCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultarSPC_OBJCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultarSPC_OBJCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as ConsultarSPCCompletedEventArgs: the raw results array from the
        ''' object-based query.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the assembly can construct it, from the values InvokeAsync supplied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Resposta
            Get
                ' Reading Result after a failure or cancellation throws here instead of returning
                ' a partial value.
                Me.RaiseExceptionIfNecessary
                ' Returns the Resposta at index 0, possibly Nothing.
                Return CType(Me.results(0),Resposta)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ConsultarSPC_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultarSPC_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultarSPC_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the XML-string query.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OnConsultarSPC_XMLOperationCompleted; the error, cancellation flag and
        ''' userState go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Any failure or cancellation is thrown here before the string is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply text at index 0, possibly Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ConsultarSPC_UsoInternoCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultarSPC_UsoInternoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultarSPC_UsoInternoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the internal-use query.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the error, cancellation flag and userState are kept by the base
        ''' class for its properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Resposta
            Get
                ' A failed or cancelled call throws here, so handlers should test Error or
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Returns the Resposta at index 0.
                Return CType(Me.results(0),Resposta)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RecuperaModeloXMLCompletedEventHandler(ByVal sender As Object, ByVal e As RecuperaModeloXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RecuperaModeloXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of RecuperaModeloXML.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by OnRecuperaModeloXMLOperationCompleted from the values InvokeAsync delivered.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call before any index is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the String at index 0, possibly Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
