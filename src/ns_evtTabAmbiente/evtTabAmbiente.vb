Option Strict Off
Option Explicit On

Namespace ns_evtTabAmbiente
    
    ''' <summary>
    ''' Root of the evtTabAmbiente event file: one evtTabAmbiente element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' The one event element under the root, written as evtTabAmbiente in the same XML
        ''' namespace as eSocial.
        ''' </summary>
        Private evtTabAmbienteField As EvtTabAmbiente
        
        ''' <summary>
        ''' This is the public parameterless constructor that XmlSerializer requires and calls
        ''' before reading members.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Built here so the getter never returns Nothing on a new root. Deserializing a
            ' document without the child also keeps this empty object, since the serializer only
            ' assigns members present in the input.
            Me.evtTabAmbienteField = New EvtTabAmbiente()
        End Sub
        
        Public Property evtTabAmbiente() As EvtTabAmbiente
            Get
                Return Me.evtTabAmbienteField
            End Get
            Set
                ' Stores the caller's object by reference. Nothing here means the child element is
                ' omitted on output.
                Me.evtTabAmbienteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")>  _
    Partial Public Class EvtTabAmbiente
        
        Private idField As String
        
        ''' <summary>
        ''' An attribute typed xs:ID. It is Nothing until set, and a Nothing string attribute is not
        ''' written at all.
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
