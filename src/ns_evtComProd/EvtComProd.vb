' Holds three XML-serializable data classes for one event schema namespace. The first class holds
' indComerc and vrTotCom plus repeated ideAdquir and infoProcJud entries. The second holds a
' series, document number, emission date and four amounts. The third holds a process reference and
' three optional amounts, each switched on by its own flag. XmlSerializer reads and writes each
' public property as a child element of the same name, in declaration order. The private fields
' are the only state, and the properties do nothing beyond storing and returning them.
Imports System.DateTime
Namespace ns_evtComProd
'''<comentario/>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00")> _
Partial Public Class EvtComProdInfoComProdIdeEstabelTpComerc

    ''' <summary>
    ''' Short and Double fields have no Specified companion, so their elements are always written,
    ''' as 0 when never set.
    ''' </summary>
    Private indComercField As Short

    Private vrTotComField As Double

    ''' <summary>
    ''' Arrays start as Nothing, and while Nothing no ideAdquir elements are written at all.
    ''' </summary>
    Private ideAdquirField() As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquir

    ''' <summary>
    ''' Same as ideAdquir: Nothing here means no infoProcJud elements appear in the output.
    ''' </summary>
    Private infoProcJudField() As EvtComProdInfoComProdIdeEstabelTpComercInfoProcJud

    '''<comentario/>
    Public Property indComerc() As Short
        Get
            Return Me.indComercField
        End Get
        Set(ByVal value As Short)
            Me.indComercField = value
        End Set
    End Property

    '''<comentario/>
    Public Property vrTotCom() As Double
        Get
            Return Me.vrTotComField
        End Get
        Set(ByVal value As Double)
            Me.vrTotComField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlElementAttribute("ideAdquir")> _
    Public Property ideAdquir() As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquir()
        Get
            ' XmlElementAttribute makes each array item a sibling ideAdquir element with no
            ' wrapping container, so an array of three items yields three consecutive elements.
            Return Me.ideAdquirField
        End Get
        Set(ByVal value As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquir())
            Me.ideAdquirField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlElementAttribute("infoProcJud")> _
    Public Property infoProcJud() As EvtComProdInfoComProdIdeEstabelTpComercInfoProcJud()
        Get
            ' Returns the stored array reference itself, so changes made to its items through this
            ' value appear in the next serialization.
            Return Me.infoProcJudField
        End Get
        Set(ByVal value As EvtComProdInfoComProdIdeEstabelTpComercInfoProcJud())
            Me.infoProcJudField = value
        End Set
    End Property
End Class

'''<comentario/>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00")> _
Partial Public Class EvtComProdInfoComProdIdeEstabelTpComercIdeAdquirNfs

    ''' <summary>
    ''' Strings are left out of the output while Nothing; the setters store whatever text is given,
    ''' without length or format checks.
    ''' </summary>
    Private serieField As String

    Private nrDoctoField As String

    ''' <summary>
    ''' Defaults to Date.MinValue and has no Specified flag, so an unset value is still written, as
    ''' 0001-01-01.
    ''' </summary>
    Private dtEmisNFField As Date

    ''' <summary>
    ''' Amounts are Double, so decimal fractions are held in binary floating point and may show
    ''' rounding once written as text (0.1 + 0.2 is not exactly 0.3).
    ''' </summary>
    Private vlrBrutoField As Double

    Private vrCPDescPRField As Double

    Private vrRatDescPRField As Double

    Private vrSenarDescField As Double

    '''<comentario/>
    Public Property serie() As String
        Get
            Return Me.serieField
        End Get
        Set(ByVal value As String)
            Me.serieField = value
        End Set
    End Property

    '''<comentario/>
    Public Property nrDocto() As String
        Get
            Return Me.nrDoctoField
        End Get
        Set(ByVal value As String)
            Me.nrDoctoField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtEmisNF() As Date
        Get
            ' DataType date makes the serializer write only the calendar part as xs:date, so a
            ' value set to 14:30 on some day reads back as midnight of that day.
            Return Me.dtEmisNFField
        End Get
        Set(ByVal value As Date)
            Me.dtEmisNFField = value
        End Set
    End Property

    '''<comentario/>
    Public Property vlrBruto() As Double
        Get
            Return Me.vlrBrutoField
        End Get
        Set(ByVal value As Double)
            Me.vlrBrutoField = value
        End Set
    End Property

    '''<comentario/>
    Public Property vrCPDescPR() As Double
        Get
            Return Me.vrCPDescPRField
        End Get
        Set(ByVal value As Double)
            Me.vrCPDescPRField = value
        End Set
    End Property

    '''<comentario/>
    Public Property vrRatDescPR() As Double
        Get
            Return Me.vrRatDescPRField
        End Get
        Set(ByVal value As Double)
            Me.vrRatDescPRField = value
        End Set
    End Property

    '''<comentario/>
    Public Property vrSenarDesc() As Double
        Get
            Return Me.vrSenarDescField
        End Get
        Set(ByVal value As Double)
            Me.vrSenarDescField = value
        End Set
    End Property
End Class

'''<comentario/>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00")> _
Partial Public Class EvtComProdInfoComProdIdeEstabelTpComercInfoProcJud

    Private tpProcField As Short

    Private nrProcField As String

    Private codSuspField As String

    Private vrCPSuspField As Double

    ''' <summary>
    ''' Backing flag for vrCPSuspSpecified; False by default, which keeps vrCPSusp out of the output
    ''' even when it holds a nonzero amount.
    ''' </summary>
    Private vrCPSuspFieldSpecified As Boolean

    Private vrRatSuspField As Double

    Private vrRatSuspFieldSpecified As Boolean

    Private vrSenarSuspField As Double

    Private vrSenarSuspFieldSpecified As Boolean

    '''<comentario/>
    Public Property tpProc() As Short
        Get
            ' tpProc is a Short with no Specified flag, so it is always written, as 0 if unset.
            Return Me.tpProcField
        End Get
        Set(ByVal value As Short)
            Me.tpProcField = value
        End Set
    End Property

    '''<comentario/>
    Public Property nrProc() As String
        Get
            Return Me.nrProcField
        End Get
        Set(ByVal value As String)
            Me.nrProcField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property codSusp() As String
        Get
            ' Kept as String while typed as xs:integer, so the value is carried as text and its
            ' size is not limited by Short or Long.
            Return Me.codSuspField
        End Get
        Set(ByVal value As String)
            Me.codSuspField = value
        End Set
    End Property

    '''<comentario/>
    Public Property vrCPSusp() As Double
        Get
            Return Me.vrCPSuspField
        End Get
        Set(ByVal value As Double)
            Me.vrCPSuspField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property vrCPSuspSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. By XmlSerializer's XxxSpecified naming
            ' rule it decides whether vrCPSusp is written, and on reading it is set True when that
            ' element is present.
            Return Me.vrCPSuspFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.vrCPSuspFieldSpecified = value
        End Set
    End Property

    '''<comentario/>
    Public Property vrRatSusp() As Double
        Get
            Return Me.vrRatSuspField
        End Get
        Set(ByVal value As Double)
            Me.vrRatSuspField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property vrRatSuspSpecified() As Boolean
        Get
            ' Same rule for vrRatSusp: set it True together with the value, e.g. vrRatSusp = 12.5
            ' with this True, or the amount is silently dropped.
            Return Me.vrRatSuspFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.vrRatSuspFieldSpecified = value
        End Set
    End Property

    '''<comentario/>
    Public Property vrSenarSusp() As Double
        Get
            Return Me.vrSenarSuspField
        End Get
        Set(ByVal value As Double)
            Me.vrSenarSuspField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property vrSenarSuspSpecified() As Boolean
        Get
            ' Controls vrSenarSusp the same way. The three flags are independent, so any subset of
            ' the three amounts can appear.
            Return Me.vrSenarSuspFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.vrSenarSuspFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
