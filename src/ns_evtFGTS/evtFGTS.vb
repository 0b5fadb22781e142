Option Strict Off
Option Explicit On

Namespace ns_evtFGTS
    
    ''' <summary>
    ''' Root of the evtFGTS event file: one evtFGTS element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtFGTS/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtFGTS/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Owns the event object written as evtFGTS under this root and is set up in the
        ''' constructor.
        ''' </summary>
        Private evtFGTSField As EvtFGTS
        
        Public Sub New()
            MyBase.New
            ' Every new root gets a separate EvtFGTS, and during deserialization XmlSerializer
            ' replaces it only when an evtFGTS element is present.
            Me.evtFGTSField = New EvtFGTS()
        End Sub
        
        ''' <summary>
        ''' Returns the stored instance, so edits made through it reach the serialized output
        ''' directly.
        ''' </summary>
        Public Property evtFGTS() As EvtFGTS
            Get
                Return Me.evtFGTSField
            End Get
            Set
                ' Nothing is accepted and results in a root with no evtFGTS child.
                Me.evtFGTSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtFGTS/v02_05_00")>  _
    Partial Public Class EvtFGTS
        
        ''' <summary>
        ''' Stays Nothing until assigned, which keeps the Id attribute out of the XML.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' The ID data type makes this an xs:ID attribute of evtFGTS whose value must be unique
        ''' within the document.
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
