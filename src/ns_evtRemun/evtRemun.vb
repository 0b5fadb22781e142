' Maps part of an XML remuneration event onto plain classes that XmlSerializer reads and writes.
' Each class stands for an anonymous element in the event's schema namespace, and its properties
' become child elements in the order they are declared. EvtRemunDmDev is the widest node: it holds
' an infoPerApur array of EvtRemunDmDevIdeEstabLot, an infoPerAnt array of EvtRemunDmDevIdeADC,
' and one EvtRemunDmDevInfoComplCont. EvtRemunDmDevIdeEstabLot in turn holds
' EvtRemunDmDevIdeEstabLotRemunPerApur records. Optional value-type children are paired with an
' XmlIgnore'd Boolean Specified flag, which the serializer checks before writing and sets after
' reading. Setters only store what they are given and do no checks.
Option Strict Off
Option Explicit On

Imports System

Namespace ns_evtRemun
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc
        
        ''' <summary>
        ''' Every child of this element comes from a field here, with no Specified flags. Because
        ''' tpInscAnt is a Short with no Specified partner, it is always written, as 0 if it was
        ''' never set.
        ''' </summary>
        Private tpInscAntField As Short
        
        ''' <summary>
        ''' String children such as cnpjEmpregAnt, matricAnt and observacao are left out of the
        ''' output when they are Nothing, rather than written as empty elements.
        ''' </summary>
        Private cnpjEmpregAntField As String
        
        Private matricAntField As String
        
        ''' <summary>
        ''' dtAdm is written as xs:date because of its DataType setting, so any time-of-day part of
        ''' the Date is dropped. An unset value has no flag to hide it and goes out as the minimum
        ''' Date value.
        ''' </summary>
        Private dtAdmField As Date
        
        Private observacaoField As String
        
        '''<remarks/>
        Public Property tpInscAnt() As Short
            Get
                Return Me.tpInscAntField
            End Get
            Set
                Me.tpInscAntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnpjEmpregAnt() As String
            Get
                Return Me.cnpjEmpregAntField
            End Get
            Set
                Me.cnpjEmpregAntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property matricAnt() As String
            Get
                Return Me.matricAntField
            End Get
            Set
                Me.matricAntField = value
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
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDev
        
        ''' <summary>
        ''' ideDmDev and codCateg are held as text. codCateg is mapped to xs:integer, so its text
        ''' has to be a plain integer literal for the output to fit that type, even though the
        ''' String setter accepts anything.
        ''' </summary>
        Private ideDmDevField As String
        
        Private codCategField As String
        
        ''' <summary>
        ''' infoPerApur is written as a wrapper element named infoPerApur, with one ideEstabLot
        ''' child per array item. If the array is Nothing, the wrapper is omitted; an empty array
        ''' writes an empty wrapper. Because IsNullable is false, Nothing entries are never written
        ''' as nil elements.
        ''' </summary>
        Private infoPerApurField() As EvtRemunDmDevIdeEstabLot
        
        ''' <summary>
        ''' infoPerAnt uses the same wrapper-and-items pattern as infoPerApur, with each item
        ''' written as an ideADC element.
        ''' </summary>
        Private infoPerAntField() As EvtRemunDmDevIdeADC
        
        Private infoComplContField As EvtRemunDmDevInfoComplCont
        
        ''' <summary>
        ''' A new object comes with infoComplCont already created, so serializing it writes that
        ''' child even if nothing else was filled in.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The pre-created EvtRemunDmDevInfoComplCont starts with codCBO Nothing and both
            ' Specified flags False, so it serializes as an empty infoComplCont element. Assign
            ' Nothing to infoComplCont to leave the element out entirely.
            Me.infoComplContField = New EvtRemunDmDevInfoComplCont
        End Sub
        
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
        <System.Xml.Serialization.XmlArrayItemAttribute("ideEstabLot", IsNullable:=false)>  _
        Public Property infoPerApur() As EvtRemunDmDevIdeEstabLot()
            Get
                Return Me.infoPerApurField
            End Get
            Set
                ' The setter keeps the caller's array reference instead of copying it. Later edits
                ' to that array by the caller therefore show up the next time this object is
                ' serialized.
                Me.infoPerApurField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("ideADC", IsNullable:=false)>  _
        Public Property infoPerAnt() As EvtRemunDmDevIdeADC()
            Get
                Return Me.infoPerAntField
            End Get
            Set
                Me.infoPerAntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property infoComplCont() As EvtRemunDmDevInfoComplCont
            Get
                Return Me.infoComplContField
            End Get
            Set
                Me.infoComplContField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeEstabLot
        
        ''' <summary>
        ''' tpInsc has no Specified partner, so it is always written, as 0 when unset. nrInsc and
        ''' codLotacao are omitted when they are Nothing.
        ''' </summary>
        Private tpInscField As Short
        
        Private nrInscField As String
        
        Private codLotacaoField As String
        
        ''' <summary>
        ''' qtdDiasAv is optional and is written only while qtdDiasAvSpecified is True. Setting
        ''' qtdDiasAv to 15 while the flag stays False leaves the element out without any error.
        ''' </summary>
        Private qtdDiasAvField As Short
        
        ''' <summary>
        ''' This flag is never changed by the qtdDiasAv setter, so the caller has to set it as well.
        ''' When a document is read, the serializer sets it to True if a qtdDiasAv element was
        ''' present.
        ''' </summary>
        Private qtdDiasAvFieldSpecified As Boolean
        
        ''' <summary>
        ''' remunPerApur is marked XmlElement, so its items are written as repeated remunPerApur
        ''' siblings with no wrapper element. An array that is Nothing or empty writes nothing.
        ''' </summary>
        Private remunPerApurField() As EvtRemunDmDevIdeEstabLotRemunPerApur
        
        '''<remarks/>
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set
                Me.nrInscField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set
                Me.codLotacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property qtdDiasAv() As Short
            Get
                Return Me.qtdDiasAvField
            End Get
            Set
                Me.qtdDiasAvField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiasAvSpecified() As Boolean
            Get
                Return Me.qtdDiasAvFieldSpecified
            End Get
            Set
                Me.qtdDiasAvFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("remunPerApur")>  _
        Public Property remunPerApur() As EvtRemunDmDevIdeEstabLotRemunPerApur()
            Get
                Return Me.remunPerApurField
            End Get
            Set
                Me.remunPerApurField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeEstabLotRemunPerApur
        
        ''' <summary>
        ''' matricula is omitted when Nothing.
        ''' </summary>
        Private matriculaField As String
        
        ''' <summary>
        ''' indSimples is written only while indSimplesSpecified is True; its default of 0 alone
        ''' does not put it in the output.
        ''' </summary>
        Private indSimplesField As Short
        
        Private indSimplesFieldSpecified As Boolean
        
        ''' <summary>
        ''' itensRemun items are written as repeated itensRemun siblings with no wrapper, each
        ''' serialized according to TItemRemuneracao.
        ''' </summary>
        Private itensRemunField() As TItemRemuneracao
        
        ''' <summary>
        ''' infoSaudeColet is written as an infoSaudeColet wrapper holding one detOper element per
        ''' item. If the array is Nothing, the wrapper is left out.
        ''' </summary>
        Private infoSaudeColetField() As TSaudeColDetOper
        
        ''' <summary>
        ''' infoAgNocivo is a single child, not an array, so at most one such element is written.
        ''' </summary>
        Private infoAgNocivoField As EvtRemunDmDevIdeEstabLotRemunPerApurInfoAgNocivo
        
        ''' <summary>
        ''' infoTrabInterm items are written as repeated infoTrabInterm siblings, with no wrapper
        ''' element.
        ''' </summary>
        Private infoTrabIntermField() As EvtRemunDmDevIdeEstabLotRemunPerApurInfoTrabInterm
        
        Public Sub New()
            MyBase.New
            ' Creating infoAgNocivo in the constructor means the element is written by default.
            ' Setting it to Nothing removes it from the output.
            Me.infoAgNocivoField = New EvtRemunDmDevIdeEstabLotRemunPerApurInfoAgNocivo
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
        Public Property indSimples() As Short
            Get
                Return Me.indSimplesField
            End Get
            Set
                Me.indSimplesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSimplesSpecified() As Boolean
            Get
                Return Me.indSimplesFieldSpecified
            End Get
            Set
                Me.indSimplesFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("itensRemun")>  _
        Public Property itensRemun() As TItemRemuneracao()
            Get
                Return Me.itensRemunField
            End Get
            Set
                Me.itensRemunField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("detOper", IsNullable:=false)>  _
        Public Property infoSaudeColet() As TSaudeColDetOper()
            Get
                Return Me.infoSaudeColetField
            End Get
            Set
                Me.infoSaudeColetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property infoAgNocivo() As EvtRemunDmDevIdeEstabLotRemunPerApurInfoAgNocivo
            Get
                Return Me.infoAgNocivoField
            End Get
            Set
                Me.infoAgNocivoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("infoTrabInterm")>  _
        Public Property infoTrabInterm() As EvtRemunDmDevIdeEstabLotRemunPerApurInfoTrabInterm()
            Get
                Return Me.infoTrabIntermField
            End Get
            Set
                Me.infoTrabIntermField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class TSaudeColDetOperDetPlano
        
        ''' <summary>
        ''' No child here has a Specified flag. tpDep, cpfDep and nmDep are dropped when Nothing,
        ''' while dtNascto and vlrPgDep are value types and are always written.
        ''' </summary>
        Private tpDepField As String
        
        Private cpfDepField As String
        
        Private nmDepField As String
        
        ''' <summary>
        ''' dtNascto goes out as xs:date with only the date part. When unset it is written as the
        ''' minimum Date value.
        ''' </summary>
        Private dtNasctoField As Date
        
        ''' <summary>
        ''' vlrPgDep is a Double, and the serializer writes it in round-trip form. For example, 0.1
        ''' + 0.2 goes out as 0.30000000000000004, so round the value before assigning it if exact
        ''' decimals matter.
        ''' </summary>
        Private vlrPgDepField As Double
        
        '''<remarks/>
        Public Property tpDep() As String
            Get
                Return Me.tpDepField
            End Get
            Set
                Me.tpDepField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cpfDep() As String
            Get
                Return Me.cpfDepField
            End Get
            Set
                Me.cpfDepField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nmDep() As String
            Get
                Return Me.nmDepField
            End Get
            Set
                Me.nmDepField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtNascto() As Date
            Get
                Return Me.dtNasctoField
            End Get
            Set
                Me.dtNasctoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vlrPgDep() As Double
            Get
                Return Me.vlrPgDepField
            End Get
            Set
                Me.vlrPgDepField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeADC
        
        ''' <summary>
        ''' dtAcConv is an optional xs:date and is written only while dtAcConvSpecified is True. Any
        ''' time-of-day part is dropped.
        ''' </summary>
        Private dtAcConvField As Date
        
        ''' <summary>
        ''' This flag is independent of dtEfAcConvSpecified. Including one date does not include the
        ''' other, and each flag is set from its own element when a document is read.
        ''' </summary>
        Private dtAcConvFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpAcConv, compAcConv, dsc and remunSuc are plain text children, each omitted when
        ''' Nothing.
        ''' </summary>
        Private tpAcConvField As String
        
        Private compAcConvField As String
        
        ''' <summary>
        ''' dtEfAcConv follows the same date-only, flag-gated rule as dtAcConv.
        ''' </summary>
        Private dtEfAcConvField As Date
        
        Private dtEfAcConvFieldSpecified As Boolean
        
        Private dscField As String
        
        Private remunSucField As String
        
        ''' <summary>
        ''' idePeriodo items are written as repeated idePeriodo siblings with no wrapper, and
        ''' nothing is written for a Nothing or empty array.
        ''' </summary>
        Private idePeriodoField() As EvtRemunDmDevIdeADCIdePeriodo
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAcConv() As Date
            Get
                Return Me.dtAcConvField
            End Get
            Set
                Me.dtAcConvField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtAcConvSpecified() As Boolean
            Get
                Return Me.dtAcConvFieldSpecified
            End Get
            Set
                Me.dtAcConvFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tpAcConv() As String
            Get
                Return Me.tpAcConvField
            End Get
            Set
                Me.tpAcConvField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property compAcConv() As String
            Get
                Return Me.compAcConvField
            End Get
            Set
                Me.compAcConvField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtEfAcConv() As Date
            Get
                Return Me.dtEfAcConvField
            End Get
            Set
                Me.dtEfAcConvField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEfAcConvSpecified() As Boolean
            Get
                Return Me.dtEfAcConvFieldSpecified
            End Get
            Set
                Me.dtEfAcConvFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dsc() As String
            Get
                Return Me.dscField
            End Get
            Set
                Me.dscField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property remunSuc() As String
            Get
                Return Me.remunSucField
            End Get
            Set
                Me.remunSucField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("idePeriodo")>  _
        Public Property idePeriodo() As EvtRemunDmDevIdeADCIdePeriodo()
            Get
                Return Me.idePeriodoField
            End Get
            Set
                Me.idePeriodoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAnt
        
        ''' <summary>
        ''' This record has the same layout as EvtRemunDmDevIdeEstabLotRemunPerApur, except that it
        ''' has no infoSaudeColet array and it uses its own types for infoAgNocivo and
        ''' infoTrabInterm. matricula is omitted when Nothing.
        ''' </summary>
        Private matriculaField As String
        
        ''' <summary>
        ''' indSimples is written only while indSimplesSpecified is True, and reading a document
        ''' sets that flag from the element's presence.
        ''' </summary>
        Private indSimplesField As Short
        
        Private indSimplesFieldSpecified As Boolean
        
        ''' <summary>
        ''' itensRemun items are written as repeated siblings with no wrapper element.
        ''' </summary>
        Private itensRemunField() As TItemRemuneracao
        
        Private infoAgNocivoField As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAntInfoAgNocivo
        
        ''' <summary>
        ''' infoTrabInterm items are likewise written as repeated siblings, and nothing is written
        ''' when the array is Nothing.
        ''' </summary>
        Private infoTrabIntermField() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAntInfoTrabInterm
        
        Public Sub New()
            MyBase.New
            ' Because infoAgNocivo is pre-created, a new record always writes an infoAgNocivo
            ' element unless the caller sets the property to Nothing.
            Me.infoAgNocivoField = New EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAntInfoAgNocivo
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
        Public Property indSimples() As Short
            Get
                Return Me.indSimplesField
            End Get
            Set
                Me.indSimplesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSimplesSpecified() As Boolean
            Get
                Return Me.indSimplesFieldSpecified
            End Get
            Set
                Me.indSimplesFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("itensRemun")>  _
        Public Property itensRemun() As TItemRemuneracao()
            Get
                Return Me.itensRemunField
            End Get
            Set
                Me.itensRemunField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property infoAgNocivo() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAntInfoAgNocivo
            Get
                Return Me.infoAgNocivoField
            End Get
            Set
                Me.infoAgNocivoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("infoTrabInterm")>  _
        Public Property infoTrabInterm() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAntInfoTrabInterm()
            Get
                Return Me.infoTrabIntermField
            End Get
            Set
                Me.infoTrabIntermField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v02_05_00")>  _
    Partial Public Class EvtRemunDmDevInfoComplCont
        
        ''' <summary>
        ''' codCBO is omitted when Nothing.
        ''' </summary>
        Private codCBOField As String
        
        ''' <summary>
        ''' natAtividade is written only while natAtividadeSpecified is True.
        ''' </summary>
        Private natAtividadeField As Short
        
        Private natAtividadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' qtdDiasTrab is written only while qtdDiasTrabSpecified is True. For example, a value of
        ''' 20 with the flag left False produces no element.
        ''' </summary>
        Private qtdDiasTrabField As Short
        
        ''' <summary>
        ''' Both Specified flags here start out False. Until one of them or codCBO is set, the
        ''' instance that EvtRemunDmDev's constructor creates serializes as an empty element.
        ''' </summary>
        Private qtdDiasTrabFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property codCBO() As String
            Get
                Return Me.codCBOField
            End Get
            Set
                Me.codCBOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property natAtividade() As Short
            Get
                Return Me.natAtividadeField
            End Get
            Set
                Me.natAtividadeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property natAtividadeSpecified() As Boolean
            Get
                Return Me.natAtividadeFieldSpecified
            End Get
            Set
                Me.natAtividadeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property qtdDiasTrab() As Short
            Get
                Return Me.qtdDiasTrabField
            End Get
            Set
                Me.qtdDiasTrabField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiasTrabSpecified() As Boolean
            Get
                Return Me.qtdDiasTrabFieldSpecified
            End Get
            Set
                Me.qtdDiasTrabFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
