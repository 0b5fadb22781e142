' Holds one lotação record's data for XML in the eSocial evtTabLotacao schema namespace, with each
' public property mapping to a child element through XmlSerializer. The constructor pre-creates
' both nested objects, so a new instance writes their elements unless a caller sets them to
' Nothing. The numeric tpInsc value is written only when its companion Specified flag is True.
Imports System.Xml.Serialization

Namespace ns_evtTabLotacao

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v02_05_00")> _
    Public Class TDadosLotacao

        Private tpLotacaoField As String

        ''' <summary>
        ''' As a value type this defaults to 0, and that 0 is not serialized unless
        ''' tpInscFieldSpecified is also set, so callers must set both.
        ''' </summary>
        Private tpInscField As Short

        Private tpInscFieldSpecified As Boolean

        Private nrInscField As String

        Private fpasLotacaoField As TDadosLotacaoFpasLotacao

        Private infoEmprParcialField As TDadosLotacaoInfoEmprParcial

        Public Sub New()
            MyBase.New()
            ' Creating these here lets callers fill fpasLotacao and infoEmprParcial on a new
            ' object without checking for Nothing first.
            Me.fpasLotacaoField = New TDadosLotacaoFpasLotacao()
            Me.infoEmprParcialField = New TDadosLotacaoInfoEmprParcial()
        End Sub

        Public Property tpLotacao() As String
            Get
                Return Me.tpLotacaoField
            End Get
            Set(ByVal value As String)
                Me.tpLotacaoField = value
            End Set
        End Property

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, while XmlSerializer pairs it with tpInsc by
        ''' name and sets it True when it reads input that contains tpInsc.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpInscSpecified() As Boolean
            Get
                Return Me.tpInscFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpInscFieldSpecified = value
            End Set
        End Property

        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(ByVal value As String)
                Me.nrInscField = value
            End Set
        End Property

        Public Property fpasLotacao() As TDadosLotacaoFpasLotacao
            Get
                Return Me.fpasLotacaoField
            End Get
            Set(ByVal value As TDadosLotacaoFpasLotacao)
                Me.fpasLotacaoField = value
            End Set
        End Property

        Public Property infoEmprParcial() As TDadosLotacaoInfoEmprParcial
            Get
                Return Me.infoEmprParcialField
            End Get
            Set(ByVal value As TDadosLotacaoInfoEmprParcial)
                Me.infoEmprParcialField = value
            End Set
        End Property

    End Class

End Namespace
