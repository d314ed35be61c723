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
    ''' Debt record for a company. It repeats several members of Registro but does not inherit from
    ''' it, so code written against Registro will not accept it and each shared member has to be
    ''' read on its own. Every date here is a String, so the serializer never checks or converts its
    ''' format, and comparing two of them is a plain text comparison.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RegistroJuridico
        
        ''' <summary>
        ''' The private fields hold the state that SerializableAttribute exposes to binary
        ''' serialization, which records field names. XmlSerializer uses the public property names
        ''' instead. Renaming a field therefore affects one format and renaming a property affects
        ''' the other.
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
        
        Private valorDividaField As Decimal
        
        Private observacaoField As String
        
        Private possuiProtestoField As SimNaoEnum
        
        Private dataNotificacaoField As String
        
        Private dataLiberacaoConsultaField As String
        
        ''' <summary>
        ''' None of these properties has an XmlElement attribute, so each property name is also the
        ''' element name in the XML. If a property is renamed, the service's element of the old name
        ''' no longer fills it and the value stays at its default.
        ''' </summary>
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
        
        ''' <summary>
        ''' This property has the same name as its type. Inside this class, an expression that uses
        ''' the name TipoDocumento binds to the property, not to the type.
        ''' </summary>
        Public Property TipoDocumento() As TipoDocumento
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes members in declaration order. Moving a property changes the order
        ''' of the elements in any XML produced from this class.
        ''' </summary>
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
        
        ''' <summary>
        ''' ValorDivida is Decimal, so the digits arrive exactly as sent with no binary rounding.
        ''' XmlSerializer reads and writes it in invariant format, with "." as the decimal separator
        ''' whatever the machine culture. An absent element leaves 0, which cannot be told apart
        ''' from a real zero debt. An element that is present but empty does not parse and makes
        ''' deserialization fail.
        ''' </summary>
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
        
        ''' <summary>
        ''' PossuiProtesto is an enum. Element text that matches no member of SimNaoEnum makes
        ''' deserialization fail. An absent element leaves the enum's zero value.
        ''' </summary>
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
    ''' Groups three object references. Any of them stays Nothing when its element is missing from
    ''' the reply, so check each one before reading its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SPCAssociadoFilial
        
        Private sPCField As SPC
        
        Private associadoField As Associado
        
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
    ''' Associado adds nothing to CodigoNome. Being a separate class gives it its own XML type name
    ''' in the namespace set by XmlType, distinct from Filial.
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
    ''' Filial has the same shape as Associado, but as its own class it maps to a different schema
    ''' type.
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
    ''' All six properties carry XmlAttribute, so they travel as attributes on the element rather
    ''' than as child elements. Dropping the attribute changes the expected XML shape, and the
    ''' values sent by the service would no longer be read. SPC is text while Associado and Filial
    ''' are Integer. An absent attribute leaves the numbers at 0 and the flags at False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QualificacaoAssociado
        
        Private sPCField As String
        
        Private associadoField As Integer
        
        Private filialField As Integer
        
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
    ''' Result of a company lookup. Registros stays Nothing when the reply has no Registros element.
    ''' It becomes an empty array when the element is present but has no items. Check for both cases
    ''' before indexing.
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
        
        ''' <summary>
        ''' Status is an enum. An absent element leaves its zero value, and unknown text makes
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
    ''' Summary of lookup history. QuantidadePassagens and the length of Registros are filled
    ''' independently and nothing in this class keeps them equal. Use the array's own length when
    ''' iterating over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PassagemSintetico
        
        Private tipoPassagemField As TipoPassagemEnum
        
        Private dataInicialConsultaField As String
        
        Private quantidadePassagensField As Integer
        
        Private periodoAvaliadoField As Integer
        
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
        
        ''' <summary>
        ''' An absent element leaves 0 here, and an empty one does not parse as Integer.
        ''' </summary>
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
        
        ''' <summary>
        ''' Registros is Nothing when no Registros element was sent.
        ''' </summary>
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
    ''' One entry in the lookup history. Associado, Telefone and Qualificacao are references and may
    ''' be Nothing. The Integer and enum members read as their zero value when their element is
    ''' absent.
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
        
        Private quantidadePassagensField As Integer
        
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
        
        ''' <summary>
        ''' These two properties and UFBaseConsultada are plain text, kept as sent with no
        ''' validation.
        ''' </summary>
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
    ''' One post-dated cheque inside a LoteChequePreDatado. NumeroLote repeats a batch number that
    ''' the parent lot also holds, and nothing here makes the two agree.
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
        ''' ValorCheque is Decimal and reads as 0 when its element is absent, so a missing amount
        ''' looks the same as a zero amount.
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
    ''' Batch of post-dated cheques. ChequeInicial and ChequeFinal bound a range of cheque numbers,
    ''' and ChequesPreDatados lists cheques. This class stores both exactly as received and does not
    ''' relate one to the other.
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
        
        ''' <summary>
        ''' ContaCorrente is text rather than a number, so any leading zeros or separators in the
        ''' account come through unchanged.
        ''' </summary>
        Private contaCorrenteField As String
        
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
    ''' Pairs a return reason with a cheque number. It is used for the entries of
    ''' RetornoConsultaBanrisul.ChequesBloqueados. XmlType sets no TypeName, so the class name is
    ''' also the XML type name, and renaming the class changes that name.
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
    ''' Bank reply nested inside ChequeSPCLocal. Mensagem is free text. ChequesBloqueados stays
    ''' Nothing when its element is missing.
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
        
        Private chequesBloqueadosField() As RetornoConsultaBanrisulMotivodevolucao
        
        Public Property Status() As StatusConsultaEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodigoRetorno is an enum. Text the enum does not define makes the whole reply fail to
        ''' deserialize, not just this member.
        ''' </summary>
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
    ''' Alert attached to a cheque lookup. TipoAlerta is a String, not an enum, so any value is
    ''' accepted without error. Sequencial, ChequeInicial and ChequeFinal read as 0 when absent.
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
    ''' Central bank entry. Its three dates are all text, and a missing one stays Nothing rather
    ''' than taking a default date. QuantidadeCheques reads as 0 when absent.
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
    ''' Result of a cheque lookup, made of six independent parts. Each of the four arrays and the
    ''' two object references stays Nothing when its element is missing, so a partial reply can
    ''' still be read one part at a time.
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
        
        Private banrisulField As RetornoConsultaBanrisul
        
        Private passagensField As PassagemSintetico
        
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
        
        ''' <summary>
        ''' This property has the same name as the Bacen type. Inside this class, an expression that
        ''' uses the name Bacen binds to the property.
        ''' </summary>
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
        
        ''' <summary>
        ''' Banrisul is Nothing when the reply carries no bank section.
        ''' </summary>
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
    ''' RegistroCheque serializes the members inherited from Registro first, then Banco,
    ''' MotivoDevolucao and DataEmissao.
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
    ''' Registro is the declared base type for RegistroCheque and RegistroCredito. The two
    ''' XmlInclude attributes let XmlSerializer write and read those subclasses through a member
    ''' typed as Registro, marking each with an xsi:type attribute. Any further subclass must be
    ''' listed here too, or serializing it through a Registro reference throws.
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
        ''' ValorDivida follows the same Decimal rules as in RegistroJuridico: invariant format, 0
        ''' when absent, and a failure when the element is present but empty.
        ''' </summary>
        Private valorDividaField As Decimal
        
        Private observacaoField As String
        
        Private empresaCredoraField As String
        
        ''' <summary>
        ''' FlagCompradorFiador is a String, not an enum, so the serializer accepts any text here.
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
    ''' RegistroCredito adds only DataCompra to Registro. Unlike RegistroJuridico, it has
    ''' DataAtraso, EmpresaCredora, FlagCompradorFiador and NomeAfiancado, and it has no
    ''' TipoDocumento or PossuiProtesto.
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
    ''' Extra note attached to a credit lookup. The Observacoes array keeps the order of the XML,
    ''' and nothing here sorts it by Sequencial or DataOcorrencia.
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
    ''' Result of a credit lookup. Registros is typed as RegistroCredito, so each entry carries
    ''' DataCompra along with the Registro members. Registros and Observacoes are each Nothing when
    ''' their element is missing.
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
    ''' Member address. CEP, Numero, CodigoAssociado and CodigoFilial are Integer. An absent element
    ''' reads as 0 and cannot be told apart from a real 0. A value held as Integer keeps no leading
    ''' zeros. CodigoSPC, UF and the other text members come through exactly as sent.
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
        
        ''' <summary>
        ''' CEP is numeric, so any leading zeros in the text are dropped. An empty element makes
        ''' deserialization fail.
        ''' </summary>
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
    
End Namespace
