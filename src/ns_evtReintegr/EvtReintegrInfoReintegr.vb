' Carries the data of a reinstatement ("infoReintegr") as properties that XmlSerializer maps to
' the XML element of that name in the evtReintegr namespace. Elements are read and written in
' property declaration order.
Imports System.Xml.Serialization

Namespace ns_evtReintegr
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtReintegr/v02_05_00")>  _
Partial Public Class EvtReintegrInfoReintegr
    
    ''' <summary>
    ''' tpReint is a Short with no Specified flag, so it is always written, as 0 if never set.
    ''' </summary>
    Private tpReintField As Short
    
    ''' <summary>
    ''' nrProcJud and nrLeiAnistia are Strings, so a Nothing value leaves its element out of the
    ''' output.
    ''' </summary>
    Private nrProcJudField As String
    
    Private nrLeiAnistiaField As String
    
    ''' <summary>
    ''' Both dates use the "date" DataType, so only the calendar date is written. Having no
    ''' Specified flag, each is always present, as 0001-01-01 when unset.
    ''' </summary>
    Private dtEfetRetornoField As Date
    
    Private dtEfeitoField As Date
    
    Private indPagtoJuizoField As String
    
    '''<remarks/>
    Public Property tpReint() As Short
        Get
            Return Me.tpReintField
        End Get
        Set
            Me.tpReintField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrProcJud() As String
        Get
            Return Me.nrProcJudField
        End Get
        Set
            Me.nrProcJudField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrLeiAnistia() As String
        Get
            Return Me.nrLeiAnistiaField
        End Get
        Set
            Me.nrLeiAnistiaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtEfetRetorno() As Date
        Get
            Return Me.dtEfetRetornoField
        End Get
        Set
            Me.dtEfetRetornoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtEfeito() As Date
        Get
            Return Me.dtEfeitoField
        End Get
        Set
            Me.dtEfeitoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indPagtoJuizo() As String
        Get
            Return Me.indPagtoJuizoField
        End Get
        Set
            Me.indPagtoJuizoField = value
        End Set
    End Property
End Class

End Namespace
