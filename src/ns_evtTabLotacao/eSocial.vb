Option Strict Off
Option Explicit On

Namespace ns_evtTabLotacao
    
    ''' <summary>
    ''' Root of the evtTabLotacao event file: one evtTabLotacao element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Top of the chain eSocial, evtTabLotacao, infoLotacao, inclusao, dadosLotacao; every
        ''' level's constructor creates the next.
        ''' </summary>
        Private evtTabLotacaoField As EvtTabLotacao
        
        ''' <summary>
        ''' The public parameterless constructor, which XmlSerializer calls before assigning any
        ''' members read from the document.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' As a result, a new root already holds five linked objects, ending in a
            ' TDadosLotacao.
            Me.evtTabLotacaoField = New EvtTabLotacao()
        End Sub
        
        Public Property evtTabLotacao() As EvtTabLotacao
            Get
                Return Me.evtTabLotacaoField
            End Get
            Set
                ' Assigns by reference; Nothing drops the evtTabLotacao element from serialized
                ' output.
                Me.evtTabLotacaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v02_05_00")>  _
    Partial Public Class EvtTabLotacao
        
        ''' <summary>
        ''' The infoLotacao child element, placed in this event's XML namespace since no other
        ''' namespace is given on the member.
        ''' </summary>
        Private infoLotacaoField As EvtTabLotacaoInfoLotacao
        
        ''' <summary>
        ''' Id backing value, which is Nothing after construction.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' When reading a document without infoLotacao, this constructor-made object is what
            ' remains, since the serializer assigns only members it finds.
            Me.infoLotacaoField = New EvtTabLotacaoInfoLotacao()
        End Sub
        
        ''' <summary>
        ''' Returned without copying, so changes made through the result are what gets serialized.
        ''' </summary>
        Public Property infoLotacao() As EvtTabLotacaoInfoLotacao
            Get
                Return Me.infoLotacaoField
            End Get
            Set
                ' The old object is simply replaced, and any data filled into it no longer reaches
                ' the output.
                Me.infoLotacaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted as an xs:ID attribute on evtTabLotacao only once it holds a non-Nothing string.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v02_05_00")>  _
    Partial Public Class TDadosLotacaoFpasLotacao
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v02_05_00")>  _
    Partial Public Class TDadosLotacaoInfoEmprParcial
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v02_05_00")>  _
    Partial Public Class EvtTabLotacaoInfoLotacao
        
        ''' <summary>
        ''' The only member at this level: the inclusao element under infoLotacao.
        ''' </summary>
        Private inclusaoField As EvtTabLotacaoInfoLotacaoInclusao
        
        Public Sub New()
            MyBase.New
            ' Keeps infoLotacao.inclusao non-null on a fresh object, so the path to dadosLotacao
            ' does not stop here.
            Me.inclusaoField = New EvtTabLotacaoInfoLotacaoInclusao()
        End Sub
        
        Public Property inclusao() As EvtTabLotacaoInfoLotacaoInclusao
            Get
                Return Me.inclusaoField
            End Get
            Set
                ' Storing Nothing makes infoLotacao serialize as an empty element.
                Me.inclusaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v02_05_00")>  _
    Partial Public Class EvtTabLotacaoInfoLotacaoInclusao
        
        ''' <summary>
        ''' The deepest level shown: the dadosLotacao element inside inclusao.
        ''' </summary>
        Private dadosLotacaoField As TDadosLotacao
        
        Public Sub New()
            MyBase.New
            ' Example: New eSocial().evtTabLotacao.infoLotacao.inclusao.dadosLotacao yields this
            ' instance, not Nothing.
            Me.dadosLotacaoField = New TDadosLotacao()
        End Sub
        
        ''' <summary>
        ''' Returns the stored object itself, so its members can be filled without reassigning it.
        ''' </summary>
        Public Property dadosLotacao() As TDadosLotacao
            Get
                Return Me.dadosLotacaoField
            End Get
            Set
                ' No copy is taken; the caller's object becomes part of this tree.
                Me.dadosLotacaoField = value
            End Set
        End Property
    End Class
    
End Namespace
