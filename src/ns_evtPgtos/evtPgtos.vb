' Builds the XmlSerializer object model for the evtPgtos schema namespace:
' EvtPgtosIdeBenefInfoPgto holds scalar values, repeated detPgtoFl, detPgtoFer and detPgtoAnt
' blocks, and single detPgtoBenPr and idePgtoExt blocks that its constructor creates up front.
' Each detPgtoFl holds retPgtoTot rows, which can carry TPensaoAlim entries in penAlim, and
' infoPgtoParc rows; detPgtoBenPr holds TRubrCaixa rows and its own infoPgtoParc rows. Every class
' only stores what it is given, with no validation or arithmetic, so callers must keep values
' consistent. Optional numbers and dates pair a value with an XmlIgnore'd Specified flag that must
' be True for the value to be written.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace ns_evtPgtos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class TNaoResidEndExt
        
        ''' <summary>
        ''' Every member here is a String, so XmlSerializer omits an element whose field is Nothing,
        ''' writes an empty element for an empty string, and leaves a field Nothing when its element
        ''' is absent on read. No length or format rule is enforced, codPostal included, which is
        ''' emitted exactly as assigned. Serializable lets formatter-based serialization copy these
        ''' private fields directly, without going through the properties.
        ''' </summary>
        Private dscLogradField As String
        
        Private nrLogradField As String
        
        Private complemField As String
        
        Private bairroField As String
        
        Private nmCidField As String
        
        Private codPostalField As String
        
        '''<remarks/>
        Public Property dscLograd() As String
            Get
                Return Me.dscLogradField
            End Get
            Set
                Me.dscLogradField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrLograd() As String
            Get
                Return Me.nrLogradField
            End Get
            Set
                Me.nrLogradField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property complem() As String
            Get
                Return Me.complemField
            End Get
            Set
                Me.complemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nmCid() As String
            Get
                Return Me.nmCidField
            End Get
            Set
                Me.nmCidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property codPostal() As String
            Get
                Return Me.codPostalField
            End Get
            Set
                Me.codPostalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class TRubrCaixa
        
        ''' <summary>
        ''' A named schema type with no AnonymousType flag, so one class serves every element
        ''' declared with it; in this file it is the row type of
        ''' EvtPgtosIdeBenefInfoPgtoDetPgtoBenPr.retPgtoTot. Its fields match
        ''' EvtPgtosIdeBenefInfoPgtoDetPgtoFlRetPgtoTot apart from penAlim, but the two are
        ''' unrelated types, so rows must be copied field by field between them.
        ''' </summary>
        Private codRubrField As String
        
        Private ideTabRubrField As String
        
        ''' <summary>
        ''' XmlSerializer writes qtdRubr only while qtdRubrSpecified is True and sets that flag when
        ''' it reads a qtdRubr element; XmlIgnore keeps the flag itself out of the XML. Assigning
        ''' qtdRubr = 2 with the flag left False emits nothing, and a document without the element
        ''' leaves qtdRubr at 0 with the flag False, which is how an absent value is told from a
        ''' real 0.
        ''' </summary>
        Private qtdRubrField As Double
        
        Private qtdRubrFieldSpecified As Boolean
        
        ''' <summary>
        ''' fatorRubr and vrUnit follow the same rule with their own flags: a factor of 1.5 assigned
        ''' without setting fatorRubrSpecified is dropped from the XML, and a flag set True on its
        ''' own writes whatever the field holds, 0 if unassigned.
        ''' </summary>
        Private fatorRubrField As Double
        
        Private fatorRubrFieldSpecified As Boolean
        
        Private vrUnitField As Double
        
        Private vrUnitFieldSpecified As Boolean
        
        ''' <summary>
        ''' No Specified partner, so vrRubr is always written, as 0 when never assigned. Nothing
        ''' ties it to the other numbers: with qtdRubr = 2 and vrUnit = 10 the class still writes
        ''' whatever vrRubr holds, so any product is the caller's to compute.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class TPensaoAlim
        
        ''' <summary>
        ''' Named schema type used for the penAlim entries of
        ''' EvtPgtosIdeBenefInfoPgtoDetPgtoFlRetPgtoTot. cpfBenef and nmBenefic are plain text with
        ''' no format check and are omitted when Nothing; vlrPensao has no Specified flag and is
        ''' always written.
        ''' </summary>
        Private cpfBenefField As String
        
        ''' <summary>
        ''' Written as an xs:date, time of day dropped, only when dtNasctoBenefSpecified is True; if
        ''' the element is missing on read, the field keeps its default Date and the flag stays
        ''' False, so check the flag before using the date.
        ''' </summary>
        Private dtNasctoBenefField As Date
        
        Private dtNasctoBenefFieldSpecified As Boolean
        
        Private nmBeneficField As String
        
        Private vlrPensaoField As Double
        
        '''<remarks/>
        Public Property cpfBenef() As String
            Get
                Return Me.cpfBenefField
            End Get
            Set
                Me.cpfBenefField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtNasctoBenef() As Date
            Get
                Return Me.dtNasctoBenefField
            End Get
            Set
                Me.dtNasctoBenefField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtNasctoBenefSpecified() As Boolean
            Get
                Return Me.dtNasctoBenefFieldSpecified
            End Get
            Set
                Me.dtNasctoBenefFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nmBenefic() As String
            Get
                Return Me.nmBeneficField
            End Get
            Set
                Me.nmBeneficField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vlrPensao() As Double
            Get
                Return Me.vlrPensaoField
            End Get
            Set
                Me.vlrPensaoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtosIdeBenefInfoPgto
        
        ''' <summary>
        ''' dtPgto has no Specified flag, so it is always written as an xs:date; an unassigned field
        ''' goes out as the minimum Date value instead of being omitted. tpPgto is likewise always
        ''' written, as 0 if never set, with no check on which values are allowed.
        ''' </summary>
        Private dtPgtoField As Date
        
        Private tpPgtoField As Short
        
        ''' <summary>
        ''' Free text, not limited to any set of codes, and omitted when Nothing.
        ''' </summary>
        Private indResBrField As String
        
        ''' <summary>
        ''' XmlElement with the element name makes each array item a repeated sibling element with
        ''' no wrapper, and a Nothing or empty array writes nothing. The setters store the array
        ''' reference as given, so changing an item after assignment changes what is serialized.
        ''' </summary>
        Private detPgtoFlField() As EvtPgtosIdeBenefInfoPgtoDetPgtoFl
        
        Private detPgtoBenPrField As EvtPgtosIdeBenefInfoPgtoDetPgtoBenPr
        
        Private detPgtoFerField() As EvtPgtosIdeBenefInfoPgtoDetPgtoFer
        
        Private detPgtoAntField() As EvtPgtosIdeBenefInfoPgtoDetPgtoAnt
        
        Private idePgtoExtField As TNaoResid
        
        ''' <summary>
        ''' Creates detPgtoBenPr and idePgtoExt and leaves every array Nothing. XmlSerializer writes
        ''' any non-Nothing object, so a new instance emits both elements, with whatever
        ''' always-written values they hold, unless the caller sets them to Nothing first. On read,
        ''' this constructor runs before properties are filled, so input lacking either element
        ''' still yields a default object rather than Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' A bare EvtPgtosIdeBenefInfoPgtoDetPgtoBenPr writes vrLiq as 0, since that field has
            ' no Specified flag.
            Me.detPgtoBenPrField = New EvtPgtosIdeBenefInfoPgtoDetPgtoBenPr
            Me.idePgtoExtField = New TNaoResid
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtPgto() As Date
            Get
                Return Me.dtPgtoField
            End Get
            Set
                Me.dtPgtoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tpPgto() As Short
            Get
                Return Me.tpPgtoField
            End Get
            Set
                Me.tpPgtoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property indResBr() As String
            Get
                Return Me.indResBrField
            End Get
            Set
                Me.indResBrField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("detPgtoFl")>  _
        Public Property detPgtoFl() As EvtPgtosIdeBenefInfoPgtoDetPgtoFl()
            Get
                Return Me.detPgtoFlField
            End Get
            Set
                Me.detPgtoFlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property detPgtoBenPr() As EvtPgtosIdeBenefInfoPgtoDetPgtoBenPr
            Get
                Return Me.detPgtoBenPrField
            End Get
            Set
                Me.detPgtoBenPrField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("detPgtoFer")>  _
        Public Property detPgtoFer() As EvtPgtosIdeBenefInfoPgtoDetPgtoFer()
            Get
                Return Me.detPgtoFerField
            End Get
            Set
                Me.detPgtoFerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("detPgtoAnt")>  _
        Public Property detPgtoAnt() As EvtPgtosIdeBenefInfoPgtoDetPgtoAnt()
            Get
                Return Me.detPgtoAntField
            End Get
            Set
                Me.detPgtoAntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property idePgtoExt() As TNaoResid
            Get
                Return Me.idePgtoExtField
            End Get
            Set
                Me.idePgtoExtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtosIdeBenefInfoPgtoDetPgtoFl
        
        ''' <summary>
        ''' One item of the detPgtoFl array. perRef, ideDmDev, indPgtoTt and nrRecArq are unchecked
        ''' text, omitted when Nothing; vrLiq is always written. vrLiq is never compared with the
        ''' rubric rows: with two retPgtoTot rows of vrRubr 100 and 50, vrLiq still holds whatever
        ''' the caller set.
        ''' </summary>
        Private perRefField As String
        
        Private ideDmDevField As String
        
        Private indPgtoTtField As String
        
        Private vrLiqField As Double
        
        Private nrRecArqField As String
        
        ''' <summary>
        ''' Both this array and EvtPgtosIdeBenefInfoPgtoDetPgtoBenPr.retPgtoTot are written as
        ''' retPgtoTot elements, but the row types differ: rows here can carry penAlim entries,
        ''' TRubrCaixa rows there cannot.
        ''' </summary>
        Private retPgtoTotField() As EvtPgtosIdeBenefInfoPgtoDetPgtoFlRetPgtoTot
        
        ''' <summary>
        ''' These infoPgtoParc rows carry matricula in addition to the rubric fields, unlike the
        ''' infoPgtoParc rows of detPgtoBenPr.
        ''' </summary>
        Private infoPgtoParcField() As EvtPgtosIdeBenefInfoPgtoDetPgtoFlInfoPgtoParc
        
        '''<remarks/>
        Public Property perRef() As String
            Get
                Return Me.perRefField
            End Get
            Set
                Me.perRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ideDmDev() As String
            Get
                Return Me.ideDmDevField
            End Get
            Set
                Me.ideDmDevField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property indPgtoTt() As String
            Get
                Return Me.indPgtoTtField
            End Get
            Set
                Me.indPgtoTtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vrLiq() As Double
            Get
                Return Me.vrLiqField
            End Get
            Set
                Me.vrLiqField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrRecArq() As String
            Get
                Return Me.nrRecArqField
            End Get
            Set
                Me.nrRecArqField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("retPgtoTot")>  _
        Public Property retPgtoTot() As EvtPgtosIdeBenefInfoPgtoDetPgtoFlRetPgtoTot()
            Get
                Return Me.retPgtoTotField
            End Get
            Set
                Me.retPgtoTotField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("infoPgtoParc")>  _
        Public Property infoPgtoParc() As EvtPgtosIdeBenefInfoPgtoDetPgtoFlInfoPgtoParc()
            Get
                Return Me.infoPgtoParcField
            End Get
            Set
                Me.infoPgtoParcField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtosIdeBenefInfoPgtoDetPgtoFlRetPgtoTot
        
        ''' <summary>
        ''' Same rubric fields and Specified rules as TRubrCaixa plus the penAlim array, but as an
        ''' anonymous type tied to this element. These near-identical classes share no code, so a
        ''' change to the rubric fields of one is not reflected in the others.
        ''' </summary>
        Private codRubrField As String
        
        Private ideTabRubrField As String
        
        Private qtdRubrField As Double
        
        ''' <summary>
        ''' As in TRubrCaixa, qtdRubr is written only while qtdRubrSpecified is True, and fatorRubr
        ''' and vrUnit follow their own flags, while vrRubr is always written.
        ''' </summary>
        Private qtdRubrFieldSpecified As Boolean
        
        Private fatorRubrField As Double
        
        Private fatorRubrFieldSpecified As Boolean
        
        Private vrUnitField As Double
        
        Private vrUnitFieldSpecified As Boolean
        
        Private vrRubrField As Double
        
        ''' <summary>
        ''' Each TPensaoAlim becomes a repeated penAlim element inside this row, and none appear
        ''' when the array is Nothing or empty. No vlrPensao is compared with vrRubr, so entries of
        ''' 30 and 20 on a row with vrRubr 40 are written unchanged.
        ''' </summary>
        Private penAlimField() As TPensaoAlim
        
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("penAlim")>  _
        Public Property penAlim() As TPensaoAlim()
            Get
                Return Me.penAlimField
            End Get
            Set
                Me.penAlimField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtosIdeBenefInfoPgtoDetPgtoFlInfoPgtoParc
        
        ''' <summary>
        ''' infoPgtoParc row for detPgtoFl: matricula, then the same rubric fields and Specified
        ''' rules as TRubrCaixa. It is a separate type from
        ''' EvtPgtosIdeBenefInfoPgtoDetPgtoBenPrInfoPgtoParc, which lacks matricula, so the two are
        ''' not interchangeable.
        ''' </summary>
        Private matriculaField As String
        
        Private codRubrField As String
        
        Private ideTabRubrField As String
        
        ''' <summary>
        ''' A row with qtdRubr = 3 and no flags set writes only vrRubr and whichever string fields
        ''' are non-Nothing.
        ''' </summary>
        Private qtdRubrField As Double
        
        Private qtdRubrFieldSpecified As Boolean
        
        Private fatorRubrField As Double
        
        Private fatorRubrFieldSpecified As Boolean
        
        Private vrUnitField As Double
        
        Private vrUnitFieldSpecified As Boolean
        
        Private vrRubrField As Double
        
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtosIdeBenefInfoPgtoDetPgtoBenPr
        
        ''' <summary>
        ''' The single detPgtoBenPr block that the EvtPgtosIdeBenefInfoPgto constructor creates. It
        ''' has the scalar fields of EvtPgtosIdeBenefInfoPgtoDetPgtoFl except nrRecArq. vrLiq is
        ''' always written, so even a never-filled block serializes a vrLiq of 0, and its string
        ''' fields are unchecked text omitted when Nothing.
        ''' </summary>
        Private perRefField As String
        
        Private ideDmDevField As String
        
        Private indPgtoTtField As String
        
        Private vrLiqField As Double
        
        ''' <summary>
        ''' Rows are TRubrCaixa, so they carry no penAlim entries; each is written as a repeated
        ''' retPgtoTot element with no wrapper.
        ''' </summary>
        Private retPgtoTotField() As TRubrCaixa
        
        Private infoPgtoParcField() As EvtPgtosIdeBenefInfoPgtoDetPgtoBenPrInfoPgtoParc
        
        '''<remarks/>
        Public Property perRef() As String
            Get
                Return Me.perRefField
            End Get
            Set
                Me.perRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ideDmDev() As String
            Get
                Return Me.ideDmDevField
            End Get
            Set
                Me.ideDmDevField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property indPgtoTt() As String
            Get
                Return Me.indPgtoTtField
            End Get
            Set
                Me.indPgtoTtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vrLiq() As Double
            Get
                Return Me.vrLiqField
            End Get
            Set
                Me.vrLiqField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("retPgtoTot")>  _
        Public Property retPgtoTot() As TRubrCaixa()
            Get
                Return Me.retPgtoTotField
            End Get
            Set
                Me.retPgtoTotField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("infoPgtoParc")>  _
        Public Property infoPgtoParc() As EvtPgtosIdeBenefInfoPgtoDetPgtoBenPrInfoPgtoParc()
            Get
                Return Me.infoPgtoParcField
            End Get
            Set
                Me.infoPgtoParcField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v02_05_00")>  _
    Partial Public Class EvtPgtosIdeBenefInfoPgtoDetPgtoBenPrInfoPgtoParc
        
        ''' <summary>
        ''' infoPgtoParc row for detPgtoBenPr: the TRubrCaixa field set repeated as its own
        ''' anonymous class, with no matricula and no penAlim. codRubr and ideTabRubr are omitted
        ''' when Nothing.
        ''' </summary>
        Private codRubrField As String
        
        Private ideTabRubrField As String
        
        ''' <summary>
        ''' qtdRubr, fatorRubr and vrUnit are each written only when their Specified flag is True.
        ''' Reading sets a flag only for elements present, leaving the rest False with a value of 0.
        ''' </summary>
        Private qtdRubrField As Double
        
        Private qtdRubrFieldSpecified As Boolean
        
        Private fatorRubrField As Double
        
        Private fatorRubrFieldSpecified As Boolean
        
        Private vrUnitField As Double
        
        Private vrUnitFieldSpecified As Boolean
        
        ''' <summary>
        ''' Always written, 0 when unset; nothing derives it from qtdRubr, fatorRubr or vrUnit, so
        ''' the caller supplies it.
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
