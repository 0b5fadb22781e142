Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports HGeraXML
Imports HGeraXML.ClsGeraXML
Imports Xunit

''' <summary>
''' xUnit builds a new instance for every test, so each test gets its own empty temporary folder and
''' generator, and Dispose removes that folder afterwards. The assertions that a folder holds no
''' files rely on this isolation.
''' </summary>
Public Class ClsGeraXMLTests
    Implements IDisposable

    ''' <summary>
    ''' A GUID in the N format makes the folder name unique per instance, so tests running in
    ''' parallel never share files.
    ''' </summary>
    Private ReadOnly pasta As String = Path.Combine(Path.GetTempPath(), "hgeraxml-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly gerador As New ClsGeraXML()

    Public Sub New()
        Directory.CreateDirectory(pasta)
        ' No trailing slash: the class adds its own "\", which MONO_IOMAP=all maps to "/".
        gerador.CaminhoArquivo = pasta
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletes recursively, so files written by the test do not block removal of the folder.
        Directory.Delete(pasta, True)
    End Sub

    Private Function Arquivos() As String()
        ' Returns bare file names, sorted so that array comparisons do not depend on the order in
        ' which GetFiles happens to list them.
        Return Directory.GetFiles(pasta).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    ''' <summary>
    ''' Serializes any object into a fresh XmlDocument and returns its root element, the form that a
    ''' batch entry's Any member takes. It is Shared so RetornoTests can reuse it.
    ''' </summary>
    Public Shared Function EventoXml(evento As Object) As XmlElement
        Dim doc As New XmlDocument()
        Using w As XmlWriter = doc.CreateNavigator().AppendChild()
            Call New XmlSerializer(evento.GetType()).Serialize(w, evento)
        End Using
        ' DocumentElement is read only after the Using block has closed the writer, so everything
        ' the writer produced is in the document.
        Return doc.DocumentElement
    End Function

    ''' <summary>
    ''' Each row pairs a kind with its event code and element name. For example, EvtTabRubrica with
    ''' S1010 gives the Id Ids1010x and the expected single file S1010_IDS1010X.xml. The Id is
    ''' upper-cased in the file name but kept as given inside the file.
    ''' </summary>
    <Theory>
    <InlineData(hTipoArquivoXSD.EvtAdmissao, "S2200", "evtAdmissao")>
    <InlineData(hTipoArquivoXSD.EvtAdmPrelim, "S2190", "evtAdmPrelim")>
    <InlineData(hTipoArquivoXSD.EvtAfastTemp, "S2230", "evtAfastTemp")>
    <InlineData(hTipoArquivoXSD.EvtAltCadastral, "S2205", "evtAltCadastral")>
    <InlineData(hTipoArquivoXSD.EvtAltContratual, "S2206", "evtAltContratual")>
    <InlineData(hTipoArquivoXSD.EvtAqProd, "S1250", "evtAqProd")>
    <InlineData(hTipoArquivoXSD.EvtAvPrevio, "S2250", "evtAvPrevio")>
    <InlineData(hTipoArquivoXSD.EvtCAT, "S2210", "evtCAT")>
    <InlineData(hTipoArquivoXSD.EvtComProd, "S1260", "evtComProd")>
    <InlineData(hTipoArquivoXSD.EvtContratAvNP, "S1270", "evtContratAvNP")>
    <InlineData(hTipoArquivoXSD.EvtContrSindPatr, "S1300", "evtContrSindPatr")>
    <InlineData(hTipoArquivoXSD.EvtDeslig, "S2299", "evtDeslig")>
    <InlineData(hTipoArquivoXSD.EvtExclusao, "S3000", "evtExclusao")>
    <InlineData(hTipoArquivoXSD.EvtExpRisco, "S2240", "evtExpRisco")>
    <InlineData(hTipoArquivoXSD.EvtFechaEvPer, "S1299", "evtFechaEvPer")>
    <InlineData(hTipoArquivoXSD.EvtInfoComplPer, "S1280", "evtInfoComplPer")>
    <InlineData(hTipoArquivoXSD.EvtInfoEmpregador, "S1000", "evtInfoEmpregador")>
    <InlineData(hTipoArquivoXSD.EvtMonit, "S2220", "evtMonit")>
    <InlineData(hTipoArquivoXSD.EvtPgtos, "S1210", "evtPgtos")>
    <InlineData(hTipoArquivoXSD.EvtReabreEvPer, "S1298", "evtReabreEvPer")>
    <InlineData(hTipoArquivoXSD.EvtReintegr, "S2298", "evtReintegr")>
    <InlineData(hTipoArquivoXSD.EvtRemun, "S1200", "evtRemun")>
    <InlineData(hTipoArquivoXSD.EvtRmnRPPS, "S1202", "evtRmnRPPS")>
    <InlineData(hTipoArquivoXSD.EvtTabAmbiente, "S1060", "evtTabAmbiente")>
    <InlineData(hTipoArquivoXSD.EvtTabCargo, "S1030", "evtTabCargo")>
    <InlineData(hTipoArquivoXSD.EvtTabEstab, "S1005", "evtTabEstab")>
    <InlineData(hTipoArquivoXSD.EvtTabFuncao, "S1040", "evtTabFuncao")>
    <InlineData(hTipoArquivoXSD.EvtTabHorTur, "S1050", "evtTabHorTur")>
    <InlineData(hTipoArquivoXSD.EvtTabLotacao, "S1020", "evtTabLotacao")>
    <InlineData(hTipoArquivoXSD.EvtTabOperPort, "S1080", "evtTabOperPort")>
    <InlineData(hTipoArquivoXSD.EvtTabProcesso, "S1070", "evtTabProcesso")>
    <InlineData(hTipoArquivoXSD.EvtTabRubrica, "S1010", "evtTabRubrica")>
    <InlineData(hTipoArquivoXSD.EvtTSVAltContr, "S2306", "evtTSVAltContr")>
    <InlineData(hTipoArquivoXSD.EvtTSVInicio, "S2300", "evtTSVInicio")>
    <InlineData(hTipoArquivoXSD.EvtTSVTermino, "S2399", "evtTSVTermino")>
    <InlineData(hTipoArquivoXSD.EvtTabCarreira, "S1035", "evtTabCarreira")>
    <InlineData(hTipoArquivoXSD.EvtBenPrRP, "S1207", "evtBenPrRP")>
    <InlineData(hTipoArquivoXSD.EvtCdBenPrRP, "S2400", "evtCdBenPrRP")>
    <InlineData(hTipoArquivoXSD.EvtTotConting, "S1295", "evtTotConting")>
    <InlineData(hTipoArquivoXSD.EvtConvInterm, "S2260", "evtConvInterm")>
    <InlineData(hTipoArquivoXSD.EvtBasesFGTS, "S5013", "evtBasesFGTS")>
    <InlineData(hTipoArquivoXSD.EvtFGTS, "S5003", "evtFGTS")>
    <InlineData(hTipoArquivoXSD.EvtToxic, "S2221", "evtToxic")>
    <InlineData(hTipoArquivoXSD.EvtTreiCap, "S2245", "evtTreiCap")>
    Public Sub GerarArquivo_WritesTheEventFileNamedAfterCodeAndId(tipo As hTipoArquivoXSD, codigo As String, evento As String)
        ' Finds the root class by name in the generator's assembly. Passing True makes a row that
        ' names a missing namespace fail with an exception instead of a null.
        Dim raiz As Object = Activator.CreateInstance(GetType(ClsGeraXML).Assembly.GetType("HGeraXML.ns_" & evento & ".eSocial", True))
        ' Lowering the code gives a mixed-case Id, which lets the file-name assertion show the
        ' upper-casing.
        Dim id As String = "Id" & codigo.ToLower() & "x"
        ' Late-bound because each event namespace has its own unrelated types. It reads the event
        ' member, then sets that member's Id.
        CallByName(CallByName(raiz, evento, CallType.Get), "Id", CallType.Let, id)

        ' Zero is the success code. The tests below expect 1 for a Nothing event and -1 for a
        ' blank batch protocol.
        Assert.Equal(0, gerador.GerarArquivo(tipo, raiz))

        Assert.Equal({codigo & "_" & id.ToUpper() & ".xml"}, Arquivos())
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(pasta, Arquivos()(0)))
        Assert.Equal("eSocial", doc.DocumentElement.LocalName)
        Assert.Equal("http://www.esocial.gov.br/schema/evt/" & evento & "/v02_05_00", doc.DocumentElement.NamespaceURI)
        ' FirstChild is the event element because XmlDocument.Load drops insignificant whitespace
        ' by default.
        Dim filho As XmlElement = CType(doc.DocumentElement.FirstChild, XmlElement)
        Assert.Equal(evento, filho.LocalName)
        ' The Id read back must keep its original case, even though the file name uses it
        ' upper-cased.
        Assert.Equal(id, filho.GetAttribute("Id"))
    End Sub

    ' propriedades: the members followed from the event (an array gets one new item); xml: the path
    ' written, where it differs: a wrapped array adds its item element, "@" marks an attribute.
    <Theory>
    <InlineData(hTipoArquivoXSD.EvtAdmissao, "evtAdmissao", "vinculo.infoContrato.codCargo", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtAfastTemp, "evtAfastTemp", "infoAfastamento.iniAfastamento.infoAtestado.emitente.nmEmit", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtAltCadastral, "evtAltCadastral", "alteracao.dadosTrabalhador.documentos.RIC.nrRic", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtAltCadastral, "evtAltCadastral", "alteracao.dadosTrabalhador.trabEstrangeiro.casadoBr", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtAltContratual, "evtAltContratual", "altContratual.infoContrato.codCargo", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtAqProd, "evtAqProd", "infoAquisProd.ideEstabAdquir.tpAquis.ideProdutor.nrInscProd",
                "infoAquisProd/ideEstabAdquir/tpAquis/ideProdutor/@nrInscProd")>
    <InlineData(hTipoArquivoXSD.EvtAvPrevio, "evtAvPrevio", "infoAvPrevio.detAvPrevio.observacao", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtBasesFGTS, "evtBasesFGTS", "infoFGTS.ideEstabLot.infoTrabFGTS.matricula", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtComProd, "evtComProd", "infoComProd.ideEstabel.tpComerc.ideAdquir.nfs.nrDocto", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtContratAvNP, "evtContratAvNP", "remunAvNP.codLotacao", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtConvInterm, "evtConvInterm", "infoConvInterm.localTrab.localTrabInterm.dscLograd", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtDeslig, "evtDeslig", "infoDeslig.verbasResc.dmDev.infoPerApur.infoSaudeColet.detPlano.nmDep",
                "infoDeslig/verbasResc/dmDev/infoPerApur/ideEstabLot/infoSaudeColet/detOper/detPlano/nmDep")>
    <InlineData(hTipoArquivoXSD.EvtMonit, "evtMonit", "exMedOcup.aso.exame.obsProc", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtPgtos, "evtPgtos", "ideBenef.infoPgto.idePgtoExt.endExt.nmCid", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtReintegr, "evtReintegr", "infoReintegr.nrProcJud", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtRemun, "evtRemun", "ideTrabalhador.infoComplem.sucessaoVinc.cnpjEmpregAnt", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtRemun, "evtRemun", "dmDev.infoPerAnt.idePeriodo.ideEstabLot.remunPerAnt.matricula",
                "dmDev/infoPerAnt/ideADC/idePeriodo/ideEstabLot/remunPerAnt/matricula")>
    <InlineData(hTipoArquivoXSD.EvtRemun, "evtRemun", "dmDev.infoPerApur.remunPerApur.infoSaudeColet.detPlano.nmDep",
                "dmDev/infoPerApur/ideEstabLot/remunPerApur/infoSaudeColet/detOper/detPlano/nmDep")>
    <InlineData(hTipoArquivoXSD.EvtRmnRPPS, "evtRmnRPPS", "dmDev.infoPerApur.ideEstab.remunPerApur.itensRemun.codRubr", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtTSVAltContr, "evtTSVAltContr", "infoTSVAlteracao.infoComplementares.infoEstagiario.natEstagio", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtTSVInicio, "evtTSVInicio", "trabalhador.documentos.CNH.nrRegCnh", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtTSVInicio, "evtTSVInicio", "trabalhador.trabEstrangeiro.filhosBr", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtTSVInicio, "evtTSVInicio", "infoTSVInicio.infoComplementares.infoTrabCedido.cnpjCednt", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtTabCarreira, "evtTabCarreira", "infoCarreira.inclusao.dadosCarreira.dscCarreira", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtTabEstab, "evtTabEstab", "infoEstab.inclusao.dadosEstab.cnaePrep", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtTabHorTur, "evtTabHorTur", "infoHorContratual.inclusao.dadosHorContratual.hrEntr", Nothing)>
    <InlineData(hTipoArquivoXSD.EvtTabLotacao, "evtTabLotacao", "infoLotacao.inclusao.dadosLotacao.tpLotacao", Nothing)>
    Public Sub GerarArquivo_WritesValuesReachedFromTheEventRoot(tipo As hTipoArquivoXSD, evento As String, propriedades As String, xml As String)
        Dim raiz As Object = Activator.CreateInstance(GetType(ClsGeraXML).Assembly.GetType("HGeraXML.ns_" & evento & ".eSocial", True))
        ' Starts from the event element that the root's constructor already created, and gives it
        ' an Id because the file name needs one.
        Dim atual As Object = CallByName(raiz, evento, CallType.Get)
        atual.Id = "ID1"
        Dim nomes As String() = propriedades.Split("."c)
        ' Walks every name except the last, creating whatever is missing on the way. For evtAqProd
        ' the walk passes infoAquisProd, ideEstabAdquir, tpAquis and ideProdutor, then sets
        ' nrInscProd.
        For i As Integer = 0 To nomes.Length - 2
            Dim p As Reflection.PropertyInfo = atual.GetType().GetProperty(nomes(i))
            Dim filho As Object = p.GetValue(atual)
            ' An array is always replaced by a new one-item array, even if one was already there,
            ' so exactly one item is followed and written.
            If p.PropertyType.IsArray Then
                filho = Activator.CreateInstance(p.PropertyType.GetElementType())
                Dim lista As Array = Array.CreateInstance(p.PropertyType.GetElementType(), 1)
                lista.SetValue(filho, 0)
                p.SetValue(atual, lista)
            ElseIf filho Is Nothing Then
                filho = Activator.CreateInstance(p.PropertyType)
                p.SetValue(atual, filho)
            End If
            atual = filho
        Next
        ' Every row sets the same text, so each final member must accept 12345 through the
        ' late-bound assignment.
        CallByName(atual, nomes.Last(), CallType.Let, "12345")

        Assert.Equal(0, gerador.GerarArquivo(tipo, raiz))

        Dim doc As New XmlDocument()
        ' Single fails the test if the call wrote no file or more than one.
        doc.Load(Directory.GetFiles(pasta).Single())
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("e", "http://www.esocial.gov.br/schema/evt/" & evento & "/v02_05_00")
        ' Uses the explicit XML path when one is given, otherwise the property path with dots
        ' turned into slashes. Both are prefixed with the root and event names.
        Dim caminho As IEnumerable(Of String) = ("eSocial/" & evento & "/" & If(xml, propriedades.Replace(".", "/"))).Split("/"c)
        ' Elements get the e prefix for the event namespace. Parts starting with @ stay unprefixed
        ' because an unqualified attribute has no namespace; for example, the evtAqProd row ends
        ' in /e:ideProdutor/@nrInscProd.
        Dim xpath As String = "/" & String.Join("/", caminho.Select(Function(n) If(n.StartsWith("@"), n, "e:" & n)))
        ' The null-conditional operator turns a missing node into Nothing, so a wrong path fails
        ' as an unequal value rather than as a NullReferenceException.
        Assert.Equal("12345", doc.SelectSingleNode(xpath, ns)?.InnerText)
    End Sub

    <Theory>
    <InlineData(hTipoArquivoXSD.EvtAdmissao)>
    <InlineData(hTipoArquivoXSD.EvtTotConting)>
    Public Sub GerarArquivo_NothingEventReturnsOneAndWritesNothing(tipo As hTipoArquivoXSD)
        ' A Nothing event is expected to return 1 and leave the folder empty, for both kinds in
        ' the rows.
        Assert.Equal(1, gerador.GerarArquivo(tipo, Nothing))
        Assert.Empty(Arquivos())
    End Sub

    <Fact>
    Public Sub GerarArquivo_KindWithoutBranchReturnsZeroAndWritesNothing()
        ' EvtCS is expected to return 0 and write nothing, even though the argument is a bare
        ' Object rather than an event root.
        Assert.Equal(0, gerador.GerarArquivo(hTipoArquivoXSD.EvtCS, New Object()))
        Assert.Empty(Arquivos())
    End Sub

    <Fact>
    Public Sub GerarArquivo_EventOfAnotherKindFailsTheCast()
        Dim outro As New ns_evtDeslig.eSocial()
        outro.evtDeslig.Id = "ID1"
        ' GerarArquivo is expected to let the failed cast escape to the caller.
        Assert.Throws(Of InvalidCastException)(Function() gerador.GerarArquivo(hTipoArquivoXSD.EvtAdmissao, outro))
        ' GerarArquivoString with the same input must not throw. It must return text that is
        ' neither empty nor numeric, so the failure comes back as a message rather than as a code.
        Dim texto As String = gerador.GerarArquivoString(hTipoArquivoXSD.EvtAdmissao, outro)
        Assert.False(String.IsNullOrEmpty(texto))
        Assert.False(IsNumeric(texto))
        Assert.Empty(Arquivos())
    End Sub

    ' Each of these kinds has its own Catch; a write that fails must reach the caller, not return 0.
    <Theory>
    <InlineData(hTipoArquivoXSD.EvtTabEstab, "evtTabEstab")>
    <InlineData(hTipoArquivoXSD.EvtTotConting, "evtTotConting")>
    <InlineData(hTipoArquivoXSD.EvtConvInterm, "evtConvInterm")>
    <InlineData(hTipoArquivoXSD.EvtBasesFGTS, "evtBasesFGTS")>
    <InlineData(hTipoArquivoXSD.EvtFGTS, "evtFGTS")>
    <InlineData(hTipoArquivoXSD.EvtToxic, "evtToxic")>
    <InlineData(hTipoArquivoXSD.EvtTreiCap, "evtTreiCap")>
    Public Sub GerarArquivo_MissingFolderThrows(tipo As hTipoArquivoXSD, evento As String)
        Dim raiz As Object = Activator.CreateInstance(GetType(ClsGeraXML).Assembly.GetType("HGeraXML.ns_" & evento & ".eSocial", True))
        CallByName(raiz, evento, CallType.Get).Id = "ID1"
        ' Points the generator at a subfolder that does not exist. The test folder itself is
        ' untouched, so Arquivos can still confirm that nothing was written.
        gerador.CaminhoArquivo = Path.Combine(pasta, "nada")

        Assert.Throws(Of DirectoryNotFoundException)(Function() gerador.GerarArquivo(tipo, raiz))
        Assert.Empty(Arquivos())
    End Sub

    <Fact>
    Public Sub GerarLote_WritesTheBatchEnvelopeWithEachEvent()
        ' Each event root already holds its event element, so only the Id needs setting.
        Dim admissao As New ns_evtAdmissao.eSocial()
        admissao.evtAdmissao.Id = "ID2200"
        Dim empregador As New ns_evtInfoEmpregador.eSocial()
        empregador.evtInfoEmpregador.Id = "ID1000"
        Dim lote As New NS_EnvioLoteEventos.eSocial()
        lote.envioLoteEventos.grupo = 2
        lote.envioLoteEventos.ideEmpregador.tpInsc = 1
        lote.envioLoteEventos.ideEmpregador.nrInsc = "12345678"
        ' Each entry wraps one serialized event. The entry Id repeats the event's Id, and the
        ' XPath checks below look the events up by both.
        lote.envioLoteEventos.eventos.evento = {
            New NS_EnvioLoteEventos.TArquivoEsocial With {.Id = "ID2200", .Any = EventoXml(admissao)},
            New NS_EnvioLoteEventos.TArquivoEsocial With {.Id = "ID1000", .Any = EventoXml(empregador)}}

        ' The protocol lote1 becomes the file name in upper case, LOTE1.xml.
        Assert.Equal(0, gerador.GerarLote(hTipoArquivoXSD.ComEnvioLoteEventos, lote, "lote1"))

        Assert.Equal({"LOTE1.xml"}, Arquivos())
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(pasta, "LOTE1.xml"))
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ' The envelope and each embedded event keep separate namespaces, so each one needs its own
        ' prefix in the queries.
        ns.AddNamespace("l", "http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1")
        ns.AddNamespace("a", "http://www.esocial.gov.br/schema/evt/evtAdmissao/v02_05_00")
        ns.AddNamespace("e", "http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v02_05_00")
        ' grupo is written as an attribute of envioLoteEventos, hence the @ step.
        Assert.Equal("2", doc.SelectSingleNode("/l:eSocial/l:envioLoteEventos/@grupo", ns).Value)
        Assert.Equal("12345678", doc.SelectSingleNode("//l:ideEmpregador/l:nrInsc", ns).InnerText)
        Assert.NotNull(doc.SelectSingleNode("//l:eventos/l:evento[@Id='ID2200']/a:eSocial/a:evtAdmissao[@Id='ID2200']", ns))
        Assert.NotNull(doc.SelectSingleNode("//l:eventos/l:evento[@Id='ID1000']/e:eSocial/e:evtInfoEmpregador[@Id='ID1000']", ns))
    End Sub

    <Fact>
    Public Sub GerarLote_BlankProtocolReturnsMinusOneAndWritesNothing()
        Dim lote As New NS_EnvioLoteEventos.eSocial()
        ' A protocol made only of spaces counts as blank and is expected to return -1 with no file
        ' written.
        Assert.Equal(-1, gerador.GerarLote(hTipoArquivoXSD.ComEnvioLoteEventos, lote, "   "))
        ' GerarArquivo is expected to refuse the batch kind with the same -1.
        Assert.Equal(-1, gerador.GerarArquivo(hTipoArquivoXSD.ComEnvioLoteEventos, lote))
        Assert.Empty(Arquivos())
    End Sub

    <Fact>
    Public Sub GerarLote_WritesTheBatchQueryUnderTheProtocolAsGiven()
        Dim consulta As New NS_ConsultaLoteEventos.eSocialConsultaLoteEventos With {.protocoloEnvio = "1.2.202612.0000001"}

        Assert.Equal(0, gerador.GerarLote(hTipoArquivoXSD.ComConsultaLoteEventos, consulta, "prot1"))

        ' Unlike the send batch, the query file keeps the protocol's case: prot1 gives prot1.xml.
        Assert.Equal({"prot1.xml"}, Arquivos())
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(pasta, "prot1.xml"))
        ' The element is looked up by local name in the query namespace, so the check holds
        ' wherever the element sits in the document.
        Assert.Equal("1.2.202612.0000001", doc.GetElementsByTagName("protocoloEnvio", "http://www.esocial.gov.br/schema/lote/eventos/envio/consulta/retornoProcessamento/v1_0_0")(0).InnerText)
    End Sub

    ' markerHours: age of a HGeraXML*.tmp marker already there, or -1 for none.
    <Theory>
    <InlineData(False, -1, False)>
    <InlineData(True, -1, True)>
    <InlineData(True, 2, False)>
    <InlineData(True, 30, True)>
    Public Sub RemoveArquivosAntigos_CleansOncePerDayWhereALogExists(comLog As Boolean, markerHours As Integer, limpa As Boolean)
        ' Two days back, so the backdated text files count as old. The marker gets its own age
        ' below.
        Dim velho As DateTime = DateTime.Now.AddDays(-2)
        Dim txt As New List(Of String) From {"upload.txt"}
        If comLog Then txt.Add("HGeraXML_log_1.txt")
        For Each nome As String In txt
            File.WriteAllText(Path.Combine(pasta, nome), "x")
            File.SetLastWriteTime(Path.Combine(pasta, nome), velho)
        Next
        If markerHours >= 0 Then
            File.WriteAllText(Path.Combine(pasta, "HGeraXMLmarca.tmp"), "x")
            ' AddHours with the negated age puts the marker 2 or 30 hours in the past.
            File.SetLastWriteTime(Path.Combine(pasta, "HGeraXMLmarca.tmp"), DateTime.Now.AddHours(-markerHours))
        End If
        ' Snapshot for the rows that expect nothing to change.
        Dim antes As String() = Arquivos()

        gerador.RemoveArquivosAntigos(pasta & "\")

        ' The rows expect cleaning when there is a log and either no marker or a 30-hour-old
        ' marker. They expect no cleaning with a 2-hour-old marker or without a log. After
        ' cleaning, the old files and any old marker are gone, and a single new HGeraXML*.tmp
        ' marker with a different name remains.
        If limpa Then
            Dim marcas As String() = Arquivos()
            Assert.Single(marcas)
            Assert.Matches("^HGeraXML.+\.tmp$", marcas(0))
            Assert.NotEqual("HGeraXMLmarca.tmp", marcas(0))
        Else
            Assert.Equal(antes, Arquivos())
        End If
    End Sub

    <Fact>
    Public Sub RemoveArquivosAntigos_MissingFolderThrows()
        ' Unlike the case with no log, a folder that does not exist is expected to throw rather
        ' than be skipped.
        Assert.Throws(Of DirectoryNotFoundException)(Sub() gerador.RemoveArquivosAntigos(Path.Combine(pasta, "nada") & "\"))
    End Sub
End Class
