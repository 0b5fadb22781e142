Imports System.Xml.Serialization

Namespace ns_evtAvPrevio
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtAvPrevio/v02_05_00")>  _
Public Class EvtAvPrevioInfoAvPrevioDetAvPrevio

    Private dtAvPrvField As Date

    Private dtPrevDesligField As Date

    Private tpAvPrevioField As Short

    Private observacaoField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtAvPrv() As Date
        Get
            Return Me.dtAvPrvField
        End Get
        Set
            Me.dtAvPrvField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtPrevDeslig() As Date
        Get
            Return Me.dtPrevDesligField
        End Get
        Set
            Me.dtPrevDesligField = value
        End Set
    End Property

    '''<remarks/>
    Public Property tpAvPrevio() As Short
        Get
            Return Me.tpAvPrevioField
        End Get
        Set
            Me.tpAvPrevioField = value
        End Set
    End Property

    '''<remarks/>
    Public Property observacao() As String
        Get
            Return Me.observacaoField
        End Get
        Set
            Me.observacaoField = value
        End Set
    End Property
End Class
End Namespace
