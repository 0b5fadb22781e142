' Maps the termination-information part of an eSocial evtDeslig event onto nested classes that
' XmlSerializer turns into XML and back. EvtDesligInfoDeslig is the root here. It owns single
' child objects (succession, transfer, CPF change, severance amounts, quarantine) and repeating
' arrays (observations, FGTS consignments). Severance amounts branch into per-demonstrative
' records, then per-establishment records, then individual pay-item lines. Optional value-type
' fields follow the XmlSerializer Specified-flag convention. Arrays default to Nothing and are
' left out until assigned, while the constructors pre-create some child objects, so those children
' are written even when empty.
Imports System.Xml.Serialization

Namespace ns_evtDeslig

    ''' <summary>
    ''' Root of the termination data, with the scalar termination fields first and then the nested
    ''' groups. Element order in the output follows the declaration order of the public properties,
    ''' so reordering properties changes the XML.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")> _
    Public Class EvtDesligInfoDeslig

        Private mtvDesligField As String
        Private dtDesligField As Date
        Private indPagtoAPIField As String
        Private dtProjFimAPIField As Date
        ''' <summary>
        ''' dtProjFimAPI, percAliment, vrAlim and qtdDiasInterm are written only when their matching
        ''' Specified flag is True. XmlSerializer sets the flag to True when it reads the element
        ''' back.
        ''' </summary>
        Private dtProjFimAPIFieldSpecified As Boolean
        ''' <summary>
        ''' pensAlim and indCumprParc are Shorts without a Specified flag, so they are always
        ''' written, as 0 when never set. dtDeslig likewise always appears, defaulting to
        ''' Date.MinValue if unset.
        ''' </summary>
        Private pensAlimField As Short
        Private percAlimentField As Double
        Private percAlimentFieldSpecified As Boolean
        Private vrAlimField As Double
        Private vrAlimFieldSpecified As Boolean
        ''' <summary>
        ''' Reference-type strings such as nrCertObito and nrProcTrab are left out of the XML while
        ''' Nothing. An empty string instead produces an empty element.
        ''' </summary>
        Private nrCertObitoField As String
        Private nrProcTrabField As String
        Private indCumprParcField As Short
        Private qtdDiasIntermField As Short
        Private qtdDiasIntermFieldSpecified As Boolean
        ''' <summary>
        ''' observacoesField and consigFGTSField are never initialised, so they stay Nothing and
        ''' produce no elements until the caller assigns an array.
        ''' </summary>
        Private observacoesField() As EvtDesligInfoDesligObservacoes
        Private sucessaoVincField As EvtDesligInfoDesligSucessaoVinc
        Private transfTitField As EvtDesligInfoDesligTransfTit
        Private mudancaCPFField As EvtDesligInfoDesligMudancaCPF
        Private verbasRescField As EvtDesligInfoDesligVerbasResc
        Private quarentenaField As EvtDesligInfoDesligQuarentena
        Private consigFGTSField() As EvtDesligInfoDesligConsigFGTS

        Public Sub New()
            MyBase.New()
            ' The constructor pre-creates these five child objects, so XmlSerializer writes
            ' sucessaoVinc, transfTit, mudancaCPF, verbasResc and quarentena elements even when
            ' the caller fills none of them. Set a property to Nothing to keep its element out of
            ' the XML.
            Me.sucessaoVincField = New EvtDesligInfoDesligSucessaoVinc()
            Me.transfTitField = New EvtDesligInfoDesligTransfTit()
            Me.mudancaCPFField = New EvtDesligInfoDesligMudancaCPF()
            Me.verbasRescField = New EvtDesligInfoDesligVerbasResc()
            Me.quarentenaField = New EvtDesligInfoDesligQuarentena()
        End Sub

        Public Property mtvDeslig() As String
            Get
                Return Me.mtvDesligField
            End Get
            Set(value As String)
                Me.mtvDesligField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType date writes only the calendar part of the value in xs:date form and drops the
        ''' time of day. Any time component is lost on a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtDeslig() As Date
            Get
                Return Me.dtDesligField
            End Get
            Set(value As Date)
                Me.dtDesligField = value
            End Set
        End Property

        Public Property indPagtoAPI() As String
            Get
                Return Me.indPagtoAPIField
            End Get
            Set(value As String)
                Me.indPagtoAPIField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtProjFimAPI() As Date
            Get
                Return Me.dtProjFimAPIField
            End Get
            Set(value As Date)
                Me.dtProjFimAPIField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtProjFimAPISpecified() As Boolean
            Get
                Return Me.dtProjFimAPIFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dtProjFimAPIFieldSpecified = value
            End Set
        End Property

        Public Property pensAlim() As Short
            Get
                Return Me.pensAlimField
            End Get
            Set(value As Short)
                Me.pensAlimField = value
            End Set
        End Property

        Public Property percAliment() As Double
            Get
                Return Me.percAlimentField
            End Get
            Set(value As Double)
                Me.percAlimentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property percAlimentSpecified() As Boolean
            Get
                Return Me.percAlimentFieldSpecified
            End Get
            Set(value As Boolean)
                Me.percAlimentFieldSpecified = value
            End Set
        End Property

        Public Property vrAlim() As Double
            Get
                Return Me.vrAlimField
            End Get
            Set(value As Double)
                Me.vrAlimField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vrAlimSpecified() As Boolean
            Get
                Return Me.vrAlimFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vrAlimFieldSpecified = value
            End Set
        End Property

        Public Property nrCertObito() As String
            Get
                Return Me.nrCertObitoField
            End Get
            Set(value As String)
                Me.nrCertObitoField = value
            End Set
        End Property

        Public Property nrProcTrab() As String
            Get
                Return Me.nrProcTrabField
            End Get
            Set(value As String)
                Me.nrProcTrabField = value
            End Set
        End Property

        Public Property indCumprParc() As Short
            Get
                Return Me.indCumprParcField
            End Get
            Set(value As Short)
                Me.indCumprParcField = value
            End Set
        End Property

        Public Property qtdDiasInterm() As Short
            Get
                Return Me.qtdDiasIntermField
            End Get
            Set(value As Short)
                Me.qtdDiasIntermField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdDiasIntermSpecified() As Boolean
            Get
                Return Me.qtdDiasIntermFieldSpecified
            End Get
            Set(value As Boolean)
                Me.qtdDiasIntermFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array property writes each item as a sibling observacoes element
        ''' directly under the parent, with no wrapper. Three items give three consecutive
        ''' observacoes elements, and an empty or Nothing array gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("observacoes")> _
        Public Property observacoes() As EvtDesligInfoDesligObservacoes()
            Get
                Return Me.observacoesField
            End Get
            Set(value As EvtDesligInfoDesligObservacoes())
                Me.observacoesField = value
            End Set
        End Property

        ''' <summary>
        ''' Replacing this property swaps the pre-created instance. Assigning Nothing drops the
        ''' sucessaoVinc element from the output, and the same applies to the next four object
        ''' properties.
        ''' </summary>
        Public Property sucessaoVinc() As EvtDesligInfoDesligSucessaoVinc
            Get
                Return Me.sucessaoVincField
            End Get
            Set(value As EvtDesligInfoDesligSucessaoVinc)
                Me.sucessaoVincField = value
            End Set
        End Property

        Public Property transfTit() As EvtDesligInfoDesligTransfTit
            Get
                Return Me.transfTitField
            End Get
            Set(value As EvtDesligInfoDesligTransfTit)
                Me.transfTitField = value
            End Set
        End Property

        Public Property mudancaCPF() As EvtDesligInfoDesligMudancaCPF
            Get
                Return Me.mudancaCPFField
            End Get
            Set(value As EvtDesligInfoDesligMudancaCPF)
                Me.mudancaCPFField = value
            End Set
        End Property

        Public Property verbasResc() As EvtDesligInfoDesligVerbasResc
            Get
                Return Me.verbasRescField
            End Get
            Set(value As EvtDesligInfoDesligVerbasResc)
                Me.verbasRescField = value
            End Set
        End Property

        Public Property quarentena() As EvtDesligInfoDesligQuarentena
            Get
                Return Me.quarentenaField
            End Get
            Set(value As EvtDesligInfoDesligQuarentena)
                Me.quarentenaField = value
            End Set
        End Property

        ''' <summary>
        ''' consigFGTS items are likewise flattened into repeated consigFGTS elements with no
        ''' enclosing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("consigFGTS")> _
        Public Property consigFGTS() As EvtDesligInfoDesligConsigFGTS()
            Get
                Return Me.consigFGTSField
            End Get
            Set(value As EvtDesligInfoDesligConsigFGTS())
                Me.consigFGTSField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups the severance pay data as repeating demonstratives and court-process references, plus
    ''' one infoMV and one procCS child. The constructor creates those two children, so both are
    ''' always written unless cleared.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")> _
    Public Class EvtDesligInfoDesligVerbasResc

        Private dmDevField() As EvtDesligInfoDesligVerbasRescDmDev
        Private procJudTrabField() As EvtDesligInfoDesligVerbasRescProcJudTrab
        Private infoMVField As EvtDesligInfoDesligVerbasRescInfoMV
        Private procCSField As EvtDesligInfoDesligVerbasRescProcCS

        Public Sub New()
            MyBase.New()
            ' Because infoMV and procCS start out non-null, a freshly built verbasResc still
            ' serializes both child elements.
            Me.infoMVField = New EvtDesligInfoDesligVerbasRescInfoMV()
            Me.procCSField = New EvtDesligInfoDesligVerbasRescProcCS()
        End Sub

        ''' <summary>
        ''' Each dmDev array entry becomes its own dmDev element under verbasResc, with no wrapper.
        ''' A Nothing array yields no dmDev elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dmDev")> _
        Public Property dmDev() As EvtDesligInfoDesligVerbasRescDmDev()
            Get
                Return Me.dmDevField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescDmDev())
                Me.dmDevField = value
            End Set
        End Property

        ''' <summary>
        ''' procJudTrab entries are flattened the same way into repeated procJudTrab elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("procJudTrab")> _
        Public Property procJudTrab() As EvtDesligInfoDesligVerbasRescProcJudTrab()
            Get
                Return Me.procJudTrabField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescProcJudTrab())
                Me.procJudTrabField = value
            End Set
        End Property

        Public Property infoMV() As EvtDesligInfoDesligVerbasRescInfoMV
            Get
                Return Me.infoMVField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescInfoMV)
                Me.infoMVField = value
            End Set
        End Property

        Public Property procCS() As EvtDesligInfoDesligVerbasRescProcCS
            Get
                Return Me.procCSField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescProcCS)
                Me.procCSField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One payment demonstrative, identified by the string ideDmDev. It carries two wrapped lists
    ''' and one flattened list, and the constructor pre-creates no children, so every list is
    ''' Nothing until assigned.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")> _
    Public Class EvtDesligInfoDesligVerbasRescDmDev

        Private ideDmDevField As String
        Private infoPerApurField() As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLot
        Private infoPerAntField() As EvtDesligInfoDesligVerbasRescDmDevIdeADC
        Private infoTrabIntermField() As EvtDesligInfoDesligVerbasRescDmDevInfoTrabInterm

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property ideDmDev() As String
            Get
                Return Me.ideDmDevField
            End Get
            Set(value As String)
                Me.ideDmDevField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem gives a different shape from the flattened arrays. The property becomes a
        ''' single infoPerApur wrapper, and each entry becomes an ideEstabLot element inside it. For
        ''' example, two entries give infoPerApur containing two ideEstabLot elements, while a
        ''' Nothing array omits the wrapper entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ideEstabLot", IsNullable:=False)> _
        Public Property infoPerApur() As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLot()
            Get
                Return Me.infoPerApurField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLot())
                Me.infoPerApurField = value
            End Set
        End Property

        ''' <summary>
        ''' infoPerAnt follows the same wrapper pattern: one infoPerAnt element holding one ideADC
        ''' element per array entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ideADC", IsNullable:=False)> _
        Public Property infoPerAnt() As EvtDesligInfoDesligVerbasRescDmDevIdeADC()
            Get
                Return Me.infoPerAntField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescDmDevIdeADC())
                Me.infoPerAntField = value
            End Set
        End Property

        ''' <summary>
        ''' infoTrabInterm has XmlElement instead of XmlArrayItem, so its entries repeat directly
        ''' under dmDev with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoTrabInterm")> _
        Public Property infoTrabInterm() As EvtDesligInfoDesligVerbasRescDmDevInfoTrabInterm()
            Get
                Return Me.infoTrabIntermField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescDmDevInfoTrabInterm())
                Me.infoTrabIntermField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One establishment or tax-assignment block inside a demonstrative. It carries pay-item lines,
    ''' health-plan operator details, a harmful-agent block and a Simples block. The constructor
    ''' pre-creates only the last two.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")> _
    Public Class EvtDesligInfoDesligVerbasRescDmDevIdeEstabLot

        ''' <summary>
        ''' tpInsc is a Short with no Specified flag, so it is always written, as 0 if never set.
        ''' nrInsc and codLotacao are omitted while Nothing.
        ''' </summary>
        Private tpInscField As Short
        Private nrInscField As String
        Private codLotacaoField As String
        Private detVerbasField() As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotDetVerbas
        Private infoSaudeColetField() As TSaudeColDetOper
        Private infoAgNocivoField As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoAgNocivo
        Private infoSimplesField As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoSimples

        Public Sub New()
            MyBase.New()
            ' infoAgNocivo and infoSimples exist from construction, so both elements appear under
            ' every ideEstabLot unless a caller sets them to Nothing.
            Me.infoAgNocivoField = New EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoAgNocivo()
            Me.infoSimplesField = New EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoSimples()
        End Sub

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(value As Short)
                Me.tpInscField = value
            End Set
        End Property

        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(value As String)
                Me.nrInscField = value
            End Set
        End Property

        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set(value As String)
                Me.codLotacaoField = value
            End Set
        End Property

        ''' <summary>
        ''' detVerbas entries are flattened into repeated detVerbas elements directly under
        ''' ideEstabLot.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("detVerbas")> _
        Public Property detVerbas() As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotDetVerbas()
            Get
                Return Me.detVerbasField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotDetVerbas())
                Me.detVerbasField = value
            End Set
        End Property

        ''' <summary>
        ''' infoSaudeColet serializes as one wrapper element containing one detOper element per
        ''' TSaudeColDetOper entry. Leaving the array Nothing drops the whole infoSaudeColet
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("detOper", IsNullable:=False)> _
        Public Property infoSaudeColet() As TSaudeColDetOper()
            Get
                Return Me.infoSaudeColetField
            End Get
            Set(value As TSaudeColDetOper())
                Me.infoSaudeColetField = value
            End Set
        End Property

        Public Property infoAgNocivo() As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoAgNocivo
            Get
                Return Me.infoAgNocivoField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoAgNocivo)
                Me.infoAgNocivoField = value
            End Set
        End Property

        Public Property infoSimples() As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoSimples
            Get
                Return Me.infoSimplesField
            End Get
            Set(value As EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoSimples)
                Me.infoSimplesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One pay-item line, keyed by codRubr and ideTabRubr. Only vrRubr among the numbers is
    ''' mandatory, and qtdRubr, fatorRubr and vrUnit are each gated by a Specified flag.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")> _
    Public Class EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotDetVerbas

        Private codRubrField As String
        Private ideTabRubrField As String
        Private qtdRubrField As Double
        ''' <summary>
        ''' With qtdRubr = 2 and vrUnit = 100 but both flags False, only vrRubr is written. The
        ''' serializer does not derive or check vrRubr against the other values, so the caller must
        ''' keep them consistent.
        ''' </summary>
        Private qtdRubrFieldSpecified As Boolean
        Private fatorRubrField As Double
        Private fatorRubrFieldSpecified As Boolean
        Private vrUnitField As Double
        Private vrUnitFieldSpecified As Boolean
        ''' <summary>
        ''' vrRubr has no Specified flag, so a line always carries a vrRubr element, 0 when never
        ''' set.
        ''' </summary>
        Private vrRubrField As Double

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property codRubr() As String
            Get
                Return Me.codRubrField
            End Get
            Set(value As String)
                Me.codRubrField = value
            End Set
        End Property

        Public Property ideTabRubr() As String
            Get
                Return Me.ideTabRubrField
            End Get
            Set(value As String)
                Me.ideTabRubrField = value
            End Set
        End Property

        Public Property qtdRubr() As Double
            Get
                Return Me.qtdRubrField
            End Get
            Set(value As Double)
                Me.qtdRubrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdRubrSpecified() As Boolean
            Get
                Return Me.qtdRubrFieldSpecified
            End Get
            Set(value As Boolean)
                Me.qtdRubrFieldSpecified = value
            End Set
        End Property

        Public Property fatorRubr() As Double
            Get
                Return Me.fatorRubrField
            End Get
            Set(value As Double)
                Me.fatorRubrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fatorRubrSpecified() As Boolean
            Get
                Return Me.fatorRubrFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fatorRubrFieldSpecified = value
            End Set
        End Property

        Public Property vrUnit() As Double
            Get
                Return Me.vrUnitField
            End Get
            Set(value As Double)
                Me.vrUnitField = value
            End Set
        End Property

        ''' <summary>
        ''' vrUnitSpecified follows the same convention: False omits vrUnit whatever its value, and
        ''' deserialization sets it to True when vrUnit is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vrUnitSpecified() As Boolean
            Get
                Return Me.vrUnitFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vrUnitFieldSpecified = value
            End Set
        End Property

        Public Property vrRubr() As Double
            Get
                Return Me.vrRubrField
            End Get
            Set(value As Double)
                Me.vrRubrField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one dependant's entry for a health plan: type, CPF, name, birth date and amount paid.
    ''' Every value-type member here is always written because none has a Specified flag.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")> _
    Public Class TSaudeColDetOperDetPlano

        Private tpDepField As String
        Private cpfDepField As String
        Private nmDepField As String
        ''' <summary>
        ''' dtNasctoField defaults to Date.MinValue, so an unset birth date is still written through
        ''' the date-only mapping rather than omitted.
        ''' </summary>
        Private dtNasctoField As Date
        ''' <summary>
        ''' vlrPgDep is always written, 0 if the caller never assigns it.
        ''' </summary>
        Private vlrPgDepField As Double

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property tpDep() As String
            Get
                Return Me.tpDepField
            End Get
            Set(value As String)
                Me.tpDepField = value
            End Set
        End Property

        Public Property cpfDep() As String
            Get
                Return Me.cpfDepField
            End Get
            Set(value As String)
                Me.cpfDepField = value
            End Set
        End Property

        Public Property nmDep() As String
            Get
                Return Me.nmDepField
            End Get
            Set(value As String)
                Me.nmDepField = value
            End Set
        End Property

        ''' <summary>
        ''' As with dtDeslig, DataType date drops the time part, so only the calendar date of
        ''' dtNascto reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtNascto() As Date
            Get
                Return Me.dtNasctoField
            End Get
            Set(value As Date)
                Me.dtNasctoField = value
            End Set
        End Property

        Public Property vlrPgDep() As Double
            Get
                Return Me.vlrPgDepField
            End Get
            Set(value As Double)
                Me.vlrPgDepField = value
            End Set
        End Property
    End Class

End Namespace
