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
        
        ''' <summary>
        ''' Holds the one event element under this root. The eSocial class here is distinct from the
        ''' other classes with that name because each sits in its own VB namespace and maps to its
        ''' own XML namespace, which is how the serializer tells the roots apart.
        ''' </summary>
        Private evtAdmissaoField As EvtAdmissao
        
        Public Sub New()
            MyBase.New
            ' This starts a chain of eager construction. EvtAdmissao creates vinculo, vinculo
            ' creates infoRegimeTrab and infoContrato, and infoRegimeTrab creates infoEstatutario,
            ' so one New eSocial yields the whole nested path ready to fill without any Nothing
            ' checks.
            Me.evtAdmissaoField = New EvtAdmissao()
        End Sub
        
        Public Property evtAdmissao() As EvtAdmissao
            Get
                Return Me.evtAdmissaoField
            End Get
            Set
                ' Assigning Nothing drops the evtAdmissao element from the output. Assigning
                ' another instance replaces the whole subtree, so references still held to the old
                ' object no longer affect what is written.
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
        
        Private vinculoField As EvtAdmissaoVinculo
        
        ''' <summary>
        ''' Backing store for the Id attribute. The constructor leaves it Nothing.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Only vinculo is pre-built. Id stays unset, so the attribute appears in the XML only
            ' after a caller assigns it.
            Me.vinculoField = New EvtAdmissaoVinculo()
        End Sub
        
        Public Property vinculo() As EvtAdmissaoVinculo
            Get
                Return Me.vinculoField
            End Get
            Set
                Me.vinculoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:ID attribute on the evtAdmissao element rather than as a child element.
        ''' When the value is Nothing, no attribute is written.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissaoVinculo
        
        ''' <summary>
        ''' With no Order settings, the serializer emits these children in the order the properties
        ''' are declared: infoRegimeTrab first, then infoContrato.
        ''' </summary>
        Private infoRegimeTrabField As EvtAdmissaoVinculoInfoRegimeTrab
        
        Private infoContratoField As EvtAdmissaoVinculoInfoContrato
        
        Public Sub New()
            MyBase.New
            Me.infoRegimeTrabField = New EvtAdmissaoVinculoInfoRegimeTrab()
            ' Both children exist as soon as the constructor returns. During deserialization the
            ' serializer runs this constructor first and then replaces each child only when its
            ' element is present in the input, so a missing element keeps the empty default here.
            Me.infoContratoField = New EvtAdmissaoVinculoInfoContrato()
        End Sub
        
        Public Property infoRegimeTrab() As EvtAdmissaoVinculoInfoRegimeTrab
            Get
                Return Me.infoRegimeTrabField
            End Get
            Set
                Me.infoRegimeTrabField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The InfoContrato-prefixed classes declared above (Duracao, LocalTrabalho,
        ''' FiliacaoSindical, AlvaraJudicial, Observacoes) have no members, so each would serialize
        ''' as an element with no content. TRemun and THorario also have no members and, lacking
        ''' AnonymousType, map to named types in the evtAdmissao namespace.
        ''' </summary>
        Public Property infoContrato() As EvtAdmissaoVinculoInfoContrato
            Get
                Return Me.infoContratoField
            End Get
            Set
                ' Setting Nothing removes the infoContrato element from the output. Nothing in
                ' this class re-creates it afterwards.
                Me.infoContratoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")>  _
    Partial Public Class EvtAdmissaoVinculoInfoRegimeTrab
        
        ''' <summary>
        ''' The only child held here is infoEstatutario. The class declared above whose name ends in
        ''' InfoDecJud has no members and would serialize as an empty element.
        ''' </summary>
        Private infoEstatutarioField As EvtAdmissaoVinculoInfoRegimeTrabInfoEstatutario
        
        Public Sub New()
            MyBase.New
            ' Pre-built so that vinculo.infoRegimeTrab.infoEstatutario can be reached straight
            ' after New eSocial. An input without infoEstatutario keeps this empty default after
            ' reading.
            Me.infoEstatutarioField = New EvtAdmissaoVinculoInfoRegimeTrabInfoEstatutario()
        End Sub
        
        Public Property infoEstatutario() As EvtAdmissaoVinculoInfoRegimeTrabInfoEstatutario
            Get
                Return Me.infoEstatutarioField
            End Get
            Set
                Me.infoEstatutarioField = value
            End Set
        End Property
    End Class
    
End Namespace
