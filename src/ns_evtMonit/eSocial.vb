Option Strict Off
Option Explicit On

Namespace ns_evtMonit
    
    ''' <summary>
    ''' Root of the evtMonit event file: one evtMonit element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the single evtMonit child; the constructors below build the chain of root,
        ''' evtMonit, exMedOcup and aso in one step.
        ''' </summary>
        Private evtMonitField As EvtMonit
        
        Public Sub New()
            MyBase.New
            ' Constructing the root runs three constructors in turn: this one creates EvtMonit,
            ' whose constructor creates EvtMonitExMedOcup, whose constructor creates its aso
            ' object.
            Me.evtMonitField = New EvtMonit()
        End Sub
        
        Public Property evtMonit() As EvtMonit
            Get
                Return Me.evtMonitField
            End Get
            Set
                ' Assigning Nothing removes the event from the output and breaks any access path
                ' such as root.evtMonit.exMedOcup.aso.
                Me.evtMonitField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")>  _
    Partial Public Class EvtMonit
        
        ''' <summary>
        ''' Created eagerly, so exMedOcup and its aso child are present on every EvtMonit built
        ''' through this constructor.
        ''' </summary>
        Private exMedOcupField As EvtMonitExMedOcup
        
        ''' <summary>
        ''' Left as Nothing until set, and while it is Nothing the Id attribute is not written.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' XmlSerializer also relies on this when reading: it keeps this instance only if the
            ' file has no exMedOcup element.
            Me.exMedOcupField = New EvtMonitExMedOcup()
        End Sub
        
        Public Property exMedOcup() As EvtMonitExMedOcup
            Get
                Return Me.exMedOcupField
            End Get
            Set
                Me.exMedOcupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:ID attribute on evtMonit, not as a child element; the value must be
        ''' unique within the document.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")>  _
    Partial Public Class EvtMonitExMedOcupAsoMedico
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")>  _
    Partial Public Class EvtMonitExMedOcup
        
        ''' <summary>
        ''' The aso child written inside exMedOcup, filled by the constructor.
        ''' </summary>
        Private asoField As EvtMonitExMedOcupAso
        
        Public Sub New()
            MyBase.New
            ' Gives each exMedOcup its own aso instance, so no two of them share one through
            ' construction.
            Me.asoField = New EvtMonitExMedOcupAso()
        End Sub
        
        Public Property aso() As EvtMonitExMedOcupAso
            Get
                Return Me.asoField
            End Get
            Set
                ' Replacing aso discards everything set on the old instance from the serialized
                ' output.
                Me.asoField = value
            End Set
        End Property
    End Class
    
End Namespace
