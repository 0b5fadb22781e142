' Describes a root object exposing consultaLoteEventos, which in turn carries only the
' protocoloEnvio string.
Option Strict Off
Option Explicit On

Namespace NS_ConsultaLoteEventos

    Public Interface IeSocial
        Property consultaLoteEventos() As eSocialConsultaLoteEventos
    End Interface

    Public Interface IeSocialConsultaLoteEventos
        Property protocoloEnvio() As String
    End Interface

End Namespace
