' Defines the XML data model for the contribution-summary section of an eSocial evtCS event, for
' use with System.Xml.Serialization.XmlSerializer, with every type bound to one schema namespace.
' EvtCSInfoCS is the root of this part of the tree: it holds establishment entries
' (EvtCSInfoCSIdeEstab), each of which holds its establishment data, workplace entries
' (EvtCSInfoCSIdeEstabIdeLotacao) and acquisition bases. The classes only store values and do no
' calculation or validation, so the serializer decides what appears in the XML. A null reference
' or array means the element is not written. A value-type member is always written unless it has a
' matching Boolean ...Specified flag. Constructors pre-create single child objects, so those
' children exist both after New and after deserializing input that lacks them.
Namespace ns_evtCS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")>  _
Partial Public Class EvtCSInfoCS
    
    ''' <summary>
    ''' Plain text with no format check. When it is Nothing the serializer leaves the element out,
    ''' and when it is an empty string it writes an empty element.
    ''' </summary>
    Private nrRecArqBaseField As String
    
    ''' <summary>
    ''' Short with no Specified companion, so it is always serialized and an instance that was never
    ''' set writes 0. Input outside -32768..32767 makes deserialization fail.
    ''' </summary>
    Private indExistInfoField As Short
    
    ''' <summary>
    ''' Filled by the constructor rather than left as Nothing. If an input document lacks infoCPSeg,
    ''' the deserialized object keeps this empty instance, so callers cannot test for Nothing to
    ''' detect absence.
    ''' </summary>
    Private infoCPSegField As EvtCSInfoCSInfoCPSeg
    
    Private infoContribField As EvtCSInfoCSInfoContrib
    
    ''' <summary>
    ''' Serialized as repeated ideEstab elements with no wrapper. Nothing and an empty array both
    ''' produce no elements, so they cannot be told apart after a round trip.
    ''' </summary>
    Private ideEstabField() As EvtCSInfoCSIdeEstab
    
    ''' <summary>
    ''' Same repeated-element mapping as ideEstabField. Nothing means no infoCRContrib elements are
    ''' written.
    ''' </summary>
    Private infoCRContribField() As EvtCSInfoCSInfoCRContrib
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Pre-creating both children lets callers set nested values, e.g. infoContrib.x = ...,
        ' without a null check. It also means these elements are written even when nothing was
        ' filled in. Assign Nothing explicitly to suppress one.
        Me.infoCPSegField = New EvtCSInfoCSInfoCPSeg
        Me.infoContribField = New EvtCSInfoCSInfoContrib
    End Sub
    
    '''<remarks/>
    Public Property nrRecArqBase() As String
        Get
            Return Me.nrRecArqBaseField
        End Get
        Set
            ' Stores the value as given. Length and digit rules from the schema are not enforced
            ' here, so invalid text surfaces only when the XML is checked elsewhere.
            Me.nrRecArqBaseField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indExistInfo() As Short
        Get
            Return Me.indExistInfoField
        End Get
        Set
            Me.indExistInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoCPSeg() As EvtCSInfoCSInfoCPSeg
        Get
            Return Me.infoCPSegField
        End Get
        Set
            Me.infoCPSegField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoContrib() As EvtCSInfoCSInfoContrib
        Get
            Return Me.infoContribField
        End Get
        Set
            Me.infoContribField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ideEstab")>  _
    Public Property ideEstab() As EvtCSInfoCSIdeEstab()
        Get
            ' Returns the stored array itself, not a copy. Changing an element through the
            ' returned array changes this object, but array length can only change by assigning a
            ' new array.
            Return Me.ideEstabField
        End Get
        Set
            ' Assigning Nothing removes every ideEstab element from the next serialization.
            ' Assigning an array containing Nothing entries is not filtered here.
            Me.ideEstabField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("infoCRContrib")>  _
    Public Property infoCRContrib() As EvtCSInfoCSInfoCRContrib()
        Get
            ' Same direct array exposure as ideEstab: edits to returned items affect this
            ' instance.
            Return Me.infoCRContribField
        End Get
        Set
            Me.infoCRContribField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")>  _
Partial Public Class EvtCSInfoCSInfoContribInfoPJ
    
    ''' <summary>
    ''' Optional value. It is only written when indCoopFieldSpecified is True, so 0 and absent are
    ''' distinguishable.
    ''' </summary>
    Private indCoopField As Short
    
    ''' <summary>
    ''' Companion flag read by XmlSerializer by the naming convention &lt;member&gt;Specified.
    ''' Example: indCoop = 2 with this False gives no indCoop element; setting it True gives
    ''' &lt;indCoop&gt;2&lt;/indCoop&gt;.
    ''' </summary>
    Private indCoopFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike indCoop, it has no Specified flag, so this element is always present in the output,
    ''' defaulting to 0.
    ''' </summary>
    Private indConstrField As Short
    
    Private indSubstPatrField As Short
    
    ''' <summary>
    ''' Controls whether indSubstPatr is emitted. It is set to True by the serializer when the
    ''' element is found in input, and stays False otherwise.
    ''' </summary>
    Private indSubstPatrFieldSpecified As Boolean
    
    ''' <summary>
    ''' Serialized through invariant-culture number formatting, so 12.5 is written as 12.5. Input
    ''' written with a comma, such as 12,5, fails to deserialize.
    ''' </summary>
    Private percRedContribField As Double
    
    ''' <summary>
    ''' Must be set to True alongside percRedContrib, or the percentage is silently dropped from the
    ''' XML.
    ''' </summary>
    Private percRedContribFieldSpecified As Boolean
    
    Private infoAtConcField As EvtCSInfoCSInfoContribInfoPJInfoAtConc
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Pre-creates infoAtConc, so it is always written unless the caller assigns Nothing.
        ' Reading input without it still leaves an empty object here.
        Me.infoAtConcField = New EvtCSInfoCSInfoContribInfoPJInfoAtConc
    End Sub
    
    '''<remarks/>
    Public Property indCoop() As Short
        Get
            Return Me.indCoopField
        End Get
        Set
            ' Does not touch indCoopFieldSpecified. Callers must set indCoopSpecified themselves
            ' after assigning a value they want written.
            Me.indCoopField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indCoopSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself. It only steers whether indCoop is
            ' written and records whether indCoop was read.
            Return Me.indCoopFieldSpecified
        End Get
        Set
            Me.indCoopFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indConstr() As Short
        Get
            Return Me.indConstrField
        End Get
        Set
            Me.indConstrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indSubstPatr() As Short
        Get
            Return Me.indSubstPatrField
        End Get
        Set
            ' Setting the value alone leaves indSubstPatrSpecified unchanged, so a previously
            ' False flag still hides it.
            Me.indSubstPatrField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indSubstPatrSpecified() As Boolean
        Get
            ' Same convention as indCoopSpecified, paired with indSubstPatr by name. Renaming
            ' either member breaks the pairing.
            Return Me.indSubstPatrFieldSpecified
        End Get
        Set
            Me.indSubstPatrFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property percRedContrib() As Double
        Get
            Return Me.percRedContribField
        End Get
        Set
            ' Stores the raw Double, so any value, including negatives or values above 100, is
            ' accepted here.
            Me.percRedContribField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property percRedContribSpecified() As Boolean
        Get
            ' Ignored in the XML itself. It is True after deserialization only if percRedContrib
            ' was present.
            Return Me.percRedContribFieldSpecified
        End Get
        Set
            Me.percRedContribFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoAtConc() As EvtCSInfoCSInfoContribInfoPJInfoAtConc
        Get
            Return Me.infoAtConcField
        End Get
        Set
            ' Replacing or clearing this drops the instance created in the constructor. Nothing
            ' means no infoAtConc element is written.
            Me.infoAtConcField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")>  _
Partial Public Class EvtCSInfoCSIdeEstab
    
    ''' <summary>
    ''' Always written as a number. The default of 0 is emitted if the caller never sets it.
    ''' </summary>
    Private tpInscField As Short
    
    ''' <summary>
    ''' Kept as text so leading zeros in the registration number are preserved exactly as given.
    ''' </summary>
    Private nrInscField As String
    
    Private infoEstabField As EvtCSInfoCSIdeEstabInfoEstab
    
    ''' <summary>
    ''' Each entry becomes one ideLotacao element in order, and Nothing means none.
    ''' </summary>
    Private ideLotacaoField() As EvtCSInfoCSIdeEstabIdeLotacao
    
    ''' <summary>
    ''' Repeated basesAquis elements. They are written after the elements declared above, following
    ''' property order, so reordering properties here can change element order in the XML.
    ''' </summary>
    Private basesAquisField() As EvtCSInfoCSIdeEstabBasesAquis
    
    ''' <summary>
    ''' Same repeated-element mapping, and Nothing means no basesComerc elements.
    ''' </summary>
    Private basesComercField() As EvtCSInfoCSIdeEstabBasesComerc
    
    ''' <summary>
    ''' Repeated infoCREstab elements. A null array writes nothing.
    ''' </summary>
    Private infoCREstabField() As EvtCSInfoCSIdeEstabInfoCREstab
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Only infoEstab is pre-created. The four collections start as Nothing, so callers must
        ' allocate an array before adding entries.
        Me.infoEstabField = New EvtCSInfoCSIdeEstabInfoEstab
    End Sub
    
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
    Public Property infoEstab() As EvtCSInfoCSIdeEstabInfoEstab
        Get
            ' Never Nothing after construction or deserialization unless a caller assigns Nothing.
            Return Me.infoEstabField
        End Get
        Set
            Me.infoEstabField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ideLotacao")>  _
    Public Property ideLotacao() As EvtCSInfoCSIdeEstabIdeLotacao()
        Get
            ' Returns the live array, so edits to returned items change this object.
            Return Me.ideLotacaoField
        End Get
        Set
            Me.ideLotacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("basesAquis")>  _
    Public Property basesAquis() As EvtCSInfoCSIdeEstabBasesAquis()
        Get
            Return Me.basesAquisField
        End Get
        Set
            Me.basesAquisField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("basesComerc")>  _
    Public Property basesComerc() As EvtCSInfoCSIdeEstabBasesComerc()
        Get
            Return Me.basesComercField
        End Get
        Set
            Me.basesComercField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("infoCREstab")>  _
    Public Property infoCREstab() As EvtCSInfoCSIdeEstabInfoCREstab()
        Get
            Return Me.infoCREstabField
        End Get
        Set
            Me.infoCREstabField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabInfoEstab
    
    ''' <summary>
    ''' xs:integer is unbounded, so the value is held as a String rather than a numeric type. No
    ''' arithmetic or range check happens on it here.
    ''' </summary>
    Private cnaePrepField As String
    
    ''' <summary>
    ''' Same integer-as-text mapping as cnaePrep. Callers must supply digits only, since nothing
    ''' here rejects other text.
    ''' </summary>
    Private aliqRatField As String
    
    ''' <summary>
    ''' Always written, so an unset value appears as 0 in the XML rather than being omitted.
    ''' </summary>
    Private fapField As Double
    
    ''' <summary>
    ''' Stored independently of aliqRat and fap. Nothing here computes or checks it from those two,
    ''' so the caller must supply a consistent figure.
    ''' </summary>
    Private aliqRatAjustField As Double
    
    Private infoComplObraField As EvtCSInfoCSIdeEstabInfoEstabInfoComplObra
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Pre-creates infoComplObra, so that element appears in output even when empty. Assign
        ' Nothing to leave it out.
        Me.infoComplObraField = New EvtCSInfoCSIdeEstabInfoEstabInfoComplObra
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property cnaePrep() As String
        Get
            ' The DataType on the attribute tells the serializer to treat the string as xs:integer
            ' text. The property type must stay String for that mapping.
            Return Me.cnaePrepField
        End Get
        Set
            Me.cnaePrepField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property aliqRat() As String
        Get
            ' Returns the stored text unchanged, e.g. "2" rather than a number.
            Return Me.aliqRatField
        End Get
        Set
            Me.aliqRatField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property fap() As Double
        Get
            Return Me.fapField
        End Get
        Set
            Me.fapField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property aliqRatAjust() As Double
        Get
            Return Me.aliqRatAjustField
        End Get
        Set
            Me.aliqRatAjustField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoComplObra() As EvtCSInfoCSIdeEstabInfoEstabInfoComplObra
        Get
            Return Me.infoComplObraField
        End Get
        Set
            Me.infoComplObraField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacao
    
    ''' <summary>
    ''' Free text, unlike fpas, which is mapped as integer.
    ''' </summary>
    Private codLotacaoField As String
    
    ''' <summary>
    ''' Integer held as text via the DataType on its property, so leading zeros are kept as given.
    ''' </summary>
    Private fpasField As String
    
    Private codTercsField As String
    
    Private codTercsSuspField As String
    
    ''' <summary>
    ''' Repeated infoTercSusp elements. Nothing means none are written.
    ''' </summary>
    Private infoTercSuspField() As EvtCSInfoCSIdeEstabIdeLotacaoInfoTercSusp
    
    Private infoEmprParcialField As EvtCSInfoCSIdeEstabIdeLotacaoInfoEmprParcial
    
    Private dadosOpPortField As EvtCSInfoCSIdeEstabIdeLotacaoDadosOpPort
    
    ''' <summary>
    ''' One basesRemun element per entry. It starts as Nothing, so an array must be created before
    ''' adding items.
    ''' </summary>
    Private basesRemunField() As EvtCSInfoCSIdeEstabIdeLotacaoBasesRemun
    
    Private basesAvNPortField As EvtCSInfoCSIdeEstabIdeLotacaoBasesAvNPort
    
    ''' <summary>
    ''' Repeated infoSubstPatrOpPort elements, starting as Nothing.
    ''' </summary>
    Private infoSubstPatrOpPortField() As EvtCSInfoCSIdeEstabIdeLotacaoInfoSubstPatrOpPort
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Pre-creates the three single children, so all three appear in output unless replaced by
        ' Nothing. After reading input that lacks them, they remain empty objects rather than
        ' Nothing.
        Me.infoEmprParcialField = New EvtCSInfoCSIdeEstabIdeLotacaoInfoEmprParcial
        Me.dadosOpPortField = New EvtCSInfoCSIdeEstabIdeLotacaoDadosOpPort
        Me.basesAvNPortField = New EvtCSInfoCSIdeEstabIdeLotacaoBasesAvNPort
    End Sub
    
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property fpas() As String
        Get
            ' Getter and setter pass the text straight through, with no numeric parsing.
            Return Me.fpasField
        End Get
        Set
            Me.fpasField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property codTercs() As String
        Get
            Return Me.codTercsField
        End Get
        Set
            Me.codTercsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property codTercsSusp() As String
        Get
            Return Me.codTercsSuspField
        End Get
        Set
            Me.codTercsSuspField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("infoTercSusp")>  _
    Public Property infoTercSusp() As EvtCSInfoCSIdeEstabIdeLotacaoInfoTercSusp()
        Get
            ' Returns the live array reference, so changes to its items are visible through this
            ' object.
            Return Me.infoTercSuspField
        End Get
        Set
            Me.infoTercSuspField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoEmprParcial() As EvtCSInfoCSIdeEstabIdeLotacaoInfoEmprParcial
        Get
            Return Me.infoEmprParcialField
        End Get
        Set
            Me.infoEmprParcialField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dadosOpPort() As EvtCSInfoCSIdeEstabIdeLotacaoDadosOpPort
        Get
            Return Me.dadosOpPortField
        End Get
        Set
            Me.dadosOpPortField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("basesRemun")>  _
    Public Property basesRemun() As EvtCSInfoCSIdeEstabIdeLotacaoBasesRemun()
        Get
            Return Me.basesRemunField
        End Get
        Set
            Me.basesRemunField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property basesAvNPort() As EvtCSInfoCSIdeEstabIdeLotacaoBasesAvNPort
        Get
            Return Me.basesAvNPortField
        End Get
        Set
            Me.basesAvNPortField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("infoSubstPatrOpPort")>  _
    Public Property infoSubstPatrOpPort() As EvtCSInfoCSIdeEstabIdeLotacaoInfoSubstPatrOpPort()
        Get
            ' Direct array exposure, same as the other collection properties in this class.
            Return Me.infoSubstPatrOpPortField
        End Get
        Set
            Me.infoSubstPatrOpPortField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacaoBasesRemunBasesCp
    
    ''' <summary>
    ''' No constructor and no Specified flags, so every one of the fourteen amounts is always
    ''' serialized, and any left unset is written as 0.
    ''' </summary>
    Private vrBcCp00Field As Double
    
    Private vrBcCp15Field As Double
    
    Private vrBcCp20Field As Double
    
    Private vrBcCp25Field As Double
    
    ''' <summary>
    ''' Kept separate from vrBcCp00Field. Nothing here links a suspended amount to its base amount
    ''' or checks that one does not exceed the other.
    ''' </summary>
    Private vrSuspBcCp00Field As Double
    
    Private vrSuspBcCp15Field As Double
    
    Private vrSuspBcCp20Field As Double
    
    Private vrSuspBcCp25Field As Double
    
    Private vrDescSestField As Double
    
    ''' <summary>
    ''' Paired with vrDescSestField but stored independently. Nothing here derives one from the
    ''' other.
    ''' </summary>
    Private vrCalcSestField As Double
    
    Private vrDescSenatField As Double
    
    Private vrCalcSenatField As Double
    
    ''' <summary>
    ''' A Double like the other amounts, written in invariant format, e.g. 150.75.
    ''' </summary>
    Private vrSalFamField As Double
    
    Private vrSalMatField As Double
    
    '''<remarks/>
    Public Property vrBcCp00() As Double
        Get
            Return Me.vrBcCp00Field
        End Get
        Set
            Me.vrBcCp00Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp15() As Double
        Get
            Return Me.vrBcCp15Field
        End Get
        Set
            Me.vrBcCp15Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp20() As Double
        Get
            Return Me.vrBcCp20Field
        End Get
        Set
            Me.vrBcCp20Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp25() As Double
        Get
            Return Me.vrBcCp25Field
        End Get
        Set
            Me.vrBcCp25Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp00() As Double
        Get
            Return Me.vrSuspBcCp00Field
        End Get
        Set
            Me.vrSuspBcCp00Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp15() As Double
        Get
            Return Me.vrSuspBcCp15Field
        End Get
        Set
            Me.vrSuspBcCp15Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp20() As Double
        Get
            Return Me.vrSuspBcCp20Field
        End Get
        Set
            Me.vrSuspBcCp20Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp25() As Double
        Get
            Return Me.vrSuspBcCp25Field
        End Get
        Set
            Me.vrSuspBcCp25Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrDescSest() As Double
        Get
            Return Me.vrDescSestField
        End Get
        Set
            Me.vrDescSestField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCalcSest() As Double
        Get
            Return Me.vrCalcSestField
        End Get
        Set
            Me.vrCalcSestField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrDescSenat() As Double
        Get
            Return Me.vrDescSenatField
        End Get
        Set
            Me.vrDescSenatField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCalcSenat() As Double
        Get
            Return Me.vrCalcSenatField
        End Get
        Set
            Me.vrCalcSenatField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSalFam() As Double
        Get
            Return Me.vrSalFamField
        End Get
        Set
            Me.vrSalFamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSalMat() As Double
        Get
            Return Me.vrSalMatField
        End Get
        Set
            Me.vrSalMatField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacaoBasesAvNPort
    
    ''' <summary>
    ''' Same four vrBcCp names as the class above, but this is a distinct type, so values must be
    ''' copied member by member rather than by assigning objects between the two.
    ''' </summary>
    Private vrBcCp00Field As Double
    
    Private vrBcCp15Field As Double
    
    Private vrBcCp20Field As Double
    
    Private vrBcCp25Field As Double
    
    ''' <summary>
    ''' Stored alongside the other bases with no relationship enforced. Every field in this class is
    ''' always written, with 0 when unset.
    ''' </summary>
    Private vrBcCp13Field As Double
    
    Private vrBcFgtsField As Double
    
    ''' <summary>
    ''' Not computed from the bases above. The caller supplies it directly.
    ''' </summary>
    Private vrDescCPField As Double
    
    '''<remarks/>
    Public Property vrBcCp00() As Double
        Get
            Return Me.vrBcCp00Field
        End Get
        Set
            Me.vrBcCp00Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp15() As Double
        Get
            Return Me.vrBcCp15Field
        End Get
        Set
            Me.vrBcCp15Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp20() As Double
        Get
            Return Me.vrBcCp20Field
        End Get
        Set
            Me.vrBcCp20Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp25() As Double
        Get
            Return Me.vrBcCp25Field
        End Get
        Set
            Me.vrBcCp25Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp13() As Double
        Get
            Return Me.vrBcCp13Field
        End Get
        Set
            Me.vrBcCp13Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcFgts() As Double
        Get
            Return Me.vrBcFgtsField
        End Get
        Set
            Me.vrBcFgtsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrDescCP() As Double
        Get
            Return Me.vrDescCPField
        End Get
        Set
            Me.vrDescCPField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabBasesAquis
    
    ''' <summary>
    ''' Always written, so an unset indicator appears as 0.
    ''' </summary>
    Private indAquisField As Short
    
    ''' <summary>
    ''' Every amount in this class is a Double with no Specified flag, so all eleven elements appear
    ''' in each basesAquis entry even when zero.
    ''' </summary>
    Private vlrAquisField As Double
    
    Private vrCPDescPRField As Double
    
    Private vrCPNRetField As Double
    
    Private vrRatNRetField As Double
    
    Private vrSenarNRetField As Double
    
    ''' <summary>
    ''' Stored separately from vrCPDescPRField. No total, difference or cross-check between the
    ''' Desc, Calc and NRet amounts is done here.
    ''' </summary>
    Private vrCPCalcPRField As Double
    
    Private vrRatDescPRField As Double
    
    Private vrRatCalcPRField As Double
    
    Private vrSenarDescField As Double
    
    Private vrSenarCalcField As Double
    
    '''<remarks/>
    Public Property indAquis() As Short
        Get
            Return Me.indAquisField
        End Get
        Set
            ' Accepts any Short, since the allowed indicator values are not enforced in this
            ' class.
            Me.indAquisField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vlrAquis() As Double
        Get
            Return Me.vlrAquisField
        End Get
        Set
            ' Invariant-culture formatting on write means 1000.5 becomes 1000.5 in the XML,
            ' regardless of the machine's regional settings.
            Me.vlrAquisField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCPDescPR() As Double
        Get
            Return Me.vrCPDescPRField
        End Get
        Set
            Me.vrCPDescPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCPNRet() As Double
        Get
            Return Me.vrCPNRetField
        End Get
        Set
            Me.vrCPNRetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRatNRet() As Double
        Get
            Return Me.vrRatNRetField
        End Get
        Set
            Me.vrRatNRetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSenarNRet() As Double
        Get
            Return Me.vrSenarNRetField
        End Get
        Set
            Me.vrSenarNRetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCPCalcPR() As Double
        Get
            Return Me.vrCPCalcPRField
        End Get
        Set
            Me.vrCPCalcPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRatDescPR() As Double
        Get
            Return Me.vrRatDescPRField
        End Get
        Set
            Me.vrRatDescPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRatCalcPR() As Double
        Get
            Return Me.vrRatCalcPRField
        End Get
        Set
            Me.vrRatCalcPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSenarDesc() As Double
        Get
            Return Me.vrSenarDescField
        End Get
        Set
            Me.vrSenarDescField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSenarCalc() As Double
        Get
            Return Me.vrSenarCalcField
        End Get
        Set
            ' The last amount of the entry. Like the others, it is emitted as 0 when never set.
            Me.vrSenarCalcField = value
        End Set
    End Property
End Class

End Namespace
