' Repeats the envioLoteEventos contracts member for member in a separate namespace, so types named
' alike here and in NS_EnvioLoteEventos stay distinct types and cannot be passed for one another.
Option Strict Off
Option Explicit On

Namespace NS_EnvioLoteEventos_1_1_0

    Public Interface ITArquivoEsocial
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
        ''' <summary>
        ''' The array may hold any number of TArquivoEsocial items; nothing in these contracts fixes
        ''' a size or rules out Nothing.
        ''' </summary>
        Property evento() As TArquivoEsocial()
    End Interface

End Namespace
