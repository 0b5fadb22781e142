Option Strict Off
Option Explicit On

Namespace ns_evtTabCarreira
    
    ''' <summary>
    ''' Root of the evtTabCarreira event file: one evtTabCarreira element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Top of a chain that ends in TDadosCarreira: eSocial, then EvtTabCarreira, its
        ''' infoCarreira, that one's inclusao, then dadosCarreira.
        ''' </summary>
        Private evtTabCarreiraField As EvtTabCarreira
        
        Public Sub New()
            MyBase.New
            ' Each constructor in the chain builds the next level, so New eSocial() creates all
            ' five objects. The path evtTabCarreira.infoCarreira.inclusao.dadosCarreira can then
            ' be read without null checks until a setter stores Nothing.
            Me.evtTabCarreiraField = New EvtTabCarreira()
        End Sub
        
        Public Property evtTabCarreira() As EvtTabCarreira
            Get
                Return Me.evtTabCarreiraField
            End Get
            Set
                ' Replaces the whole subtree at once. Nothing drops the element and every level
                ' beneath it from the output.
                Me.evtTabCarreiraField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00")>  _
    Partial Public Class EvtTabCarreira
        
        ''' <summary>
        ''' Serialized as the infoCarreira child element. Id below goes out as an attribute, so it
        ''' does not affect element order.
        ''' </summary>
        Private infoCarreiraField As EvtTabCarreiraInfoCarreira
        
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Filled at construction so that deserializing a document without infoCarreira still
            ' leaves a usable, empty object here.
            Me.infoCarreiraField = New EvtTabCarreiraInfoCarreira()
        End Sub
        
        Public Property infoCarreira() As EvtTabCarreiraInfoCarreira
            Get
                Return Me.infoCarreiraField
            End Get
            Set
                ' Assigns the reference as given, so a later change to that object is visible
                ' through this property.
                Me.infoCarreiraField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The xs:ID attribute of the evtTabCarreira element. It is absent from output while it is
        ''' Nothing, as it is after construction.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00")>  _
    Partial Public Class EvtTabCarreiraInfoCarreira
        
        ''' <summary>
        ''' The only member of this level: the inclusao element under infoCarreira.
        ''' </summary>
        Private inclusaoField As EvtTabCarreiraInfoCarreiraInclusao
        
        Public Sub New()
            MyBase.New
            ' Keeps the chain unbroken; without it the path to dadosCarreira would stop at Nothing
            ' on a fresh object.
            Me.inclusaoField = New EvtTabCarreiraInfoCarreiraInclusao()
        End Sub
        
        Public Property inclusao() As EvtTabCarreiraInfoCarreiraInclusao
            Get
                Return Me.inclusaoField
            End Get
            Set
                Me.inclusaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00")>  _
    Partial Public Class EvtTabCarreiraInfoCarreiraInclusao
        
        ''' <summary>
        ''' The deepest level shown, written as the dadosCarreira element.
        ''' </summary>
        Private dadosCarreiraField As TDadosCarreira
        
        Public Sub New()
            MyBase.New
            ' A default instance that stays in place when the document being read lacks
            ' dadosCarreira, since XmlSerializer only sets members present in the input.
            Me.dadosCarreiraField = New TDadosCarreira()
        End Sub
        
        Public Property dadosCarreira() As TDadosCarreira
            Get
                Return Me.dadosCarreiraField
            End Get
            Set
                ' Storing Nothing here makes inclusao serialize as an empty element.
                Me.dadosCarreiraField = value
            End Set
        End Property
    End Class
    
End Namespace
