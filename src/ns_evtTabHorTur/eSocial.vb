Option Strict Off
Option Explicit On

Namespace ns_evtTabHorTur
    
    ''' <summary>
    ''' Root of the evtTabHorTur event file: one evtTabHorTur element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabHorTur/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabHorTur/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Root of the chain eSocial, evtTabHorTur, infoHorContratual, inclusao,
        ''' dadosHorContratual, each level created by the constructor of the one above.
        ''' </summary>
        Private evtTabHorTurField As EvtTabHorTur
        
        ''' <summary>
        ''' XmlSerializer requires this public parameterless constructor and runs it before reading
        ''' elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Triggers the whole chain, so New
            ' eSocial().evtTabHorTur.infoHorContratual.inclusao.dadosHorContratual is already a
            ' TDadosHorContratual instance.
            Me.evtTabHorTurField = New EvtTabHorTur()
        End Sub
        
        Public Property evtTabHorTur() As EvtTabHorTur
            Get
                Return Me.evtTabHorTurField
            End Get
            Set
                ' Stored as passed; Nothing means no evtTabHorTur element when serializing.
                Me.evtTabHorTurField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabHorTur/v02_05_00")>  _
    Partial Public Class EvtTabHorTur
        
        ''' <summary>
        ''' Serialized as the infoHorContratual child element, in this event's XML namespace.
        ''' </summary>
        Private infoHorContratualField As EvtTabHorTurInfoHorContratual
        
        ''' <summary>
        ''' Backing store for the Id attribute, Nothing until assigned.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Kept when a deserialized document has no infoHorContratual element, because
            ' XmlSerializer leaves unmatched members as the constructor set them.
            Me.infoHorContratualField = New EvtTabHorTurInfoHorContratual()
        End Sub
        
        Public Property infoHorContratual() As EvtTabHorTurInfoHorContratual
            Get
                ' Hands back the stored object, so its members can be filled in place.
                Return Me.infoHorContratualField
            End Get
            Set
                ' Replacing the object discards everything filled in under the old one from this
                ' event's output.
                Me.infoHorContratualField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The xs:ID attribute of evtTabHorTur, omitted from output while it is Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabHorTur/v02_05_00")>  _
    Partial Public Class TDadosHorContratualHorarioIntervalo
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabHorTur/v02_05_00")>  _
    Partial Public Class EvtTabHorTurInfoHorContratual
        
        ''' <summary>
        ''' The inclusao element under infoHorContratual, the only member at this level.
        ''' </summary>
        Private inclusaoField As EvtTabHorTurInfoHorContratualInclusao
        
        Public Sub New()
            MyBase.New
            ' Without this, a fresh object would expose Nothing here and the path down to
            ' dadosHorContratual would break.
            Me.inclusaoField = New EvtTabHorTurInfoHorContratualInclusao()
        End Sub
        
        Public Property inclusao() As EvtTabHorTurInfoHorContratualInclusao
            Get
                Return Me.inclusaoField
            End Get
            Set
                ' Setting Nothing makes infoHorContratual serialize as an empty element.
                Me.inclusaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabHorTur/v02_05_00")>  _
    Partial Public Class EvtTabHorTurInfoHorContratualInclusao
        
        ''' <summary>
        ''' The deepest level shown: the dadosHorContratual element inside inclusao.
        ''' </summary>
        Private dadosHorContratualField As TDadosHorContratual
        
        Public Sub New()
            MyBase.New
            ' A default instance, so callers and the serializer always find an object here on a
            ' new parent.
            Me.dadosHorContratualField = New TDadosHorContratual()
        End Sub
        
        ''' <summary>
        ''' Returned directly, so edits to the result change what is serialized.
        ''' </summary>
        Public Property dadosHorContratual() As TDadosHorContratual
            Get
                Return Me.dadosHorContratualField
            End Get
            Set
                ' Shares the caller's object; no copy is made.
                Me.dadosHorContratualField = value
            End Set
        End Property
    End Class
    
End Namespace
