Option Strict Off
Option Explicit On

Namespace ns_evtAltContratual
    
    ''' <summary>
    ''' Root of the evtAltContratual event file: one evtAltContratual element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the single evtAltContratual element. Its name comes from this property and its XML
        ''' namespace from the class attributes.
        ''' </summary>
        Private evtAltContratualField As EvtAltContratual
        
        Public Sub New()
            MyBase.New
            ' Eager chain: EvtAltContratual creates altContratual, which creates infoContrato, so
            ' New eSocial yields evtAltContratual.altContratual.infoContrato with no Nothing in
            ' between.
            Me.evtAltContratualField = New EvtAltContratual()
        End Sub
        
        Public Property evtAltContratual() As EvtAltContratual
            Get
                Return Me.evtAltContratualField
            End Get
            Set
                ' Assigning Nothing removes the evtAltContratual element from the output.
                ' Assigning a new instance replaces everything beneath it.
                Me.evtAltContratualField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class EvtAltContratual
        
        ''' <summary>
        ''' The one child element of the event. Id, by contrast, is written as an attribute.
        ''' </summary>
        Private altContratualField As EvtAltContratualAltContratual
        
        ''' <summary>
        ''' Backing store for Id. The constructor leaves it Nothing, so the attribute is absent
        ''' until set.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Only altContratual is pre-built. During deserialization the serializer calls this
            ' constructor and then overwrites altContratual only if the element is present.
            Me.altContratualField = New EvtAltContratualAltContratual()
        End Sub
        
        Public Property altContratual() As EvtAltContratualAltContratual
            Get
                Return Me.altContratualField
            End Get
            Set
                Me.altContratualField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType ID makes the serializer write this string as an xs:ID attribute on
        ''' evtAltContratual. When the value is Nothing, it is skipped.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class EvtAltContratualAltContratualInfoContratoServPubl
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class EvtAltContratualAltContratualInfoContratoLocalTrabalho
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class EvtAltContratualAltContratualInfoContratoFiliacaoSindical
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class EvtAltContratualAltContratualInfoContratoAlvaraJudicial
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class EvtAltContratualAltContratualInfoContratoObservacoes
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class TRemun
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class THorario
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v02_05_00")>  _
    Partial Public Class EvtAltContratualAltContratual
        
        ''' <summary>
        ''' infoContrato is the only child held here. The InfoContrato-prefixed classes declared
        ''' above (ServPubl, LocalTrabalho, FiliacaoSindical, AlvaraJudicial, Observacoes) have no
        ''' members and would each serialize as an empty element.
        ''' </summary>
        Private infoContratoField As EvtAltContratualAltContratualInfoContrato
        
        Public Sub New()
            MyBase.New
            ' Created eagerly, so altContratual.infoContrato is usable right after construction.
            ' An input lacking infoContrato keeps this empty default after reading.
            Me.infoContratoField = New EvtAltContratualAltContratualInfoContrato()
        End Sub
        
        ''' <summary>
        ''' TRemun and THorario, also declared above, have no members. They are mapped as named
        ''' types in the evtAltContratual namespace, separate from the classes of the same names in
        ''' evtAdmissao.
        ''' </summary>
        Public Property infoContrato() As EvtAltContratualAltContratualInfoContrato
            Get
                Return Me.infoContratoField
            End Get
            Set
                ' Setting Nothing drops infoContrato from the written XML. Nothing here re-creates
                ' it.
                Me.infoContratoField = value
            End Set
        End Property
    End Class
    
End Namespace
