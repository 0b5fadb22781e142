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
        
        ''' <summary>
        ''' Child written as the evtTSVInicio element. Setting it to Nothing omits it.
        ''' </summary>
        Private evtTSVInicioField As EvtTSVInicio
        
        ''' <summary>
        ''' Building the child runs every constructor below it. A bare root already holds
        ''' trabalhador, with documentos (RIC, RG, RNE, CNH) and trabEstrangeiro, plus
        ''' infoTSVInicio, with infoComplementares and infoTrabCedido.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.evtTSVInicioField = New EvtTSVInicio()
        End Sub
        
        ''' <summary>
        ''' Returns the stored instance for filling in place.
        ''' </summary>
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
        
        ''' <summary>
        ''' Created in the constructor, so the trabalhador element is written unless it is set to
        ''' Nothing.
        ''' </summary>
        Private trabalhadorField As EvtTSVInicioTrabalhador
        
        ''' <summary>
        ''' Created alongside trabalhador, and written unless it is set to Nothing.
        ''' </summary>
        Private infoTSVInicioField As EvtTSVInicioInfoTSVInicio
        
        ''' <summary>
        ''' Nothing until set, and the Id attribute is absent until then.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Both children are created here, each with its own pre-built subtree. Id is not set.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.trabalhadorField = New EvtTSVInicioTrabalhador()
            Me.infoTSVInicioField = New EvtTSVInicioInfoTSVInicio()
        End Sub
        
        ''' <summary>
        ''' Replacing this object discards the pre-built documentos and trabEstrangeiro.
        ''' </summary>
        Public Property trabalhador() As EvtTSVInicioTrabalhador
            Get
                Return Me.trabalhadorField
            End Get
            Set
                Me.trabalhadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Nothing here drops infoTSVInicio and the infoTrabCedido beneath it.
        ''' </summary>
        Public Property infoTSVInicio() As EvtTSVInicioInfoTSVInicio
            Get
                Return Me.infoTSVInicioField
            End Get
            Set
                Me.infoTSVInicioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute typed xs:ID, so the value must be an NCName that is unique in the document.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")>  _
    Partial Public Class EvtTSVInicioTrabalhador
        
        ''' <summary>
        ''' Created in the constructor together with all four document objects it holds.
        ''' </summary>
        Private documentosField As EvtTSVInicioTrabalhadorDocumentos
        
        ''' <summary>
        ''' Created eagerly, so trabEstrangeiro is written for every worker unless it is explicitly
        ''' set to Nothing.
        ''' </summary>
        Private trabEstrangeiroField As TTrabEstrang
        
        ''' <summary>
        ''' Both children are pre-built. A caller with no foreign-worker data must set
        ''' trabEstrangeiro to Nothing to keep it out of the output.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.documentosField = New EvtTSVInicioTrabalhadorDocumentos()
            Me.trabEstrangeiroField = New TTrabEstrang()
        End Sub
        
        ''' <summary>
        ''' The getter returns the stored documentos object, ready to fill.
        ''' </summary>
        Public Property documentos() As EvtTSVInicioTrabalhadorDocumentos
            Get
                Return Me.documentosField
            End Get
            Set
                Me.documentosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assign Nothing when the trabEstrangeiro element should not appear.
        ''' </summary>
        Public Property trabEstrangeiro() As TTrabEstrang
            Get
                Return Me.trabEstrangeiroField
            End Get
            Set
                Me.trabEstrangeiroField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")>  _
    Partial Public Class EvtTSVInicioTrabalhadorDocumentos
        
        ''' <summary>
        ''' Created up front, like RG, RNE and CNH, so it is written unless it is cleared.
        ''' </summary>
        Private RICField As TRic
        
        ''' <summary>
        ''' Created up front, so it is written unless it is cleared.
        ''' </summary>
        Private RGField As TRg
        
        ''' <summary>
        ''' Created up front, so it is written unless it is cleared.
        ''' </summary>
        Private RNEField As TRne
        
        ''' <summary>
        ''' Created up front, so it is written unless it is cleared.
        ''' </summary>
        Private CNHField As TCnh
        
        ''' <summary>
        ''' All four documents are created here, so each one is serialized unless it is cleared. For
        ''' example, filling only RG still writes RIC, RNE and CNH; set those three to Nothing to
        ''' send RG alone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.RICField = New TRic()
            Me.RGField = New TRg()
            Me.RNEField = New TRne()
            Me.CNHField = New TCnh()
        End Sub
        
        ''' <summary>
        ''' Setting Nothing removes RIC from the output.
        ''' </summary>
        Public Property RIC() As TRic
            Get
                Return Me.RICField
            End Get
            Set
                Me.RICField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Nothing removes RG from the output.
        ''' </summary>
        Public Property RG() As TRg
            Get
                Return Me.RGField
            End Get
            Set
                Me.RGField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Nothing removes RNE from the output.
        ''' </summary>
        Public Property RNE() As TRne
            Get
                Return Me.RNEField
            End Get
            Set
                Me.RNEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Nothing removes CNH from the output.
        ''' </summary>
        Public Property CNH() As TCnh
            Get
                Return Me.CNHField
            End Get
            Set
                Me.CNHField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")>  _
    Partial Public Class EvtTSVInicioInfoTSVInicio
        
        ''' <summary>
        ''' Created in the constructor, so infoComplementares is written unless it is set to
        ''' Nothing.
        ''' </summary>
        Private infoComplementaresField As EvtTSVInicioInfoTSVInicioInfoComplementares
        
        ''' <summary>
        ''' Creating infoComplementares here also creates infoTrabCedido.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoComplementaresField = New EvtTSVInicioInfoTSVInicioInfoComplementares()
        End Sub
        
        ''' <summary>
        ''' Returns the stored instance, so changes made through it stay in this tree.
        ''' </summary>
        Public Property infoComplementares() As EvtTSVInicioInfoTSVInicioInfoComplementares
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")>  _
    Partial Public Class EvtTSVInicioInfoTSVInicioInfoComplementares
        
        ''' <summary>
        ''' Holds a pre-created TCessaoTrab, so infoTrabCedido is written unless it is cleared.
        ''' </summary>
        Private infoTrabCedidoField As TCessaoTrab
        
        ''' <summary>
        ''' Last link of the constructor cascade. A document read without infoTrabCedido still
        ''' yields this default object, not Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoTrabCedidoField = New TCessaoTrab()
        End Sub
        
        ''' <summary>
        ''' Assign Nothing to leave infoTrabCedido out of the output.
        ''' </summary>
        Public Property infoTrabCedido() As TCessaoTrab
            Get
                Return Me.infoTrabCedidoField
            End Get
            Set
                Me.infoTrabCedidoField = value
            End Set
        End Property
    End Class
    
End Namespace
