' Holds XML-serializable classes for one event schema namespace. The first is a record with
' codConv, three dates and two nested child objects; the second holds eight string fields. The
' first class creates its jornada and localTrab children when constructed, so a fresh instance
' already serializes with both child elements present. Every public property becomes a child
' element of the same name, in declaration order. The properties only store and return their
' backing fields.
Imports System.DateTime
Namespace ns_evtConvInterm
'''<comentario/>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtConvInterm/v02_05_00")> _
Partial Public Class EvtConvIntermInfoConvInterm
    ''' <summary>
    ''' Left out of the output while Nothing; the setter does no checking.
    ''' </summary>
    Private codConvField As String

    ''' <summary>
    ''' All three dates default to Date.MinValue and have no Specified flag, so each is always
    ''' written; an unset dtFim goes out as 0001-01-01.
    ''' </summary>
    Private dtInicioField As Date

    Private dtFimField As Date

    Private dtPrevPgtoField As Date

    ''' <summary>
    ''' Created with the owning object, so callers can set jornada's members directly without first
    ''' assigning it; assigning Nothing removes the element from the output.
    ''' </summary>
    Private jornadaField As New EvtConvIntermInfoConvIntermJornada

    ''' <summary>
    ''' Eager creation works the same way as for jornada: a localTrab element is written even if
    ''' none of its members were set.
    ''' </summary>
    Private localTrabField As New EvtConvIntermInfoConvIntermLocalTrab

    '''<comentario/>
    Public Property codConv() As String
        Get
            Return Me.codConvField
        End Get
        Set(ByVal value As String)
            Me.codConvField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtInicio() As Date
        Get
            ' DataType date writes xs:date and drops the time of day.
            Return Me.dtInicioField
        End Get
        Set(ByVal value As Date)
            Me.dtInicioField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtFim() As Date
        Get
            Return Me.dtFimField
        End Get
        Set(ByVal value As Date)
            Me.dtFimField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtPrevPgto() As Date
        Get
            Return Me.dtPrevPgtoField
        End Get
        Set(ByVal value As Date)
            Me.dtPrevPgtoField = value
        End Set
    End Property

    '''<comentario/>
    Public Property jornada() As EvtConvIntermInfoConvIntermJornada
        Get
            Return Me.jornadaField
        End Get
        Set(ByVal value As EvtConvIntermInfoConvIntermJornada)
            ' Replaces the reference, so values set earlier on the previous instance are no longer
            ' written with this object.
            Me.jornadaField = value
        End Set
    End Property

    '''<comentario/>
    Public Property localTrab() As EvtConvIntermInfoConvIntermLocalTrab
        Get
            Return Me.localTrabField
        End Get
        Set(ByVal value As EvtConvIntermInfoConvIntermLocalTrab)
            Me.localTrabField = value
        End Set
    End Property
End Class

'''<comentario/>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtConvInterm/v02_05_00")> _
Partial Public Class EvtConvIntermInfoConvIntermLocalTrabLocalTrabInterm

    ''' <summary>
    ''' Every field here is a String, each left out of the output while Nothing; no length or format
    ''' is checked on assignment.
    ''' </summary>
    Private tpLogradField As String

    Private dscLogradField As String

    Private nrLogradField As String

    Private complemField As String

    Private bairroField As String

    ''' <summary>
    ''' cep is text, so formatting such as leading zeros is kept exactly as assigned.
    ''' </summary>
    Private cepField As String

    Private codMunicField As String

    Private ufField As String

    '''<comentario/>
    Public Property tpLograd() As String
        Get
            Return Me.tpLogradField
        End Get
        Set(ByVal value As String)
            Me.tpLogradField = value
        End Set
    End Property

    '''<comentario/>
    Public Property dscLograd() As String
        Get
            Return Me.dscLogradField
        End Get
        Set(ByVal value As String)
            Me.dscLogradField = value
        End Set
    End Property

    '''<comentario/>
    Public Property nrLograd() As String
        Get
            Return Me.nrLogradField
        End Get
        Set(ByVal value As String)
            Me.nrLogradField = value
        End Set
    End Property

    '''<comentario/>
    Public Property complem() As String
        Get
            Return Me.complemField
        End Get
        Set(ByVal value As String)
            Me.complemField = value
        End Set
    End Property

    '''<comentario/>
    Public Property bairro() As String
        Get
            Return Me.bairroField
        End Get
        Set(ByVal value As String)
            Me.bairroField = value
        End Set
    End Property

    '''<comentario/>
    Public Property cep() As String
        Get
            Return Me.cepField
        End Get
        Set(ByVal value As String)
            Me.cepField = value
        End Set
    End Property

    '''<comentario/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property codMunic() As String
        Get
            ' Declared String but typed xs:integer, so the digits are carried as text and not
            ' bound to a numeric range.
            Return Me.codMunicField
        End Get
        Set(ByVal value As String)
            Me.codMunicField = value
        End Set
    End Property

    '''<comentario/>
    Public Property uf() As String
        Get
            Return Me.ufField
        End Get
        Set(ByVal value As String)
            Me.ufField = value
        End Set
    End Property
End Class
End Namespace
