Option Strict Off
Option Explicit On

Namespace ns_evtDeslig
    
    ''' <summary>
    ''' Root of the evtDeslig event file: one evtDeslig element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the single evtDeslig child of this root; the constructor creates it, so the root,
        ''' the event and its infoDeslig all exist as soon as the root is built.
        ''' </summary>
        Private evtDesligField As EvtDeslig
        
        ''' <summary>
        ''' XmlSerializer calls this parameterless constructor before reading any element, so the
        ''' child built here survives only when the file has no evtDeslig element; otherwise the
        ''' setter below replaces it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Each root gets its own EvtDeslig instance, so two roots never share one through this
            ' constructor.
            Me.evtDesligField = New EvtDeslig()
        End Sub
        
        ''' <summary>
        ''' Callers read event data through this property, for example root.evtDeslig.infoDeslig.
        ''' The element name evtDeslig comes from the property name, since no XmlElement attribute
        ''' renames it.
        ''' </summary>
        Public Property evtDeslig() As EvtDeslig
            Get
                Return Me.evtDesligField
            End Get
            Set
                ' Assigning Nothing leaves the root without an event, so serialization writes an
                ' eSocial element with no evtDeslig child, and the chain root.evtDeslig.infoDeslig
                ' throws NullReferenceException.
                Me.evtDesligField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDeslig
        
        ''' <summary>
        ''' Built in the constructor along with the event itself, so infoDeslig is ready to fill on
        ''' a new event.
        ''' </summary>
        Private infoDesligField As EvtDesligInfoDeslig
        
        ''' <summary>
        ''' Not initialized, and while it is Nothing XmlSerializer writes no Id attribute on
        ''' evtDeslig.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Runs for every new EvtDeslig, including the ones XmlSerializer creates while it reads a
        ''' file.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Without this line infoDeslig would start as Nothing, and every write through
            ' evtDeslig.infoDeslig would first need an assignment.
            Me.infoDesligField = New EvtDesligInfoDeslig()
        End Sub
        
        ''' <summary>
        ''' Returns the stored object rather than a copy, so changes made through the returned
        ''' reference go straight into what gets serialized.
        ''' </summary>
        Public Property infoDeslig() As EvtDesligInfoDeslig
            Get
                Return Me.infoDesligField
            End Get
            Set
                ' Replaces the whole infoDeslig subtree, so nothing set on the previous instance
                ' is serialized any more.
                Me.infoDesligField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType ID makes this an attribute of evtDeslig with xs:ID typing; under XML Schema
        ''' rules an ID value must be unique within its document.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligObservacoes
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligSucessaoVinc
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligTransfTit
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligMudancaCPF
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligQuarentena
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligConsigFGTS
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligVerbasRescProcJudTrab
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligVerbasRescInfoMV
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligVerbasRescProcCS
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligVerbasRescDmDevIdeADC
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligVerbasRescDmDevInfoTrabInterm
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoAgNocivo
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class EvtDesligInfoDesligVerbasRescDmDevIdeEstabLotInfoSimples
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v02_05_00")>  _
    Partial Public Class TSaudeColDetOper
        
        ''' <summary>
        ''' This type has no constructor, so the array starts as Nothing and XmlSerializer writes no
        ''' detPlano elements until it is assigned.
        ''' </summary>
        Private detPlanoField() As TSaudeColDetOperDetPlano
        
        ''' <summary>
        ''' XmlElement on an array property flattens it: each item becomes its own detPlano element
        ''' directly under the parent, with no wrapping list element. An array of three plans
        ''' therefore produces three sibling detPlano elements, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("detPlano")>  _
        Public Property detPlano() As TSaudeColDetOperDetPlano()
            Get
                ' Returns the stored array itself, so item changes made by a caller show up in the
                ' next serialization. Arrays have a fixed length, so adding a plan means assigning
                ' a new, larger array.
                Return Me.detPlanoField
            End Get
            Set
                ' An empty array and Nothing both produce no detPlano elements in the output.
                Me.detPlanoField = value
            End Set
        End Property
    End Class
    
End Namespace
