Option Strict Off
Option Explicit On

Namespace ns_evtBasesFGTS
    
    ''' <summary>
    ''' Root of the evtBasesFGTS event file: one evtBasesFGTS element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Only child of the root. Unlike the array member lower down, it is created in the
        ''' constructor.
        ''' </summary>
        Private evtBasesFGTSField As EvtBasesFGTS
        
        Public Sub New()
            MyBase.New
            ' Eager creation makes root.evtBasesFGTS.infoFGTS usable right after New. When
            ' reading, XmlSerializer runs this constructor first and replaces the field only if an
            ' evtBasesFGTS element is present.
            Me.evtBasesFGTSField = New EvtBasesFGTS()
        End Sub
        
        Public Property evtBasesFGTS() As EvtBasesFGTS
            Get
                Return Me.evtBasesFGTSField
            End Get
            Set
                ' Setting Nothing drops the evtBasesFGTS element from the output.
                Me.evtBasesFGTSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00")>  _
    Partial Public Class EvtBasesFGTS
        
        Private infoFGTSField As EvtBasesFGTSInfoFGTS
        
        ''' <summary>
        ''' Id is written as an attribute of evtBasesFGTS, not as an element, and is left out while
        ''' it is Nothing.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' infoFGTS is created the same way, so the chain from the root down to infoFGTS is
            ' non-null after construction.
            Me.infoFGTSField = New EvtBasesFGTSInfoFGTS()
        End Sub
        
        Public Property infoFGTS() As EvtBasesFGTSInfoFGTS
            Get
                Return Me.infoFGTSField
            End Get
            Set
                Me.infoFGTSField = value
            End Set
        End Property
        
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstabLot
        
        ''' <summary>
        ''' EvtBasesFGTSInfoFGTSIdeEstabLot has no constructor, so this array starts as Nothing;
        ''' callers must assign an array before they can add worker entries.
        ''' </summary>
        Private infoTrabFGTSField() As EvtBasesFGTSInfoFGTSIdeEstabLotInfoTrabFGTS
        
        ''' <summary>
        ''' An XmlElement name with no XmlArray attribute makes each array entry its own
        ''' infoTrabFGTS element directly under the parent, with no wrapping list element. For
        ''' example, an array of 3 gives three sibling infoTrabFGTS elements, while Nothing or an
        ''' empty array gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoTrabFGTS")>  _
        Public Property infoTrabFGTS() As EvtBasesFGTSInfoFGTSIdeEstabLotInfoTrabFGTS()
            Get
                Return Me.infoTrabFGTSField
            End Get
            Set
                ' The array reference is stored as given, so later changes to the caller's array
                ' elements show up in what gets serialized.
                Me.infoTrabFGTSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstabLotInfoTrabFGTSInfoBaseFGTS
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSInfoTrabDpsDpsPerApur
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSInfoTrabDpsInfoDpsPerAntE
    End Class
    
End Namespace
