Option Strict Off
Option Explicit On

Namespace ns_evtToxic
    
    ''' <summary>
    ''' Root of the evtToxic event file: one evtToxic element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the one event element. It has no XmlElement attribute, so XmlSerializer names the
        ''' element after the property, evtToxic, in the namespace set on the class.
        ''' </summary>
        Private evtToxicField As EvtToxic
        
        Public Sub New()
            MyBase.New
            ' Created up front so callers can set evtToxic.Id right after New, as the tests do
            ' late-bound, with no null check.
            Me.evtToxicField = New EvtToxic()
        End Sub
        
        ''' <summary>
        ''' The tests fetch this member by the event name through CallByName, so the property name
        ''' must stay equal to the element name. Assigning Nothing drops the event element from the
        ''' output.
        ''' </summary>
        Public Property evtToxic() As EvtToxic
            Get
                Return Me.evtToxicField
            End Get
            Set
                Me.evtToxicField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00")>  _
    Partial Public Class EvtToxic
        
        Private idField As String
        
        ''' <summary>
        ''' Written as an attribute on the event element. A Nothing value leaves the attribute out.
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
