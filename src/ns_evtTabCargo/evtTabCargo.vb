Option Strict Off
Option Explicit On

Namespace ns_evtTabCargo
    
    ''' <summary>
    ''' Root of the evtTabCargo event file: one evtTabCargo element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCargo/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCargo/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the event element written as evtTabCargo inside the root, using the root's XML
        ''' namespace.
        ''' </summary>
        Private evtTabCargoField As EvtTabCargo
        
        ''' <summary>
        ''' XmlSerializer creates the root through this constructor, so whatever it sets up becomes
        ''' the default for any member the document lacks.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' For example, reading an eSocial document with no evtTabCargo child still yields a
            ' non-null evtTabCargo whose Id is Nothing.
            Me.evtTabCargoField = New EvtTabCargo()
        End Sub
        
        Public Property evtTabCargo() As EvtTabCargo
            Get
                Return Me.evtTabCargoField
            End Get
            Set
                ' No copy is made, so the same object may end up shared with other code that holds
                ' the reference.
                Me.evtTabCargoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCargo/v02_05_00")>  _
    Partial Public Class EvtTabCargo
        
        Private idField As String
        
        ''' <summary>
        ''' Becomes an xs:ID attribute on evtTabCargo, emitted only once a non-Nothing value is
        ''' assigned.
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
