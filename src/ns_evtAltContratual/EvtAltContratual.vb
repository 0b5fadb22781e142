' Maps one block of event XML onto plain classes that XmlSerializer reads and writes, each public
' property becoming a child element of the same name in the namespace set on its class. The first
' class holds the top-level values and owns single duracao, localTrabalho, horContratual,
' alvaraJudicial, servPubl and remuneracao children plus repeating filiacaoSindical and
' observacoes lists; the other two classes shown are its duracao and horContratual children. Its
' constructor pre-creates each single child so those elements appear even when empty, while the
' lists start as Nothing. Optional value-typed members pair with a Boolean …Specified flag that
' the serializer consults.
Imports System.Xml.Serialization

Namespace ns_evtAltContratual

#Region "Classes"

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")> _
     Public Class EvtAltContratualAltContratualInfoContrato

        ''' <summary>
        ''' String fields start as Nothing, and XmlSerializer leaves a Nothing string out of the
        ''' output instead of writing an empty element, so unset codes do not appear.
        ''' </summary>
        Private codCargoField As String

        Private codFuncaoField As String

        ''' <summary>
        ''' Held as text although the codCateg property maps it to the schema integer type, so the
        ''' value is passed through as given rather than range-checked or reformatted by this class.
        ''' </summary>
        Private codCategField As String

        Private codCarreiraField As String

        ''' <summary>
        ''' Date is a value type, so this always holds something, Date.MinValue when never set;
        ''' whether the element is written depends on the flag below, not on this value.
        ''' </summary>
        Private dtIngrCarrField As Date

        ''' <summary>
        ''' Pair flag for dtIngrCarr: a caller sets it True together with the date for the element
        ''' to be written, and on reading the serializer sets it True only when the element was
        ''' present.
        ''' </summary>
        Private dtIngrCarrFieldSpecified As Boolean

        ''' <summary>
        ''' Filled by the constructor, so a remuneracao element is produced even when none of its
        ''' members were set; assigning Nothing is the way to drop it.
        ''' </summary>
        Private remuneracaoField As TRemun

        Private duracaoField As EvtAltContratualAltContratualInfoContratoDuracao

        Private localTrabalhoField As EvtAltContratualAltContratualInfoContratoLocalTrabalho

        Private horContratualField As EvtAltContratualAltContratualInfoContratoHorContratual

        ''' <summary>
        ''' Not created by the constructor; a Nothing or empty array writes no filiacaoSindical
        ''' element, and observacoesField behaves the same way.
        ''' </summary>
        Private filiacaoSindicalField() As EvtAltContratualAltContratualInfoContratoFiliacaoSindical

        Private alvaraJudicialField As EvtAltContratualAltContratualInfoContratoAlvaraJudicial

        Private observacoesField() As EvtAltContratualAltContratualInfoContratoObservacoes

        Private servPublField As EvtAltContratualAltContratualInfoContratoServPubl

        '''<remarks/>
        Public Sub New()
            MyBase.New()
            ' The single children are created up front so callers can set nested values directly,
            ' e.g. obj.duracao.tpContr = 1, without first allocating duracao; the two array fields
            ' are not touched here and stay Nothing.
            Me.remuneracaoField = New TRemun()
            Me.duracaoField = New EvtAltContratualAltContratualInfoContratoDuracao()
            Me.localTrabalhoField = New EvtAltContratualAltContratualInfoContratoLocalTrabalho()
            Me.horContratualField = New EvtAltContratualAltContratualInfoContratoHorContratual()
            Me.alvaraJudicialField = New EvtAltContratualAltContratualInfoContratoAlvaraJudicial()
            Me.servPublField = New EvtAltContratualAltContratualInfoContratoServPubl()
        End Sub

        '''<remarks/>
        Public Property codCargo() As String
            Get
                Return Me.codCargoField
            End Get
            Set(ByVal value As String)
                Me.codCargoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property codFuncao() As String
            Get
                Return Me.codFuncaoField
            End Get
            Set(ByVal value As String)
                Me.codFuncaoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codCateg() As String
            Get
                Return Me.codCategField
            End Get
            Set(ByVal value As String)
                Me.codCategField = value
            End Set
        End Property

        '''<remarks/>
        Public Property codCarreira() As String
            Get
                Return Me.codCarreiraField
            End Get
            Set(ByVal value As String)
                Me.codCarreiraField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtIngrCarr() As Date
            Get
                ' DataType date makes the serializer write only the calendar part, so a Date of
                ' 2019-03-01 14:30 is written as 2019-03-01 and the time is lost on a round trip.
                Return Me.dtIngrCarrField
            End Get
            Set(ByVal value As Date)
                Me.dtIngrCarrField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtIngrCarrSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; the serializer still finds it by
                ' the name dtIngrCarr followed by Specified, so renaming either property breaks
                ' the pairing.
                Return Me.dtIngrCarrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtIngrCarrFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property remuneracao() As TRemun
            Get
                Return Me.remuneracaoField
            End Get
            Set(ByVal value As TRemun)
                Me.remuneracaoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property duracao() As EvtAltContratualAltContratualInfoContratoDuracao
            Get
                Return Me.duracaoField
            End Get
            Set(ByVal value As EvtAltContratualAltContratualInfoContratoDuracao)
                Me.duracaoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property localTrabalho() As EvtAltContratualAltContratualInfoContratoLocalTrabalho
            Get
                Return Me.localTrabalhoField
            End Get
            Set(ByVal value As EvtAltContratualAltContratualInfoContratoLocalTrabalho)
                Me.localTrabalhoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property horContratual() As EvtAltContratualAltContratualInfoContratoHorContratual
            Get
                Return Me.horContratualField
            End Get
            Set(ByVal value As EvtAltContratualAltContratualInfoContratoHorContratual)
                Me.horContratualField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("filiacaoSindical")> _
        Public Property filiacaoSindical() As EvtAltContratualAltContratualInfoContratoFiliacaoSindical()
            Get
                ' The element name makes each array item a repeated filiacaoSindical sibling with
                ' no wrapping list element; the stored array itself is returned, so edits to its
                ' items through this getter change what this object serializes.
                Return Me.filiacaoSindicalField
            End Get
            Set(ByVal value As EvtAltContratualAltContratualInfoContratoFiliacaoSindical())
                Me.filiacaoSindicalField = value
            End Set
        End Property

        '''<remarks/>
        Public Property alvaraJudicial() As EvtAltContratualAltContratualInfoContratoAlvaraJudicial
            Get
                Return Me.alvaraJudicialField
            End Get
            Set(ByVal value As EvtAltContratualAltContratualInfoContratoAlvaraJudicial)
                Me.alvaraJudicialField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("observacoes")> _
        Public Property observacoes() As EvtAltContratualAltContratualInfoContratoObservacoes()
            Get
                ' Items are written as repeated observacoes elements, in array order.
                Return Me.observacoesField
            End Get
            Set(ByVal value As EvtAltContratualAltContratualInfoContratoObservacoes())
                Me.observacoesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property servPubl() As EvtAltContratualAltContratualInfoContratoServPubl
            Get
                Return Me.servPublField
            End Get
            Set(ByVal value As EvtAltContratualAltContratualInfoContratoServPubl)
                Me.servPublField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")> _
    Public Class EvtAltContratualAltContratualInfoContratoDuracao

        ''' <summary>
        ''' Short with no Specified flag, so tpContr is always written, as 0 when never set.
        ''' </summary>
        Private tpContrField As Short

        Private dtTermField As Date

        ''' <summary>
        ''' dtTerm is written only while this is True; with it False the element is omitted whatever
        ''' date dtTerm holds.
        ''' </summary>
        Private dtTermFieldSpecified As Boolean

        Private objDetField As String

        '''<remarks/>
        Public Property tpContr() As Short
            Get
                Return Me.tpContrField
            End Get
            Set(ByVal value As Short)
                Me.tpContrField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtTerm() As Date
            Get
                ' Written as a date only, like dtIngrCarr, with any time of day dropped.
                Return Me.dtTermField
            End Get
            Set(ByVal value As Date)
                Me.dtTermField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtTermSpecified() As Boolean
            Get
                Return Me.dtTermFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtTermFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property objDet() As String
            Get
                Return Me.objDetField
            End Get
            Set(ByVal value As String)
                Me.objDetField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")> _
    Public Class EvtAltContratualAltContratualInfoContratoHorContratual

        ''' <summary>
        ''' Paired with qtdHrsSemSpecified: setting qtdHrsSem = 44 while the flag stays False
        ''' produces no qtdHrsSem element, while 0 with the flag True writes 0.
        ''' </summary>
        Private qtdHrsSemField As Double

        Private qtdHrsSemFieldSpecified As Boolean

        ''' <summary>
        ''' tpJornada and tmpParc have no presence flag, so both are always written, as 0 if unset.
        ''' </summary>
        Private tpJornadaField As Short

        Private dscTpJornField As String

        Private tmpParcField As Short

        ''' <summary>
        ''' Nothing until assigned; each THorario item becomes its own horario element in array
        ''' order, and Nothing writes none.
        ''' </summary>
        Private horarioField() As THorario

        '''<remarks/>
        Public Property qtdHrsSem() As Double
            Get
                Return Me.qtdHrsSemField
            End Get
            Set(ByVal value As Double)
                Me.qtdHrsSemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdHrsSemSpecified() As Boolean
            Get
                Return Me.qtdHrsSemFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdHrsSemFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property tpJornada() As Short
            Get
                Return Me.tpJornadaField
            End Get
            Set(ByVal value As Short)
                Me.tpJornadaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dscTpJorn() As String
            Get
                Return Me.dscTpJornField
            End Get
            Set(ByVal value As String)
                Me.dscTpJornField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tmpParc() As Short
            Get
                Return Me.tmpParcField
            End Get
            Set(ByVal value As Short)
                Me.tmpParcField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("horario")> _
        Public Property horario() As THorario()
            Get
                Return Me.horarioField
            End Get
            Set(ByVal value As THorario())
                Me.horarioField = value
            End Set
        End Property
    End Class
#End Region

End Namespace
