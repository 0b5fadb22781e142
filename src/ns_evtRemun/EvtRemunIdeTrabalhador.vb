' Identifies the worker in a remuneration event and groups the optional sub-blocks that
' XmlSerializer maps to child elements in the evtRemun namespace. The constructor pre-creates the
' single-valued sub-blocks, while the procJudTrab list starts as Nothing. Elements follow property
' declaration order on both read and write.
Imports System.Xml.Serialization

Namespace ns_evtRemun
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
Partial Public Class EvtRemunIdeTrabalhador
    
    Private cpfTrabField As String
    
    Private nisTrabField As String
    
    Private infoMVField As EvtRemunIdeTrabalhadorInfoMV
    
    Private infoComplemField As EvtRemunIdeTrabalhadorInfoComplem
    
    ''' <summary>
    ''' Each array item becomes a repeated procJudTrab element with no wrapper. Because this array
    ''' is not pre-created, it stays Nothing and writes nothing until assigned.
    ''' </summary>
    Private procJudTrabField() As EvtRemunIdeTrabalhadorProcJudTrab
    
    Private infoIntermField As EvtRemunIdeTrabalhadorInfoInterm
    
    ''' <summary>
    ''' Pre-creating these three objects lets callers set their members without null checks.
    ''' However, a fresh instance then writes empty infoMV, infoComplem and infoInterm elements
    ''' unless the caller sets the unused ones back to Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.infoMVField = New EvtRemunIdeTrabalhadorInfoMV()
        Me.infoComplemField = New EvtRemunIdeTrabalhadorInfoComplem()
        Me.infoIntermField = New EvtRemunIdeTrabalhadorInfoInterm()
    End Sub
    
    '''<remarks/>
    Public Property cpfTrab() As String
        Get
            Return Me.cpfTrabField
        End Get
        Set
            Me.cpfTrabField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nisTrab() As String
        Get
            Return Me.nisTrabField
        End Get
        Set
            Me.nisTrabField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoMV() As EvtRemunIdeTrabalhadorInfoMV
        Get
            Return Me.infoMVField
        End Get
        Set
            Me.infoMVField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoComplem() As EvtRemunIdeTrabalhadorInfoComplem
        Get
            Return Me.infoComplemField
        End Get
        Set
            Me.infoComplemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("procJudTrab")>  _
    Public Property procJudTrab() As EvtRemunIdeTrabalhadorProcJudTrab()
        Get
            Return Me.procJudTrabField
        End Get
        Set
            Me.procJudTrabField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoInterm() As EvtRemunIdeTrabalhadorInfoInterm
        Get
            Return Me.infoIntermField
        End Get
        Set
            Me.infoIntermField = value
        End Set
    End Property
End Class

End Namespace
