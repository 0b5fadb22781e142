Option Strict Off
Option Explicit On

Namespace ns_evtRemun
    
    ''' <summary>
    ''' Root of the evtRemun event file: one evtRemun element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' The one evtRemun child of the root. Setting it to Nothing makes XmlSerializer skip the
        ''' element.
        ''' </summary>
        Private evtRemunField As EvtRemun
        
        ''' <summary>
        ''' Building the child here runs EvtRemun's constructor, which also creates ideTrabalhador.
        ''' A bare root therefore already serializes evtRemun with an ideTrabalhador inside it,
        ''' while dmDev stays Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.evtRemunField = New EvtRemun()
        End Sub
        
        ''' <summary>
        ''' The getter hands back the stored reference, so callers fill the tree in place through it
        ''' instead of assigning a new EvtRemun.
        ''' </summary>
        Public Property evtRemun() As EvtRemun
            Get
                Return Me.evtRemunField
            End Get
            Set
                Me.evtRemunField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemun
        
        ''' <summary>
        ''' Created eagerly, so ideTrabalhador is always written unless a caller sets it to Nothing.
        ''' After reading, it is non-Nothing even if the document had no such element.
        ''' </summary>
        Private ideTrabalhadorField As EvtRemunIdeTrabalhador
        
        ''' <summary>
        ''' No constructor creates this array, so a new EvtRemun has dmDev as Nothing. Code that
        ''' loops over it must check for Nothing first.
        ''' </summary>
        Private dmDevField() As EvtRemunDmDev
        
        ''' <summary>
        ''' Nothing until set, and the Id attribute is absent until then.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Only ideTrabalhador is created here. Sizing and filling the dmDev array is left to the
        ''' caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.ideTrabalhadorField = New EvtRemunIdeTrabalhador()
        End Sub
        
        ''' <summary>
        ''' Replacing the object discards whatever the constructor made. Setting Nothing removes the
        ''' element.
        ''' </summary>
        Public Property ideTrabalhador() As EvtRemunIdeTrabalhador
            Get
                Return Me.ideTrabalhadorField
            End Get
            Set
                Me.ideTrabalhadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each entry as its own dmDev element directly inside
        ''' evtRemun, with no wrapping element. For example, an array of two items gives two sibling
        ''' dmDev elements, while an empty array or Nothing gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dmDev")>  _
        Public Property dmDev() As EvtRemunDmDev()
            Get
                Return Me.dmDevField
            End Get
            Set
                Me.dmDevField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute of evtRemun typed xs:ID, so XML Schema requires an NCName
        ''' value that is unique within the document.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunIdeTrabalhadorInfoMV
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunIdeTrabalhadorInfoComplem
        
        ''' <summary>
        ''' Created in the constructor, so every EvtRemunIdeTrabalhadorInfoComplem writes a
        ''' sucessaoVinc element unless that element is set to Nothing.
        ''' </summary>
        Private sucessaoVincField As EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc
        
        ''' <summary>
        ''' Parameterless, as XmlSerializer requires. Because the child is created here, a document
        ''' read without sucessaoVinc still yields a non-Nothing value.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.sucessaoVincField = New EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc()
        End Sub
        
        ''' <summary>
        ''' Returns the stored instance. Assign Nothing to leave sucessaoVinc out.
        ''' </summary>
        Public Property sucessaoVinc() As EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc
            Get
                Return Me.sucessaoVincField
            End Get
            Set
                Me.sucessaoVincField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunIdeTrabalhadorProcJudTrab
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunIdeTrabalhadorInfoInterm
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeEstabLotRemunPerApurInfoAgNocivo
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeEstabLotRemunPerApurInfoTrabInterm
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeADCIdePeriodo
        
        ''' <summary>
        ''' No constructor here creates this array, so it is Nothing until a caller assigns one.
        ''' </summary>
        Private ideEstabLotField() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLot
        
        ''' <summary>
        ''' Each array entry becomes a sibling ideEstabLot element under this period element, with
        ''' no wrapper. For example, three entries give three ideEstabLot elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideEstabLot")>  _
        Public Property ideEstabLot() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLot()
            Get
                Return Me.ideEstabLotField
            End Get
            Set
                Me.ideEstabLotField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAntInfoAgNocivo
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAntInfoTrabInterm
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class TSaudeColDetOper
        
        ''' <summary>
        ''' Nothing until assigned, and no detPlano elements are written while it is Nothing.
        ''' </summary>
        Private detPlanoField() As TSaudeColDetOperDetPlano
        
        ''' <summary>
        ''' Unlike the anonymous types around it, TSaudeColDetOper maps to a named schema type. The
        ''' array still serializes as repeated detPlano elements with no wrapper, one per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("detPlano")>  _
        Public Property detPlano() As TSaudeColDetOperDetPlano()
            Get
                Return Me.detPlanoField
            End Get
            Set
                Me.detPlanoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeADCIdePeriodoIdeEstabLot
        
        ''' <summary>
        ''' Left Nothing on construction, so the caller must build the array.
        ''' </summary>
        Private remunPerAntField() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAnt
        
        ''' <summary>
        ''' Each entry is written as a remunPerAnt element directly inside ideEstabLot. A
        ''' zero-length array writes nothing, just as Nothing does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("remunPerAnt")>  _
        Public Property remunPerAnt() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAnt()
            Get
                Return Me.remunPerAntField
            End Get
            Set
                Me.remunPerAntField = value
            End Set
        End Property
    End Class
    
End Namespace
