Option Strict Off
Option Explicit On

Namespace ns_evtComProd
    
    ''' <summary>
    ''' Root of the evtComProd event file: one evtComProd element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the event under the eSocial document element of the evtComProd namespace.
        ''' </summary>
        Private evtComProdField As EvtComProd
        
        Public Sub New()
            MyBase.New
            ' First link of an eager chain: root, evtComProd, infoComProd and ideEstabel are all
            ' created by constructors, so root.evtComProd.infoComProd.ideEstabel works right after
            ' New. The chain stops at the tpComerc array, which starts as Nothing.
            Me.evtComProdField = New EvtComProd()
        End Sub
        
        Public Property evtComProd() As EvtComProd
            Get
                Return Me.evtComProdField
            End Get
            Set
                ' Nothing is accepted and removes the evtComProd element from the written
                ' document.
                Me.evtComProdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00")>  _
    Partial Public Class EvtComProd
        
        Private infoComProdField As EvtComProdInfoComProd
        
        ''' <summary>
        ''' Starts as Nothing, and no Id attribute is written until it is set.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Second eager link; on read, XmlSerializer keeps this empty object if the input has
            ' no infoComProd element, and writing that object back gives an empty infoComProd
            ' element.
            Me.infoComProdField = New EvtComProdInfoComProd()
        End Sub
        
        Public Property infoComProd() As EvtComProdInfoComProd
            Get
                Return Me.infoComProdField
            End Get
            Set
                Me.infoComProdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Id becomes an attribute on evtComProd, typed as an XML ID.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00")>  _
    Partial Public Class EvtComProdInfoComProdIdeEstabelTpComercIdeAdquir
        
        ''' <summary>
        ''' No constructor in this class, so nfs starts as Nothing and must be assigned before any
        ''' entries exist.
        ''' </summary>
        Private nfsField() As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquirNfs
        
        ''' <summary>
        ''' Each array entry is written as its own nfs element directly under the parent, with no
        ''' wrapper. For example, two entries give two sibling nfs elements, while Nothing or an
        ''' empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("nfs")>  _
        Public Property nfs() As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquirNfs()
            Get
                Return Me.nfsField
            End Get
            Set
                ' The given array is stored by reference, so edits made to its elements later
                ' still reach the serializer.
                Me.nfsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00")>  _
    Partial Public Class EvtComProdInfoComProd
        
        Private ideEstabelField As EvtComProdInfoComProdIdeEstabel
        
        Public Sub New()
            MyBase.New
            ' Third eager link, ending the chain of constructor-built objects under the root.
            Me.ideEstabelField = New EvtComProdInfoComProdIdeEstabel()
        End Sub
        
        Public Property ideEstabel() As EvtComProdInfoComProdIdeEstabel
            Get
                Return Me.ideEstabelField
            End Get
            Set
                Me.ideEstabelField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v02_05_00")>  _
    Partial Public Class EvtComProdInfoComProdIdeEstabel
        
        ''' <summary>
        ''' EvtComProdInfoComProdIdeEstabel has no constructor, so this array is Nothing on a new
        ''' object; code filling the document must create it before adding entries.
        ''' </summary>
        Private tpComercField() As EvtComProdInfoComProdIdeEstabelTpComerc
        
        ''' <summary>
        ''' The entries are written as repeated sibling tpComerc elements under the parent with no
        ''' enclosing list element; Nothing or a zero-length array writes no tpComerc element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tpComerc")>  _
        Public Property tpComerc() As EvtComProdInfoComProdIdeEstabelTpComerc()
            Get
                Return Me.tpComercField
            End Get
            Set
                Me.tpComercField = value
            End Set
        End Property
    End Class
    
End Namespace
