Option Strict Off
Option Explicit On

Namespace ns_evtInfoEmpregador
    
    ''' <summary>
    ''' Root of the evtInfoEmpregador event file: one evtInfoEmpregador element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the evtInfoEmpregador child of this root and is filled by the constructor, so it
        ''' is not Nothing right after construction.
        ''' </summary>
        Private evtInfoEmpregadorField As EvtInfoEmpregador
        
        Public Sub New()
            MyBase.New
            ' Deserialization calls this constructor too, so a file lacking an evtInfoEmpregador
            ' element still yields an event object rather than Nothing.
            Me.evtInfoEmpregadorField = New EvtInfoEmpregador()
        End Sub
        
        ''' <summary>
        ''' The element name evtInfoEmpregador is taken from the property name, since no XmlElement
        ''' attribute renames it.
        ''' </summary>
        Public Property evtInfoEmpregador() As EvtInfoEmpregador
            Get
                Return Me.evtInfoEmpregadorField
            End Get
            Set
                ' Accepts Nothing, after which the root serializes with no event element and
                ' root.evtInfoEmpregador.Id throws NullReferenceException.
                Me.evtInfoEmpregadorField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v02_05_00")>  _
    Partial Public Class EvtInfoEmpregador
        
        ''' <summary>
        ''' Starts as Nothing, and while it is Nothing XmlSerializer writes no Id attribute.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Written as an xs:ID attribute of evtInfoEmpregador; an ID value must not repeat anywhere
        ''' in the same document.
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
