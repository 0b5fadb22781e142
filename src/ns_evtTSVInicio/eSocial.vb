Option Strict Off
Option Explicit On

Namespace ns_evtTSVInicio
    
    ''' <summary>
    ''' Root of the evtTSVInicio event file: one evtTSVInicio element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        Private evtTSVInicioField As EvtTSVInicio
        
        Public Sub New()
            MyBase.New
            Me.evtTSVInicioField = New EvtTSVInicio()
        End Sub
        
        Public Property evtTSVInicio() As EvtTSVInicio
            Get
                Return Me.evtTSVInicioField
            End Get
            Set
                Me.evtTSVInicioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")>  _
    Partial Public Class EvtTSVInicio
        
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
