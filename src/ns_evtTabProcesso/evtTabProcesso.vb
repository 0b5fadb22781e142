Option Strict Off
Option Explicit On

Namespace ns_evtTabProcesso
    
    ''' <summary>
    ''' Root of the evtTabProcesso event file: one evtTabProcesso element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabProcesso/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabProcesso/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the one event element. It has no XmlElement attribute, so XmlSerializer names the
        ''' element after the property, evtTabProcesso, in the namespace set on the class.
        ''' </summary>
        Private evtTabProcessoField As EvtTabProcesso
        
        Public Sub New()
            MyBase.New
            ' Created up front so callers can set evtTabProcesso.Id right after New, as the tests
            ' do late-bound, with no null check.
            Me.evtTabProcessoField = New EvtTabProcesso()
        End Sub
        
        ''' <summary>
        ''' The tests fetch this member by the event name through CallByName, so the property name
        ''' must stay equal to the element name. Assigning Nothing makes the serializer leave the
        ''' event element out.
        ''' </summary>
        Public Property evtTabProcesso() As EvtTabProcesso
            Get
                Return Me.evtTabProcessoField
            End Get
            Set
                Me.evtTabProcessoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabProcesso/v02_05_00")>  _
    Partial Public Class EvtTabProcesso
        
        Private idField As String
        
        ''' <summary>
        ''' Written as an attribute on the event element rather than as a child element. A Nothing
        ''' value leaves the attribute out.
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
