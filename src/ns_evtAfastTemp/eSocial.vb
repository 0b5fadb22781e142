Option Strict Off
Option Explicit On

Namespace ns_evtAfastTemp
    
    ''' <summary>
    ''' Root of the evtAfastTemp event file: one evtAfastTemp element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' Holds the single evtAfastTemp element under this namespace's root. The element is named
        ''' after the lower-case property.
        ''' </summary>
        Private evtAfastTempField As EvtAfastTemp
        
        Public Sub New()
            MyBase.New
            ' Eager construction runs down a chain: EvtAfastTemp creates infoAfastamento, which
            ' creates iniAfastamento, so that path is usable immediately after New eSocial.
            Me.evtAfastTempField = New EvtAfastTemp()
        End Sub
        
        Public Property evtAfastTemp() As EvtAfastTemp
            Get
                Return Me.evtAfastTempField
            End Get
            Set
                Me.evtAfastTempField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00")>  _
    Partial Public Class EvtAfastTemp
        
        Private infoAfastamentoField As EvtAfastTempInfoAfastamento
        
        ''' <summary>
        ''' Id has no default. It stays Nothing until set, and the xs:ID attribute is written only
        ''' once it holds a value.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
            ' Only infoAfastamento is created here. As with the other event classes, Id is left
            ' for the caller to assign.
            Me.infoAfastamentoField = New EvtAfastTempInfoAfastamento()
        End Sub
        
        Public Property infoAfastamento() As EvtAfastTempInfoAfastamento
            Get
                Return Me.infoAfastamentoField
            End Get
            Set
                Me.infoAfastamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute of evtAfastTemp typed xs:ID, not as a child element.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00")>  _
    Partial Public Class EvtAfastTempInfoAfastamentoIniAfastamentoInfoAtestado
        
        ''' <summary>
        ''' The emitente child is filled by the constructor, so it is never Nothing on a newly built
        ''' object.
        ''' </summary>
        Private emitenteField As EvtAfastTempInfoAfastamentoIniAfastamentoInfoAtestadoEmitente
        
        Public Sub New()
            MyBase.New
            ' Because emitente is pre-built, a serialized InfoAtestado always carries an emitente
            ' element unless a caller has set the property to Nothing.
            Me.emitenteField = New EvtAfastTempInfoAfastamentoIniAfastamentoInfoAtestadoEmitente()
        End Sub
        
        Public Property emitente() As EvtAfastTempInfoAfastamentoIniAfastamentoInfoAtestadoEmitente
            Get
                Return Me.emitenteField
            End Get
            Set
                ' Replacing emitente swaps the whole issuer subtree at once.
                Me.emitenteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00")>  _
    Partial Public Class EvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00")>  _
    Partial Public Class EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00")>  _
    Partial Public Class EvtAfastTempInfoAfastamento
        
        ''' <summary>
        ''' InfoCessao and InfoMandSind, declared above, have no members, so each serializes as an
        ''' empty element. iniAfastamento is the only child this class holds.
        ''' </summary>
        Private iniAfastamentoField As EvtAfastTempInfoAfastamentoIniAfastamento
        
        Public Sub New()
            MyBase.New
            ' On deserialization the serializer runs this constructor first and replaces
            ' iniAfastamento only if that element appears in the input. Otherwise the empty
            ' default remains.
            Me.iniAfastamentoField = New EvtAfastTempInfoAfastamentoIniAfastamento()
        End Sub
        
        Public Property iniAfastamento() As EvtAfastTempInfoAfastamentoIniAfastamento
            Get
                Return Me.iniAfastamentoField
            End Get
            Set
                ' Assigning Nothing omits iniAfastamento from the written XML.
                Me.iniAfastamentoField = value
            End Set
        End Property
    End Class
    
End Namespace
