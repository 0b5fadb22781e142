Imports System.Xml.Serialization

Namespace ns_evtBasesFGTS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00")>  _
Public Class EvtBasesFGTSInfoFGTS

    Private dtVencField As Date

    Private dtVencFieldSpecified As Boolean

    Private ideEstabLotField() As EvtBasesFGTSInfoFGTSIdeEstabLot

    Private infoDpsFGTSField() As EvtBasesFGTSInfoFGTSInfoTrabDps

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtVenc() As Date
        Get
            Return Me.dtVencField
        End Get
        Set
            Me.dtVencField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtVencSpecified() As Boolean
        Get
            Return Me.dtVencFieldSpecified
        End Get
        Set
            Me.dtVencFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ideEstabLot")>  _
    Public Property ideEstabLot() As EvtBasesFGTSInfoFGTSIdeEstabLot()
        Get
            Return Me.ideEstabLotField
        End Get
        Set
            Me.ideEstabLotField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("infoTrabDps", IsNullable:=false)>  _
    Public Property infoDpsFGTS() As EvtBasesFGTSInfoFGTSInfoTrabDps()
        Get
            Return Me.infoDpsFGTSField
        End Get
        Set
            Me.infoDpsFGTSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00")>  _
Public Class EvtBasesFGTSInfoFGTSIdeEstabLotInfoTrabFGTS

    Private matriculaField As String

    Private codCategField As String

    Private dtAdmField As Date

    Private dtAdmFieldSpecified As Boolean

    Private dtDesligField As Date

    Private dtDesligFieldSpecified As Boolean

    Private dtInicioField As Date

    Private dtInicioFieldSpecified As Boolean

    Private mtvDesligField As String

    Private dtTermField As Date

    Private dtTermFieldSpecified As Boolean

    Private mtvDesligTSVField As String

    Private infoBaseFGTSField As EvtBasesFGTSInfoFGTSIdeEstabLotInfoTrabFGTSInfoBaseFGTS

    '''<remarks/>
    Public Sub New()
        MyBase.New()
        Me.infoBaseFGTSField = New EvtBasesFGTSInfoFGTSIdeEstabLotInfoTrabFGTSInfoBaseFGTS
    End Sub

    '''<remarks/>
    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set
            Me.matriculaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codCateg() As String
        Get
            Return Me.codCategField
        End Get
        Set
            Me.codCategField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtAdm() As Date
        Get
            Return Me.dtAdmField
        End Get
        Set
            Me.dtAdmField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtAdmSpecified() As Boolean
        Get
            Return Me.dtAdmFieldSpecified
        End Get
        Set
            Me.dtAdmFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtDeslig() As Date
        Get
            Return Me.dtDesligField
        End Get
        Set
            Me.dtDesligField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtDesligSpecified() As Boolean
        Get
            Return Me.dtDesligFieldSpecified
        End Get
        Set
            Me.dtDesligFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtInicio() As Date
        Get
            Return Me.dtInicioField
        End Get
        Set
            Me.dtInicioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtInicioSpecified() As Boolean
        Get
            Return Me.dtInicioFieldSpecified
        End Get
        Set
            Me.dtInicioFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property mtvDeslig() As String
        Get
            Return Me.mtvDesligField
        End Get
        Set
            Me.mtvDesligField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtTerm() As Date
        Get
            Return Me.dtTermField
        End Get
        Set
            Me.dtTermField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtTermSpecified() As Boolean
        Get
            Return Me.dtTermFieldSpecified
        End Get
        Set
            Me.dtTermFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property mtvDesligTSV() As String
        Get
            Return Me.mtvDesligTSVField
        End Get
        Set
            Me.mtvDesligTSVField = value
        End Set
    End Property

    '''<remarks/>
    Public Property infoBaseFGTS() As EvtBasesFGTSInfoFGTSIdeEstabLotInfoTrabFGTSInfoBaseFGTS
        Get
            Return Me.infoBaseFGTSField
        End Get
        Set
            Me.infoBaseFGTSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v02_05_00")>  _
Public Class EvtBasesFGTSInfoFGTSInfoTrabDps

    Private matriculaField As String

    Private codCategField As String

    Private dpsPerApurField() As EvtBasesFGTSInfoFGTSInfoTrabDpsDpsPerApur

    Private infoDpsPerAntEField() As EvtBasesFGTSInfoFGTSInfoTrabDpsInfoDpsPerAntE

    '''<remarks/>
    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set
            Me.matriculaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codCateg() As String
        Get
            Return Me.codCategField
        End Get
        Set
            Me.codCategField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("dpsPerApur")>  _
    Public Property dpsPerApur() As EvtBasesFGTSInfoFGTSInfoTrabDpsDpsPerApur()
        Get
            Return Me.dpsPerApurField
        End Get
        Set
            Me.dpsPerApurField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("infoDpsPerAntE")>  _
    Public Property infoDpsPerAntE() As EvtBasesFGTSInfoFGTSInfoTrabDpsInfoDpsPerAntE()
        Get
            Return Me.infoDpsPerAntEField
        End Get
        Set
            Me.infoDpsPerAntEField = value
        End Set
    End Property
End Class
End Namespace
