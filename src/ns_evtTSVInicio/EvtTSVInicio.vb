' Declares named schema types that XmlSerializer uses for several nested document and registration
' blocks. None of the classes defines a constructor, so each relies on the implicit parameterless
' one the serializer needs, and all reference members start as Nothing. Strings left as Nothing
' are omitted on write. Short members and Dates without a flag are always written, carrying their
' defaults 0 and 0001-01-01 when unset. Dates with a matching XmlIgnore'd ...Specified Boolean are
' written only when that flag is True, and the serializer sets the flag on read. TRne, TRg and
' TRic share one shape and differ only in the name of their number field.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


Namespace ns_evtTSVInicio

    ''' <summary>
    ''' Unlike the anonymous types elsewhere, XmlTypeAttribute without AnonymousType names this as a
    ''' reusable schema type. Any element declared with this type maps to the class, whatever its
    ''' element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")> _
    Public Class TCessaoTrab

        Private categOrigField As String

        Private cnpjCedntField As String

        Private matricCedField As String

        Private dtAdmCedField As Date

        Private tpRegTrabField As Short

        Private tpRegPrevField As Short

        Private infOnusField As Short

        ''' <summary>
        ''' Kept as a String under the integer data type, so this class imposes no .NET numeric
        ''' range on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property categOrig() As String
            Get
                Return Me.categOrigField
            End Get
            Set(ByVal value As String)
                Me.categOrigField = value
            End Set
        End Property

        Public Property cnpjCednt() As String
            Get
                Return Me.cnpjCedntField
            End Get
            Set(ByVal value As String)
                Me.cnpjCedntField = value
            End Set
        End Property

        Public Property matricCed() As String
            Get
                Return Me.matricCedField
            End Get
            Set(ByVal value As String)
                Me.matricCedField = value
            End Set
        End Property

        ''' <summary>
        ''' Has no Specified flag, so it is always emitted. A caller that never sets it sends
        ''' 0001-01-01, because DataType "date" writes only the yyyy-MM-dd part.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtAdmCed() As Date
            Get
                Return Me.dtAdmCedField
            End Get
            Set(ByVal value As Date)
                Me.dtAdmCedField = value
            End Set
        End Property

        ''' <summary>
        ''' This and the next two Short members are always written. An unset value appears as 0 in
        ''' the XML rather than being left out.
        ''' </summary>
        Public Property tpRegTrab() As Short
            Get
                Return Me.tpRegTrabField
            End Get
            Set(ByVal value As Short)
                Me.tpRegTrabField = value
            End Set
        End Property

        Public Property tpRegPrev() As Short
            Get
                Return Me.tpRegPrevField
            End Get
            Set(ByVal value As Short)
                Me.tpRegPrevField = value
            End Set
        End Property

        Public Property infOnus() As Short
            Get
                Return Me.infOnusField
            End Get
            Set(ByVal value As Short)
                Me.infOnusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Mixes one optional value (dtChegada, guarded by its flag) with members that are always
    ''' written. casadoBr and filhosBr are omitted only when left as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")> _
    Public Class TTrabEstrang

        Private dtChegadaField As Date

        ''' <summary>
        ''' Backing store for dtChegadaSpecified; False by default, so dtChegada stays out of the
        ''' XML until a caller sets this.
        ''' </summary>
        Private dtChegadaFieldSpecified As Boolean

        Private classTrabEstrangField As Short

        Private casadoBrField As String

        Private filhosBrField As String

        ''' <summary>
        ''' For example, a date of 2 March 2010 with dtChegadaSpecified True is written as
        ''' 2010-03-02. With the flag False the element is skipped whatever the date holds.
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

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the document. The serializer still pairs it with
        ''' dtChegada by name and sets it True when that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtChegadaSpecified() As Boolean
            Get
                Return Me.dtChegadaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtChegadaFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Has no flag, so it is always written, as 0 when never assigned.
        ''' </summary>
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
    ''' Of its three dates, dtExped and dtPriHab are optional through their flags, while dtValid has
    ''' no flag and is always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")> _
    Public Class TCnh

        Private nrRegCnhField As String

        Private dtExpedField As Date

        Private dtExpedFieldSpecified As Boolean

        Private ufCnhField As String

        ''' <summary>
        ''' Has no Specified field, unlike the two dates beside it, so there is no way to leave this
        ''' element out.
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
        ''' Written as yyyy-MM-dd only while dtExpedSpecified is True; the time part of the Date is
        ''' discarded.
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

        ''' <summary>
        ''' Optional like dtExped, and controlled by its own separate flag, dtPriHabSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtPriHab() As Date
            Get
                Return Me.dtPriHabField
            End Get
            Set(ByVal value As Date)
                Me.dtPriHabField = value
            End Set
        End Property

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
    ''' Same layout as TRg and TRic: a number, an issuing body and an optional issue date. The three
    ''' stay separate types because each maps to its own named schema type and names its number
    ''' field differently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")> _
    Public Class TRne

        Private nrRneField As String

        Private orgaoEmissorField As String

        ''' <summary>
        ''' Optional: paired with dtExpedFieldSpecified, which starts False, so a new instance
        ''' writes no issue date.
        ''' </summary>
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
        ''' Set this True together with dtExped; setting only the date leaves the element out of the
        ''' output.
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

    ''' <summary>
    ''' Shares its shape with TRne. Only the number property name, and so the element name, differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")> _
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

        ''' <summary>
        ''' Written as a date-only value, and only while dtExpedSpecified is True.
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

    ''' <summary>
    ''' Third type with the number, issuing body and optional date shape. The same flag rule applies
    ''' to its dtExped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v02_05_00")> _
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
        ''' On read, the serializer sets this True only when a dtExped element is present. Checking
        ''' it tells a missing date apart from a real value in dtExped.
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
