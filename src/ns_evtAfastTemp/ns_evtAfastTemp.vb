' Holds, as plain XmlSerializer-mapped classes, the data of an iniAfastamento element and an
' emitente element in the evtAfastTemp namespace. Each property maps to one child element of the
' same name. Callers fill the properties and pass an instance to XmlSerializer, or read them back
' after deserialization. No property does any checking, so out-of-range numbers or empty strings
' are written exactly as set. Optional value-type elements are paired with a Specified flag, which
' the serializer reads before writing and sets after reading.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtAfastTemp
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00", AnonymousType:=true)>  _
Public Class EvtAfastTempInfoAfastamentoIniAfastamento
    
    Private dtIniAfastField As Date
    
    Private codMotAfastField As String
    
    Private infoMesmoMtvField As String
    
    Private tpAcidTransitoField As Short
    
    Private tpAcidTransitoFieldSpecified As Boolean
    
    Private observacaoField As String
    
    Private infoAtestadoField() As EvtAfastTempInfoAfastamentoIniAfastamentoInfoAtestado
    
    Private infoCessaoField As EvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao
    
    Private infoMandSindField As EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind
    
    ''' <summary>
    ''' Both objects are created up front, so a fresh instance serializes infoCessao and
    ''' infoMandSind as elements even when they are empty. Set either property to Nothing to leave
    ''' that element out, because the serializer skips null references.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.infoCessaoField = New EvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao()
        Me.infoMandSindField = New EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind()
    End Sub
    
    ''' <summary>
    ''' The date DataType writes only the calendar day in xs:date form, such as 2019-03-05, and
    ''' drops any time part. There is no Specified flag here, so a value that was never set still
    ''' goes out as 0001-01-01.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtIniAfast() As Date
        Get
            Return Me.dtIniAfastField
        End Get
        Set
            Me.dtIniAfastField = value
        End Set
    End Property
    
    Public Property codMotAfast() As String
        Get
            Return Me.codMotAfastField
        End Get
        Set
            Me.codMotAfastField = value
        End Set
    End Property
    
    Public Property infoMesmoMtv() As String
        Get
            Return Me.infoMesmoMtvField
        End Get
        Set
            Me.infoMesmoMtvField = value
        End Set
    End Property
    
    Public Property tpAcidTransito() As Short
        Get
            Return Me.tpAcidTransitoField
        End Get
        Set
            Me.tpAcidTransitoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes tpAcidTransito only when this flag is True, and it sets the flag to
    ''' True when it reads that element. Assigning tpAcidTransito alone, say to 2, is therefore not
    ''' enough to have it written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpAcidTransitoSpecified() As Boolean
        Get
            Return Me.tpAcidTransitoFieldSpecified
        End Get
        Set
            Me.tpAcidTransitoFieldSpecified = value
        End Set
    End Property
    
    Public Property observacao() As String
        Get
            Return Me.observacaoField
        End Get
        Set
            Me.observacaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' There is no wrapper element, so each array item becomes its own infoAtestado element at this
    ''' level, in array order. Nothing or an empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("infoAtestado")>  _
    Public Property infoAtestado() As EvtAfastTempInfoAfastamentoIniAfastamentoInfoAtestado()
        Get
            Return Me.infoAtestadoField
        End Get
        Set
            Me.infoAtestadoField = value
        End Set
    End Property
    
    Public Property infoCessao() As EvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao
        Get
            Return Me.infoCessaoField
        End Get
        Set
            Me.infoCessaoField = value
        End Set
    End Property
    
    Public Property infoMandSind() As EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind
        Get
            Return Me.infoMandSindField
        End Get
        Set
            Me.infoMandSindField = value
        End Set
    End Property
    
End Class
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00", AnonymousType:=true)>  _
Public Class EvtAfastTempInfoAfastamentoIniAfastamentoInfoAtestadoEmitente
    
    Private nmEmitField As String
    
    ''' <summary>
    ''' ideOC has no Specified flag, so it is always written, as 0 if it was never set.
    ''' </summary>
    Private ideOCField As Short
    
    Private nrOcField As String
    
    Private ufOCField As String
    
    Private ufOCFieldSpecified As Boolean
    
    Public Property nmEmit() As String
        Get
            Return Me.nmEmitField
        End Get
        Set
            Me.nmEmitField = value
        End Set
    End Property
    
    Public Property ideOC() As Short
        Get
            Return Me.ideOCField
        End Get
        Set
            Me.ideOCField = value
        End Set
    End Property
    
    Public Property nrOc() As String
        Get
            Return Me.nrOcField
        End Get
        Set
            Me.nrOcField = value
        End Set
    End Property
    
    Public Property ufOC() As String
        Get
            Return Me.ufOCField
        End Get
        Set
            Me.ufOCField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This follows the same rule as tpAcidTransitoSpecified: ufOC is written only when this flag
    ''' is True, even if ufOC holds a string.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ufOCSpecified() As Boolean
        Get
            Return Me.ufOCFieldSpecified
        End Get
        Set
            Me.ufOCFieldSpecified = value
        End Set
    End Property
    
End Class

End Namespace
