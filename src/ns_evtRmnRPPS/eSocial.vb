Option Strict Off
Option Explicit On

Namespace ns_evtRmnRPPS
    
    ''' <summary>
    ''' Root of the evtRmnRPPS event file: one evtRmnRPPS element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        Private evtRmnRPPSField As EvtRmnRPPS
        
        Public Sub New()
            MyBase.New
            Me.evtRmnRPPSField = New EvtRmnRPPS()
        End Sub
        
        Public Property evtRmnRPPS() As EvtRmnRPPS
            Get
                Return Me.evtRmnRPPSField
            End Get
            Set
                Me.evtRmnRPPSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00")>  _
    Partial Public Class EvtRmnRPPS
        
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
