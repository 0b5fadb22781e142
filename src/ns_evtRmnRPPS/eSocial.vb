Option Strict Off
Option Explicit On

Namespace ns_evtRmnRPPS
    
    ''' <summary>
    ''' Root of the evtRmnRPPS event file: one evtRmnRPPS element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Child written as the evtRmnRPPS element. It is omitted while it is Nothing.
        ''' </summary>
        Private evtRmnRPPSField As EvtRmnRPPS
        
        ''' <summary>
        ''' Creating EvtRmnRPPS here gives a root that serializes evtRmnRPPS. That class has no
        ''' constructor, so its dmDev array and Id both start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.evtRmnRPPSField = New EvtRmnRPPS()
        End Sub
        
        ''' <summary>
        ''' The getter returns the stored reference, so filling dmDev through it changes this root.
        ''' </summary>
        Public Property evtRmnRPPS() As EvtRmnRPPS
            Get
                Return Me.evtRmnRPPSField
            End Get
            Set
                Me.evtRmnRPPSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00")>  _
    Partial Public Class EvtRmnRPPS
        
        ''' <summary>
        ''' Nothing on a new object. The caller must build the array before any dmDev element is
        ''' written.
        ''' </summary>
        Private dmDevField() As EvtRmnRPPSDmDev
        
        ''' <summary>
        ''' Nothing until assigned, and no Id attribute is written until then.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Each entry is written as its own dmDev element directly under evtRmnRPPS, with no
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dmDev")>  _
        Public Property dmDev() As EvtRmnRPPSDmDev()
            Get
                Return Me.dmDevField
            End Get
            Set
                Me.dmDevField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute typed xs:ID, so under XML Schema its value must be an NCName that is unique in
        ''' the document.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00")>  _
    Partial Public Class EvtRmnRPPSDmDev
        
        ''' <summary>
        ''' Created by the constructor, so each new EvtRmnRPPSDmDev already carries an infoPerApur
        ''' element.
        ''' </summary>
        Private infoPerApurField As EvtRmnRPPSDmDevInfoPerApur
        
        ''' <summary>
        ''' Adding an entry to dmDev therefore needs no separate infoPerApur setup. Only the
        ''' ideEstab array below it must be built.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoPerApurField = New EvtRmnRPPSDmDevInfoPerApur()
        End Sub
        
        ''' <summary>
        ''' Setting Nothing here drops infoPerApur from that dmDev entry.
        ''' </summary>
        Public Property infoPerApur() As EvtRmnRPPSDmDevInfoPerApur
            Get
                Return Me.infoPerApurField
            End Get
            Set
                Me.infoPerApurField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00")>  _
    Partial Public Class EvtRmnRPPSDmDevInfoPerApur
        
        ''' <summary>
        ''' Nothing until assigned, and no ideEstab elements are written until then.
        ''' </summary>
        Private ideEstabField() As EvtRmnRPPSDmDevInfoPerApurIdeEstab
        
        ''' <summary>
        ''' Writes one ideEstab element per entry. The arrays nest as dmDev, then ideEstab, then
        ''' remunPerApur, then itensRemun. For example, one dmDev with two ideEstab, each holding
        ''' one remunPerApur of three items, writes six itensRemun elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideEstab")>  _
        Public Property ideEstab() As EvtRmnRPPSDmDevInfoPerApurIdeEstab()
            Get
                Return Me.ideEstabField
            End Get
            Set
                Me.ideEstabField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00")>  _
    Partial Public Class EvtRmnRPPSDmDevInfoPerApurIdeEstab
        
        ''' <summary>
        ''' Nothing until set, and no remunPerApur elements are written while it is Nothing.
        ''' </summary>
        Private remunPerApurField() As EvtRmnRPPSDmDevInfoPerApurIdeEstabRemunPerApur
        
        ''' <summary>
        ''' Writes one remunPerApur element per entry, directly inside ideEstab, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("remunPerApur")>  _
        Public Property remunPerApur() As EvtRmnRPPSDmDevInfoPerApurIdeEstabRemunPerApur()
            Get
                Return Me.remunPerApurField
            End Get
            Set
                Me.remunPerApurField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00")>  _
    Partial Public Class EvtRmnRPPSDmDevInfoPerApurIdeEstabRemunPerApur
        
        ''' <summary>
        ''' Innermost array of the chain, holding TItemRemunRPPS items. It is Nothing until
        ''' assigned.
        ''' </summary>
        Private itensRemunField() As TItemRemunRPPS
        
        ''' <summary>
        ''' Each TItemRemunRPPS is written as an itensRemun element, repeated with no wrapping
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itensRemun")>  _
        Public Property itensRemun() As TItemRemunRPPS()
            Get
                Return Me.itensRemunField
            End Get
            Set
                Me.itensRemunField = value
            End Set
        End Property
    End Class
    
End Namespace
