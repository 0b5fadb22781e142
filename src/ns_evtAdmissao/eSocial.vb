Option Strict Off
Option Explicit On

Namespace ns_evtAdmissao
    
    ''' <summary>
    ''' Root of the evtAdmissao event file: one evtAdmissao element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        Private evtAdmissaoField As EvtAdmissao
        
        Public Sub New()
            MyBase.New
            Me.evtAdmissaoField = New EvtAdmissao()
        End Sub
        
        Public Property evtAdmissao() As EvtAdmissao
            Get
                Return Me.evtAdmissaoField
            End Get
            Set
                Me.evtAdmissaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissao
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissaoVinculoInfoRegimeTrabInfoEstatutarioInfoDecJud
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissaoVinculoInfoContratoDuracao
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissaoVinculoInfoContratoLocalTrabalho
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissaoVinculoInfoContratoFiliacaoSindical
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissaoVinculoInfoContratoAlvaraJudicial
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissaoVinculoInfoContratoObservacoes
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class TRemun
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class THorario
    End Class
    
End Namespace
