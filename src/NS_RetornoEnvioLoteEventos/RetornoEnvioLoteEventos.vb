' Describes the reply to a sent batch: beside ideEmpregador and ideTransmissor,
' retornoEnvioLoteEventos carries a TStatus with an Integer cdResposta, its text and an
' ocorrencias array, plus TDadosRecepcao with the reception time, application version and
' protocoloEnvio.
Option Strict Off
Option Explicit On

Namespace NS_RetornoEnvioLoteEventos

    Public Interface ITDadosRecepcao
        Property dhRecepcao() As System.DateTime
        Property versaoAplicativoRecepcao() As String
        ''' <summary>
        ''' Bears the same name and String type as the only field of the consultaLoteEventos
        ''' contract in NS_ConsultaLoteEventos.
        ''' </summary>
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
        ''' Typed as an array of the concrete TOcorrenciasOcorrencia class, so it may be empty or
        ''' Nothing when no occurrence is reported.
        ''' </summary>
        Property ocorrencias() As TOcorrenciasOcorrencia()
    End Interface

    Public Interface IeSocial
        Property retornoEnvioLoteEventos() As eSocialRetornoEnvioLoteEventos
    End Interface

    Public Interface IeSocialRetornoEnvioLoteEventos
        Property ideEmpregador() As TIdeEmpregador
        Property ideTransmissor() As TIdeTransmissor
        Property status() As TStatus
        Property dadosRecepcaoLote() As TDadosRecepcao
    End Interface

End Namespace
