Option Strict Off
Option Explicit On

Namespace ns_evtAltCadastral
    
    ''' <summary>
    ''' Root of the evtAltCadastral event file: one evtAltCadastral element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        Private evtAltCadastralField As EvtAltCadastral
        
        Public Sub New()
            MyBase.New
            Me.evtAltCadastralField = New EvtAltCadastral()
        End Sub
        
        Public Property evtAltCadastral() As EvtAltCadastral
            Get
                Return Me.evtAltCadastralField
            End Get
            Set
                Me.evtAltCadastralField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00")>  _
    Partial Public Class EvtAltCadastral
        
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
