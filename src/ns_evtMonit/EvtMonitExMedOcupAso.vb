' Defines the XML-serializable record of an occupational medical exam result for the evtMonit
' event schema. It holds the exam date, a numeric result code, any number of complementary exam
' entries and a nested doctor object, which the constructor creates. Properties only read or write
' their backing fields, so no value is checked here.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ns_evtMonit
    '''<comentario>
    '''Informações do ASO
    '''</comentario>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")>  _
    Public Class EvtMonitExMedOcupAso

        ''' <summary>
        ''' Date is a value type, so the element is always written. If it is never set, it carries
        ''' the default minimum date.
        ''' </summary>
        Private dtAsoField As Date

        ''' <summary>
        ''' Always serialized as well, so an unset result is written as 0.
        ''' </summary>
        Private resAsoField As Short

        ''' <summary>
        ''' One exame element per array item; a Nothing array writes none.
        ''' </summary>
        Private exameField() As EvtMonitExMedOcupAsoExame

        Private medicoField As EvtMonitExMedOcupAsoMedico

        Public Sub New()
            MyBase.New()
            ' Doctor data exists from construction, so a medico element is written unless the
            ' property is set to Nothing.
            Me.medicoField = New EvtMonitExMedOcupAsoMedico()
        End Sub

        '''<comentario>
        '''Data de realização do ASO
        '''</comentario>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAso() As Date
            Get
                Return Me.dtAsoField
            End Get
            Set(value As Date)
                Me.dtAsoField = value
            End Set
        End Property

        '''<comentario>
        '''Resultado do ASO
        '''</comentario>
        Public Property resAso() As Short
            Get
                Return Me.resAsoField
            End Get
            Set(value As Short)
                Me.resAsoField = value
            End Set
        End Property

        '''<comentario>
        '''Informações Exames Complementares
        '''</comentario>
        <System.Xml.Serialization.XmlElementAttribute("exame")>  _
        Public Property exame() As EvtMonitExMedOcupAsoExame()
            Get
                Return Me.exameField
            End Get
            Set(value() As EvtMonitExMedOcupAsoExame)
                Me.exameField = value
            End Set
        End Property

        '''<comentario>
        '''Informações do Médico
        '''</comentario>
        Public Property medico() As EvtMonitExMedOcupAsoMedico
            Get
                Return Me.medicoField
            End Get
            Set(value As EvtMonitExMedOcupAsoMedico)
                Me.medicoField = value
            End Set
        End Property
    End Class
End Namespace
