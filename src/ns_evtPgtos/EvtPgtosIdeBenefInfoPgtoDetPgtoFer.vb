' Holds the detail of a vacation payment ("detPgtoFer") and its rubric lines as plain properties
' that XmlSerializer maps to and from XML in the evtPgtos namespace.
' EvtPgtosIdeBenefInfoPgtoDetPgtoFer carries an array of
' EvtPgtosIdeBenefInfoPgtoDetPgtoFerDetRubrFer, and each of those can carry an array of
' TPensaoAlim, so the object graph mirrors the nested XML elements. XmlSerializer writes the
' elements in the order the properties are declared, so reordering the properties changes the
' output order. Both classes are Partial, so other code can add members to them.
Imports System.Xml.Serialization

Namespace ns_evtPgtos
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
Partial Public Class EvtPgtosIdeBenefInfoPgtoDetPgtoFer
    
    ''' <summary>
    ''' The code is kept as a String, but its element is typed xs:integer, so the text goes to and
    ''' from the XML as-is, with no numeric conversion in this class.
    ''' </summary>
    Private codCategField As String
    
    Private matriculaField As String
    
    ''' <summary>
    ''' The "date" DataType writes only yyyy-MM-dd and drops any time of day. An unset value is the
    ''' Date default, which is written as 0001-01-01.
    ''' </summary>
    Private dtIniGozField As Date
    
    ''' <summary>
    ''' qtDias and vrLiq are value types with no Specified companion, so they are always written, as
    ''' 0 when never set.
    ''' </summary>
    Private qtDiasField As Short
    
    Private vrLiqField As Double
    
    ''' <summary>
    ''' XmlElementAttribute makes each array item a repeated detRubrFer element directly inside this
    ''' element, with no wrapper element. Nothing or an empty array writes no detRubrFer at all.
    ''' </summary>
    Private detRubrFerField() As EvtPgtosIdeBenefInfoPgtoDetPgtoFerDetRubrFer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codCateg() As String
        Get
            Return Me.codCategField
        End Get
        Set
            Me.codCategField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set
            Me.matriculaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtIniGoz() As Date
        Get
            Return Me.dtIniGozField
        End Get
        Set
            Me.dtIniGozField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property qtDias() As Short
        Get
            Return Me.qtDiasField
        End Get
        Set
            Me.qtDiasField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrLiq() As Double
        Get
            Return Me.vrLiqField
        End Get
        Set
            Me.vrLiqField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("detRubrFer")>  _
    Public Property detRubrFer() As EvtPgtosIdeBenefInfoPgtoDetPgtoFerDetRubrFer()
        Get
            Return Me.detRubrFerField
        End Get
        Set
            Me.detRubrFerField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
Partial Public Class EvtPgtosIdeBenefInfoPgtoDetPgtoFerDetRubrFer
    
    ''' <summary>
    ''' The codRubr and ideTabRubr strings are omitted from the output when Nothing.
    ''' </summary>
    Private codRubrField As String
    
    Private ideTabRubrField As String
    
    Private qtdRubrField As Double
    
    ''' <summary>
    ''' XmlSerializer writes qtdRubr only while this flag is True, and sets it to True when reading
    ''' a document that contains qtdRubr. Assigning qtdRubr alone does not set it, so the value
    ''' would silently be left out.
    ''' </summary>
    Private qtdRubrFieldSpecified As Boolean
    
    Private fatorRubrField As Double
    
    ''' <summary>
    ''' fatorRubr and vrUnit follow the same rule: each is written only when its Specified flag is
    ''' True.
    ''' </summary>
    Private fatorRubrFieldSpecified As Boolean
    
    Private vrUnitField As Double
    
    Private vrUnitFieldSpecified As Boolean
    
    ''' <summary>
    ''' vrRubr has no Specified flag, so it is always written, even as 0.
    ''' </summary>
    Private vrRubrField As Double
    
    ''' <summary>
    ''' Each TPensaoAlim becomes its own penAlim element inside this rubric line; Nothing writes
    ''' none.
    ''' </summary>
    Private penAlimField() As TPensaoAlim
    
    '''<remarks/>
    Public Property codRubr() As String
        Get
            Return Me.codRubrField
        End Get
        Set
            Me.codRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ideTabRubr() As String
        Get
            Return Me.ideTabRubrField
        End Get
        Set
            Me.ideTabRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property qtdRubr() As Double
        Get
            Return Me.qtdRubrField
        End Get
        Set
            Me.qtdRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property qtdRubrSpecified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps the flag itself out of the XML; it only steers whether its
            ' partner element appears.
            Return Me.qtdRubrFieldSpecified
        End Get
        Set
            Me.qtdRubrFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property fatorRubr() As Double
        Get
            Return Me.fatorRubrField
        End Get
        Set
            Me.fatorRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fatorRubrSpecified() As Boolean
        Get
            Return Me.fatorRubrFieldSpecified
        End Get
        Set
            Me.fatorRubrFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrUnit() As Double
        Get
            Return Me.vrUnitField
        End Get
        Set
            Me.vrUnitField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrUnitSpecified() As Boolean
        Get
            Return Me.vrUnitFieldSpecified
        End Get
        Set
            Me.vrUnitFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRubr() As Double
        Get
            Return Me.vrRubrField
        End Get
        Set
            Me.vrRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("penAlim")>  _
    Public Property penAlim() As TPensaoAlim()
        Get
            Return Me.penAlimField
        End Get
        Set
            Me.penAlimField = value
        End Set
    End Property
End Class

End Namespace
