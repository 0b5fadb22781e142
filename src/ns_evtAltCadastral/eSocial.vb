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
        
        ''' <summary>
        ''' Holds the single evtAltCadastral element under this root. The XML namespace in the
        ''' attributes distinguishes this root from the other eSocial classes.
        ''' </summary>
        Private evtAltCadastralField As EvtAltCadastral
        
        Public Sub New()
            MyBase.New
            ' Starts the eager chain. EvtAltCadastral creates alteracao, alteracao creates
            ' dadosTrabalhador, and dadosTrabalhador creates documentos (which creates RIC, RG,
            ' RNE and CNH) and trabEstrangeiro.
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
        
        Private alteracaoField As EvtAltCadastralAlteracao
        
        ''' <summary>
        ''' Backing store for the Id attribute. It is Nothing until assigned, and while it is
        ''' Nothing no attribute is written.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Only alteracao is created. Id is not given a value here.
            Me.alteracaoField = New EvtAltCadastralAlteracao()
        End Sub
        
        Public Property alteracao() As EvtAltCadastralAlteracao
            Get
                Return Me.alteracaoField
            End Get
            Set
                Me.alteracaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to an xs:ID attribute on evtAltCadastral.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00")>  _
    Partial Public Class EvtAltCadastralAlteracao
        
        Private dadosTrabalhadorField As EvtAltCadastralAlteracaoDadosTrabalhador
        
        Public Sub New()
            MyBase.New
            ' A fresh alteracao always has dadosTrabalhador, so the path
            ' alteracao.dadosTrabalhador.documentos is safe to dereference after construction.
            Me.dadosTrabalhadorField = New EvtAltCadastralAlteracaoDadosTrabalhador()
        End Sub
        
        Public Property dadosTrabalhador() As EvtAltCadastralAlteracaoDadosTrabalhador
            Get
                Return Me.dadosTrabalhadorField
            End Get
            Set
                Me.dadosTrabalhadorField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00")>  _
    Partial Public Class EvtAltCadastralAlteracaoDadosTrabalhador
        
        Private documentosField As EvtAltCadastralAlteracaoDadosTrabalhadorDocumentos
        
        ''' <summary>
        ''' TTrabEstrang is a named type rather than one nested by name under this class.
        ''' </summary>
        Private trabEstrangeiroField As TTrabEstrang
        
        Public Sub New()
            MyBase.New
            Me.documentosField = New EvtAltCadastralAlteracaoDadosTrabalhadorDocumentos()
            ' trabEstrangeiro is created for every worker, so serializing a new object emits a
            ' trabEstrangeiro element. Set the property to Nothing to leave it out.
            Me.trabEstrangeiroField = New TTrabEstrang()
        End Sub
        
        Public Property documentos() As EvtAltCadastralAlteracaoDadosTrabalhadorDocumentos
            Get
                Return Me.documentosField
            End Get
            Set
                Me.documentosField = value
            End Set
        End Property
        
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00")>  _
    Partial Public Class EvtAltCadastralAlteracaoDadosTrabalhadorDocumentos
        
        ''' <summary>
        ''' Four document slots, one per type, each constructed eagerly below.
        ''' </summary>
        Private RICField As TRic
        
        Private RGField As TRg
        
        Private RNEField As TRne
        
        Private CNHField As TCnh
        
        Public Sub New()
            MyBase.New
            Me.RICField = New TRic()
            Me.RGField = New TRg()
            Me.RNEField = New TRne()
            ' All four documents exist after construction, so a new Documentos serializes RIC, RG,
            ' RNE and CNH elements. A document that does not apply has to be assigned Nothing to
            ' be omitted.
            Me.CNHField = New TCnh()
        End Sub
        
        ''' <summary>
        ''' The element names RIC, RG, RNE and CNH come straight from these upper-case property
        ''' names.
        ''' </summary>
        Public Property RIC() As TRic
            Get
                Return Me.RICField
            End Get
            Set
                Me.RICField = value
            End Set
        End Property
        
        Public Property RG() As TRg
            Get
                Return Me.RGField
            End Get
            Set
                Me.RGField = value
            End Set
        End Property
        
        Public Property RNE() As TRne
            Get
                Return Me.RNEField
            End Get
            Set
                Me.RNEField = value
            End Set
        End Property
        
        Public Property CNH() As TCnh
            Get
                Return Me.CNHField
            End Get
            Set
                ' Replacing CNH swaps that whole document element. The other three slots are
                ' untouched.
                Me.CNHField = value
            End Set
        End Property
    End Class
    
End Namespace
