Option Strict Off
Option Explicit On

Namespace ns_evtExpRisco
    
    ''' <summary>
    ''' Root of the evtExpRisco event file: one evtExpRisco element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the one evtExpRisco element nested in this root and is filled in by the
        ''' constructor.
        ''' </summary>
        Private evtExpRiscoField As EvtExpRisco
        
        Public Sub New()
            MyBase.New
            ' Because XmlSerializer calls this constructor before reading, a file without an
            ' evtExpRisco element still yields a root with an empty event rather than Nothing.
            Me.evtExpRiscoField = New EvtExpRisco()
        End Sub
        
        ''' <summary>
        ''' The element name evtExpRisco is taken from this property name, as no XmlElement
        ''' attribute overrides it.
        ''' </summary>
        Public Property evtExpRisco() As EvtExpRisco
            Get
                Return Me.evtExpRiscoField
            End Get
            Set
                ' Setting Nothing drops the event from the written XML.
                Me.evtExpRiscoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")>  _
    Partial Public Class EvtExpRisco
        
        ''' <summary>
        ''' Has no default, so if it is left as Nothing the event is serialized without an Id
        ''' attribute.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Serialized as an attribute of type xs:ID on evtExpRisco; an ID must be unique across the
        ''' whole XML document.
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
    
End Namespace
