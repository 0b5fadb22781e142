' Maps a nested block of event XML onto classes read and written by XmlSerializer, where scalar
' values travel as attributes on the start tag and only the repeating groups become child
' elements. Data nests three levels: the class carrying indAquis and vlrTotAquis holds lists of
' ideProdutor and infoProcJ entries, and each ideProdutor entry holds its own lists of nfs and
' infoProcJud entries. No class here has a constructor or any …Specified flag, so every array
' starts as Nothing and is omitted until assigned, while every Short, Double and Date attribute is
' written even when never set, as zero or the minimum date.
Imports System.Xml.Serialization

Namespace ns_evtAqProd

#Region "Classes"

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00")>  _
    Public Class EvtAqProdInfoAquisProdIdeEstabAdquirTpAquis

        ''' <summary>
        ''' Each array item becomes a separate ideProdutor child element; Nothing or an empty array
        ''' writes none, and since nothing allocates it, callers must assign an array before adding
        ''' entries.
        ''' </summary>
        Private ideProdutorField() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutor

        ''' <summary>
        ''' Same member shape as the infoProcJud list on each ideProdutor entry but a distinct class
        ''' and element name, so values kept here are written as infoProcJ children of this element
        ''' rather than of a producer entry.
        ''' </summary>
        Private infoProcJField() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisInfoProcJ

        ''' <summary>
        ''' Written as an indAquis attribute; as a Short with no presence flag it appears even when
        ''' never set, with value 0.
        ''' </summary>
        Private indAquisField As Short

        ''' <summary>
        ''' This total is whatever the caller assigns; nothing in these classes derives it from the
        ''' vlrBruto values of the ideProdutor entries.
        ''' </summary>
        Private vlrTotAquisField As Double

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ideProdutor")> _
        Public Property ideProdutor() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutor()
            Get
                ' Returns the stored array itself, so items changed through it change this
                ' object's output.
                Return Me.ideProdutorField
            End Get
            Set(ByVal value() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutor)
                Me.ideProdutorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("infoProcJ")> _
        Public Property infoProcJ() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisInfoProcJ()
            Get
                Return Me.infoProcJField
            End Get
            Set(ByVal value() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisInfoProcJ)
                Me.infoProcJField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property indAquis() As Short
            Get
                ' XmlAttribute puts the value on the start tag, e.g. indAquis="1"
                ' vlrTotAquis="1500.5", instead of in a child element, so it is written ahead of
                ' the ideProdutor and infoProcJ children.
                Return Me.indAquisField
            End Get
            Set(ByVal value As Short)
                Me.indAquisField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vlrTotAquis() As Double
            Get
                Return Me.vlrTotAquisField
            End Get
            Set(ByVal value As Double)
                Me.vlrTotAquisField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00")>  _
    Public Class EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutor

        ''' <summary>
        ''' Each item becomes an nfs child element of this producer entry, in array order.
        ''' </summary>
        Private nfsField() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutorNfs

        Private infoProcJudField() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutorInfoProcJud

        ''' <summary>
        ''' Short attribute written on every producer entry, 0 if unset.
        ''' </summary>
        Private tpInscProdField As Short

        ''' <summary>
        ''' String attribute; Nothing leaves the attribute out rather than writing an empty one.
        ''' </summary>
        Private nrInscProdField As String

        ''' <summary>
        ''' These producer-level Double values sit beside the same four names on each nfs item, and
        ''' nothing here links them: two notes with vlrBruto 1000 and 500 leave this vlrBruto at 0
        ''' until the caller sets 1500.
        ''' </summary>
        Private vlrBrutoField As Double

        Private vrCPDescPRField As Double

        Private vrRatDescPRField As Double

        Private vrSenarDescField As Double

        ''' <summary>
        ''' Short attribute always written, 0 when never set.
        ''' </summary>
        Private indOpcCPField As Short

        Private indPorteField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("nfs")> _
        Public Property nfs() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutorNfs()
            Get
                Return Me.nfsField
            End Get
            Set(ByVal value() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutorNfs)
                Me.nfsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("infoProcJud")> _
        Public Property infoProcJud() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutorInfoProcJud()
            Get
                Return Me.infoProcJudField
            End Get
            Set(ByVal value() As EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutorInfoProcJud)
                Me.infoProcJudField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property tpInscProd() As Short
            Get
                Return Me.tpInscProdField
            End Get
            Set(ByVal value As Short)
                Me.tpInscProdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property nrInscProd() As String
            Get
                Return Me.nrInscProdField
            End Get
            Set(ByVal value As String)
                Me.nrInscProdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vlrBruto() As Double
            Get
                Return Me.vlrBrutoField
            End Get
            Set(ByVal value As Double)
                Me.vlrBrutoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrCPDescPR() As Double
            Get
                Return Me.vrCPDescPRField
            End Get
            Set(ByVal value As Double)
                Me.vrCPDescPRField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrRatDescPR() As Double
            Get
                Return Me.vrRatDescPRField
            End Get
            Set(ByVal value As Double)
                Me.vrRatDescPRField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrSenarDesc() As Double
            Get
                Return Me.vrSenarDescField
            End Get
            Set(ByVal value As Double)
                Me.vrSenarDescField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property indOpcCP() As Short
            Get
                Return Me.indOpcCPField
            End Get
            Set(ByVal value As Short)
                Me.indOpcCPField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00")>  _
    Public Class EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutorNfs

        ''' <summary>
        ''' serie and nrDocto are String attributes, left out when Nothing.
        ''' </summary>
        Private serieField As String

        Private nrDoctoField As String

        ''' <summary>
        ''' Value type with no presence flag, so the dtEmisNF attribute is always emitted; an unset
        ''' value is written as the minimum date.
        ''' </summary>
        Private dtEmisNFField As Date

        ''' <summary>
        ''' Per-note values with the same names as the producer-level ones; XmlSerializer writes
        ''' Double values culture-invariantly, so 1500.5 appears with a point whatever the machine
        ''' locale.
        ''' </summary>
        Private vlrBrutoField As Double

        Private vrCPDescPRField As Double

        Private vrRatDescPRField As Double

        Private vrSenarDescField As Double

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set(ByVal value As String)
                Me.serieField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property nrDocto() As String
            Get
                Return Me.nrDoctoField
            End Get
            Set(ByVal value As String)
                Me.nrDoctoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="date")> _
        Public Property dtEmisNF() As Date
            Get
                ' DataType date writes just the calendar part, e.g. a Date of 2019-03-01 14:30
                ' becomes 2019-03-01.
                Return Me.dtEmisNFField
            End Get
            Set(ByVal value As Date)
                Me.dtEmisNFField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vlrBruto() As Double
            Get
                Return Me.vlrBrutoField
            End Get
            Set(ByVal value As Double)
                Me.vlrBrutoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrCPDescPR() As Double
            Get
                Return Me.vrCPDescPRField
            End Get
            Set(ByVal value As Double)
                Me.vrCPDescPRField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrRatDescPR() As Double
            Get
                Return Me.vrRatDescPRField
            End Get
            Set(ByVal value As Double)
                Me.vrRatDescPRField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrSenarDesc() As Double
            Get
                Return Me.vrSenarDescField
            End Get
            Set(ByVal value As Double)
                Me.vrSenarDescField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00")>  _
    Public Class EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisIdeProdutorInfoProcJud

        ''' <summary>
        ''' String attribute, omitted when Nothing.
        ''' </summary>
        Private nrProcJudField As String

        ''' <summary>
        ''' Text mapped to the schema integer type, written exactly as held with no conversion to a
        ''' number.
        ''' </summary>
        Private codSuspField As String

        ''' <summary>
        ''' vrCPNRet, vrRatNRet and vrSenarNRet are Double attributes, each written as 0 when unset.
        ''' </summary>
        Private vrCPNRetField As Double

        Private vrRatNRetField As Double

        Private vrSenarNRetField As Double

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property nrProcJud() As String
            Get
                Return Me.nrProcJudField
            End Get
            Set(ByVal value As String)
                Me.nrProcJudField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property codSusp() As String
            Get
                ' Same integer mapping on a String as in the infoProcJ class, so both attribute
                ' forms stay alike.
                Return Me.codSuspField
            End Get
            Set(ByVal value As String)
                Me.codSuspField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrCPNRet() As Double
            Get
                Return Me.vrCPNRetField
            End Get
            Set(ByVal value As Double)
                Me.vrCPNRetField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrRatNRet() As Double
            Get
                Return Me.vrRatNRetField
            End Get
            Set(ByVal value As Double)
                Me.vrRatNRetField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrSenarNRet() As Double
            Get
                Return Me.vrSenarNRetField
            End Get
            Set(ByVal value As Double)
                Me.vrSenarNRetField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAqProd/v02_05_00")>  _
    Public Class EvtAqProdInfoAquisProdIdeEstabAdquirTpAquisInfoProcJ

        ''' <summary>
        ''' Mirrors the infoProcJud class member for member; a change to one class is not carried to
        ''' the other, so both need matching edits to keep the two elements alike.
        ''' </summary>
        Private nrProcJudField As String

        ''' <summary>
        ''' Held as text under the schema integer type, like codSusp on infoProcJud.
        ''' </summary>
        Private codSuspField As String

        Private vrCPNRetField As Double

        Private vrRatNRetField As Double

        ''' <summary>
        ''' Double attribute always written, 0 when never set.
        ''' </summary>
        Private vrSenarNRetField As Double

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property nrProcJud() As String
            Get
                Return Me.nrProcJudField
            End Get
            Set(ByVal value As String)
                Me.nrProcJudField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property codSusp() As String
            Get
                Return Me.codSuspField
            End Get
            Set(ByVal value As String)
                Me.codSuspField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrCPNRet() As Double
            Get
                Return Me.vrCPNRetField
            End Get
            Set(ByVal value As Double)
                Me.vrCPNRetField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrRatNRet() As Double
            Get
                Return Me.vrRatNRetField
            End Get
            Set(ByVal value As Double)
                Me.vrRatNRetField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property vrSenarNRet() As Double
            Get
                Return Me.vrSenarNRetField
            End Get
            Set(ByVal value As Double)
                Me.vrSenarNRetField = value
            End Set
        End Property

    End Class
#End Region

End Namespace
