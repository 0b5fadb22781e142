' Describes one remuneration rubric item for the evtRemun namespace: a rubric code, its table
' identifier, the optional quantity, factor and unit value, and the rubric amount. Unlike the
' anonymous types around it, it is declared as a named XML type, so it can be used as the type of
' elements in several places. XmlSerializer reads and writes its elements in declaration order.
Imports System.Xml.Serialization

Namespace ns_evtRemun
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
Partial Public Class TItemRemuneracao
    
    Private codRubrField As String
    
    Private ideTabRubrField As String
    
    Private qtdRubrField As Double
    
    ''' <summary>
    ''' qtdRubr is written only while this flag is True, and reading XML that contains qtdRubr sets
    ''' it to True. Callers must set the flag together with the value, or the quantity is dropped.
    ''' </summary>
    Private qtdRubrFieldSpecified As Boolean
    
    Private fatorRubrField As Double
    
    ''' <summary>
    ''' fatorRubr follows the same pattern. For example, with fatorRubr = 1.5 and fatorRubrSpecified
    ''' left False, no fatorRubr element is written.
    ''' </summary>
    Private fatorRubrFieldSpecified As Boolean
    
    Private vrUnitField As Double
    
    ''' <summary>
    ''' This flag controls whether vrUnit appears, in the same way as the other Specified flags.
    ''' </summary>
    Private vrUnitFieldSpecified As Boolean
    
    ''' <summary>
    ''' vrRubr has no Specified flag, so every serialized item contains it, as 0 when unset.
    ''' </summary>
    Private vrRubrField As Double
    
    '''<remarks/>
    Public Property codRubr() As String
        Get
            Return Me.codRubrField
        End Get
        Set
            Me.codRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ideTabRubr() As String
        Get
            Return Me.ideTabRubrField
        End Get
        Set
            Me.ideTabRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property qtdRubr() As Double
        Get
            Return Me.qtdRubrField
        End Get
        Set
            Me.qtdRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property qtdRubrSpecified() As Boolean
        Get
            ' The XmlIgnoreAttribute on these flags keeps them out of the XML itself.
            Return Me.qtdRubrFieldSpecified
        End Get
        Set
            Me.qtdRubrFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property fatorRubr() As Double
        Get
            Return Me.fatorRubrField
        End Get
        Set
            Me.fatorRubrField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fatorRubrSpecified() As Boolean
        Get
            Return Me.fatorRubrFieldSpecified
        End Get
        Set
            Me.fatorRubrFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrUnit() As Double
        Get
            Return Me.vrUnitField
        End Get
        Set
            Me.vrUnitField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrUnitSpecified() As Boolean
        Get
            Return Me.vrUnitFieldSpecified
        End Get
        Set
            Me.vrUnitFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRubr() As Double
        Get
            Return Me.vrRubrField
        End Get
        Set
            Me.vrRubrField = value
        End Set
    End Property
End Class

End Namespace
