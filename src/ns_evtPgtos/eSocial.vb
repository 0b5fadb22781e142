Option Strict Off
Option Explicit On

Namespace ns_evtPgtos
    
    ''' <summary>
    ''' Root of the evtPgtos event file: one evtPgtos element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' The single evtPgtos child, created by the constructor together with its ideBenef.
        ''' </summary>
        Private evtPgtosField As EvtPgtos
        
        Public Sub New()
            MyBase.New
            ' Builds EvtPgtos, whose own constructor adds ideBenef, so root.evtPgtos.ideBenef is
            ' usable at once. The infoPgto array below it is not created and starts as Nothing.
            Me.evtPgtosField = New EvtPgtos()
        End Sub
        
        Public Property evtPgtos() As EvtPgtos
            Get
                Return Me.evtPgtosField
            End Get
            Set
                ' Setting Nothing leaves the root with no evtPgtos child in the XML.
                Me.evtPgtosField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtos
        
        ''' <summary>
        ''' Created in the constructor, unlike idField, so a new event already holds one ideBenef.
        ''' </summary>
        Private ideBenefField As EvtPgtosIdeBenef
        
        ''' <summary>
        ''' Stays Nothing until assigned, and XmlSerializer omits the Id attribute meanwhile.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' During deserialization this instance is replaced when the file contains an ideBenef
            ' element.
            Me.ideBenefField = New EvtPgtosIdeBenef()
        End Sub
        
        Public Property ideBenef() As EvtPgtosIdeBenef
            Get
                Return Me.ideBenefField
            End Get
            Set
                Me.ideBenefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType ID makes this an xs:ID attribute of evtPgtos, and XML Schema requires it to be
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtosIdeBenefInfoPgtoDetPgtoAnt
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class TNaoResid
        
        ''' <summary>
        ''' Declared without AnonymousType, so TNaoResid maps to a named schema type that other
        ''' types can refer to; its endExt is created eagerly.
        ''' </summary>
        Private endExtField As TNaoResidEndExt
        
        Public Sub New()
            MyBase.New
            ' Each TNaoResid gets its own endExt, so callers can set members of endExt directly
            ' without a null check.
            Me.endExtField = New TNaoResidEndExt()
        End Sub
        
        Public Property endExt() As TNaoResidEndExt
            Get
                Return Me.endExtField
            End Get
            Set
                ' Assigning Nothing here drops the endExt element from the written XML.
                Me.endExtField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtosIdeBenef
        
        ''' <summary>
        ''' Not initialized, so infoPgto is Nothing on a new ideBenef; callers must assign an array
        ''' before storing any infoPgto items.
        ''' </summary>
        Private infoPgtoField() As EvtPgtosIdeBenefInfoPgto
        
        ''' <summary>
        ''' Each array item is written as its own infoPgto element directly under ideBenef, with no
        ''' wrapping element; two items give two sibling infoPgto elements, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoPgto")>  _
        Public Property infoPgto() As EvtPgtosIdeBenefInfoPgto()
            Get
                ' Returns the array itself, not a copy, so changing an item changes what is
                ' serialized. The length is fixed, so adding an item means building a larger array
                ' and assigning it.
                Return Me.infoPgtoField
            End Get
            Set
                ' Nothing and an empty array both serialize as no infoPgto elements.
                Me.infoPgtoField = value
            End Set
        End Property
    End Class
    
End Namespace
