Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports HGeraXML
Imports Xunit

''' <summary>
''' Reads sample reply documents with XmlSerializer and checks that the values land in the generated
''' reply types. The last test goes the other way and serializes a 1.1.0 batch.
''' </summary>
Public Class RetornoTests

    ''' <summary>
    ''' The type argument fixes the expected root element and namespace. A document whose root does
    ''' not match makes Deserialize throw InvalidOperationException.
    ''' </summary>
    Private Shared Function Ler(Of T)(xml As String) As T
        Using r As New StringReader(xml)
            Return CType(New XmlSerializer(GetType(T)).Deserialize(r), T)
        End Using
    End Function

    <Fact>
    Public Sub ReadsTheBatchSendReply()
        ' Child elements carry no prefix and inherit the default namespace from the root, which is
        ' the form the generated types expect.
        Dim retorno = Ler(Of NS_RetornoEnvioLoteEventos.eSocial)(
            "<eSocial xmlns='http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0'><retornoEnvioLoteEventos>" &
            "<ideEmpregador><tpInsc>1</tpInsc><nrInsc>12345678</nrInsc></ideEmpregador>" &
            "<ideTransmissor><tpInsc>1</tpInsc><nrInsc>12345678000199</nrInsc></ideTransmissor>" &
            "<status><cdResposta>201</cdResposta><descResposta>Lote recebido</descResposta></status>" &
            "<dadosRecepcaoLote><dhRecepcao>2026-12-15T10:30:00</dhRecepcao><versaoAplicativoRecepcao>1.5</versaoAplicativoRecepcao>" &
            "<protocoloEnvio>1.2.202612.0000001</protocoloEnvio></dadosRecepcaoLote></retornoEnvioLoteEventos></eSocial>")

        Dim lote = retorno.retornoEnvioLoteEventos
        Assert.Equal("12345678", lote.ideEmpregador.nrInsc)
        Assert.Equal("12345678000199", lote.ideTransmissor.nrInsc)
        ' cdResposta comes back as a number, not text, so the comparison uses an integer literal.
        Assert.Equal(201, lote.status.cdResposta)
        Assert.Equal("1.2.202612.0000001", lote.dadosRecepcaoLote.protocoloEnvio)
        ' The timestamp carries no offset, and DateTime equality ignores Kind, so it matches a
        ' value built from the same fields.
        Assert.Equal(New DateTime(2026, 12, 15, 10, 30, 0), lote.dadosRecepcaoLote.dhRecepcao)
    End Sub

    <Fact>
    Public Sub ReadsTheBatchProcessingReplyWithItsEvents()
        Dim retorno = Ler(Of NS_RetornoProcessamentoLoteEventos_1_1_0.eSocial)(
            "<eSocial xmlns='http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0'><retornoProcessamentoLoteEventos>" &
            "<ideEmpregador><tpInsc>1</tpInsc><nrInsc>12345678</nrInsc></ideEmpregador>" &
            "<status><cdResposta>202</cdResposta><descResposta>Processado</descResposta><tempoEstimadoConclusao>30</tempoEstimadoConclusao>" &
            "<ocorrencias><ocorrencia><codigo>405</codigo><descricao>Aviso</descricao><tipo>2</tipo></ocorrencia></ocorrencias></status>" &
            "<dadosRecepcaoLote><protocoloEnvio>1.2.202612.0000001</protocoloEnvio></dadosRecepcaoLote>" &
            "<dadosProcessamentoLote><versaoAplicativoProcessamentoLote>2.0</versaoAplicativoProcessamentoLote></dadosProcessamentoLote>" &
            "<retornoEventos><evento Id='ID2200'><eSocial xmlns='http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0'>" &
            "<retornoEvento Id='ID2200'/></eSocial></evento></retornoEventos></retornoProcessamentoLoteEventos></eSocial>")

        Dim lote = retorno.retornoProcessamentoLoteEventos
        Assert.Equal(202, lote.status.cdResposta)
        ' XmlSerializer sets the Specified flag because the optional element was present. Without
        ' the flag, the value would be ignored when written back.
        Assert.True(lote.status.tempoEstimadoConclusaoSpecified)
        Assert.Equal(30, lote.status.tempoEstimadoConclusao)
        Assert.Equal(405, lote.status.ocorrencias.Single().codigo)
        ' CShort makes both sides Short, the type of tipo, so Assert.Equal compares like with
        ' like.
        Assert.Equal(CShort(2), lote.status.ocorrencias.Single().tipo)
        Assert.Equal("1.2.202612.0000001", lote.dadosRecepcaoLote.protocoloEnvio)
        Assert.Equal("2.0", lote.dadosProcessamentoLote.versaoAplicativoProcessamentoLote)
        ' Single also checks that exactly one returned event is present.
        Dim evento = lote.retornoEventos.evento.Single()
        Assert.Equal("ID2200", evento.Id)
        ' The inner eSocial redeclares the default namespace, so the event reply is kept whole in
        ' Any as an XmlElement in the retornoEvento namespace instead of being parsed.
        Assert.Equal("http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0", evento.Any.NamespaceURI)
    End Sub

    <Fact>
    Public Sub ReadsTheSingleEventReply()
        Dim retorno = Ler(Of NS_RetornoEvento_1_1_0.eSocial)(
            "<eSocial xmlns='http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0'><retornoEvento Id='ID2200'>" &
            "<ideEmpregador><tpInsc>1</tpInsc><nrInsc>12345678</nrInsc></ideEmpregador>" &
            "<recepcao><tpAmb>2</tpAmb><dhRecepcao>2026-12-15T10:30:00</dhRecepcao><versaoAppRecepcao>1.5</versaoAppRecepcao>" &
            "<protocoloEnvioLote>1.2.202612.0000001</protocoloEnvioLote></recepcao>" &
            "<processamento><cdResposta>201</cdResposta><descResposta>Sucesso</descResposta></processamento>" &
            "<recibo><nrRecibo>1.2.0000000000000000001</nrRecibo><hash>abc=</hash></recibo></retornoEvento></eSocial>")

        Dim evento = retorno.retornoEvento
        Assert.Equal("ID2200", evento.Id)
        ' tpAmb is Short, like tipo above.
        Assert.Equal(CShort(2), evento.recepcao.tpAmb)
        Assert.Equal("1.5", evento.recepcao.versaoAppRecepcao)
        Assert.Equal("1.2.202612.0000001", evento.recepcao.protocoloEnvioLote)
        Assert.Equal(201, evento.processamento.cdResposta)
        ' The receipt number stays a string, with its dots and leading zeros kept.
        Assert.Equal("1.2.0000000000000000001", evento.recibo.nrRecibo)
    End Sub

    <Fact>
    Public Sub BatchEnvelope110SerializesIntoItsNamespace()
        Dim evento As New ns_evtTabRubrica.eSocial()
        evento.evtTabRubrica.Id = "ID1010"
        Dim lote As New NS_EnvioLoteEventos_1_1_0.eSocial()
        ' The event is serialized first with the shared helper and placed under an entry with the
        ' same Id.
        lote.envioLoteEventos.eventos.evento = {
            New NS_EnvioLoteEventos_1_1_0.TArquivoEsocial With {.Id = "ID1010", .Any = ClsGeraXMLTests.EventoXml(evento)}}

        ' Serializing the whole envelope with the same helper gives an element whose nested event
        ' keeps its own namespace.
        Dim doc As XmlElement = ClsGeraXMLTests.EventoXml(lote)

        Dim ns As New XmlNamespaceManager(doc.OwnerDocument.NameTable)
        ' This is the 1.1.0 envelope namespace, distinct from the 1.1.1 one used in the GerarLote
        ' test.
        ns.AddNamespace("l", "http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_0")
        ns.AddNamespace("r", "http://www.esocial.gov.br/schema/evt/evtTabRubrica/v02_05_00")
        Assert.NotNull(doc.SelectSingleNode("/l:eSocial/l:envioLoteEventos/l:eventos/l:evento[@Id='ID1010']/r:eSocial/r:evtTabRubrica[@Id='ID1010']", ns))
    End Sub
End Class
