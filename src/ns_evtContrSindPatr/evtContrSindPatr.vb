Option Strict Off
Option Explicit On

Namespace ns_evtContrSindPatr
    
    ''' <summary>
    ''' Root of the evtContrSindPatr event file: one evtContrSindPatr element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtContrSindPatr/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtContrSindPatr/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Single event child under the eSocial document element of the evtContrSindPatr namespace.
        ''' </summary>
        Private evtContrSindPatrField As EvtContrSindPatr
        
        Public Sub New()
            MyBase.New
            ' Created eagerly so root.evtContrSindPatr is usable at once. When deserializing, this
            ' instance survives only if the input has no evtContrSindPatr element.
            Me.evtContrSindPatrField = New EvtContrSindPatr()
        End Sub
        
        Public Property evtContrSindPatr() As EvtContrSindPatr
            Get
                Return Me.evtContrSindPatrField
            End Get
            Set
                ' Nothing is allowed here; the evtContrSindPatr element is then skipped when
                ' serializing.
                Me.evtContrSindPatrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtContrSindPatr/v02_05_00")>  _
    Partial Public Class EvtContrSindPatr
        
        ''' <summary>
        ''' The only member of EvtContrSindPatr. It starts as Nothing, and while it stays Nothing
        ''' the Id attribute is omitted.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Written as an attribute on evtContrSindPatr rather than as an element, with the XML ID
        ''' data type.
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
    
End Namespace
