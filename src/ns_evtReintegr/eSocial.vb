Option Strict Off
Option Explicit On

Namespace ns_evtReintegr
    
    ''' <summary>
    ''' Root of the evtReintegr event file: one evtReintegr element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReintegr/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtReintegr/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Child written as the evtReintegr element. It is left out of the output whenever it is
        ''' set to Nothing.
        ''' </summary>
        Private evtReintegrField As EvtReintegr
        
        ''' <summary>
        ''' Creating the child here also creates its infoReintegr, so a fresh root already
        ''' serializes two nested levels. Reading a document without these elements keeps the
        ''' defaults rather than leaving Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.evtReintegrField = New EvtReintegr()
        End Sub
        
        ''' <summary>
        ''' Returns the stored object, not a copy, so callers fill the event in place through it.
        ''' </summary>
        Public Property evtReintegr() As EvtReintegr
            Get
                Return Me.evtReintegrField
            End Get
            Set
                Me.evtReintegrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReintegr/v02_05_00")>  _
    Partial Public Class EvtReintegr
        
        ''' <summary>
        ''' Filled by the constructor, so the infoReintegr element is written even if none of its
        ''' members were set.
        ''' </summary>
        Private infoReintegrField As EvtReintegrInfoReintegr
        
        ''' <summary>
        ''' Stays Nothing until assigned, and the Id attribute is left out until then.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Only infoReintegr is created here. Id is left for the caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoReintegrField = New EvtReintegrInfoReintegr()
        End Sub
        
        ''' <summary>
        ''' Assigning a new object discards the constructor's default. Assigning Nothing removes the
        ''' infoReintegr element.
        ''' </summary>
        Public Property infoReintegr() As EvtReintegrInfoReintegr
            Get
                Return Me.infoReintegrField
            End Get
            Set
                Me.infoReintegrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an xs:ID attribute of evtReintegr, so the value must be an NCName that is
        ''' unique in the document.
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
