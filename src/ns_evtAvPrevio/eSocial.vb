Option Strict Off
Option Explicit On

Namespace ns_evtAvPrevio
    
    ''' <summary>
    ''' Root of the evtAvPrevio event file: one evtAvPrevio element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAvPrevio/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAvPrevio/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the one event child; the XmlRoot attribute above makes eSocial the document
        ''' element in the evtAvPrevio namespace, and this property is written as its only child
        ''' element.
        ''' </summary>
        Private evtAvPrevioField As EvtAvPrevio
        
        Public Sub New()
            MyBase.New
            ' Creating the child here lets a new eSocial be filled in along
            ' root.evtAvPrevio.infoAvPrevio.detAvPrevio with no null checks. XmlSerializer also
            ' runs this constructor when reading, so if the input lacks evtAvPrevio this empty
            ' instance stays in place.
            Me.evtAvPrevioField = New EvtAvPrevio()
        End Sub
        
        Public Property evtAvPrevio() As EvtAvPrevio
            Get
                Return Me.evtAvPrevioField
            End Get
            Set
                ' Nothing is accepted, and XmlSerializer then leaves the evtAvPrevio element out
                ' on the next write.
                Me.evtAvPrevioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAvPrevio/v02_05_00")>  _
    Partial Public Class EvtAvPrevio
        
        Private infoAvPrevioField As EvtAvPrevioInfoAvPrevio
        
        ''' <summary>
        ''' Backing value for the Id attribute; it starts as Nothing, and while it is Nothing no
        ''' attribute is written.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Same eager creation as the root, one level down, so every link from the root to
            ' detAvPrevio is non-null after construction.
            Me.infoAvPrevioField = New EvtAvPrevioInfoAvPrevio()
        End Sub
        
        Public Property infoAvPrevio() As EvtAvPrevioInfoAvPrevio
            Get
                Return Me.infoAvPrevioField
            End Get
            Set
                Me.infoAvPrevioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an Id attribute on the evtAvPrevio element rather than as a child element;
        ''' DataType ID declares it to the serializer as an XML ID value.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAvPrevio/v02_05_00")>  _
    Partial Public Class EvtAvPrevioInfoAvPrevio
        
        Private detAvPrevioField As EvtAvPrevioInfoAvPrevioDetAvPrevio
        
        Public Sub New()
            MyBase.New
            ' Last eager link in the chain. A document read back without detAvPrevio still yields
            ' this empty object, and writing it out again produces an empty detAvPrevio element.
            Me.detAvPrevioField = New EvtAvPrevioInfoAvPrevioDetAvPrevio()
        End Sub
        
        Public Property detAvPrevio() As EvtAvPrevioInfoAvPrevioDetAvPrevio
            Get
                Return Me.detAvPrevioField
            End Get
            Set
                Me.detAvPrevioField = value
            End Set
        End Property
    End Class
    
End Namespace
