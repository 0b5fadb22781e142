' Holds one career's data for the evtTabCarreira event behind XmlSerializer-bound properties, in
' the type's XML namespace. Each property only stores and returns its field, with no checks, so
' serialization writes whatever the caller set.
Imports System.Xml.Serialization
Namespace ns_evtTabCarreira

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabCarreira/v02_05_00")>  _
Public Class TDadosCarreira
    
    Private dscCarreiraField As String
    
    Private leiCarrField As String
    
    Private dtLeiCarrField As Date
    
    Private sitCarrField As Short
    
    Public Property dscCarreira() As String
        Get
            Return Me.dscCarreiraField
        End Get
        Set
            Me.dscCarreiraField = value
        End Set
    End Property
    
    Public Property leiCarr() As String
        Get
            Return Me.leiCarrField
        End Get
        Set
            Me.leiCarrField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes the serializer write only the calendar part as xs:date, so any time of
    ''' day is dropped. Because Date is a value type with no Specified flag, the element is always
    ''' written, even when never set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtLeiCarr() As Date
        Get
            Return Me.dtLeiCarrField
        End Get
        Set
            Me.dtLeiCarrField = value
        End Set
    End Property
    
    Public Property sitCarr() As Short
        Get
            Return Me.sitCarrField
        End Get
        Set
            Me.sitCarrField = value
        End Set
    End Property
End Class


End Namespace
