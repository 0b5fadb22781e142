' Describes the result of a single event: ideEmpregador, recepcao with tpAmb, reception time,
' version and protocoloEnvioLote, processamento with cdResposta, descResposta, version, time and
' ocorrencias, recibo with nrRecibo and hash, and an Id string.
Option Strict Off
Option Explicit On

Namespace NS_RetornoEvento_1_1_0

    Public Interface ITDadosProcessamentoEvento
        Property cdResposta() As Integer
        Property descResposta() As String
        Property versaoAppProcessamento() As String
        Property dhProcessamento() As System.DateTime
        ''' <summary>
        ''' Occurrences belong to processamento here, whereas the batch-level reply contracts keep
        ''' them under TStatus.
        ''' </summary>
        Property ocorrencias() As TOcorrenciasOcorrencia()
    End Interface

    Public Interface ITDadosRecepcao
        Property tpAmb() As Short
        Property dhRecepcao() As System.DateTime
        Property versaoAppRecepcao() As String
        ''' <summary>
        ''' Named protocoloEnvioLote, unlike the protocoloEnvio field of the batch-level
        ''' TDadosRecepcao contracts, so code reading both must map the names by hand.
        ''' </summary>
        Property protocoloEnvioLote() As String
    End Interface

    Public Interface ITDadosRecibo
        Property nrRecibo() As String
        ''' <summary>
        ''' Kept as a String; any comparison is a plain text match.
        ''' </summary>
        Property hash() As String
    End Interface

    Public Interface ITIdeEmpregador
        Property tpInsc() As Integer
        Property nrInsc() As String
    End Interface

    Public Interface ITOcorrenciasOcorrencia
        Property tipo() As Short
        Property codigo() As Integer
        Property descricao() As String
        Property localizacao() As String
    End Interface

    Public Interface IeSocial
        Property retornoEvento() As eSocialRetornoEvento
    End Interface

    Public Interface IeSocialRetornoEvento
        Property ideEmpregador() As TIdeEmpregador
        Property recepcao() As TDadosRecepcao
        Property processamento() As TDadosProcessamentoEvento
        Property recibo() As TDadosRecibo
        Property Id() As String
    End Interface

End Namespace
