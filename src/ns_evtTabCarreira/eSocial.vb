Option Strict Off
Option Explicit On

Namespace ns_evtTabCarreira
    
    ''' <summary>
    ''' Root of the evtTabCarreira event file: one evtTabCarreira element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        Private evtTabCarreiraField As EvtTabCarreira
        
        Public Sub New()
            MyBase.New
            Me.evtTabCarreiraField = New EvtTabCarreira()
        End Sub
        
        Public Property evtTabCarreira() As EvtTabCarreira
            Get
                Return Me.evtTabCarreiraField
            End Get
            Set
                Me.evtTabCarreiraField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00")>  _
    Partial Public Class EvtTabCarreira
        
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
