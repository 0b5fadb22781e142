Option Strict Off
Option Explicit On

Namespace ns_evtTabOperPort
    
    ''' <summary>
    ''' Root of the evtTabOperPort event file: one evtTabOperPort element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabOperPort/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabOperPort/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the one event element. It has no XmlElement attribute, so XmlSerializer names the
        ''' element after the property, evtTabOperPort, in the namespace set on the class.
        ''' </summary>
        Private evtTabOperPortField As EvtTabOperPort
        
        Public Sub New()
            MyBase.New
            ' Created up front so callers can set evtTabOperPort.Id right after New, as the tests
            ' do late-bound, with no null check.
            Me.evtTabOperPortField = New EvtTabOperPort()
        End Sub
        
        ''' <summary>
        ''' The tests fetch this member by the event name through CallByName, so the property name
        ''' must stay equal to the element name. Assigning Nothing makes the serializer leave the
        ''' event element out.
        ''' </summary>
        Public Property evtTabOperPort() As EvtTabOperPort
            Get
                Return Me.evtTabOperPortField
            End Get
            Set
                Me.evtTabOperPortField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabOperPort/v02_05_00")>  _
    Partial Public Class EvtTabOperPort
        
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
