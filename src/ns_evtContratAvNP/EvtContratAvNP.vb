' Defines one XML-serializable record for an event schema namespace, holding tpInsc, nrInsc and
' codLotacao plus seven Double amounts. Each public property maps to a child element of the same
' name, in declaration order. The backing fields are the only state, and nothing here validates or
' combines them.
Imports System.DateTime

Namespace ns_evtContratAvNP
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v02_05_00")> _
Partial Public Class EvtContratAvNPRemunAvNP

    ''' <summary>
    ''' Numeric fields have no Specified companion, so each is always written, as 0 when unset;
    ''' string fields are left out while Nothing.
    ''' </summary>
    Private tpInscField As Short

    ''' <summary>
    ''' As text, leading zeros are kept: 00123 is written back as 00123, where a numeric type would
    ''' give 123.
    ''' </summary>
    Private nrInscField As String

    Private codLotacaoField As String

    ''' <summary>
    ''' The seven Double amounts are independent: nothing here sums them or checks one against
    ''' another, so any totals must be kept consistent by the caller.
    ''' </summary>
    Private vrBcCp00Field As Double

    Private vrBcCp15Field As Double

    Private vrBcCp20Field As Double

    Private vrBcCp25Field As Double

    Private vrBcCp13Field As Double

    Private vrBcFgtsField As Double

    Private vrDescCPField As Double


    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set(ByVal value As Short)
            ' Values are stored as given; no range is enforced, so any Short, including negatives,
            ' is written out.
            Me.tpInscField = value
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


    Public Property codLotacao() As String
        Get
            Return Me.codLotacaoField
        End Get
        Set(ByVal value As String)
            Me.codLotacaoField = value
        End Set
    End Property


    Public Property vrBcCp00() As Double
        Get
            Return Me.vrBcCp00Field
        End Get
        Set(ByVal value As Double)
            Me.vrBcCp00Field = value
        End Set
    End Property


    Public Property vrBcCp15() As Double
        Get
            Return Me.vrBcCp15Field
        End Get
        Set(ByVal value As Double)
            Me.vrBcCp15Field = value
        End Set
    End Property


    Public Property vrBcCp20() As Double
        Get
            Return Me.vrBcCp20Field
        End Get
        Set(ByVal value As Double)
            Me.vrBcCp20Field = value
        End Set
    End Property


    Public Property vrBcCp25() As Double
        Get
            Return Me.vrBcCp25Field
        End Get
        Set(ByVal value As Double)
            Me.vrBcCp25Field = value
        End Set
    End Property


    Public Property vrBcCp13() As Double
        Get
            Return Me.vrBcCp13Field
        End Get
        Set(ByVal value As Double)
            Me.vrBcCp13Field = value
        End Set
    End Property


    Public Property vrBcFgts() As Double
        Get
            Return Me.vrBcFgtsField
        End Get
        Set(ByVal value As Double)
            Me.vrBcFgtsField = value
        End Set
    End Property


    Public Property vrDescCP() As Double
        Get
            Return Me.vrDescCPField
        End Get
        Set(ByVal value As Double)
            ' Stores the value as given, with no rounding; any fraction a Double cannot hold
            ' exactly is written in its nearest binary form.
            Me.vrDescCPField = value
        End Set
    End Property
End Class
End Namespace
