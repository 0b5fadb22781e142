Option Strict Off
Option Explicit On

Namespace ns_evtInfoComplPer
    
    ''' <summary>
    ''' Root of the evtInfoComplPer event file: one evtInfoComplPer element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' The one evtInfoComplPer element below this root; the constructor creates it so callers
        ''' can set its Id at once.
        ''' </summary>
        Private evtInfoComplPerField As EvtInfoComplPer
        
        Public Sub New()
            MyBase.New
            ' Each root gets a separate EvtInfoComplPer, and when reading, XmlSerializer swaps it
            ' out only if an evtInfoComplPer element is present.
            Me.evtInfoComplPerField = New EvtInfoComplPer()
        End Sub
        
        ''' <summary>
        ''' Returns the stored object rather than a copy, so assignments to its Id reach the
        ''' serialized XML.
        ''' </summary>
        Public Property evtInfoComplPer() As EvtInfoComplPer
            Get
                Return Me.evtInfoComplPerField
            End Get
            Set
                ' Setting Nothing removes the event element from the output.
                Me.evtInfoComplPerField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v02_05_00")>  _
    Partial Public Class EvtInfoComplPer
        
        ''' <summary>
        ''' Has no default value, so a new event is written without an Id attribute.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' DataType ID writes an xs:ID attribute on evtInfoComplPer rather than a child element;
        ''' the value must be unique in its document.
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
