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
    ''' XmlInclude makes CodigoNome, Registro and CpfCnpjPessoa known to the serializer for every
    ''' method of this proxy. A value declared as a base type can then be written and read as its
    ''' derived type. Removing an entry breaks serialization of that subtype.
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
        
        Private ConsultarSPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultarSPC_OBJOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultarSPC_XMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultarSPC_UsoInternoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RecuperaModeloXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The address comes from an application-scoped setting, which is read-only at run time. To
        ''' point elsewhere, change the configuration file or assign Url after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.ConsultaSPC.My.MySettings.Default.ConsultaSPC_br_com_cdlpoa_webserver_Consulta
            ' For a local address, default credentials are turned on but recorded as not explicit,
            ' so a later Url move to a remote host turns them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other address, the flag is set as if explicit, so later Url changes
                ' never touch the credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member rather than overriding it. Code that holds this object as
        ''' SoapHttpClientProtocol sets the base Url directly and skips the credential adjustment
        ''' below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The check reads MyBase.Url before it is assigned below, so it compares the old
                ' address with the new one. Default credentials are switched off only on a move
                ' from a local address to a non-local one, and only while UseDefaultCredentials
                ' has never been set directly. An explicit setting always survives a Url change.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment, even False, counts as explicit and stops the Url setter from
                ' changing the value afterwards.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event ConsultarSPCCompleted As ConsultarSPCCompletedEventHandler
        
        Public Event ConsultarSPC_OBJCompleted As ConsultarSPC_OBJCompletedEventHandler
        
        Public Event ConsultarSPC_XMLCompleted As ConsultarSPC_XMLCompletedEventHandler
        
        Public Event ConsultarSPC_UsoInternoCompleted As ConsultarSPC_UsoInternoCompletedEventHandler
        
        Public Event RecuperaModeloXMLCompleted As RecuperaModeloXMLCompletedEventHandler
        
        ''' <summary>
        ''' Documento is a Long, so leading zeros cannot be carried; 01234567890 is sent as
        ''' 1234567890. Telefone is an Integer, so it holds at most 2,147,483,647 (ten digits), with
        ''' the area code sent separately in DDD. Usuario and Senha travel as ordinary parameters
        ''' inside the SOAP body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarSPC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarSPC(ByVal CodigoLORMETO As String, ByVal CodigoAssociado As Integer, ByVal CodigoFilial As Integer, ByVal Senha As String, ByVal Usuario As String, ByVal Ocorrencia As Integer, ByVal Operacao As Integer, ByVal Documento As Long, ByVal TipoDocumento As Integer, ByVal DDD As Integer, ByVal Telefone As Integer, ByVal CodigoBanco As Integer, ByVal CodigoAgencia As Integer, ByVal ContaCorrente As String, ByVal NumeroCheque As Integer, ByVal QuantidadeCheques As Integer, ByVal FlagConsultaCreditoNacional As Boolean, ByVal FlagConsultaChequeNacional As Boolean, ByVal FlagConsultaBanrisul As Boolean) As Resposta
            ' Invoke finds this method by name and pairs the array with its parameters by
            ' position. The array must therefore list the arguments in declaration order;
            ' reordering would put values into the wrong request elements.
            Dim results() As Object = Me.Invoke("ConsultarSPC", New Object() {CodigoLORMETO, CodigoAssociado, CodigoFilial, Senha, Usuario, Ocorrencia, Operacao, Documento, TipoDocumento, DDD, Telefone, CodigoBanco, CodigoAgencia, ContaCorrente, NumeroCheque, QuantidadeCheques, FlagConsultaCreditoNacional, FlagConsultaChequeNacional, FlagConsultaBanrisul})
            ' results(0) is the unwrapped return value. CType of Nothing yields Nothing, so
            ' callers should check the result before reading SPCLocal or SPCNacional.
            Return CType(results(0),Resposta)
        End Function
        
        Public Overloads Sub ConsultarSPCAsync(ByVal CodigoLORMETO As String, ByVal CodigoAssociado As Integer, ByVal CodigoFilial As Integer, ByVal Senha As String, ByVal Usuario As String, ByVal Ocorrencia As Integer, ByVal Operacao As Integer, ByVal Documento As Long, ByVal TipoDocumento As Integer, ByVal DDD As Integer, ByVal Telefone As Integer, ByVal CodigoBanco As Integer, ByVal CodigoAgencia As Integer, ByVal ContaCorrente As String, ByVal NumeroCheque As Integer, ByVal QuantidadeCheques As Integer, ByVal FlagConsultaCreditoNacional As Boolean, ByVal FlagConsultaChequeNacional As Boolean, ByVal FlagConsultaBanrisul As Boolean)
            ' Passes Nothing as userState, so this call cannot be singled out later through
            ' CancelAsync by its own state object.
            Me.ConsultarSPCAsync(CodigoLORMETO, CodigoAssociado, CodigoFilial, Senha, Usuario, Ocorrencia, Operacao, Documento, TipoDocumento, DDD, Telefone, CodigoBanco, CodigoAgencia, ContaCorrente, NumeroCheque, QuantidadeCheques, FlagConsultaCreditoNacional, FlagConsultaChequeNacional, FlagConsultaBanrisul, Nothing)
        End Sub
        
        Public Overloads Sub ConsultarSPCAsync(ByVal CodigoLORMETO As String, ByVal CodigoAssociado As Integer, ByVal CodigoFilial As Integer, ByVal Senha As String, ByVal Usuario As String, ByVal Ocorrencia As Integer, ByVal Operacao As Integer, ByVal Documento As Long, ByVal TipoDocumento As Integer, ByVal DDD As Integer, ByVal Telefone As Integer, ByVal CodigoBanco As Integer, ByVal CodigoAgencia As Integer, ByVal ContaCorrente As String, ByVal NumeroCheque As Integer, ByVal QuantidadeCheques As Integer, ByVal FlagConsultaCreditoNacional As Boolean, ByVal FlagConsultaChequeNacional As Boolean, ByVal FlagConsultaBanrisul As Boolean, ByVal userState As Object)
            ' The completion delegate is created on first use and reused for every later call.
            If (Me.ConsultarSPCOperationCompleted Is Nothing) Then
                Me.ConsultarSPCOperationCompleted = AddressOf Me.OnConsultarSPCOperationCompleted
            End If
            ' InvokeAsync returns at once. Completion is posted to the SynchronizationContext of
            ' the calling thread, so a call started on the UI thread raises ConsultarSPCCompleted
            ' on the UI thread.
            Me.InvokeAsync("ConsultarSPC", New Object() {CodigoLORMETO, CodigoAssociado, CodigoFilial, Senha, Usuario, Ocorrencia, Operacao, Documento, TipoDocumento, DDD, Telefone, CodigoBanco, CodigoAgencia, ContaCorrente, NumeroCheque, QuantidadeCheques, FlagConsultaCreditoNacional, FlagConsultaChequeNacional, FlagConsultaBanrisul}, Me.ConsultarSPCOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultarSPCOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completed result, including any error, is discarded.
            If (Not (Me.ConsultarSPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged from the base
                ' operation.
                RaiseEvent ConsultarSPCCompleted(Me, New ConsultarSPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarSPC_OBJ", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarSPC_OBJ(ByVal parametrosConsulta As ParametrosConsulta) As Resposta
            Dim results() As Object = Me.Invoke("ConsultarSPC_OBJ", New Object() {parametrosConsulta})
            Return CType(results(0),Resposta)
        End Function
        
        Public Overloads Sub ConsultarSPC_OBJAsync(ByVal parametrosConsulta As ParametrosConsulta)
            Me.ConsultarSPC_OBJAsync(parametrosConsulta, Nothing)
        End Sub
        
        Public Overloads Sub ConsultarSPC_OBJAsync(ByVal parametrosConsulta As ParametrosConsulta, ByVal userState As Object)
            If (Me.ConsultarSPC_OBJOperationCompleted Is Nothing) Then
                Me.ConsultarSPC_OBJOperationCompleted = AddressOf Me.OnConsultarSPC_OBJOperationCompleted
            End If
            Me.InvokeAsync("ConsultarSPC_OBJ", New Object() {parametrosConsulta}, Me.ConsultarSPC_OBJOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultarSPC_OBJOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultarSPC_OBJCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultarSPC_OBJCompleted(Me, New ConsultarSPC_OBJCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarSPC_XML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarSPC_XML(ByVal parametrosConsulta As String) As String
            ' Both the argument and the result are XML carried as plain text. The serializer only
            ' escapes and unescapes the string; it does not parse its content.
            Dim results() As Object = Me.Invoke("ConsultarSPC_XML", New Object() {parametrosConsulta})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ConsultarSPC_XMLAsync(ByVal parametrosConsulta As String)
            Me.ConsultarSPC_XMLAsync(parametrosConsulta, Nothing)
        End Sub
        
        Public Overloads Sub ConsultarSPC_XMLAsync(ByVal parametrosConsulta As String, ByVal userState As Object)
            If (Me.ConsultarSPC_XMLOperationCompleted Is Nothing) Then
                Me.ConsultarSPC_XMLOperationCompleted = AddressOf Me.OnConsultarSPC_XMLOperationCompleted
            End If
            Me.InvokeAsync("ConsultarSPC_XML", New Object() {parametrosConsulta}, Me.ConsultarSPC_XMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultarSPC_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultarSPC_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultarSPC_XMLCompleted(Me, New ConsultarSPC_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarSPC_UsoInterno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarSPC_UsoInterno(ByVal parametrosConsulta As ParametrosConsulta, ByVal usuario As String, ByVal senha As String) As Resposta
            ' usuario and senha are sent as separate SOAP parameters alongside parametrosConsulta.
            Dim results() As Object = Me.Invoke("ConsultarSPC_UsoInterno", New Object() {parametrosConsulta, usuario, senha})
            Return CType(results(0),Resposta)
        End Function
        
        Public Overloads Sub ConsultarSPC_UsoInternoAsync(ByVal parametrosConsulta As ParametrosConsulta, ByVal usuario As String, ByVal senha As String)
            Me.ConsultarSPC_UsoInternoAsync(parametrosConsulta, usuario, senha, Nothing)
        End Sub
        
        Public Overloads Sub ConsultarSPC_UsoInternoAsync(ByVal parametrosConsulta As ParametrosConsulta, ByVal usuario As String, ByVal senha As String, ByVal userState As Object)
            If (Me.ConsultarSPC_UsoInternoOperationCompleted Is Nothing) Then
                Me.ConsultarSPC_UsoInternoOperationCompleted = AddressOf Me.OnConsultarSPC_UsoInternoOperationCompleted
            End If
            Me.InvokeAsync("ConsultarSPC_UsoInterno", New Object() {parametrosConsulta, usuario, senha}, Me.ConsultarSPC_UsoInternoOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultarSPC_UsoInternoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultarSPC_UsoInternoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultarSPC_UsoInternoCompleted(Me, New ConsultarSPC_UsoInternoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RecuperaModeloXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RecuperaModeloXML(ByVal modelo As String) As String
            Dim results() As Object = Me.Invoke("RecuperaModeloXML", New Object() {modelo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub RecuperaModeloXMLAsync(ByVal modelo As String)
            Me.RecuperaModeloXMLAsync(modelo, Nothing)
        End Sub
        
        Public Overloads Sub RecuperaModeloXMLAsync(ByVal modelo As String, ByVal userState As Object)
            If (Me.RecuperaModeloXMLOperationCompleted Is Nothing) Then
                Me.RecuperaModeloXMLOperationCompleted = AddressOf Me.OnRecuperaModeloXMLOperationCompleted
            End If
            Me.InvokeAsync("RecuperaModeloXML", New Object() {modelo}, Me.RecuperaModeloXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecuperaModeloXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecuperaModeloXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RecuperaModeloXMLCompleted(Me, New RecuperaModeloXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancellation is matched by the userState object that was given to the Async call.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            ' Nothing returns False here before System.Uri is ever constructed.
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed address. The
            ' constructor calls this method with the configured Url, so a bad value in the
            ' settings fails at construction time.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Arrays and nested objects stay Nothing when the response omits their element, so each one
    ''' must be checked before use.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Resposta
        
        Private sPCLocalField As SPCLocal
        
        Private sPCNacionalField As SPCNacional
        
        Private retornoMensagensInformacoesCEPField() As RetornoMensagemInformacaoCEP
        
        Private retornoMensagensInformacaoCPFNOMEField() As RetornoMensagemInformacaoCPFNOME
        
        Private retornoMensagensMensagensDiversasField() As RetornoMensagemMensagemDiversa
        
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
    ''' Every member here stays Nothing when its element is missing from the response.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42")>  _
    Public Class SPCLocal
        
        Private identificacaoPessoaField As IdentificacaoPessoa
        
        Private informacoesCadastraisField() As InformacaoCadastral
        
        Private enderecosAssociadosField() As EnderecoAssociado
        
        Private creditoField As CreditoSPCLocal
        
        Private chequeField As ChequeSPCLocal
        
        Private pessoaJuridicaField As PessoaJuridicaSPCLocal
        
        Private perdasDocumentoField() As PerdaDocumento
        
        Private scoreField As Score
        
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
    ''' CodigoPessoa and SexoPessoa are value types, so a missing element leaves 0 or the enum's
    ''' default value rather than Nothing. DataNascimentoPessoa keeps the text exactly as received;
    ''' no date parsing happens here.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class IdentificacaoPessoa
        
        ''' <summary>
        ''' The reply's NumeroDocumento is a String, unlike the Long Documento sent in the request.
        ''' </summary>
        Private tipoDocumentoField As TipoDocumento
        
        Private codigoPessoaField As Long
        
        Private nomePessoaField As String
        
        Private dataNascimentoPessoaField As String
        
        Private sexoPessoaField As SexoPessoaEnum
        
        Private nomeMaeField As String
        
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
    ''' This class adds no members. It exists so that the XML type name differs from CodigoNome
    ''' while sharing its fields.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TipoDocumento
        Inherits CodigoNome
    End Class
End Namespace
