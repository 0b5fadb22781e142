' Defines two data classes that XmlSerializer maps to and from elements of the evtIrrfBenef event
' schema, in the namespace given on each type. TNaoResidEndExt holds a foreign address as six
' plain strings. EvtIrrfBenefInfoIrrf groups a category code, a residence indicator, repeatable
' base and withheld-tax entries, and a nested payment-abroad object. Every property only reads or
' writes its backing field, so these classes check no schema rule such as length, format or
' required presence.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ns_evtIrrfBenef
    ''' <summary>
    ''' Foreign address of a payee; AnonymousType makes the serializer treat it as an inline schema
    ''' type rather than a named one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtIrrfBenef/v02_05_00")>  _
    Public Class TNaoResidEndExt

        ''' <summary>
        ''' String fields start as Nothing, and XmlSerializer leaves out the element of any string
        ''' property that is still Nothing.
        ''' </summary>
        Private dscLogradField As String

        Private nrLogradField As String

        Private complemField As String

        Private bairroField As String

        Private nmCidField As String

        ''' <summary>
        ''' Postal code is kept as text, so leading zeros or letters are written exactly as given.
        ''' </summary>
        Private codPostalField As String

        '''<comentario>
        '''Descrição do logradouro
        '''</comentario>
        Public Property dscLograd() As String
            Get
                Return Me.dscLogradField
            End Get
            Set(value As String)
                Me.dscLogradField = value
            End Set
        End Property

        '''<comentario>
        '''Número
        '''</comentario>
        Public Property nrLograd() As String
            Get
                Return Me.nrLogradField
            End Get
            Set(value As String)
                Me.nrLogradField = value
            End Set
        End Property

        '''<comentario>
        '''Complemento
        '''</comentario>
        Public Property complem() As String
            Get
                Return Me.complemField
            End Get
            Set(value As String)
                Me.complemField = value
            End Set
        End Property

        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set(value As String)
                Me.bairroField = value
            End Set
        End Property

        Public Property nmCid() As String
            Get
                Return Me.nmCidField
            End Get
            Set(value As String)
                Me.nmCidField = value
            End Set
        End Property

        '''<comentario>
        '''Código do CEP
        '''</comentario>
        Public Property codPostal() As String
            Get
                Return Me.codPostalField
            End Get
            Set(value As String)
                Me.codPostalField = value
            End Set
        End Property
    End Class

    '''<comentario>
    '''Informações de Imposto de Renda Retido na Fonte
    '''</comentario>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtIrrfBenef/v02_05_00")>  _
    Public Class EvtIrrfBenefInfoIrrf

        ''' <summary>
        ''' Kept as text although the element is declared with the schema integer type, so the value
        ''' is not limited to the range of a .NET numeric type.
        ''' </summary>
        Private codCategField As String

        Private indResBrField As String

        ''' <summary>
        ''' Because XmlElement names each array item, every entry becomes its own repeated basesIrrf
        ''' element with no wrapper. A Nothing array writes no elements.
        ''' </summary>
        Private basesIrrfField() As EvtIrrfBenefInfoIrrfBasesIrrf

        ''' <summary>
        ''' Same repeated-element mapping as basesIrrf: one irrf element per array item, none when
        ''' the array is Nothing.
        ''' </summary>
        Private irrfField() As EvtIrrfBenefInfoIrrfIrrf

        Private idePgtoExtField As TNaoResid

        ''' <summary>
        ''' Creates only the nested payment-abroad object up front. Both arrays stay Nothing until
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' A new instance therefore serializes with an idePgtoExt element unless the caller
            ' sets the property to Nothing.
            Me.idePgtoExtField = New TNaoResid()
        End Sub

        '''<comentario>
        '''Código da categoria do trabalhador, preenchido de acordo com a Tabela 1
        '''</comentario>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property codCateg() As String
            Get
                Return Me.codCategField
            End Get
            Set(value As String)
                Me.codCategField = value
            End Set
        End Property

        Public Property indResBr() As String
            Get
                Return Me.indResBrField
            End Get
            Set(value As String)
                Me.indResBrField = value
            End Set
        End Property

        '''<comentario>
        '''Grupo de informações de Base de Cálculo de Imposto de Renda Retido na Fonte
        '''</comentario>
        <System.Xml.Serialization.XmlElementAttribute("basesIrrf")>  _
        Public Property basesIrrf() As EvtIrrfBenefInfoIrrfBasesIrrf()
            Get
                Return Me.basesIrrfField
            End Get
            Set(value() As EvtIrrfBenefInfoIrrfBasesIrrf)
                Me.basesIrrfField = value
            End Set
        End Property

        '''<comentario>
        '''Grupo de informações de Imposto de Renda Retido na Fonte
        '''</comentario>
        <System.Xml.Serialization.XmlElementAttribute("irrf")>  _
        Public Property irrf() As EvtIrrfBenefInfoIrrfIrrf()
            Get
                Return Me.irrfField
            End Get
            Set(value() As EvtIrrfBenefInfoIrrfIrrf)
                Me.irrfField = value
            End Set
        End Property

        '''<comentario>
        '''Informações de pagamento a residente no exterior
        '''</comentario>
        Public Property idePgtoExt() As TNaoResid
            Get
                Return Me.idePgtoExtField
            End Get
            Set(value As TNaoResid)
                Me.idePgtoExtField = value
            End Set
        End Property
    End Class
End Namespace
