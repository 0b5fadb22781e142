Option Strict Off
Option Explicit On

Namespace ns_evtCdBenPrRP
    
    ''' <summary>
    ''' Root of the evtCdBenPrRP event file: one evtCdBenPrRP element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenPrRP/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenPrRP/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the event under the eSocial document element of the evtCdBenPrRP namespace.
        ''' </summary>
        Private evtCdBenPrRPField As EvtCdBenPrRP
        
        Public Sub New()
            MyBase.New
            ' Built here so root.evtCdBenPrRP is never Nothing on a new object. XmlSerializer
            ' calls this constructor before reading children, so a missing evtCdBenPrRP element
            ' leaves this empty instance.
            Me.evtCdBenPrRPField = New EvtCdBenPrRP()
        End Sub
        
        Public Property evtCdBenPrRP() As EvtCdBenPrRP
            Get
                Return Me.evtCdBenPrRPField
            End Get
            Set
                ' Setting Nothing is permitted and causes the evtCdBenPrRP element to be left out
                ' of the output.
                Me.evtCdBenPrRPField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenPrRP/v02_05_00")>  _
    Partial Public Class EvtCdBenPrRP
        
        ''' <summary>
        ''' Only member of EvtCdBenPrRP. It starts as Nothing, which means no Id attribute is
        ''' emitted until one is assigned.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Serialized as an attribute of evtCdBenPrRP, not as a child element, with the XML ID data
        ''' type.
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
