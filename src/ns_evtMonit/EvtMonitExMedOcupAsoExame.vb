' Stores one exam entry for the evtMonit schema namespace as private fields behind plain get/set
' properties that XmlSerializer reads and writes. No property checks or converts its value. The
' attributes alone set the XML shape: dtExm is an xs:date, procRealizado is xs:integer text, and
' indResult is written only when indResultSpecified is True.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace ns_evtMonit
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")>  _
    Partial Public Class EvtMonitExMedOcupAsoExame
        
        ''' <summary>
        ''' Date is a value type, so dtExm is always written; the date DataType drops the time of
        ''' day, and an unassigned field is written as the minimum Date value.
        ''' </summary>
        Private dtExmField As Date
        
        ''' <summary>
        ''' Text mapped to xs:integer, so no .NET numeric range limits it; nothing here checks that
        ''' it holds only digits.
        ''' </summary>
        Private procRealizadoField As String
        
        Private obsProcField As String
        
        Private ordExameField As Short
        
        Private indResultField As Short
        
        ''' <summary>
        ''' The flag starts False, so setting indResult = 2 alone writes nothing until
        ''' indResultSpecified is also True; reading an element sets the flag, which tells a real 0
        ''' from an absent one. ordExame has no such flag and is always written, as 0 if unset.
        ''' </summary>
        Private indResultFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtExm() As Date
            Get
                Return Me.dtExmField
            End Get
            Set
                Me.dtExmField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property procRealizado() As String
            Get
                Return Me.procRealizadoField
            End Get
            Set
                Me.procRealizadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property obsProc() As String
            Get
                Return Me.obsProcField
            End Get
            Set
                Me.obsProcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ordExame() As Short
            Get
                Return Me.ordExameField
            End Get
            Set
                Me.ordExameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property indResult() As Short
            Get
                Return Me.indResultField
            End Get
            Set
                Me.indResultField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indResultSpecified() As Boolean
            Get
                Return Me.indResultFieldSpecified
            End Get
            Set
                Me.indResultFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
