Option Strict Off
Option Explicit On

Namespace ns_evtAdmPrelim
    
    ''' <summary>
    ''' Root of the evtAdmPrelim event file: one evtAdmPrelim element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmPrelim/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmPrelim/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' The only child of the root. The serializer writes it as an element named evtAdmPrelim,
        ''' taking that name from the lower-case property rather than from the class name.
        ''' </summary>
        Private evtAdmPrelimField As EvtAdmPrelim
        
        Public Sub New()
            MyBase.New
            ' The child is created up front, so a new root already serializes an evtAdmPrelim
            ' element. When reading, an input that lacks that element leaves this default object
            ' in place rather than Nothing.
            Me.evtAdmPrelimField = New EvtAdmPrelim()
        End Sub
        
        Public Property evtAdmPrelim() As EvtAdmPrelim
            Get
                Return Me.evtAdmPrelimField
            End Get
            Set
                Me.evtAdmPrelimField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmPrelim/v02_05_00")>  _
    Partial Public Class EvtAdmPrelim
        
        Private idField As String
        
        ''' <summary>
        ''' DataType ID maps the string to an xs:ID attribute on the evtAdmPrelim element. The
        ''' constructor never sets it, so it is Nothing until assigned and the attribute is left out
        ''' of the output.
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
