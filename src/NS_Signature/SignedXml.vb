' Declares two enums: one lists which XML Signature element a serialized choice holds, the other
' numbers the outcomes of signing a document.
Imports System.Xml
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography.X509Certificates

Namespace NS_Signature
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.w3.org/2000/09/xmldsig#", IncludeInSchema:=False)>  _
Public Enum ItemsChoiceType2
    ''' <summary>
    ''' The "##any:" name maps Item to an element from any namespace, as xsd.exe does for wildcard
    ''' choices used with an XmlChoiceIdentifier.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("##any:")>  _
    Item = 0
    KeyName = 1
    KeyValue = 2
    MgmtData = 3
    PGPData = 4
    RetrievalMethod = 5
    SPKIData = 6
    X509Data = 7
End Enum

''' <summary>
''' Values are set explicitly, so 0 is success and each failure keeps a stable Integer if stored or
''' compared as a number.
''' </summary>
Public Enum ResultadoAssinatura
    XMLAssinadoSucesso = 0
    CertificadoDigitalInexistente = 1
    TagAssinaturaNaoExiste = 2
    TagAssinaturaNaoUnica = 3
    ErroAssinarDocumento = 4
    XMLMalFormado = 5
    ProblemaAcessoCertificadoDigital = 6
    ChaveInvalidaCertificadoDigital = 7
End Enum

End Namespace
