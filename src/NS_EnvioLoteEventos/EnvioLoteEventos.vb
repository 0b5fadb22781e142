' Describes, as property contracts, a batch to send: the root wraps envioLoteEventos, which holds
' ideEmpregador, ideTransmissor, a grupo Integer and an eventos wrapper around an array of
' TArquivoEsocial items.
Option Strict Off
Option Explicit On

Namespace NS_EnvioLoteEventos

    Public Interface ITArquivoEsocial
        ''' <summary>
        ''' Each item keeps its content as one raw XmlElement rather than typed members, so any
        ''' event document can be nested without a class of its own here.
        ''' </summary>
        Property Any() As System.Xml.XmlElement
        Property Id() As String
    End Interface

    Public Interface ITIdeEmpregador
        Property tpInsc() As Integer
        Property nrInsc() As String
    End Interface

    Public Interface ITIdeTransmissor
        Property tpInsc() As Integer
        Property nrInsc() As String
    End Interface

    Public Interface IeSocial
        Property envioLoteEventos() As eSocialEnvioLoteEventos
    End Interface

    Public Interface IeSocialEnvioLoteEventos
        Property ideEmpregador() As TIdeEmpregador
        Property ideTransmissor() As TIdeTransmissor
        Property eventos() As eSocialEnvioLoteEventosEventos
        Property grupo() As Integer
    End Interface

    Public Interface IeSocialEnvioLoteEventosEventos
        Property evento() As TArquivoEsocial()
    End Interface

End Namespace
