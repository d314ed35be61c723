' Stand-in SPC server, not the SPC web service: a small SOAP 1.1 server (document/literal, namespace
' http://tempuri.org/) for trying the program on this machine. It listens on 127.0.0.1 at the port
' given on its command line and answers ConsultarSPC only; any other operation gets a SOAP fault.
' Each reply is computed from the request and from Cadastro.xml beside it (accounts, people by
' document with their records, phone entries), and written with the program's own reply classes.
Imports ConsultaSPC.LORMETO.SPC.WS

Module ServidorSPC
    Const Tempuri As String = "http://tempuri.org/"
    Const Soap As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private cadastro As Cadastro

    Sub Main(ByVal args As String())
        Using arquivo As Stream = File.OpenRead(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Cadastro.xml"))
            cadastro = CType(New XmlSerializer(GetType(Cadastro)).Deserialize(arquivo), Cadastro)
        End Using
        Dim ouvinte As New HttpListener()
        ouvinte.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        ouvinte.Start()
        Console.WriteLine("ServidorSPC: http://127.0.0.1:" & args(0) & "/")
        Do
            Atender(ouvinte.GetContext())
        Loop
    End Sub

    Private Sub Atender(ByVal contexto As HttpListenerContext)
        Dim corpo As String
        Try
            Dim pedido As New XmlDocument()
            pedido.Load(contexto.Request.InputStream)
            Dim operacao As XmlElement = pedido.GetElementsByTagName("Body", Soap)(0).ChildNodes.OfType(Of XmlElement)().First()
            If operacao.LocalName <> "ConsultarSPC" OrElse operacao.NamespaceURI <> Tempuri Then
                Throw New NotSupportedException("Operação não atendida: " & operacao.LocalName)
            End If
            Dim valor As Func(Of String, String) = Function(nome) If(operacao(nome, Tempuri) Is Nothing, "", operacao(nome, Tempuri).InnerText)
            Dim resposta As Resposta = Consultar(valor("Usuario"), valor("Senha"), CInt(Val(valor("Ocorrencia"))), CInt(Val(valor("Operacao"))),
                                                 CLng(Val(valor("Documento"))), CInt(Val(valor("DDD"))), CLng(Val(valor("Telefone"))),
                                                 valor("FlagConsultaCreditoNacional") = "true", valor("FlagConsultaChequeNacional") = "true")
            Dim resultado As New StringWriter()
            Using escritor As XmlWriter = XmlWriter.Create(resultado, New XmlWriterSettings With {.OmitXmlDeclaration = True})
                Dim serializador As New XmlSerializer(GetType(Resposta), New XmlRootAttribute("ConsultarSPCResult") With {.Namespace = Tempuri})
                serializador.Serialize(escritor, resposta)
            End Using
            corpo = "<ConsultarSPCResponse xmlns=""" & Tempuri & """>" & resultado.ToString() & "</ConsultarSPCResponse>"
            contexto.Response.StatusCode = 200
        Catch ex As Exception
            corpo = "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
            contexto.Response.StatusCode = 500
        End Try
        Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & Soap & """><soap:Body>" & corpo & "</soap:Body></soap:Envelope>")
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
        contexto.Response.Close()
    End Sub

    ''' <summary>
    ''' Ocorrencia 1, 3 and 6 ask for local credit, 2, 3 and 6 for local cheques. Operacao 1 (Normal)
    ''' gives at most three records a section, Operacao 2 (Completa) all of them.
    ''' </summary>
    Function Consultar(ByVal usuario As String, ByVal senha As String, ByVal ocorrencia As Integer, ByVal operacao As Integer,
                       ByVal documento As Long, ByVal ddd As Integer, ByVal telefone As Long,
                       ByVal creditoNacional As Boolean, ByVal chequeNacional As Boolean) As Resposta
        Dim resposta As New Resposta()
        If Not cadastro.Contas.Any(Function(c) c.Usuario = usuario AndAlso c.Senha = senha) Then
            resposta.Mensagens = {New Mensagens With {.CodigoMensagem = 1, .DescricaoMensagem = "Usuário ou senha não conferem com as contas do servidor."}}
            Return resposta
        End If

        Dim pessoa As Pessoa = cadastro.Pessoas.FirstOrDefault(Function(p) p.Documento = documento)
        If pessoa Is Nothing Then
            resposta.Mensagens = {New Mensagens With {.CodigoMensagem = 2, .DescricaoMensagem = "Documento " & documento & " não consta do cadastro."}}
            pessoa = New Pessoa With {.Identificacao = New IdentificacaoPessoa With {.NumeroDocumento = CStr(documento)}}
        End If

        resposta.SPCLocal = New SPCLocal With {.IdentificacaoPessoa = pessoa.Identificacao, .PerdasDocumento = pessoa.PerdasDocumento}
        If {1, 3, 6}.Contains(ocorrencia) Then
            Dim credito As New CreditoSPCLocal()
            credito.Registros = Selecionar(pessoa.CreditoLocal, operacao, credito.Status)
            resposta.SPCLocal.Credito = credito
        End If
        If {2, 3, 6}.Contains(ocorrencia) Then
            Dim cheque As New ChequeSPCLocal()
            cheque.Registros = Selecionar(pessoa.ChequeLocal, operacao, cheque.Status)
            resposta.SPCLocal.Cheque = cheque
        End If

        If creditoNacional OrElse chequeNacional Then resposta.SPCNacional = New SPCNacional()
        If creditoNacional Then
            Dim credito As New CreditoSPCNacional()
            credito.Registros = Selecionar(pessoa.CreditoNacional, operacao, credito.Status)
            resposta.SPCNacional.Credito = credito
        End If
        If chequeNacional Then
            Dim cheque As New ChequeSPCNacional()
            cheque.Registros = Selecionar(pessoa.ChequeNacional, operacao, cheque.Status)
            Dim telefones = cadastro.Telefones.Where(Function(t) t.Telefone.DDD = ddd AndAlso t.Telefone.Numero = telefone).ToArray()
            If telefones.Length > 0 Then cheque.ConfirmacaoTelefone = telefones
            resposta.SPCNacional.Cheque = cheque
        End If

        resposta.RetornoMensagensInformacaoCPFNOME = pessoa.InformacaoCPFNOME
        resposta.RetornoMensagensInformacoesCEP = pessoa.InformacoesCEP
        resposta.RetornoMensagensMensagensDiversas = pessoa.MensagensDiversas
        Return resposta
    End Function

    Private Function Selecionar(Of T)(ByVal registros As T(), ByVal operacao As Integer, ByRef status As StatusConsultaEnum) As T()
        If registros Is Nothing OrElse registros.Length = 0 Then
            status = StatusConsultaEnum.NadaConsta
            Return Nothing
        End If
        If operacao = 1 AndAlso registros.Length > 3 Then
            status = StatusConsultaEnum.ConstaTemMaisRegistros
            Return registros.Take(3).ToArray()
        End If
        status = StatusConsultaEnum.Consta
        Return registros
    End Function
End Module

''' <summary>The registry: Cadastro.xml, in the reply classes' own XML.</summary>
<XmlRoot([Namespace]:="http://tempuri.org/"), XmlType([Namespace]:="http://tempuri.org/")>
Public Class Cadastro
    Public Contas As Conta()
    Public Pessoas As Pessoa()
    Public Telefones As DadoRelacionadoTelefoneConsultadoChequeNacional()
End Class

<XmlType([Namespace]:="http://tempuri.org/")>
Public Class Conta
    <XmlAttribute()> Public Usuario As String
    <XmlAttribute()> Public Senha As String
End Class

<XmlType([Namespace]:="http://tempuri.org/")>
Public Class Pessoa
    <XmlAttribute()> Public Documento As Long
    Public Identificacao As IdentificacaoPessoa
    Public CreditoLocal As RegistroCredito()
    Public ChequeLocal As RegistroCheque()
    Public PerdasDocumento As PerdaDocumento()
    Public CreditoNacional As AssociadoSPCNacional()
    Public ChequeNacional As HeaderConsultaChequeNacional()
    Public InformacaoCPFNOME As RetornoMensagemInformacaoCPFNOME()
    Public InformacoesCEP As RetornoMensagemInformacaoCEP()
    Public MensagensDiversas As RetornoMensagemMensagemDiversa()
End Class
