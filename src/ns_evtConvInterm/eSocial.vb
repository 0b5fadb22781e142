Option Strict Off
Option Explicit On

Namespace ns_evtConvInterm
    
    ''' <summary>
    ''' Root of the evtConvInterm event file: one evtConvInterm element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtConvInterm/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtConvInterm/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the one evtConvInterm child written under this root element; the constructor fills
        ''' it, so a newly built root already has an event to fill in.
        ''' </summary>
        Private evtConvIntermField As EvtConvInterm
        
        Public Sub New()
            MyBase.New
            ' Creating the child here lets callers go straight to evtConvInterm.infoConvInterm
            ' without a null check. When reading, XmlSerializer also runs this constructor first
            ' and swaps in its own instance only if the file has an evtConvInterm element.
            Me.evtConvIntermField = New EvtConvInterm()
        End Sub
        
        Public Property evtConvInterm() As EvtConvInterm
            Get
                Return Me.evtConvIntermField
            End Get
            Set
                ' Nothing is accepted, but XmlSerializer then writes no evtConvInterm element, and
                ' code that reaches through this property to infoConvInterm throws
                ' NullReferenceException.
                Me.evtConvIntermField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtConvInterm/v02_05_00")>  _
    Partial Public Class EvtConvInterm
        
        ''' <summary>
        ''' Created in the constructor, unlike idField, so every event built through it starts with
        ''' one infoConvInterm child in place.
        ''' </summary>
        Private infoConvIntermField As EvtConvIntermInfoConvInterm
        
        ''' <summary>
        ''' Has no default value, so the Id attribute is left out of the XML until a caller sets
        ''' this.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            Me.infoConvIntermField = New EvtConvIntermInfoConvInterm()
        End Sub
        
        Public Property infoConvInterm() As EvtConvIntermInfoConvInterm
            Get
                Return Me.infoConvIntermField
            End Get
            Set
                ' Setting Nothing removes the infoConvInterm element from the serialized output.
                Me.infoConvIntermField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType ID makes XmlSerializer treat the string as an xs:ID value, written as an Id
        ''' attribute of evtConvInterm rather than as a child element; under XML Schema rules an ID
        ''' must be unique within its document.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtConvInterm/v02_05_00")>  _
    Partial Public Class EvtConvIntermInfoConvIntermJornada
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtConvInterm/v02_05_00")>  _
    Partial Public Class EvtConvIntermInfoConvIntermLocalTrab
        
        ''' <summary>
        ''' Filled by the constructor, so a new instance already carries one localTrabInterm child.
        ''' </summary>
        Private localTrabIntermField As EvtConvIntermInfoConvIntermLocalTrabLocalTrabInterm
        
        Public Sub New()
            MyBase.New
            Me.localTrabIntermField = New EvtConvIntermInfoConvIntermLocalTrabLocalTrabInterm()
        End Sub
        
        Public Property localTrabInterm() As EvtConvIntermInfoConvIntermLocalTrabLocalTrabInterm
            Get
                Return Me.localTrabIntermField
            End Get
            Set
                ' Assigning Nothing here makes XmlSerializer write the enclosing element without a
                ' localTrabInterm child.
                Me.localTrabIntermField = value
            End Set
        End Property
    End Class
    
End Namespace
