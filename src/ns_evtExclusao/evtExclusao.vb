Option Strict Off
Option Explicit On

Namespace ns_evtExclusao
    
    ''' <summary>
    ''' Root of the evtExclusao event file: one evtExclusao element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExclusao/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExclusao/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' The single evtExclusao child of this root, created by the constructor so a new root
        ''' already holds an event.
        ''' </summary>
        Private evtExclusaoField As EvtExclusao
        
        Public Sub New()
            MyBase.New
            ' XmlSerializer runs this constructor before reading, so this instance remains only
            ' when the file carries no evtExclusao element.
            Me.evtExclusaoField = New EvtExclusao()
        End Sub
        
        Public Property evtExclusao() As EvtExclusao
            Get
                Return Me.evtExclusaoField
            End Get
            Set
                ' Assigning Nothing makes serialization write the root with no evtExclusao child.
                Me.evtExclusaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExclusao/v02_05_00")>  _
    Partial Public Class EvtExclusao
        
        ''' <summary>
        ''' Starts as Nothing, and XmlSerializer leaves out the Id attribute as long as it stays so.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' DataType ID writes the value as an xs:ID attribute on evtExclusao rather than as a child
        ''' element; XML Schema requires each ID to be unique in its document.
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
