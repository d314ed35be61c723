' Defines the classes that the XmlSerializer maps to and from the XML of a credit and cheque
' consultation and of a lost-document report. SPCNacional is the root of a consultation result. It
' holds a header plus credit, cheque, company, person and trailer sections, and the credit and
' cheque sections carry arrays of detail records. CpfCnpjPessoa is the shared base for records
' keyed by a CPF/CNPJ number, and its XmlInclude list lets the serializer handle three subclasses
' wherever the base type is declared. Every class only stores values: no member validates,
' converts or computes anything, so all checks fall to calling code. With Option Strict Off,
' assigning a wider value to one of these properties compiles and is converted only at run time,
' where an overflow or cast error can surface.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System

Namespace LORMETO.SPC.WS
    
    ''' <summary>
    ''' A phone number whose two parts are written as XML attributes of its element rather than as
    ''' child elements. Both parts are numeric value types, so a missing attribute leaves 0 rather
    ''' than Nothing, and leading zeros are lost: an attribute value of 011 reads back as 11.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Telefone
        
        ''' <summary>
        ''' The private backing fields are what the Serializable attribute's runtime serialization
        ''' stores. Renaming one changes that stored form even though the XML, which follows the
        ''' public property names, stays the same.
        ''' </summary>
        Private dDDField As Integer
        
        Private numeroField As Long
        
        ''' <summary>
        ''' XmlAttribute makes the serializer write this as an attribute named DDD on the Telefone
        ''' element. Removing it turns the value into a child element and changes the shape of the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DDD() As Integer
            Get
                Return Me.dDDField
            End Get
            Set
                Me.dDDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As a Long it holds numbers beyond Integer's 2,147,483,647 limit. Like DDD it is an
        ''' attribute and reads as 0 when absent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Numero() As Long
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The cheque section of a consultation result: a status plus two arrays of detail records.
    ''' Properties without serialization attributes become child elements named after the property,
    ''' and array items are nested inside those elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ChequeSPCNacional
        
        Private statusField As StatusConsultaEnum
        
        Private registrosField() As HeaderConsultaChequeNacional
        
        Private confirmacaoTelefoneField() As DadoRelacionadoTelefoneConsultadoChequeNacional
        
        ''' <summary>
        ''' StatusConsultaEnum is shared with CreditoSPCNacional and SRF, so one status type covers
        ''' all three sections. Status text in the XML that matches no enum member makes
        ''' deserialization fail.
        ''' </summary>
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When the XML has no Registros element the serializer leaves this Nothing, while an empty
        ''' element gives a zero-length array. Callers must test for Nothing before looping.
        ''' </summary>
        Public Property Registros() As HeaderConsultaChequeNacional()
            Get
                Return Me.registrosField
            End Get
            Set
                Me.registrosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same rule applies here: Nothing when the element is missing, a zero-length array
        ''' when it is present but empty.
        ''' </summary>
        Public Property ConfirmacaoTelefone() As DadoRelacionadoTelefoneConsultadoChequeNacional()
            Get
                Return Me.confirmacaoTelefoneField
            End Get
            Set
                Me.confirmacaoTelefoneField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A cheque-consultation header: the inherited CPF/CNPJ, type, name and birth date, followed by
    ''' this class's return code, error text and two detail arrays. The serializer writes base-class
    ''' members before derived ones, so in the XML the identity fields come before DespachoRetorno.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class HeaderConsultaChequeNacional
        Inherits CpfCnpjPessoa
        
        ''' <summary>
        ''' DespachoRetornoChequeEnum is a different type from the DespachoRetornoEnum used by
        ''' HeaderConsultaSPCNacional, so the two headers' return codes are not interchangeable
        ''' values.
        ''' </summary>
        Private despachoRetornoField As DespachoRetornoChequeEnum
        
        Private mensagemErroField As String
        
        Private sustadosField() As SustadoChequeNacional
        
        Private infoComplementaresField() As InformacaoComplementarChequeNacional
        
        Public Property DespachoRetorno() As DespachoRetornoChequeEnum
            Get
                Return Me.despachoRetornoField
            End Get
            Set
                Me.despachoRetornoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The class does not tie this text to any DespachoRetorno value. Whether it is filled
        ''' depends entirely on the XML received.
        ''' </summary>
        Public Property MensagemErro() As String
            Get
                Return Me.mensagemErroField
            End Get
            Set
                Me.mensagemErroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is a separate cheque occurrence for this header. The array is Nothing when
        ''' its element is absent.
        ''' </summary>
        Public Property Sustados() As SustadoChequeNacional()
            Get
                Return Me.sustadosField
            End Get
            Set
                Me.sustadosField = value
            End Set
        End Property
        
        Public Property InfoComplementares() As InformacaoComplementarChequeNacional()
            Get
                Return Me.infoComplementaresField
            End Get
            Set
                Me.infoComplementaresField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One cheque occurrence: a return reason, an information type, bank, branch, account, cheque
    ''' number range, date, amount and informant. It declares CPFCNPJPessoa and TipoCpfCnpj itself
    ''' instead of inheriting CpfCnpjPessoa. For that reason it is not among that base's XmlInclude
    ''' subclasses and cannot be stored where a CpfCnpjPessoa is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SustadoChequeNacional
        
        Private motivoDevolucaoField As MotivoDevolucao
        
        Private tipoInformacaoField As TipoInformacaoEnum
        
        ''' <summary>
        ''' Bank and branch are plain Integers here, whereas TalonarioPerdido uses CodigoNome-based
        ''' objects for them. An absent element reads as 0.
        ''' </summary>
        Private bancoField As Integer
        
        Private agenciaField As Integer
        
        Private contaCorrenteField As Long
        
        ''' <summary>
        ''' ChequeInicial and ChequeFinal bound a range of cheque numbers. Nothing in the class
        ''' enforces ChequeInicial &lt;= ChequeFinal, so code that iterates the range has to check
        ''' the order itself.
        ''' </summary>
        Private chequeInicialField As Long
        
        Private chequeFinalField As Long
        
        ''' <summary>
        ''' Dates stay as the raw text from the XML. No parsing happens here, so the format is
        ''' whatever the sender used, and callers must parse it themselves.
        ''' </summary>
        Private dataOcorrenciaField As String
        
        ''' <summary>
        ''' The serializer reads Decimal with invariant formatting, so an amount arrives as 150.75
        ''' with a point separator regardless of the machine's culture. A comma form such as 150,75
        ''' makes deserialization fail.
        ''' </summary>
        Private valorField As Decimal
        
        Private nomeAssociadoInformanteField As String
        
        ''' <summary>
        ''' As a Long the document number loses leading zeros: the text 01234567890 reads as
        ''' 1234567890. Any fixed-width display or comparison with padded text has to restore the
        ''' zeros.
        ''' </summary>
        Private cPFCNPJPessoaField As Long
        
        Private tipoCpfCnpjField As CPFCNPJEnum
        
        Public Property MotivoDevolucao() As MotivoDevolucao
            Get
                Return Me.motivoDevolucaoField
            End Get
            Set
                Me.motivoDevolucaoField = value
            End Set
        End Property
        
        Public Property TipoInformacao() As TipoInformacaoEnum
            Get
                Return Me.tipoInformacaoField
            End Get
            Set
                Me.tipoInformacaoField = value
            End Set
        End Property
        
        Public Property Banco() As Integer
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
            End Set
        End Property
        
        Public Property Agencia() As Integer
            Get
                Return Me.agenciaField
            End Get
            Set
                Me.agenciaField = value
            End Set
        End Property
        
        Public Property ContaCorrente() As Long
            Get
                Return Me.contaCorrenteField
            End Get
            Set
                Me.contaCorrenteField = value
            End Set
        End Property
        
        Public Property ChequeInicial() As Long
            Get
                Return Me.chequeInicialField
            End Get
            Set
                Me.chequeInicialField = value
            End Set
        End Property
        
        Public Property ChequeFinal() As Long
            Get
                Return Me.chequeFinalField
            End Get
            Set
                Me.chequeFinalField = value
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
        
        Public Property Valor() As Decimal
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
        
        Public Property NomeAssociadoInformante() As String
            Get
                Return Me.nomeAssociadoInformanteField
            End Get
            Set
                Me.nomeAssociadoInformanteField = value
            End Set
        End Property
        
        Public Property CPFCNPJPessoa() As Long
            Get
                Return Me.cPFCNPJPessoaField
            End Get
            Set
                Me.cPFCNPJPessoaField = value
            End Set
        End Property
        
        Public Property TipoCpfCnpj() As CPFCNPJEnum
            Get
                Return Me.tipoCpfCnpjField
            End Get
            Set
                Me.tipoCpfCnpjField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members of its own; all of its data comes from CodigoNome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MotivoDevolucao
        Inherits CodigoNome
    End Class
    
    ''' <summary>
    ''' Wraps a single text value. HeaderConsultaChequeNacional keeps an array of these for its
    ''' free-text complementary information.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InformacaoComplementarChequeNacional
        
        Private textoInformacaoComplementarField As String
        
        Public Property TextoInformacaoComplementar() As String
            Get
                Return Me.textoInformacaoComplementarField
            End Get
            Set
                Me.textoInformacaoComplementarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The base for records identified by a CPF/CNPJ number. The three XmlInclude attributes
    ''' register HeaderConsultaSPCNacional, InformacaoReceitaFederal and
    ''' HeaderConsultaChequeNacional with the serializer. A slot declared as CpfCnpjPessoa can
    ''' therefore hold any of them, with the XML marking the concrete type through xsi:type. A new
    ''' subclass placed in such a slot without being added to this list makes serialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(HeaderConsultaSPCNacional)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InformacaoReceitaFederal)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(HeaderConsultaChequeNacional)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CpfCnpjPessoa
        
        Private cPFCNPJPessoaField As Long
        
        Private tipoCpfCnpjField As CPFCNPJEnum
        
        Private nomePessoaField As String
        
        ''' <summary>
        ''' The birth date is kept as unparsed text, like every other date in these classes.
        ''' </summary>
        Private dataNascimentoField As String
        
        Public Property CPFCNPJPessoa() As Long
            Get
                Return Me.cPFCNPJPessoaField
            End Get
            Set
                Me.cPFCNPJPessoaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Distinguishes the two kinds of number held in CPFCNPJPessoa. XML text that matches no
        ''' member of CPFCNPJEnum makes deserialization fail.
        ''' </summary>
        Public Property TipoCpfCnpj() As CPFCNPJEnum
            Get
                Return Me.tipoCpfCnpjField
            End Get
            Set
                Me.tipoCpfCnpjField = value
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
        
        Public Property DataNascimento() As String
            Get
                Return Me.dataNascimentoField
            End Get
            Set
                Me.dataNascimentoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The header of an SPCNacional result: the inherited identity fields plus one return code. It
    ''' is the declared type of SPCNacional.HeaderConsulta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class HeaderConsultaSPCNacional
        Inherits CpfCnpjPessoa
        
        Private despachoRetornoField As DespachoRetornoEnum
        
        Public Property DespachoRetorno() As DespachoRetornoEnum
            Get
                Return Me.despachoRetornoField
            End Get
            Set
                Me.despachoRetornoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An identity record extended with mother's name, voter registration, CPF status and
    ''' description, plus batch and manual-entry bookkeeping fields. All of its dates and times are
    ''' strings, and the batch number and user code are Integers, so nothing is checked on read
    ''' beyond numeric parsing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InformacaoReceitaFederal
        Inherits CpfCnpjPessoa
        
        Private nomeMaeField As String
        
        Private numeroTituloEleitorField As String
        
        Private statusCPFField As String
        
        Private descricaoStatusField As String
        
        ''' <summary>
        ''' As an Integer, an absent element leaves 0, which cannot be told apart from a real value
        ''' of 0.
        ''' </summary>
        Private numeroRemessaSRFField As Integer
        
        Private dataInclusaoManualCPFField As String
        
        Private siglaUsuarioInclusaoManualField As String
        
        Private dataGeracaoRemessaSRFField As String
        
        Private dataLeituraRemessaSRFField As String
        
        ''' <summary>
        ''' The date and time of the manual entry arrive as two separate strings. Combining them
        ''' into one moment is left to the caller.
        ''' </summary>
        Private horaInclusaoManualCPFField As String
        
        Private codigoUsuarioDB2LeituraRemessaField As Integer
        
        Private siglaUsuarioDB2LeituraRemessaField As String
        
        Private nomeUsuarioDB2LeituraRemessaField As String
        
        Public Property NomeMae() As String
            Get
                Return Me.nomeMaeField
            End Get
            Set
                Me.nomeMaeField = value
            End Set
        End Property
        
        Public Property NumeroTituloEleitor() As String
            Get
                Return Me.numeroTituloEleitorField
            End Get
            Set
                Me.numeroTituloEleitorField = value
            End Set
        End Property
        
        Public Property StatusCPF() As String
            Get
                Return Me.statusCPFField
            End Get
            Set
                Me.statusCPFField = value
            End Set
        End Property
        
        Public Property DescricaoStatus() As String
            Get
                Return Me.descricaoStatusField
            End Get
            Set
                Me.descricaoStatusField = value
            End Set
        End Property
        
        Public Property NumeroRemessaSRF() As Integer
            Get
                Return Me.numeroRemessaSRFField
            End Get
            Set
                Me.numeroRemessaSRFField = value
            End Set
        End Property
        
        Public Property DataInclusaoManualCPF() As String
            Get
                Return Me.dataInclusaoManualCPFField
            End Get
            Set
                Me.dataInclusaoManualCPFField = value
            End Set
        End Property
        
        Public Property SiglaUsuarioInclusaoManual() As String
            Get
                Return Me.siglaUsuarioInclusaoManualField
            End Get
            Set
                Me.siglaUsuarioInclusaoManualField = value
            End Set
        End Property
        
        Public Property DataGeracaoRemessaSRF() As String
            Get
                Return Me.dataGeracaoRemessaSRFField
            End Get
            Set
                Me.dataGeracaoRemessaSRFField = value
            End Set
        End Property
        
        Public Property DataLeituraRemessaSRF() As String
            Get
                Return Me.dataLeituraRemessaSRFField
            End Get
            Set
                Me.dataLeituraRemessaSRFField = value
            End Set
        End Property
        
        Public Property HoraInclusaoManualCPF() As String
            Get
                Return Me.horaInclusaoManualCPFField
            End Get
            Set
                Me.horaInclusaoManualCPFField = value
            End Set
        End Property
        
        Public Property CodigoUsuarioDB2LeituraRemessa() As Integer
            Get
                Return Me.codigoUsuarioDB2LeituraRemessaField
            End Get
            Set
                Me.codigoUsuarioDB2LeituraRemessaField = value
            End Set
        End Property
        
        Public Property SiglaUsuarioDB2LeituraRemessa() As String
            Get
                Return Me.siglaUsuarioDB2LeituraRemessaField
            End Get
            Set
                Me.siglaUsuarioDB2LeituraRemessaField = value
            End Set
        End Property
        
        Public Property NomeUsuarioDB2LeituraRemessa() As String
            Get
                Return Me.nomeUsuarioDB2LeituraRemessaField
            End Get
            Set
                Me.nomeUsuarioDB2LeituraRemessaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One consultation record: city, state, member name and date, all kept as text.
    ''' CreditoSPCNacional holds an array of these as Passagens.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PassagemSPCNacional
        
        Private cidadeField As String
        
        Private estadoField As String
        
        Private nomeAssociadoField As String
        
        Private dataConsultaField As String
        
        Public Property Cidade() As String
            Get
                Return Me.cidadeField
            End Get
            Set
                Me.cidadeField = value
            End Set
        End Property
        
        Public Property Estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        Public Property NomeAssociado() As String
            Get
                Return Me.nomeAssociadoField
            End Get
            Set
                Me.nomeAssociadoField = value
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
    End Class
    
    ''' <summary>
    ''' Holds a single alert text. CreditoSPCNacional keeps an array of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AlertaSPCNacional
        
        Private descricaoAlertaField As String
        
        Public Property DescricaoAlerta() As String
            Get
                Return Me.descricaoAlertaField
            End Get
            Set
                Me.descricaoAlertaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One debt entry of the credit section: the reporting member's city, state and name, a
    ''' buyer-or-guarantor type, the contract, two dates and the amount owed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AssociadoSPCNacional
        
        Private cidadeField As String
        
        Private estadoField As String
        
        Private nomeAssociadoField As String
        
        ''' <summary>
        ''' XML text outside the members of CompradorFiadorEnum makes deserialization fail rather
        ''' than leaving a default.
        ''' </summary>
        Private tipoCompradorFiadorField As CompradorFiadorEnum
        
        Private contratoField As String
        
        Private dataAtrasoField As String
        
        Private dataEnvioField As String
        
        Private valorDividaField As Decimal
        
        Public Property Cidade() As String
            Get
                Return Me.cidadeField
            End Get
            Set
                Me.cidadeField = value
            End Set
        End Property
        
        Public Property Estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        Public Property NomeAssociado() As String
            Get
                Return Me.nomeAssociadoField
            End Get
            Set
                Me.nomeAssociadoField = value
            End Set
        End Property
        
        Public Property TipoCompradorFiador() As CompradorFiadorEnum
            Get
                Return Me.tipoCompradorFiadorField
            End Get
            Set
                Me.tipoCompradorFiadorField = value
            End Set
        End Property
        
        Public Property Contrato() As String
            Get
                Return Me.contratoField
            End Get
            Set
                Me.contratoField = value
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
        
        Public Property DataEnvio() As String
            Get
                Return Me.dataEnvioField
            End Get
            Set
                Me.dataEnvioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the amount exact, so summing entries across Registros introduces no binary
        ''' rounding. The value reads as 0 when its element is absent.
        ''' </summary>
        Public Property ValorDivida() As Decimal
            Get
                Return Me.valorDividaField
            End Get
            Set
                Me.valorDividaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The credit section: a status and three independent arrays of debt entries, alerts and
    ''' consultation records. No index links one array to another, and each array is Nothing when
    ''' its element is missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CreditoSPCNacional
        
        Private statusField As StatusConsultaEnum
        
        Private registrosField() As AssociadoSPCNacional
        
        Private alertasField() As AlertaSPCNacional
        
        Private passagensField() As PassagemSPCNacional
        
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Registros() As AssociadoSPCNacional()
            Get
                Return Me.registrosField
            End Get
            Set
                Me.registrosField = value
            End Set
        End Property
        
        Public Property Alertas() As AlertaSPCNacional()
            Get
                Return Me.alertasField
            End Get
            Set
                Me.alertasField = value
            End Set
        End Property
        
        Public Property Passagens() As PassagemSPCNacional()
            Get
                Return Me.passagensField
            End Get
            Set
                Me.passagensField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The root of a consultation result. Each of the six sections is a separate reference that
    ''' stays Nothing when its element is absent. A reply carrying only the credit section leaves
    ''' Cheque, PessoaJuridica, PessoaFisica and the others Nothing, so code reading this object
    ''' must check each section before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SPCNacional
        
        Private headerConsultaField As HeaderConsultaSPCNacional
        
        Private creditoField As CreditoSPCNacional
        
        Private chequeField As ChequeSPCNacional
        
        Private pessoaJuridicaField As PessoaJuridicaSPCNacional
        
        Private pessoaFisicaField As PessoaFisicaSPCNacional
        
        Private traillerConsultaField As TraillerConsultaSPCNacional
        
        Public Property HeaderConsulta() As HeaderConsultaSPCNacional
            Get
                Return Me.headerConsultaField
            End Get
            Set
                Me.headerConsultaField = value
            End Set
        End Property
        
        Public Property Credito() As CreditoSPCNacional
            Get
                Return Me.creditoField
            End Get
            Set
                Me.creditoField = value
            End Set
        End Property
        
        Public Property Cheque() As ChequeSPCNacional
            Get
                Return Me.chequeField
            End Get
            Set
                Me.chequeField = value
            End Set
        End Property
        
        Public Property PessoaJuridica() As PessoaJuridicaSPCNacional
            Get
                Return Me.pessoaJuridicaField
            End Get
            Set
                Me.pessoaJuridicaField = value
            End Set
        End Property
        
        Public Property PessoaFisica() As PessoaFisicaSPCNacional
            Get
                Return Me.pessoaFisicaField
            End Get
            Set
                Me.pessoaFisicaField = value
            End Set
        End Property
        
        Public Property TraillerConsulta() As TraillerConsultaSPCNacional
            Get
                Return Me.traillerConsultaField
            End Get
            Set
                Me.traillerConsultaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a status with an array of InformacaoReceitaFederal records. The shared
    ''' StatusConsultaEnum means the same status values apply here as in the credit and cheque
    ''' sections.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SRF
        
        Private statusField As StatusConsultaEnum
        
        Private dadosReceitaField() As InformacaoReceitaFederal
        
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property DadosReceita() As InformacaoReceitaFederal()
            Get
                Return Me.dadosReceitaField
            End Get
            Set
                Me.dadosReceitaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One condition of a scoring plan: server and plan codes with a plan description, a sequence
    ''' number and description for the condition, and its parameter score.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PlanoCondicao
        
        Private codigoServidorField As Integer
        
        Private codigoPlanoField As Integer
        
        Private descricaoPlanoField As String
        
        Private sequencialCondicaoField As Integer
        
        Private descricaoCondicaoField As String
        
        ''' <summary>
        ''' The parameter score is a Decimal, read with invariant formatting like the other amounts,
        ''' and is 0 when absent.
        ''' </summary>
        Private escoreParametroField As Decimal
        
        Public Property CodigoServidor() As Integer
            Get
                Return Me.codigoServidorField
            End Get
            Set
                Me.codigoServidorField = value
            End Set
        End Property
        
        Public Property CodigoPlano() As Integer
            Get
                Return Me.codigoPlanoField
            End Get
            Set
                Me.codigoPlanoField = value
            End Set
        End Property
        
        Public Property DescricaoPlano() As String
            Get
                Return Me.descricaoPlanoField
            End Get
            Set
                Me.descricaoPlanoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The position of the condition within its plan. The PlanoCondicoes array in Score keeps
        ''' the order in which items appear in the XML, and nothing here sorts by this value.
        ''' </summary>
        Public Property SequencialCondicao() As Integer
            Get
                Return Me.sequencialCondicaoField
            End Get
            Set
                Me.sequencialCondicaoField = value
            End Set
        End Property
        
        Public Property DescricaoCondicao() As String
            Get
                Return Me.descricaoCondicaoField
            End Get
            Set
                Me.descricaoCondicaoField = value
            End Set
        End Property
        
        Public Property EscoreParametro() As Decimal
            Get
                Return Me.escoreParametroField
            End Get
            Set
                Me.escoreParametroField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups three arrays: crediscore entries, server-side score results and plan conditions.
    ''' Nothing in this class pairs entries across the arrays, and each array is Nothing when its
    ''' element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Score
        
        Private crediscoresField() As Crediscore
        
        Private crediscoresServerField() As CrediscoreServer
        
        Private planoCondicoesField() As PlanoCondicao
        
        Public Property Crediscores() As Crediscore()
            Get
                Return Me.crediscoresField
            End Get
            Set
                Me.crediscoresField = value
            End Set
        End Property
        
        Public Property CrediscoresServer() As CrediscoreServer()
            Get
                Return Me.crediscoresServerField
            End Get
            Set
                Me.crediscoresServerField = value
            End Set
        End Property
        
        Public Property PlanoCondicoes() As PlanoCondicao()
            Get
                Return Me.planoCondicoesField
            End Get
            Set
                Me.planoCondicoesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Crediscore
        Inherits CodigoNome
    End Class
    
    ''' <summary>
    ''' Adds a computed score, risk, exposure and an exposure rating to the CodigoNome base, which
    ''' Crediscore also uses. Base members serialize first, so the inherited elements come before
    ''' EscoreCalculado in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CrediscoreServer
        Inherits CodigoNome
        
        Private escoreCalculadoField As Decimal
        
        Private riscoField As Decimal
        
        Private exposicaoField As Decimal
        
        Private conceitoExposicaoField As ConceitoExposicaoEnum
        
        Public Property EscoreCalculado() As Decimal
            Get
                Return Me.escoreCalculadoField
            End Get
            Set
                Me.escoreCalculadoField = value
            End Set
        End Property
        
        Public Property Risco() As Decimal
            Get
                Return Me.riscoField
            End Get
            Set
                Me.riscoField = value
            End Set
        End Property
        
        Public Property Exposicao() As Decimal
            Get
                Return Me.exposicaoField
            End Get
            Set
                Me.exposicaoField = value
            End Set
        End Property
        
        Public Property ConceitoExposicao() As ConceitoExposicaoEnum
            Get
                Return Me.conceitoExposicaoField
            End Get
            Set
                Me.conceitoExposicaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One lost cheque book: the SPC entity, bank and branch, a sequence number, the cheque range,
    ''' the account and three dates. Unlike SustadoChequeNacional, the cheque range here is Integer
    ''' and the account is a String, so values copied between the two need conversion. A cheque
    ''' number above 2,147,483,647 cannot be read into these Integer fields and makes
    ''' deserialization fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TalonarioPerdido
        
        Private sPCField As SPC
        
        Private bancoField As Banco
        
        Private agenciaField As Agencia
        
        Private sequencialField As Integer
        
        Private chequeInicialField As Integer
        
        Private chequeFinalField As Integer
        
        ''' <summary>
        ''' As a String, the account keeps any leading zeros and separators exactly as received.
        ''' </summary>
        Private contaCorrenteField As String
        
        Private dataCadastroField As String
        
        ''' <summary>
        ''' Registration, inclusion and occurrence dates are three independent strings. No ordering
        ''' between them is checked.
        ''' </summary>
        Private dataInclusaoField As String
        
        Private dataOcorrenciaField As String
        
        Public Property SPC() As SPC
            Get
                Return Me.sPCField
            End Get
            Set
                Me.sPCField = value
            End Set
        End Property
        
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
        
        Public Property Sequencial() As Integer
            Get
                Return Me.sequencialField
            End Get
            Set
                Me.sequencialField = value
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
    ''' A code and name pair written as two XML attributes on the element. Both are strings, so a
    ''' numeric-looking code keeps its leading zeros, unlike the Integer bank and branch in
    ''' SustadoChequeNacional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SPC
        
        Private codigoField As String
        
        Private nomeField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' The bank reference of TalonarioPerdido; its data is inherited entirely from CodigoNome, as
    ''' with Agencia below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Banco
        Inherits CodigoNome
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Agencia
        Inherits CodigoNome
    End Class
    
    ''' <summary>
    ''' One lost document: its type, its number, the date the loss was communicated and a free note.
    ''' The number is a String, so any formatting in it is kept as received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DocumentoPerdido
        
        Private tipoDocumentoField As TipoDocumento
        
        Private numeroDocumentoField As String
        
        Private dataComunicacaoPerdaField As String
        
        Private observacaoField As String
        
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
        
        Public Property DataComunicacaoPerda() As String
            Get
                Return Me.dataComunicacaoPerdaField
            End Get
            Set
                Me.dataComunicacaoPerdaField = value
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
    ''' A report of losses for one person: the SPC entity, two phones, job, address and a note, plus
    ''' arrays of lost documents and lost cheque books. Both phones use Telefone, so each is an
    ''' element carrying DDD and Numero as attributes, and a phone left Nothing is omitted from the
    ''' XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PerdaDocumento
        
        Private sPCField As SPC
        
        Private telefoneComercialField As Telefone
        
        Private telefoneResidencialField As Telefone
        
        Private empregoField As String
        
        Private enderecoField As String
        
        ''' <summary>
        ''' A String, unlike Telefone.Numero, so a value such as 12A or S/N is kept as written.
        ''' </summary>
        Private numeroField As String
        
        Private observacaoField As String
        
        ''' <summary>
        ''' Both arrays are Nothing when their element is absent and zero-length when it is present
        ''' without items, so loops over them need a Nothing check first.
        ''' </summary>
        Private documentosPerdidosField() As DocumentoPerdido
        
        Private talonariosPerdidosField() As TalonarioPerdido
        
        Public Property SPC() As SPC
            Get
                Return Me.sPCField
            End Get
            Set
                Me.sPCField = value
            End Set
        End Property
        
        Public Property TelefoneComercial() As Telefone
            Get
                Return Me.telefoneComercialField
            End Get
            Set
                Me.telefoneComercialField = value
            End Set
        End Property
        
        Public Property TelefoneResidencial() As Telefone
            Get
                Return Me.telefoneResidencialField
            End Get
            Set
                Me.telefoneResidencialField = value
            End Set
        End Property
        
        Public Property Emprego() As String
            Get
                Return Me.empregoField
            End Get
            Set
                Me.empregoField = value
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
        
        Public Property Numero() As String
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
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
        
        Public Property DocumentosPerdidos() As DocumentoPerdido()
            Get
                Return Me.documentosPerdidosField
            End Get
            Set
                Me.documentosPerdidosField = value
            End Set
        End Property
        
        Public Property TalonariosPerdidos() As TalonarioPerdido()
            Get
                Return Me.talonariosPerdidosField
            End Get
            Set
                Me.talonariosPerdidosField = value
            End Set
        End Property
    End Class
End Namespace
