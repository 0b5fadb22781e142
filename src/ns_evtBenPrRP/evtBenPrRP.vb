Option Strict Off
Option Explicit On

Namespace ns_evtBenPrRP
    
    ''' <summary>
    ''' Root of the evtBenPrRP event file: one evtBenPrRP element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Single event child under the eSocial document element of the evtBenPrRP namespace.
        ''' </summary>
        Private evtBenPrRPField As EvtBenPrRP
        
        Public Sub New()
            MyBase.New
            ' Created eagerly so root.evtBenPrRP is non-null after New. XmlSerializer also runs
            ' this constructor when reading and keeps this instance if no evtBenPrRP element is
            ' found.
            Me.evtBenPrRPField = New EvtBenPrRP()
        End Sub
        
        Public Property evtBenPrRP() As EvtBenPrRP
            Get
                Return Me.evtBenPrRPField
            End Get
            Set
                ' Nothing is allowed and removes the evtBenPrRP element from the written document.
                Me.evtBenPrRPField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v02_05_00")>  _
    Partial Public Class EvtBenPrRP
        
        ''' <summary>
        ''' Only member of EvtBenPrRP; it starts as Nothing, and while it is Nothing no Id attribute
        ''' is written.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Mapped to an attribute on evtBenPrRP and typed as an XML ID instead of a plain string.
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
