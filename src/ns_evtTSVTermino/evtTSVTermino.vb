Option Strict Off
Option Explicit On

Namespace ns_evtTSVTermino
    
    ''' <summary>
    ''' Root of the evtTSVTermino event file: one evtTSVTermino element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the single child event of the root; the serializer writes it as an element named
        ''' evtTSVTermino, in the root's XML namespace.
        ''' </summary>
        Private evtTSVTerminoField As EvtTSVTermino
        
        Public Sub New()
            MyBase.New
            ' Creating the child up front means a new root always serializes with that element. A
            ' document missing it deserializes to this empty instance rather than Nothing, because
            ' XmlSerializer only assigns members it finds.
            Me.evtTSVTerminoField = New EvtTSVTermino()
        End Sub
        
        Public Property evtTSVTermino() As EvtTSVTermino
            Get
                Return Me.evtTSVTerminoField
            End Get
            Set
                ' Keeps the given reference, not a copy. Storing Nothing makes the serializer drop
                ' the element.
                Me.evtTSVTerminoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v02_05_00")>  _
    Partial Public Class EvtTSVTermino
        
        Private idField As String
        
        ''' <summary>
        ''' Serialized as an xs:ID attribute of the event element. It starts as Nothing, which
        ''' leaves the attribute out, so serializing New eSocial() gives a root holding one empty
        ''' evtTSVTermino element with no Id.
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
