Option Strict Off
Option Explicit On

Namespace ns_evtTabRubrica
    
    ''' <summary>
    ''' Root of the evtTabRubrica event file: one evtTabRubrica element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the one event element. It has no XmlElement attribute, so XmlSerializer names the
        ''' element after the property, evtTabRubrica, in the namespace set on the class.
        ''' </summary>
        Private evtTabRubricaField As EvtTabRubrica
        
        Public Sub New()
            MyBase.New
            ' Created up front so callers can set evtTabRubrica.Id right after New, as the tests
            ' do, with no null check.
            Me.evtTabRubricaField = New EvtTabRubrica()
        End Sub
        
        ''' <summary>
        ''' The tests fetch this member by the event name through CallByName, so the property name
        ''' must stay equal to the element name. Assigning Nothing makes the serializer leave the
        ''' event element out.
        ''' </summary>
        Public Property evtTabRubrica() As EvtTabRubrica
            Get
                Return Me.evtTabRubricaField
            End Get
            Set
                Me.evtTabRubricaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v02_05_00")>  _
    Partial Public Class EvtTabRubrica
        
        Private idField As String
        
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
