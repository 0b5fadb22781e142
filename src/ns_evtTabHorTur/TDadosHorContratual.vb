' Holds one contractual schedule record as plain strings plus a list of interval items, for the
' .NET XmlSerializer to read from and write to XML. Each public property maps to a child element
' of the same name, written in declaration order, and the getters and setters only store and
' return the backing fields, with no checks or conversion.
Imports System.Xml.Serialization
Imports System.Xml

Namespace ns_evtTabHorTur

    ''' <summary>
    ''' The XmlType namespace puts the type and its child elements in the evtTabHorTur schema
    ''' namespace, so input XML must use that namespace for the fields to be filled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabHorTur/v02_05_00")> _
    Public Class TDadosHorContratual

        Private hrEntrField As String

        Private hrSaidaField As String

        Private durJornadaField As String

        Private perHorFlexivelField As String

        ''' <summary>
        ''' Stays Nothing when the XML has no horarioIntervalo elements, so callers must check for
        ''' Nothing before looping.
        ''' </summary>
        Private horarioIntervaloField() As TDadosHorContratualHorarioIntervalo

        Public Property hrEntr() As String
            Get
                Return Me.hrEntrField
            End Get
            Set(ByVal value As String)
                Me.hrEntrField = value
            End Set
        End Property

        Public Property hrSaida() As String
            Get
                Return Me.hrSaidaField
            End Get
            Set(ByVal value As String)
                Me.hrSaidaField = value
            End Set
        End Property

        ''' <summary>
        ''' The value is kept as a String, but the serializer treats it as xsd integer, so it must
        ''' hold integer text such as "480".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property durJornada() As String
            Get
                Return Me.durJornadaField
            End Get
            Set(ByVal value As String)
                Me.durJornadaField = value
            End Set
        End Property

        Public Property perHorFlexivel() As String
            Get
                Return Me.perHorFlexivelField
            End Get
            Set(ByVal value As String)
                Me.perHorFlexivelField = value
            End Set
        End Property

        ''' <summary>
        ''' Without XmlArray, each item is written as its own repeated horarioIntervalo element with
        ''' no wrapper element. A Nothing array writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("horarioIntervalo")> _
        Public Property horarioIntervalo() As TDadosHorContratualHorarioIntervalo()
            Get
                Return Me.horarioIntervaloField
            End Get
            Set(ByVal value As TDadosHorContratualHorarioIntervalo())
                Me.horarioIntervaloField = value
            End Set
        End Property

    End Class

End Namespace
