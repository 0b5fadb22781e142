' Describes the reply for a processed batch: retornoProcessamentoLoteEventos holds ideEmpregador,
' ideTransmissor, a TStatus, TDadosRecepcao for when and under which protocoloEnvio the batch
' arrived, TDadosProcessamento with only an application version, and retornoEventos wrapping an
' array of TArquivoEsocial items. Each item carries one event's content as a raw XmlElement, so
' reading an event's own fields means handling that element separately.
Option Strict Off
Option Explicit On

Namespace NS_RetornoProcessamentoLoteEventos_1_1_0

    Public Interface ITArquivoEsocial
        Property Any() As System.Xml.XmlElement
        Property Id() As String
    End Interface

    Public Interface ITDadosProcessamento
        Property versaoAplicativoProcessamentoLote() As String
    End Interface

    Public Interface ITDadosRecepcao
        Property dhRecepcao() As System.DateTime
        Property versaoAplicativoRecepcao() As String
        Property protocoloEnvio() As String
    End Interface

    Public Interface ITIdeEmpregador
        Property tpInsc() As Integer
        Property nrInsc() As String
    End Interface

    Public Interface ITIdeTransmissor
        Property tpInsc() As Integer
        Property nrInsc() As String
    End Interface

    Public Interface ITOcorrenciasOcorrencia
        Property codigo() As Integer
        Property descricao() As String
        Property tipo() As Short
        Property localizacao() As String
    End Interface

    Public Interface ITStatus
        Property cdResposta() As Integer
        Property descResposta() As String
        ''' <summary>
        ''' Under the XmlSerializer convention, the Boolean named with the Specified suffix tells
        ''' whether this optional Integer was present; when it is False, the Integer holds its
        ''' default of 0 rather than a received value.
        ''' </summary>
        Property tempoEstimadoConclusao() As Integer
        Property tempoEstimadoConclusaoSpecified() As Boolean
        Property ocorrencias() As TOcorrenciasOcorrencia()
    End Interface

    Public Interface IeSocial
        Property retornoProcessamentoLoteEventos() As eSocialRetornoProcessamentoLoteEventos
    End Interface

    Public Interface IeSocialRetornoProcessamentoLoteEventos
        Property ideEmpregador() As TIdeEmpregador
        Property ideTransmissor() As TIdeTransmissor
        Property status() As TStatus
        Property dadosRecepcaoLote() As TDadosRecepcao
        Property dadosProcessamentoLote() As TDadosProcessamento
        ''' <summary>
        ''' Stays a wrapper even when no event is returned, so callers check both it and its array
        ''' for Nothing.
        ''' </summary>
        Property retornoEventos() As eSocialRetornoProcessamentoLoteEventosRetornoEventos
    End Interface

    Public Interface IeSocialRetornoProcessamentoLoteEventosRetornoEventos
        Property evento() As TArquivoEsocial()
    End Interface

End Namespace
