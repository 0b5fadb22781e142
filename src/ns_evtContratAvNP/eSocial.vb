Option Strict Off
Option Explicit On

Namespace ns_evtContratAvNP
    
    ''' <summary>
    ''' Root of the evtContratAvNP event file: one evtContratAvNP element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the event under the eSocial document element of the evtContratAvNP namespace.
        ''' </summary>
        Private evtContratAvNPField As EvtContratAvNP
        
        Public Sub New()
            MyBase.New
            ' Eager creation stops at this level: EvtContratAvNP has no constructor, so its
            ' remunAvNP array starts as Nothing.
            Me.evtContratAvNPField = New EvtContratAvNP()
        End Sub
        
        Public Property evtContratAvNP() As EvtContratAvNP
            Get
                Return Me.evtContratAvNPField
            End Get
            Set
                ' Assigning Nothing drops the evtContratAvNP element from the serialized output.
                Me.evtContratAvNPField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v02_05_00")>  _
    Partial Public Class EvtContratAvNP
        
        ''' <summary>
        ''' Nothing until assigned; code building the event must supply an array before any
        ''' remunAvNP entries exist.
        ''' </summary>
        Private remunAvNPField() As EvtContratAvNPRemunAvNP
        
        Private idField As String
        
        ''' <summary>
        ''' Each array entry becomes its own remunAvNP element directly under evtContratAvNP, with
        ''' no wrapper. For example, an array of 4 writes four sibling remunAvNP elements, while
        ''' Nothing or an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("remunAvNP")>  _
        Public Property remunAvNP() As EvtContratAvNPRemunAvNP()
            Get
                Return Me.remunAvNPField
            End Get
            Set
                ' The array reference is stored as passed, so changes to its elements after
                ' assignment are seen at serialization time.
                Me.remunAvNPField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Id goes on evtContratAvNP as an attribute typed as an XML ID, and it is left out while
        ''' its value is Nothing.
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
