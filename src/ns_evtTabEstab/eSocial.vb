Option Strict Off
Option Explicit On

Namespace ns_evtTabEstab
    
    ''' <summary>
    ''' Root of the evtTabEstab event file: one evtTabEstab element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Start of the path eSocial, evtTabEstab, infoEstab, inclusao, dadosEstab, which the
        ''' constructors below build in one go.
        ''' </summary>
        Private evtTabEstabField As EvtTabEstab
        
        ''' <summary>
        ''' A public parameterless constructor; XmlSerializer needs it and runs it before reading
        ''' any element.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Builds the event, whose own constructor builds infoEstab and so on down to a
            ' TDadosEstab, so a new root is a full chain of five objects.
            Me.evtTabEstabField = New EvtTabEstab()
        End Sub
        
        Public Property evtTabEstab() As EvtTabEstab
            Get
                Return Me.evtTabEstabField
            End Get
            Set
                ' Setting Nothing leaves the root with no child element when serialized. Setting
                ' an instance held elsewhere means edits through either reference show up in both
                ' places.
                Me.evtTabEstabField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
    Partial Public Class EvtTabEstab
        
        ''' <summary>
        ''' The infoEstab child element; the type-level namespace makes it share the evtTabEstab XML
        ''' namespace.
        ''' </summary>
        Private infoEstabField As EvtTabEstabInfoEstab
        
        ''' <summary>
        ''' Backing value for the Id attribute, which is Nothing after construction.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Pre-created so that code reaching into infoEstab does not hit a
            ' NullReferenceException. This holds on a new event and on one read from a document
            ' lacking that element.
            Me.infoEstabField = New EvtTabEstabInfoEstab()
        End Sub
        
        ''' <summary>
        ''' Returns the stored object itself, so callers can fill its members in place.
        ''' </summary>
        Public Property infoEstab() As EvtTabEstabInfoEstab
            Get
                Return Me.infoEstabField
            End Get
            Set
                ' Stored without copying or checks.
                Me.infoEstabField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Goes out as an xs:ID attribute on evtTabEstab; a value of Nothing means no attribute is
        ''' written.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
    Partial Public Class TDadosEstabInfoCaepf
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
    Partial Public Class TDadosEstabInfoObra
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
    Partial Public Class TDadosEstabInfoTrab
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
    Partial Public Class TDadosEstabAliqGilratProcAdmJudRat
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
    Partial Public Class TDadosEstabAliqGilratProcAdmJudFap
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
    Partial Public Class EvtTabEstabInfoEstab
        
        ''' <summary>
        ''' Holds the inclusao element beneath infoEstab.
        ''' </summary>
        Private inclusaoField As EvtTabEstabInfoEstabInclusao
        
        Public Sub New()
            MyBase.New
            ' The default object kept when the input has no inclusao element, since the serializer
            ' assigns only members it actually reads.
            Me.inclusaoField = New EvtTabEstabInfoEstabInclusao()
        End Sub
        
        Public Property inclusao() As EvtTabEstabInfoEstabInclusao
            Get
                Return Me.inclusaoField
            End Get
            Set
                ' Replacing it with Nothing makes infoEstab serialize as an empty element and
                ' breaks the path to dadosEstab.
                Me.inclusaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
    Partial Public Class EvtTabEstabInfoEstabInclusao
        
        ''' <summary>
        ''' The deepest level shown, written as the dadosEstab element inside inclusao.
        ''' </summary>
        Private dadosEstabField As TDadosEstab
        
        Public Sub New()
            MyBase.New
            ' Example: New eSocial().evtTabEstab.infoEstab.inclusao.dadosEstab returns this
            ' instance rather than Nothing.
            Me.dadosEstabField = New TDadosEstab()
        End Sub
        
        ''' <summary>
        ''' Returned directly, letting callers populate dadosEstab without reassigning it.
        ''' </summary>
        Public Property dadosEstab() As TDadosEstab
            Get
                Return Me.dadosEstabField
            End Get
            Set
                ' No copy is taken; the stored object is the caller's own.
                Me.dadosEstabField = value
            End Set
        End Property
    End Class
    
End Namespace
