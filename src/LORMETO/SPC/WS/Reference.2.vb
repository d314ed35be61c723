Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LORMETO.SPC.WS
    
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
        ''' Base shape for code and name pairs. The XmlInclude list above lets the serializer write
        ''' and read CrediscoreServer, Associado, Filial, Agencia, Banco, TipoDocumento, Crediscore
        ''' and MotivoDevolucao wherever a CodigoNome is declared, marking each with xsi:type.
        ''' Serializing a subclass that is not on the list throws InvalidOperationException, so a
        ''' new subclass needs its own XmlInclude entry here. Every class in this file is Partial
        ''' and marked as generated, so additions belong in a separate Partial Class file in the
        ''' same namespace; regenerating the reference rewrites this file.
        ''' </summary>
        Private codigoField As Integer
        
        ''' <summary>
        ''' The class is marked Serializable, so binary serialization stores these private field
        ''' names. Renaming a field breaks binary copies stored earlier, even if the XML is
        ''' unchanged.
        ''' </summary>
        Private nomeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                ' Codigo is written as an XML attribute, not a child element. An absent attribute
                ' leaves it at 0, so 0 cannot be told apart from a missing code.
                Return Me.codigoField
            End Get
            Set
                ' DebuggerStepThrough on the class makes Step Into pass over these accessors.
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Nome() As String
            Get
                ' Nome is also an attribute. When it is Nothing the serializer leaves the
                ' attribute out, and on reading a missing attribute it stays Nothing rather than
                ' becoming an empty string.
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
        ''' Request parameters sent to the service. The XML element names come from these property
        ''' names and the namespace in XmlType, so renaming a property or that namespace changes
        ''' what the service receives while the code still compiles. Elements are written in
        ''' declaration order, so reordering the properties reorders the request.
        ''' </summary>
        Private codigoLORMETOField As String
        
        ''' <summary>
        ''' Every Integer, Long and Boolean member is written even when it was never set, as 0 or
        ''' false. The service therefore cannot tell an unset field from one that was deliberately
        ''' set to zero.
        ''' </summary>
        Private codigoAssociadoField As Integer
        
        Private codigoFilialField As Integer
        
        Private senhaField As String
        
        Private usuarioField As String
        
        Private ocorrenciaField As Integer
        
        Private operacaoField As Integer
        
        ''' <summary>
        ''' Documento is numeric, so leading zeros never reach the service: a document typed as
        ''' 00012345 is written as 12345. Option Strict Off lets a string be assigned here without a
        ''' compile error, but a formatted value such as "123.456-78" throws InvalidCastException at
        ''' run time.
        ''' </summary>
        Private documentoField As Long
        
        ''' <summary>
        ''' TipoDocumento is a plain Integer here, while the response types use enums. Nothing on
        ''' this side checks that the value is one the service accepts.
        ''' </summary>
        Private tipoDocumentoField As Integer
        
        ''' <summary>
        ''' DDD and Telefone are separate numbers. Telefone as an Integer holds at most
        ''' 2,147,483,647, which is ten digits. A nine-digit number fits, but any eleven-digit
        ''' value, such as area code plus number joined together, overflows. With Option Strict Off,
        ''' assigning that from a Long compiles and raises OverflowException at run time.
        ''' </summary>
        Private dDDField As Integer
        
        Private telefoneField As Integer
        
        Private codigoBancoField As Integer
        
        Private codigoAgenciaField As Integer
        
        ''' <summary>
        ''' ContaCorrente is the only account identifier kept as text, so its leading zeros and any
        ''' non-digit characters survive. CodigoBanco and CodigoAgencia are numbers and lose leading
        ''' zeros.
        ''' </summary>
        Private contaCorrenteField As String
        
        ''' <summary>
        ''' NumeroCheque and QuantidadeCheques are always sent, so a query that never sets them
        ''' sends 0 for both.
        ''' </summary>
        Private numeroChequeField As Integer
        
        Private quantidadeChequesField As Integer
        
        ''' <summary>
        ''' The three flags are always sent, and an unset flag goes out as false. Each consultation
        ''' scope has to be turned on explicitly; leaving a flag out does not omit it.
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
        ''' CodigoMensagem reads as 0 when the element is missing, and DescricaoMensagem stays
        ''' Nothing in that case. Check it before string operations.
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
        ''' TextoMensagem is Nothing when the element is absent. Code that displays it should handle
        ''' Nothing as well as an empty string.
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
        
        Private nomePessoaReceitaField As String
        
        ''' <summary>
        ''' DataNascimento and the other date members in these types are plain strings. No format is
        ''' enforced or parsed here, so any date parsing, and any failure of it, happens in the
        ''' caller.
        ''' </summary>
        Private dataNascimentoField As String
        
        Private nomeMaeField As String
        
        ''' <summary>
        ''' TituloEleitor is numeric: leading zeros are lost, and a missing element reads as 0.
        ''' </summary>
        Private tituloEleitorField As Long
        
        ''' <summary>
        ''' NonoDigitoCPFEsperado is kept as a string, not a number, so a missing value, Nothing,
        ''' stays distinguishable from the digit "0".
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
        ''' CodigoCEP is a Long here, while CEP is an Integer in JNInformacaoCadastralEnderecamento
        ''' and DadoRelacionadoTelefoneConsultadoChequeNacional. With Option Strict Off, copying one
        ''' into the other compiles without a cast. An eight-digit CEP, at most 99,999,999, fits
        ''' either type, but both lose leading zeros, so pad to eight digits when displaying:
        ''' 1234567 becomes 01234567.
        ''' </summary>
        Private codigoCEPField As Long
        
        Private ufField As String
        
        Private enderecoField As String
        
        Private complementoField As String
        
        Private bairroField As String
        
        Private cidadeField As String
        
        Private tipoEnderecoField As String
        
        ''' <summary>
        ''' FlagCEPGeral, like every enum member in these types, is read by name. A name the enum
        ''' does not declare makes the whole response fail to deserialize with
        ''' InvalidOperationException, not just this member. A missing element leaves the enum's
        ''' default value 0.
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
        ''' TotalRegistros, TotalPassagens and CodigoErro read as 0 when the service omits them, so
        ''' a 0 in CodigoErro does not by itself show that the element was present. MensagemErro
        ''' stays Nothing when omitted.
        ''' </summary>
        Private totalRegistrosField As Integer
        
        Private totalPassagensField As Integer
        
        Private codigoErroField As Integer
        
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
        
        Private quantidadeTitulosField As Integer
        
        Private dataField As String
        
        Private razaoSocialField As String
        
        Private moedaField As TipoMoedaEnum
        
        ''' <summary>
        ''' Valor is a Decimal and is read from the XML text without binary rounding. It carries no
        ''' currency of its own, so read it together with Moeda. Summing Valor across records with
        ''' different Moeda values mixes currencies.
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
        ''' CPFConsultado is numeric and loses leading zeros. ToString("D11") restores the eleven
        ''' CPF digits: 123 becomes "00000000123".
        ''' </summary>
        Private cPFConsultadoField As Long
        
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
        ''' Result of a person query. Each section is an array that stays Nothing when the response
        ''' leaves its element out, and is zero-length when the element is present but empty. Check
        ''' for both before indexing. DadosPessoa is an array too, so read index 0 only after
        ''' checking Length.
        ''' </summary>
        Private statusField As StatusConsultaEnum
        
        Private dadosPessoaField() As ProtestoPessoaFisicaInformacaoPessoaFisica
        
        Private participacoesField() As JNProtestoPessoaFisicaInformacaoParticipacaoOutraEmpresa
        
        Private resumoProtestosField() As JNProtestoPessoaFisicaInformacaoProtesto
        
        ''' <summary>
        ''' Protestos has the same element type as Registros in PessoaJuridicaSPCNacional. Each
        ''' property name is also its element name, so neither can be renamed to match the other
        ''' without changing the XML that is read.
        ''' </summary>
        Private protestosField() As JNInformacaoAcaoJuridicaUltimoTituloProtestadoOutros
        
        Private chequesSemFundosField() As JNProtestoPessoaFisicaInformacaoChequeSemFundos
        
        ''' <summary>
        ''' TitulosVencidos exists only in the person result. PessoaJuridicaSPCNacional has no such
        ''' member, so code shared between the two results cannot read it from both.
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
        ''' CNPJ is a Long because fourteen digits exceed Integer's 2,147,483,647. Leading zeros are
        ''' lost, and ToString("D14") restores them: 123 becomes "00000000000123".
        ''' </summary>
        Private cNPJField As Long
        
        Private razaoSocialField As String
        
        Private tipoRelacionamentoField As TipoRelacionamentoEnum
        
        Private participacaoField As Decimal
        
        Private cargoField As String
        
        Private dataEntradaField As String
        
        Private dataSaidaField As String
        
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
        ''' The three amounts in this type share the single MoedaProtestos member; there is no
        ''' separate currency for the first or the largest protest. Counts and amounts read as 0
        ''' when omitted.
        ''' </summary>
        Private quantidadeProtestosAcumuladosField As Integer
        
        Private moedaProtestosField As TipoMoedaEnum
        
        Private valorProtestosAcumuladosField As Decimal
        
        Private dataPrimeiroProtestoField As String
        
        Private valorPrimeiroProtestoField As Decimal
        
        Private dataMaiorProtestoField As String
        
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
        ''' One shape serves every TipoInformacao value. Members the service leaves out for a given
        ''' record, such as Vara or NumeroCartorio, read as 0, and strings read as Nothing. Neither
        ''' raises an error.
        ''' </summary>
        Private tipoInformacaoField As TipoInformacaoJuridicaEnum
        
        Private quantidadeField As Integer
        
        Private dataField As String
        
        Private cidadeField As String
        
        ''' <summary>
        ''' CodigoCidadeReceitaFederal reads as 0 when omitted, so code that matches on it must
        ''' treat 0 as no code, not as a city.
        ''' </summary>
        Private codigoCidadeReceitaFederalField As Integer
        
        Private ufField As String
        
        Private varaField As Integer
        
        Private moedaField As TipoMoedaEnum
        
        Private valorField As Decimal
        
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
        ''' Here the bank of the last bounced cheque is a String, while the agency is an Integer and
        ''' ParametrosConsulta.CodigoBanco is an Integer. Comparing them needs a conversion, and
        ''' with Option Strict Off, converting a non-numeric bank string to a number throws
        ''' InvalidCastException.
        ''' </summary>
        Private dataUltimaAtualizacaoField As String
        
        Private quantidadeField As Integer
        
        Private dataUltimoChequeSemFundosField As String
        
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
        ''' TipoSocioAdministrador is a plain Integer, so unlike the enum members it accepts any
        ''' value the service sends without failing deserialization. Both CPFSocioAdministrador and
        ''' CNPJSocioAdministrador always exist on the object, and whichever one the service omits
        ''' reads as 0.
        ''' </summary>
        Private tipoSocioAdministradorField As Integer
        
        Private cPFSocioAdministradorField As Long
        
        Private cNPJSocioAdministradorField As Long
        
        Private razaoSocialNomeField As String
        
        ''' <summary>
        ''' TipoRelacionamento is an enum and fails deserialization on an undeclared name, while
        ''' TipoSocioAdministrador in the same record does not.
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
        ''' NumeroCNPJConsultado is a Long for the same fourteen-digit reason as CNPJ, and it
        ''' likewise needs left-padding to 14 digits for display.
        ''' </summary>
        Private numeroCNPJConsultadoField As Long
        
        Private dataConsultaField As String
        
        Private razaoSocialField As String
        
        Private dataFundacaoEmpresaField As String
        
        Private tipoEnderecoField As String
        
        Private enderecoField As String
        
        ''' <summary>
        ''' Numero is an Integer. If the service sends a street number with letters or other
        ''' non-digit text, the response fails to deserialize with InvalidOperationException. A
        ''' missing number reads as 0.
        ''' </summary>
        Private numeroField As Integer
        
        Private complementoField As String
        
        ''' <summary>
        ''' CEP is an Integer here and loses leading zeros; pad to eight digits when displaying.
        ''' </summary>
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
        ''' Result of a company query. The same rule as the person result applies: each array is
        ''' Nothing when its element is absent and zero-length when it is present but empty. Status
        ''' is the only non-array member.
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
        ''' CPFCNPJPessoa holds either kind of document as one number. Leading zeros are dropped, so
        ''' the digit count cannot show whether it is a CPF or a CNPJ; TipoCpfCnpj tells them apart.
        ''' Pad by that kind when displaying: 11 digits for a CPF, 14 for a CNPJ.
        ''' </summary>
        Private telefoneField As Telefone
        
        Private cPFCNPJPessoaField As Long
        
        Private tipoCpfCnpjField As CPFCNPJEnum
        
        Private nomeField As String
        
        Private cEPField As Integer
        
        Private enderecoField As String
        
        Private bairroField As String
        
        Private cidadeField As String
        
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
    
End Namespace
