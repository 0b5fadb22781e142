Option Strict Off
Option Explicit On

Namespace ns_evtTSVAltContr
    
    ''' <summary>
    ''' Root of the evtTSVAltContr event file: one evtTSVAltContr element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Child written as the evtTSVAltContr element. Setting it to Nothing omits it.
        ''' </summary>
        Private evtTSVAltContrField As EvtTSVAltContr
        
        ''' <summary>
        ''' Construction cascades: this creates EvtTSVAltContr, which creates infoTSVAlteracao,
        ''' which creates infoComplementares, which creates infoEstagiario. A bare root therefore
        ''' already serializes four nested elements down to infoEstagiario.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.evtTSVAltContrField = New EvtTSVAltContr()
        End Sub
        
        ''' <summary>
        ''' Returns the stored instance, so the pre-built chain is filled in place through it.
        ''' </summary>
        Public Property evtTSVAltContr() As EvtTSVAltContr
            Get
                Return Me.evtTSVAltContrField
            End Get
            Set
                Me.evtTSVAltContrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00")>  _
    Partial Public Class EvtTSVAltContr
        
        ''' <summary>
        ''' Created eagerly, so this element is written even if none of its members were set.
        ''' </summary>
        Private infoTSVAlteracaoField As EvtTSVAltContrInfoTSVAlteracao
        
        ''' <summary>
        ''' Nothing until set, and the Id attribute is omitted until then.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Only infoTSVAlteracao is created here. Id is left Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoTSVAlteracaoField = New EvtTSVAltContrInfoTSVAlteracao()
        End Sub
        
        ''' <summary>
        ''' Assigning a new object replaces the whole pre-built chain under it. Whatever that
        ''' object's own constructor creates takes the chain's place.
        ''' </summary>
        Public Property infoTSVAlteracao() As EvtTSVAltContrInfoTSVAlteracao
            Get
                Return Me.infoTSVAlteracaoField
            End Get
            Set
                Me.infoTSVAlteracaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute typed xs:ID, so the value must be an NCName that is unique within the
        ''' document.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00")>  _
    Partial Public Class EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioAgeIntegracao
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00")>  _
    Partial Public Class EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiarioSupervisorEstagio
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00")>  _
    Partial Public Class EvtTSVAltContrInfoTSVAlteracao
        
        ''' <summary>
        ''' Created in the constructor, so infoComplementares appears under infoTSVAlteracao unless
        ''' it is set to Nothing.
        ''' </summary>
        Private infoComplementaresField As EvtTSVAltContrInfoTSVAlteracaoInfoComplementares
        
        ''' <summary>
        ''' Creating infoComplementares here also creates the next level down, infoEstagiario.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoComplementaresField = New EvtTSVAltContrInfoTSVAlteracaoInfoComplementares()
        End Sub
        
        ''' <summary>
        ''' Setting Nothing removes infoComplementares and, with it, the infoEstagiario beneath it.
        ''' </summary>
        Public Property infoComplementares() As EvtTSVAltContrInfoTSVAlteracaoInfoComplementares
            Get
                Return Me.infoComplementaresField
            End Get
            Set
                Me.infoComplementaresField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v02_05_00")>  _
    Partial Public Class EvtTSVAltContrInfoTSVAlteracaoInfoComplementares
        
        ''' <summary>
        ''' Created eagerly, so every instance writes an infoEstagiario element unless that element
        ''' is set to Nothing.
        ''' </summary>
        Private infoEstagiarioField As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiario
        
        ''' <summary>
        ''' Last link of the constructor cascade. A document read without infoEstagiario still
        ''' leaves this default object rather than Nothing, so a Nothing check cannot show that the
        ''' element was absent.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoEstagiarioField = New EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiario()
        End Sub
        
        ''' <summary>
        ''' Assign Nothing to leave infoEstagiario out of the output.
        ''' </summary>
        Public Property infoEstagiario() As EvtTSVAltContrInfoTSVAlteracaoInfoComplementaresInfoEstagiario
            Get
                Return Me.infoEstagiarioField
            End Get
            Set
                Me.infoEstagiarioField = value
            End Set
        End Property
    End Class
    
End Namespace
