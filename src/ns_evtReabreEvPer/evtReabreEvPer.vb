Option Strict Off
Option Explicit On

Namespace ns_evtReabreEvPer
    
    ''' <summary>
    ''' Root of the evtReabreEvPer event file: one evtReabreEvPer element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReabreEvPer/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtReabreEvPer/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the single child that is written as the evtReabreEvPer element. While it is
        ''' Nothing, XmlSerializer leaves that element out of the output.
        ''' </summary>
        Private evtReabreEvPerField As EvtReabreEvPer
        
        ''' <summary>
        ''' XmlSerializer needs this parameterless constructor to build the root when reading.
        ''' Because the child is created here first, reading a document that lacks the element still
        ''' leaves a non-Nothing child, so a Nothing check cannot detect that the element was
        ''' absent.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.evtReabreEvPerField = New EvtReabreEvPer()
        End Sub
        
        ''' <summary>
        ''' The getter returns the stored instance itself, so changes made through it alter this
        ''' tree. Setting Nothing drops the element.
        ''' </summary>
        Public Property evtReabreEvPer() As EvtReabreEvPer
            Get
                Return Me.evtReabreEvPerField
            End Get
            Set
                Me.evtReabreEvPerField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReabreEvPer/v02_05_00")>  _
    Partial Public Class EvtReabreEvPer
        
        ''' <summary>
        ''' Nothing on a new object, and in that case no Id attribute is written.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Written as an attribute typed xs:ID. Under XML Schema its value must be a valid NCName
        ''' and must be unique within one document.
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
