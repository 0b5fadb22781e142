Option Strict Off
Option Explicit On

Namespace ns_evtFechaEvPer
    
    ''' <summary>
    ''' Root of the evtFechaEvPer event file: one evtFechaEvPer element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtFechaEvPer/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtFechaEvPer/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the evtFechaEvPer element nested under this root and is created by the
        ''' constructor.
        ''' </summary>
        Private evtFechaEvPerField As EvtFechaEvPer
        
        Public Sub New()
            MyBase.New
            ' XmlSerializer runs this constructor before reading, so this empty event stays in
            ' place when the file has no evtFechaEvPer element.
            Me.evtFechaEvPerField = New EvtFechaEvPer()
        End Sub
        
        ''' <summary>
        ''' The child element name evtFechaEvPer comes straight from this property name.
        ''' </summary>
        Public Property evtFechaEvPer() As EvtFechaEvPer
            Get
                Return Me.evtFechaEvPerField
            End Get
            Set
                ' Nothing is allowed; the root is then serialized with no evtFechaEvPer child.
                Me.evtFechaEvPerField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtFechaEvPer/v02_05_00")>  _
    Partial Public Class EvtFechaEvPer
        
        ''' <summary>
        ''' Initially Nothing, and no Id attribute is written until it is set.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Typed xs:ID and written as an attribute of evtFechaEvPer; XML Schema requires each ID
        ''' value to be unique within the document.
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
