Imports System.Xml.Serialization
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml.Schema
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography
''' <summary>
''' Each Gerar method comes in two forms with the same arguments: one returns an Integer code, the
''' other returns that code as a String, or the stack trace of an exception.
''' </summary>
Public Interface IClsGeraXML

    Property CaminhoArquivo() As String

    Function GerarArquivo(ByVal pTipoEvento As ClsGeraXML.hTipoArquivoXSD, ByVal pEvento As Object) As Integer

    ''' <summary>
    ''' Only the batch methods take pProtocoloID; the single-event methods do not.
    ''' </summary>
    Function GerarLote(ByVal pTipoEvento As ClsGeraXML.hTipoArquivoXSD, ByVal pEvento As Object, ByVal pProtocoloID As String) As Integer


    Function GerarArquivoString(ByVal pTipoEvento As ClsGeraXML.hTipoArquivoXSD, ByVal pEvento As Object) As String

    Function GerarLoteString(ByVal pTipoEvento As ClsGeraXML.hTipoArquivoXSD, ByVal pEvento As Object, ByVal pProtocoloID As String) As String

End Interface
