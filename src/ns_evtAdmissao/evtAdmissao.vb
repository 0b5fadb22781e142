' Classes mapped by XmlSerializer to inline schema types in the eSocial admission event namespace:
' statutory regime data, contract data and the contractual working-hours block. Each public
' property only reads or writes a private backing field, so the object graph is plain data that
' the serializer walks to write or read XML elements. Constructors create some nested child
' objects up front, so those elements are present by default. A boolean ending in Specified
' decides whether its optional value-type partner is written, so callers must set it to True
' whenever they assign that value. Array properties become repeated sibling elements with no
' wrapper.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtAdmissao
    
    ''' <summary>
    ''' AnonymousType means the schema declares this type inline inside its parent element, so the
    ''' serializer uses the enclosing element name and writes no type attribute; every element of
    ''' this class lands in the namespace URI given here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Public Class EvtAdmissaoVinculoInfoRegimeTrabInfoEstatutario
        
        ''' <summary>
        ''' Short with no Specified partner, so the element is always written, as 0 when never
        ''' assigned.
        ''' </summary>
        Private indProvimField As Short
        
        Private tpProvField As Short
        
        ''' <summary>
        ''' The three Date fields have no Specified partner either, so an unset value is written as
        ''' Date.MinValue, which appears as 0001-01-01.
        ''' </summary>
        Private dtNomeacaoField As Date
        
        Private dtPosseField As Date
        
        Private dtExercicioField As Date
        
        Private tpPlanRPField As Short
        
        ''' <summary>
        ''' XmlSerializer pairs a member named XSpecified with X: while False, tpPlanRP is left out
        ''' of the output, and when reading, the flag becomes True only if the element was present.
        ''' </summary>
        Private tpPlanRPFieldSpecified As Boolean
        
        Private infoDecJudField As EvtAdmissaoVinculoInfoRegimeTrabInfoEstatutarioInfoDecJud
        
        Public Sub New()
            MyBase.New
            ' Creating infoDecJud here means it is written as an element, possibly empty, unless a
            ' caller sets the property to Nothing, in which case the serializer skips it.
            Me.infoDecJudField = New EvtAdmissaoVinculoInfoRegimeTrabInfoEstatutarioInfoDecJud
        End Sub
        
        Public Property indProvim() As Short
            Get
                Return Me.indProvimField
            End Get
            Set
                Me.indProvimField = value
            End Set
        End Property
        
        Public Property tpProv() As Short
            Get
                Return Me.tpProvField
            End Get
            Set
                Me.tpProvField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType date writes only the calendar part as yyyy-MM-dd and drops any time of day, so
        ''' 2020-03-15 14:30 is written as 2020-03-15.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtNomeacao() As Date
            Get
                Return Me.dtNomeacaoField
            End Get
            Set
                Me.dtNomeacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtPosse() As Date
            Get
                Return Me.dtPosseField
            End Get
            Set
                Me.dtPosseField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtExercicio() As Date
            Get
                Return Me.dtExercicioField
            End Get
            Set
                Me.dtExercicioField = value
            End Set
        End Property
        
        Public Property tpPlanRP() As Short
            Get
                Return Me.tpPlanRPField
            End Get
            Set
                Me.tpPlanRPField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself from being written as an element while the serializer
        ''' still consults it for tpPlanRP.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpPlanRPSpecified() As Boolean
            Get
                Return Me.tpPlanRPFieldSpecified
            End Get
            Set
                Me.tpPlanRPFieldSpecified = value
            End Set
        End Property
        
        Public Property infoDecJud() As EvtAdmissaoVinculoInfoRegimeTrabInfoEstatutarioInfoDecJud
            Get
                Return Me.infoDecJudField
            End Get
            Set
                Me.infoDecJudField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Contract block of the admission; the scalar codes come first, then the nested objects and
    ''' repeated groups in declaration order, and that order is the element order the serializer
    ''' writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Public Class EvtAdmissaoVinculoInfoContrato
        
        ''' <summary>
        ''' String elements are skipped when Nothing and written as empty elements when set to an
        ''' empty string.
        ''' </summary>
        Private codCargoField As String
        
        Private codFuncaoField As String
        
        Private codCategField As String
        
        Private codCarreiraField As String
        
        Private dtIngrCarrField As Date
        
        ''' <summary>
        ''' Controls whether dtIngrCarr is written, following the same Specified convention as
        ''' tpPlanRP.
        ''' </summary>
        Private dtIngrCarrFieldSpecified As Boolean
        
        Private remuneracaoField As TRemun
        
        Private duracaoField As EvtAdmissaoVinculoInfoContratoDuracao
        
        Private localTrabalhoField As EvtAdmissaoVinculoInfoContratoLocalTrabalho
        
        Private horContratualField As EvtAdmissaoVinculoInfoContratoHorContratual
        
        Private filiacaoSindicalField() As EvtAdmissaoVinculoInfoContratoFiliacaoSindical
        
        Private alvaraJudicialField As EvtAdmissaoVinculoInfoContratoAlvaraJudicial
        
        Private observacoesField() As EvtAdmissaoVinculoInfoContratoObservacoes
        
        Public Sub New()
            MyBase.New
            ' Five child objects are created so they serialize by default; the two arrays,
            ' filiacaoSindical and observacoes, stay Nothing and produce no elements until arrays
            ' are assigned.
            Me.remuneracaoField = New TRemun
            Me.duracaoField = New EvtAdmissaoVinculoInfoContratoDuracao
            Me.localTrabalhoField = New EvtAdmissaoVinculoInfoContratoLocalTrabalho
            Me.horContratualField = New EvtAdmissaoVinculoInfoContratoHorContratual
            Me.alvaraJudicialField = New EvtAdmissaoVinculoInfoContratoAlvaraJudicial
        End Sub
        
        Public Property codCargo() As String
            Get
                Return Me.codCargoField
            End Get
            Set
                Me.codCargoField = value
            End Set
        End Property
        
        Public Property codFuncao() As String
            Get
                Return Me.codFuncaoField
            End Get
            Set
                Me.codFuncaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text but typed xs:integer, so the string is written as it stands and should hold
        ''' an integer literal such as "101", not spaces or letters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property codCateg() As String
            Get
                Return Me.codCategField
            End Get
            Set
                Me.codCategField = value
            End Set
        End Property
        
        Public Property codCarreira() As String
            Get
                Return Me.codCarreiraField
            End Get
            Set
                Me.codCarreiraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtIngrCarr() As Date
            Get
                Return Me.dtIngrCarrField
            End Get
            Set
                Me.dtIngrCarrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; assign True together with dtIngrCarr, or the
        ''' date is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtIngrCarrSpecified() As Boolean
            Get
                Return Me.dtIngrCarrFieldSpecified
            End Get
            Set
                Me.dtIngrCarrFieldSpecified = value
            End Set
        End Property
        
        Public Property remuneracao() As TRemun
            Get
                Return Me.remuneracaoField
            End Get
            Set
                Me.remuneracaoField = value
            End Set
        End Property
        
        Public Property duracao() As EvtAdmissaoVinculoInfoContratoDuracao
            Get
                Return Me.duracaoField
            End Get
            Set
                Me.duracaoField = value
            End Set
        End Property
        
        Public Property localTrabalho() As EvtAdmissaoVinculoInfoContratoLocalTrabalho
            Get
                Return Me.localTrabalhoField
            End Get
            Set
                Me.localTrabalhoField = value
            End Set
        End Property
        
        Public Property horContratual() As EvtAdmissaoVinculoInfoContratoHorContratual
            Get
                Return Me.horContratualField
            End Get
            Set
                Me.horContratualField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array property writes one filiacaoSindical element per item
        ''' with no container, so an array of three yields three sibling elements and Nothing or an
        ''' empty array yields none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("filiacaoSindical")>  _
        Public Property filiacaoSindical() As EvtAdmissaoVinculoInfoContratoFiliacaoSindical()
            Get
                Return Me.filiacaoSindicalField
            End Get
            Set
                Me.filiacaoSindicalField = value
            End Set
        End Property
        
        Public Property alvaraJudicial() As EvtAdmissaoVinculoInfoContratoAlvaraJudicial
            Get
                Return Me.alvaraJudicialField
            End Get
            Set
                Me.alvaraJudicialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same flat repetition as filiacaoSindical: each array item becomes its own observacoes
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("observacoes")>  _
        Public Property observacoes() As EvtAdmissaoVinculoInfoContratoObservacoes()
            Get
                Return Me.observacoesField
            End Get
            Set
                Me.observacoesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the classes above, this one has no constructor, so horario starts as Nothing and
    ''' nothing nested is created for the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Public Class EvtAdmissaoVinculoInfoContratoHorContratual
        
        ''' <summary>
        ''' Double paired with a Specified flag, so the weekly hours can be left out entirely; a
        ''' value such as 44.5 is written only once qtdHrsSemSpecified is True.
        ''' </summary>
        Private qtdHrsSemField As Double
        
        Private qtdHrsSemFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpJornada and tmpParc have no Specified partner and are therefore always written, as 0
        ''' when unset.
        ''' </summary>
        Private tpJornadaField As Short
        
        ''' <summary>
        ''' Optional text: it is omitted while Nothing.
        ''' </summary>
        Private dscTpJornField As String
        
        Private tmpParcField As Short
        
        ''' <summary>
        ''' Holds the work-schedule entries; each THorario item is written as a separate horario
        ''' element.
        ''' </summary>
        Private horarioField() As THorario
        
        Public Property qtdHrsSem() As Double
            Get
                Return Me.qtdHrsSemField
            End Get
            Set
                Me.qtdHrsSemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdHrsSemSpecified() As Boolean
            Get
                Return Me.qtdHrsSemFieldSpecified
            End Get
            Set
                Me.qtdHrsSemFieldSpecified = value
            End Set
        End Property
        
        Public Property tpJornada() As Short
            Get
                Return Me.tpJornadaField
            End Get
            Set
                Me.tpJornadaField = value
            End Set
        End Property
        
        Public Property dscTpJorn() As String
            Get
                Return Me.dscTpJornField
            End Get
            Set
                Me.dscTpJornField = value
            End Set
        End Property
        
        Public Property tmpParc() As Short
            Get
                Return Me.tmpParcField
            End Get
            Set
                Me.tmpParcField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("horario")>  _
        Public Property horario() As THorario()
            Get
                Return Me.horarioField
            End Get
            Set
                Me.horarioField = value
            End Set
        End Property
    End Class
    
End Namespace
