Option Strict Off
Option Explicit On

Namespace ns_evtAqProd
    
    ''' <summary>
    ''' Root of the evtAqProd event file: one evtAqProd element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the single evtAqProd element under this namespace's root.
        ''' </summary>
        Private evtAqProdField As EvtAqProd
        
        Public Sub New()
            MyBase.New
            ' Eager chain: EvtAqProd creates infoAquisProd, which creates ideEstabAdquir. The
            ' chain stops there, because tpAquis is an array that nothing creates.
            Me.evtAqProdField = New EvtAqProd()
        End Sub
        
        Public Property evtAqProd() As EvtAqProd
            Get
                Return Me.evtAqProdField
            End Get
            Set
                Me.evtAqProdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00")>  _
    Partial Public Class EvtAqProd
        
        Private infoAquisProdField As EvtAqProdInfoAquisProd
        
        ''' <summary>
        ''' Backing store for Id. It stays Nothing until assigned.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Only infoAquisProd is created here. Id is left for the caller.
            Me.infoAquisProdField = New EvtAqProdInfoAquisProd()
        End Sub
        
        Public Property infoAquisProd() As EvtAqProdInfoAquisProd
            Get
                Return Me.infoAquisProdField
            End Get
            Set
                Me.infoAquisProdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:ID attribute on evtAqProd. A Nothing value writes no attribute.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00")>  _
    Partial Public Class EvtAqProdInfoAquisProd
        
        Private ideEstabAdquirField As EvtAqProdInfoAquisProdIdeEstabAdquir
        
        Public Sub New()
            MyBase.New
            ' Pre-built, so infoAquisProd.ideEstabAdquir can be reached right after construction.
            ' Its tpAquis array, however, starts as Nothing.
            Me.ideEstabAdquirField = New EvtAqProdInfoAquisProdIdeEstabAdquir()
        End Sub
        
        Public Property ideEstabAdquir() As EvtAqProdInfoAquisProdIdeEstabAdquir
            Get
                Return Me.ideEstabAdquirField
            End Get
            Set
                Me.ideEstabAdquirField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00")>  _
    Partial Public Class EvtAqProdInfoAquisProdIdeEstabAdquir
        
        ''' <summary>
        ''' There is no initializer and no constructor in this class, so tpAquis is Nothing on a new
        ''' object and no tpAquis elements are written until an array is assigned.
        ''' </summary>
        Private tpAquisField() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquis
        
        ''' <summary>
        ''' XmlElement on an array makes the serializer write each item as its own tpAquis element
        ''' directly inside ideEstabAdquir, with no wrapper element. On reading, repeated tpAquis
        ''' elements are gathered back into the array. An empty array writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tpAquis")>  _
        Public Property tpAquis() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquis()
            Get
                Return Me.tpAquisField
            End Get
            Set
                ' The setter stores the caller's array reference, so later changes to that array's
                ' items show up in the next serialization.
                Me.tpAquisField = value
            End Set
        End Property
    End Class
    
End Namespace
