' Declares, under the evtAltCadastral namespace, XmlSerializer-mapped classes that each back their
' properties with private fields, one child element per property. TCnh, TRne, TRg and TRic each
' carry a number string and dates, and TTrabEstrang carries a date, a Short and two strings. No
' constructor runs any logic, so every string property starts as Nothing and is omitted from
' output until set. Optional dates follow the Specified convention: the serializer writes the date
' only when its companion flag is True, and it sets that flag when it reads the element. Option
' Strict Off lets callers assign values with implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtAltCadastral
    ''' <summary>
    ''' Without AnonymousType, these XmlType settings map the class to a named type TTrabEstrang in
    ''' the evtAltCadastral namespace, which other elements can reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00")> _
    Public Class TTrabEstrang

        Private dtChegadaField As Date

        ''' <summary>
        ''' dtChegada is written only when this flag is True, so leaving it False omits the element
        ''' even if dtChegada was assigned. After reading a document without dtChegada, the flag
        ''' stays False and dtChegada holds Date.MinValue.
        ''' </summary>
        Private dtChegadaFieldSpecified As Boolean

        ''' <summary>
        ''' There is no Specified flag, so classTrabEstrang is always serialized, as 0 when it was
        ''' never assigned.
        ''' </summary>
        Private classTrabEstrangField As Short

        ''' <summary>
        ''' casadoBr and filhosBr are free strings with nothing limiting them to any set of values.
        ''' Nothing leaves the element out.
        ''' </summary>
        Private casadoBrField As String

        Private filhosBrField As String

        ''' <summary>
        ''' The date DataType keeps only the calendar day, so a value such as 2020-01-15 14:30 is
        ''' written as 2020-01-15 and reads back at midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtChegada() As Date
            Get
                Return Me.dtChegadaField
            End Get
            Set(ByVal value As Date)
                Me.dtChegadaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtChegadaSpecified() As Boolean
            Get
                Return Me.dtChegadaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtChegadaFieldSpecified = value
            End Set
        End Property

        Public Property classTrabEstrang() As Short
            Get
                Return Me.classTrabEstrangField
            End Get
            Set(ByVal value As Short)
                Me.classTrabEstrangField = value
            End Set
        End Property

        Public Property casadoBr() As String
            Get
                Return Me.casadoBrField
            End Get
            Set(ByVal value As String)
                Me.casadoBrField = value
            End Set
        End Property

        Public Property filhosBr() As String
            Get
                Return Me.filhosBrField
            End Get
            Set(ByVal value As String)
                Me.filhosBrField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TCnh has two optional dates, dtExped and dtPriHab, each gated by a Specified flag, and one
    ''' date, dtValid, that has no flag and is always written.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TCnh

        Private nrRegCnhField As String

        Private dtExpedField As Date

        Private dtExpedFieldSpecified As Boolean

        Private ufCnhField As String

        ''' <summary>
        ''' dtValid has no Specified partner, so it is always serialized, and a value that was never
        ''' set goes out as 0001-01-01.
        ''' </summary>
        Private dtValidField As Date

        Private dtPriHabField As Date

        Private dtPriHabFieldSpecified As Boolean

        Private categoriaCnhField As String

        Public Property nrRegCnh() As String
            Get
                Return Me.nrRegCnhField
            End Get
            Set(ByVal value As String)
                Me.nrRegCnhField = value
            End Set
        End Property

        ''' <summary>
        ''' dtExped uses xs:date, so the time part of the assigned Date is dropped on output and
        ''' reads back as midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtExped() As Date
            Get
                Return Me.dtExpedField
            End Get
            Set(ByVal value As Date)
                Me.dtExpedField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting dtExped without also setting this flag to True leaves dtExped out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtExpedSpecified() As Boolean
            Get
                Return Me.dtExpedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtExpedFieldSpecified = value
            End Set
        End Property

        Public Property ufCnh() As String
            Get
                Return Me.ufCnhField
            End Get
            Set(ByVal value As String)
                Me.ufCnhField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtValid() As Date
            Get
                Return Me.dtValidField
            End Get
            Set(ByVal value As Date)
                Me.dtValidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtPriHab() As Date
            Get
                Return Me.dtPriHabField
            End Get
            Set(ByVal value As Date)
                Me.dtPriHabField = value
            End Set
        End Property

        ''' <summary>
        ''' The same rule applies to dtPriHab: it is written only when this flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtPriHabSpecified() As Boolean
            Get
                Return Me.dtPriHabFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtPriHabFieldSpecified = value
            End Set
        End Property

        Public Property categoriaCnh() As String
            Get
                Return Me.categoriaCnhField
            End Get
            Set(ByVal value As String)
                Me.categoriaCnhField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TRne, TRg and TRic share one shape: a number string, an orgaoEmissor string and an optional
    ''' dtExped. Only the name of the number element differs, so code that fills one type maps onto
    ''' the others by renaming that property.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TRne

        Private nrRneField As String

        ''' <summary>
        ''' orgaoEmissor is a plain string with no length or format check, and Nothing omits the
        ''' element.
        ''' </summary>
        Private orgaoEmissorField As String

        Private dtExpedField As Date

        Private dtExpedFieldSpecified As Boolean

        Public Property nrRne() As String
            Get
                Return Me.nrRneField
            End Get
            Set(ByVal value As String)
                Me.nrRneField = value
            End Set
        End Property

        Public Property orgaoEmissor() As String
            Get
                Return Me.orgaoEmissorField
            End Get
            Set(ByVal value As String)
                Me.orgaoEmissorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtExped() As Date
            Get
                Return Me.dtExpedField
            End Get
            Set(ByVal value As Date)
                Me.dtExpedField = value
            End Set
        End Property

        ''' <summary>
        ''' dtExped appears in the output only when this flag is True. Reading a document that lacks
        ''' dtExped leaves this flag False and dtExped at its default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtExpedSpecified() As Boolean
            Get
                Return Me.dtExpedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtExpedFieldSpecified = value
            End Set
        End Property
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TRg

        Private nrRgField As String

        Private orgaoEmissorField As String

        Private dtExpedField As Date

        Private dtExpedFieldSpecified As Boolean

        Public Property nrRg() As String
            Get
                Return Me.nrRgField
            End Get
            Set(ByVal value As String)
                Me.nrRgField = value
            End Set
        End Property

        Public Property orgaoEmissor() As String
            Get
                Return Me.orgaoEmissorField
            End Get
            Set(ByVal value As String)
                Me.orgaoEmissorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtExped() As Date
            Get
                Return Me.dtExpedField
            End Get
            Set(ByVal value As Date)
                Me.dtExpedField = value
            End Set
        End Property

        ''' <summary>
        ''' This works as in TRne: the serializer writes dtExped only when the flag is True and sets
        ''' the flag when the element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtExpedSpecified() As Boolean
            Get
                Return Me.dtExpedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtExpedFieldSpecified = value
            End Set
        End Property
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v02_05_00"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TRic

        Private nrRicField As String

        Private orgaoEmissorField As String

        Private dtExpedField As Date

        Private dtExpedFieldSpecified As Boolean

        Public Property nrRic() As String
            Get
                Return Me.nrRicField
            End Get
            Set(ByVal value As String)
                Me.nrRicField = value
            End Set
        End Property

        Public Property orgaoEmissor() As String
            Get
                Return Me.orgaoEmissorField
            End Get
            Set(ByVal value As String)
                Me.orgaoEmissorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtExped() As Date
            Get
                Return Me.dtExpedField
            End Get
            Set(ByVal value As Date)
                Me.dtExpedField = value
            End Set
        End Property

        ''' <summary>
        ''' The rule is the same here: keep this flag in step with dtExped, or the date is silently
        ''' dropped on serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtExpedSpecified() As Boolean
            Get
                Return Me.dtExpedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtExpedFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
