' Maps establishment data for the evtTabEstab event to and from XML through XmlSerializer.
' TDadosEstab holds a code and four nested blocks, and TDadosEstabAliqGilrat holds the rate block
' with its two nested process blocks. Both constructors create every nested object, so a fresh
' instance serializes with all those child elements present; callers either fill them in place or
' set them to Nothing to leave them out. Optional numeric values are paired with a Specified flag
' that decides whether their element is written.
Imports System.Xml.Serialization
Namespace ns_evtTabEstab

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
Public Class TDadosEstab
    
    Private cnaePrepField As String
    
    Private aliqGilratField As TDadosEstabAliqGilrat
    
    Private infoCaepfField As TDadosEstabInfoCaepf
    
    Private infoObraField As TDadosEstabInfoObra
    
    Private infoTrabField As TDadosEstabInfoTrab
    
    ''' <summary>
    ''' The four child objects are created up front so the getters never return Nothing on a new
    ''' instance. The serializer skips a reference-typed element only when it is Nothing, so each
    ''' block is written unless a caller clears it.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.aliqGilratField = New TDadosEstabAliqGilrat
        Me.infoCaepfField = New TDadosEstabInfoCaepf
        Me.infoObraField = New TDadosEstabInfoObra
        Me.infoTrabField = New TDadosEstabInfoTrab
    End Sub
    
    ''' <summary>
    ''' The code is kept as a String but mapped to the schema's integer type, so the text set here
    ''' is what goes into the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property cnaePrep() As String
        Get
            Return Me.cnaePrepField
        End Get
        Set
            Me.cnaePrepField = value
        End Set
    End Property
    
    Public Property aliqGilrat() As TDadosEstabAliqGilrat
        Get
            Return Me.aliqGilratField
        End Get
        Set
            Me.aliqGilratField = value
        End Set
    End Property
    
    Public Property infoCaepf() As TDadosEstabInfoCaepf
        Get
            Return Me.infoCaepfField
        End Get
        Set
            Me.infoCaepfField = value
        End Set
    End Property
    
    Public Property infoObra() As TDadosEstabInfoObra
        Get
            Return Me.infoObraField
        End Get
        Set
            Me.infoObraField = value
        End Set
    End Property
    
    Public Property infoTrab() As TDadosEstabInfoTrab
        Get
            Return Me.infoTrabField
        End Get
        Set
            Me.infoTrabField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v02_05_00")>  _
Public Class TDadosEstabAliqGilrat
    
    Private aliqRatField As String
    
    Private fapField As Double
    
    ''' <summary>
    ''' fap is written only when fapSpecified is True. The flag starts False, so setting fap alone
    ''' leaves the element out. Reading XML that contains the element sets the flag.
    ''' </summary>
    Private fapFieldSpecified As Boolean
    
    Private aliqRatAjustField As Double
    
    ''' <summary>
    ''' Same pairing as fap: aliqRatAjust is emitted only while aliqRatAjustSpecified is True.
    ''' </summary>
    Private aliqRatAjustFieldSpecified As Boolean
    
    Private procAdmJudRatField As TDadosEstabAliqGilratProcAdmJudRat
    
    Private procAdmJudFapField As TDadosEstabAliqGilratProcAdmJudFap
    
    ''' <summary>
    ''' As in TDadosEstab, both process blocks exist from the start and are serialized unless set to
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.procAdmJudRatField = New TDadosEstabAliqGilratProcAdmJudRat
        Me.procAdmJudFapField = New TDadosEstabAliqGilratProcAdmJudFap
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property aliqRat() As String
        Get
            Return Me.aliqRatField
        End Get
        Set
            Me.aliqRatField = value
        End Set
    End Property
    
    Public Property fap() As Double
        Get
            Return Me.fapField
        End Get
        Set
            Me.fapField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fapSpecified() As Boolean
        Get
            Return Me.fapFieldSpecified
        End Get
        Set
            Me.fapFieldSpecified = value
        End Set
    End Property
    
    Public Property aliqRatAjust() As Double
        Get
            Return Me.aliqRatAjustField
        End Get
        Set
            Me.aliqRatAjustField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aliqRatAjustSpecified() As Boolean
        Get
            Return Me.aliqRatAjustFieldSpecified
        End Get
        Set
            Me.aliqRatAjustFieldSpecified = value
        End Set
    End Property
    
    Public Property procAdmJudRat() As TDadosEstabAliqGilratProcAdmJudRat
        Get
            Return Me.procAdmJudRatField
        End Get
        Set
            Me.procAdmJudRatField = value
        End Set
    End Property
    
    Public Property procAdmJudFap() As TDadosEstabAliqGilratProcAdmJudFap
        Get
            Return Me.procAdmJudFapField
        End Get
        Set
            Me.procAdmJudFapField = value
        End Set
    End Property
End Class

End Namespace
