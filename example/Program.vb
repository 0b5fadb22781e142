Imports System.IO
Imports System.Xml
Imports HGeraXML

' A payroll program's part: write one S-1000 event, then send it in a batch envelope.
Module Program
    Sub Main(args As String())
        ' args(0) must be supplied or the indexer throws. GetFullPath resolves a relative folder
        ' against the current directory, and CreateDirectory does nothing when the folder already
        ' exists.
        Dim pasta As String = Path.GetFullPath(args(0))
        Directory.CreateDirectory(pasta)
        Dim gerador As New ClsGeraXML()
        gerador.CaminhoArquivo = pasta

        Dim evento As New ns_evtInfoEmpregador.eSocial()
        ' This Id is used twice below: in the file name loaded back, and as the Id attribute of
        ' the batch entry.
        evento.evtInfoEmpregador.Id = "ID1123456780000002026121511495200001"
        Console.WriteLine("GerarArquivo: " & gerador.GerarArquivo(ClsGeraXML.hTipoArquivoXSD.EvtInfoEmpregador, evento))

        Dim xml As New XmlDocument()
        ' The event must already exist under this exact name, S1000_ plus the upper-cased Id plus
        ' .xml, or Load throws.
        xml.Load(Path.Combine(pasta, "S1000_" & evento.evtInfoEmpregador.Id.ToUpper() & ".xml"))
        Dim lote As New NS_EnvioLoteEventos.eSocial()
        lote.envioLoteEventos.grupo = 1
        lote.envioLoteEventos.ideEmpregador.tpInsc = 1
        lote.envioLoteEventos.ideEmpregador.nrInsc = "12345678"
        lote.envioLoteEventos.ideTransmissor.tpInsc = 1
        lote.envioLoteEventos.ideTransmissor.nrInsc = "12345678000199"
        Dim arquivo As New NS_EnvioLoteEventos.TArquivoEsocial()
        arquivo.Id = evento.evtInfoEmpregador.Id
        ' The loaded root element is embedded as-is inside the evento element through the
        ' XmlAnyElement property.
        arquivo.Any = xml.DocumentElement
        lote.envioLoteEventos.eventos.evento = {arquivo}
        Console.WriteLine("GerarLote: " & gerador.GerarLote(ClsGeraXML.hTipoArquivoXSD.ComEnvioLoteEventos, lote, "PROTOCOLO1"))

        For Each nome As String In Directory.GetFiles(pasta)
            Console.WriteLine(nome)
        Next
    End Sub
End Module
