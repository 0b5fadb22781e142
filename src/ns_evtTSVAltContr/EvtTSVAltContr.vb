' Maps one nested XML element and its institution sub-element onto classes that XmlSerializer
' reads and writes. The outer class holds scalar values and owns three child objects, which its
' constructor creates up front. A fresh instance therefore serializes with all three nested
' elements present, and reading XML leaves those defaults in place for any child the input lacks.
' An optional value is written only when its paired Boolean flag is True. Option Strict Off lets a
' caller assign, say, an Integer of 40000 to a Short property; this compiles and then fails with
' an OverflowException at run time.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtTSVAltContr

    ''' <summary>
    ''' AnonymousType:=True maps this class to a schema type that has no name of its own, so the
    ''' class name never appears in the XML. Element names come from the property names, placed in
    ''' the namespace given here. Serializable also lets runtime serialization copy the private
    ''' fields, including the flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00")> _
    Public Class EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiario

        Private natEstagioField As String

        ''' <summary>
        ''' Has no Specified flag, so it is always written, as 0 if never set.
        ''' </summary>
        Private nivEstagioField As Short

        Private areaAtuacaoField As String

        Private nrApolField As String

        Private vlrBolsaField As Double

        ''' <summary>
        ''' Controls whether vlrBolsa is emitted at all. With vlrBolsa = 1500.0 and this flag False,
        ''' the element is left out. XmlSerializer sets the flag to True when it reads a vlrBolsa
        ''' element.
        ''' </summary>
        Private vlrBolsaFieldSpecified As Boolean

        ''' <summary>
        ''' Has no flag, so it is always written; left unset, it goes out as 0001-01-01.
        ''' </summary>
        Private dtPrevTermField As Date

        Private instEnsinoField As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioInstEnsino

        Private ageIntegracaoField As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioAgeIntegracao

        Private supervisorEstagioField As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioSupervisorEstagio

        ''' <summary>
        ''' Creating the three children here means their getters return objects, not Nothing, right
        ''' after construction. On a read, the serializer keeps these instances for any child
        ''' element that is absent. Setting a child to Nothing is the only way to keep its element
        ''' out of the output.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.instEnsinoField = New EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioInstEnsino
            Me.ageIntegracaoField = New EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioAgeIntegracao
            Me.supervisorEstagioField = New EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioSupervisorEstagio
        End Sub

        Public Property natEstagio() As String
            Get
                Return Me.natEstagioField
            End Get
            Set(ByVal value As String)
                Me.natEstagioField = value
            End Set
        End Property

        Public Property nivEstagio() As Short
            Get
                Return Me.nivEstagioField
            End Get
            Set(ByVal value As Short)
                Me.nivEstagioField = value
            End Set
        End Property

        Public Property areaAtuacao() As String
            Get
                Return Me.areaAtuacaoField
            End Get
            Set(ByVal value As String)
                Me.areaAtuacaoField = value
            End Set
        End Property

        Public Property nrApol() As String
            Get
                Return Me.nrApolField
            End Get
            Set(ByVal value As String)
                Me.nrApolField = value
            End Set
        End Property

        Public Property vlrBolsa() As Double
            Get
                Return Me.vlrBolsaField
            End Get
            Set(ByVal value As Double)
                Me.vlrBolsaField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer only consults it through
        ''' the name pattern value + "Specified".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vlrBolsaSpecified() As Boolean
            Get
                Return Me.vlrBolsaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vlrBolsaFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "date" writes only the calendar part as yyyy-MM-dd, so any time-of-day on the
        ''' Date is lost on a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtPrevTerm() As Date
            Get
                Return Me.dtPrevTermField
            End Get
            Set(ByVal value As Date)
                Me.dtPrevTermField = value
            End Set
        End Property

        Public Property instEnsino() As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioInstEnsino
            Get
                Return Me.instEnsinoField
            End Get
            Set(ByVal value As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioInstEnsino)
                Me.instEnsinoField = value
            End Set
        End Property

        Public Property ageIntegracao() As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioAgeIntegracao
            Get
                Return Me.ageIntegracaoField
            End Get
            Set(ByVal value As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioAgeIntegracao)
                Me.ageIntegracaoField = value
            End Set
        End Property

        Public Property supervisorEstagio() As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioSupervisorEstagio
            Get
                Return Me.supervisorEstagioField
            End Get
            Set(ByVal value As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioSupervisorEstagio)
                Me.supervisorEstagioField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Plain holder with no child objects. String members left as Nothing are omitted from the
    ''' output, so no flag is needed except for uf.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00")> _
    Public Class EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioInstEnsino

        Private cnpjInstEnsinoField As String

        Private nmRazaoField As String

        Private dscLogradField As String

        Private nrLogradField As String

        Private bairroField As String

        Private cepField As String

        Private codMunicField As String

        Private ufField As String

        Private ufFieldSpecified As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property cnpjInstEnsino() As String
            Get
                Return Me.cnpjInstEnsinoField
            End Get
            Set(ByVal value As String)
                Me.cnpjInstEnsinoField = value
            End Set
        End Property

        Public Property nmRazao() As String
            Get
                Return Me.nmRazaoField
            End Get
            Set(ByVal value As String)
                Me.nmRazaoField = value
            End Set
        End Property

        Public Property dscLograd() As String
            Get
                Return Me.dscLogradField
            End Get
            Set(ByVal value As String)
                Me.dscLogradField = value
            End Set
        End Property

        Public Property nrLograd() As String
            Get
                Return Me.nrLogradField
            End Get
            Set(ByVal value As String)
                Me.nrLogradField = value
            End Set
        End Property

        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set(ByVal value As String)
                Me.bairroField = value
            End Set
        End Property

        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set(ByVal value As String)
                Me.cepField = value
            End Set
        End Property

        ''' <summary>
        ''' Held as a String marked with the integer data type, so no numeric range of a .NET type
        ''' applies in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codMunic() As String
            Get
                Return Me.codMunicField
            End Get
            Set(ByVal value As String)
                Me.codMunicField = value
            End Set
        End Property

        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set(ByVal value As String)
                Me.ufField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer honours this pattern for a String member too: uf is written only while
        ''' this flag is True, even when uf holds text. A caller who sets uf must also set this
        ''' flag, or the value is silently dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ufSpecified() As Boolean
            Get
                Return Me.ufFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ufFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
