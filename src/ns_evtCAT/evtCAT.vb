Option Strict Off
Option Explicit On

Namespace ns_evtCAT
    
    ''' <summary>
    ''' Root of the evtCAT event file: one evtCAT element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Single event child under the eSocial document element of the evtCAT namespace.
        ''' </summary>
        Private evtCATField As EvtCAT
        
        Public Sub New()
            MyBase.New
            ' Eager creation means root.evtCAT can be used straight after New. A document read
            ' without an evtCAT element still comes back with this empty instance.
            Me.evtCATField = New EvtCAT()
        End Sub
        
        Public Property evtCAT() As EvtCAT
            Get
                Return Me.evtCATField
            End Get
            Set
                ' Assigning Nothing is accepted; the evtCAT element is then omitted when the root
                ' is serialized.
                Me.evtCATField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
    Partial Public Class EvtCAT
        
        ''' <summary>
        ''' Sole member of EvtCAT; it stays Nothing until set, and a Nothing value writes no Id
        ''' attribute.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' XmlAttribute puts Id on the evtCAT start tag, and DataType ID marks its value as an XML
        ''' ID.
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
