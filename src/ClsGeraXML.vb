' Serializes eSocial event objects and the batch send and query envelopes to XML files in a
' configured folder, and prunes old text and marker files from a folder. All four public Gerar*
' entry points go through fGerarArquivo, which picks a per-type serializer from the
' hTipoArquivoXSD value. Each serializer casts the untyped object to its namespace's eSocial class
' and writes it with XmlSerializer. CaminhoArquivo must be set before any Gerar* call, because
' every output path is built by plain concatenation onto it. Results come back as codes: 0 when a
' file is written or the type has no serializer, 1 when the object is Nothing, and -1 when a batch
' type has no protocol id.
Imports System
Imports System.IO
Imports HGeraXML.ns_evtAdmissao
Imports HGeraXML.NS_ConsultaLoteEventos
Imports HGeraXML.NS_EnvioLoteEventos
Imports HGeraXML.NS_evtFGTS
Imports System.Xml

''' <summary>
''' With ClassInterfaceType.None, COM generates no class interface for this class, so COM clients
''' reach it only through the IClsGeraXML interface it implements.
''' </summary>
<Runtime.InteropServices.ClassInterface(Runtime.InteropServices.ClassInterfaceType.None)> _
Public Class ClsGeraXML
    Implements IClsGeraXML

#Region "Declarações Privadas"
    ''' <summary>
    ''' Output folder, stored with a trailing backslash by the CaminhoArquivo setter. Every
    ''' serializer below puts it verbatim in front of its file name.
    ''' </summary>
    Private mCaminhoArquivo As String
    Private mgeraLog As Boolean
    ''' <summary>
    ''' Age limit in days used by RemoveArquivosAntigos: .txt files last written longer ago than
    ''' this are deleted.
    ''' </summary>
    Private mdiasLog As Int32
#End Region

#Region "Propriedades"
    ''' <summary>
    ''' Normalizes the folder so callers may pass it with or without a final separator. For example,
    ''' "C:\saida" is stored as "C:\saida\" and "C:\saida\" is kept as is, so the file names built
    ''' later never lack the separator between folder and name.
    ''' </summary>
    Public Property CaminhoArquivo() As String Implements IClsGeraXML.CaminhoArquivo
        Get
            Return Me.mCaminhoArquivo
        End Get
        Set(ByVal Value As String)
            ' Only a backslash counts as a separator here; a value ending in "/" still gets "\"
            ' appended.
            If Right(Value, 1) <> "\" Then Value = Value & "\"
            Me.mCaminhoArquivo = Value
        End Set
    End Property

#End Region

#Region "Métodos Públicos"
    ''' <summary>
    ''' Selects which serializer fGerarArquivo runs. Callers passing plain integers depend on these
    ''' numbers, so changing one changes which event such a caller selects. Values 8, 25 and 30 are
    ''' not defined. The values 100 and 101 are the two batch envelopes, which also need a protocol
    ''' id.
    ''' </summary>
    Public Enum hTipoArquivoXSD
        EvtAdmissao = 0
        EvtAdmPrelim = 1
        EvtAfastTemp = 2
        EvtAltCadastral = 3
        EvtAltContratual = 4
        EvtAqProd = 5
        EvtAvPrevio = 6
        EvtBasesTrab = 7
        EvtCAT = 9
        EvtComProd = 10
        EvtContratAvNP = 11
        EvtContrSindPatr = 12
        EvtCS = 13
        EvtDeslig = 14
        EvtExclusao = 15
        EvtExpRisco = 16
        EvtFechaEvPer = 17
        EvtInfoComplPer = 18
        EvtInfoEmpregador = 19
        EvtInsApo = 20
        EvtIrrf = 21
        EvtIrrfBenef = 22
        EvtMonit = 23
        EvtPgtos = 24
        EvtReabreEvPer = 26
        EvtReintegr = 27
        EvtRemun = 28
        EvtRmnRPPS = 29
        EvtTabAmbiente = 31
        EvtTabCargo = 32
        EvtTabEstab = 33
        EvtTabFuncao = 34
        EvtTabHorTur = 35
        EvtTabLotacao = 36
        EvtTabOperPort = 37
        EvtTabProcesso = 38
        EvtTabRubrica = 39
        EvtTSVAltContr = 40
        EvtTSVInicio = 41
        EvtTSVTermino = 42
        EvtTabCarreira = 43
        EvtBenPrRP = 44
        EvtCdBenPrRP = 45
        EvtTotConting = 46
        EvtConvInterm = 47
        EvtBasesFGTS = 48
        EvtFGTS = 49
        EvtToxic = 50
        EvtTreiCap = 51
        ComEnvioLoteEventos = 100
        ComConsultaLoteEventos = 101
    End Enum

    ''' <summary>
    ''' Batch entry point. It passes the protocol id through; fGerarArquivo requires the id for
    ''' ComEnvioLoteEventos and ComConsultaLoteEventos, and the id then becomes the output file
    ''' name.
    ''' </summary>
    Public Function GerarLote(ByVal pTipoEvento As hTipoArquivoXSD, ByVal pEvento As Object, ByVal pProtocoloID As String) As Int32 Implements IClsGeraXML.GerarLote
        Return fGerarArquivo(pTipoEvento, pEvento, pProtocoloID)
    End Function

    ''' <summary>
    ''' Passes an empty protocol id, so calling it with either batch type returns -1 and writes
    ''' nothing; those types need GerarLote.
    ''' </summary>
    Public Function GerarArquivo(ByVal pTipoEvento As hTipoArquivoXSD, ByVal pEvento As Object) As Int32 Implements IClsGeraXML.GerarArquivo
        Return fGerarArquivo(pTipoEvento, pEvento, "")
    End Function

    ''' <summary>
    ''' Same dispatch as GerarLote, but the Int32 result is returned as text ("0", "1" or "-1"). Any
    ''' exception is caught and its stack trace is returned as the string instead of being raised,
    ''' so the caller has to tell a result code from a trace by its content.
    ''' </summary>
    Public Function GerarLoteString(ByVal pTipoEvento As hTipoArquivoXSD, ByVal pEvento As Object, ByVal pProtocoloID As String) As String Implements IClsGeraXML.GerarLoteString
        Try
            Return fGerarArquivo(pTipoEvento, pEvento, pProtocoloID)
        Catch ex As Exception
            Return ex.StackTrace
        End Try

    End Function

    ''' <summary>
    ''' String form of GerarArquivo: codes come back as text and exceptions as their stack trace.
    ''' Because the protocol id is empty, batch types yield "-1" here.
    ''' </summary>
    Public Function GerarArquivoString(ByVal pTipoEvento As hTipoArquivoXSD, ByVal pEvento As Object) As String Implements IClsGeraXML.GerarArquivoString
        Try
            Return fGerarArquivo(pTipoEvento, pEvento, "")
        Catch ex As Exception
            Return ex.StackTrace
        End Try
    End Function

#End Region

#Region "Métodos Privados"
    ''' <summary>
    ''' Dispatcher shared by the four public methods. It returns -1 when a batch type lacks a
    ''' protocol id, otherwise whatever the matching serializer returns. Exceptions from casting,
    ''' building the path or writing reach the caller.
    ''' </summary>
    Private Function fGerarArquivo(ByVal pTipoEvento As hTipoArquivoXSD, ByVal pEvento As Object, ByVal pProtocoloID As String) As Int32
        Try
            ' Guard for the batch envelopes only: a protocol id of "" or only spaces, such as "
            ' ", gives -1 before any cast or file access. AndAlso evaluates Trim only for these
            ' two types, so event types ignore pProtocoloID, even when it is Nothing. For the two
            ' batch types the id must not be Nothing, or Trim throws.
            If (pTipoEvento = hTipoArquivoXSD.ComConsultaLoteEventos Or pTipoEvento = hTipoArquivoXSD.ComEnvioLoteEventos) AndAlso pProtocoloID.Trim() = "" Then Return -1
            ' Enum members without a Case here (EvtBasesTrab, EvtCS, EvtInsApo, EvtIrrf and
            ' EvtIrrfBenef) leave the Select and get 0 with no file written, the same code a
            ' successful write returns.
            Select Case pTipoEvento
                ' Each serializer takes pEvento as Object and converts it to one specific eSocial
                ' class. The enum value and the object's runtime type must match, or the
                ' conversion throws InvalidCastException.
                Case hTipoArquivoXSD.EvtAdmissao
                    Return f001EvtAdmissao(pEvento)
                Case hTipoArquivoXSD.EvtAdmPrelim
                    Return f002EvtAdmPrelim(pEvento)
                Case hTipoArquivoXSD.EvtAfastTemp
                    Return f003EvtAfastTemp(pEvento)
                Case hTipoArquivoXSD.EvtAltCadastral
                    Return f004EvtAltCadastral(pEvento)
                Case hTipoArquivoXSD.EvtAltContratual
                    Return f005EvtAltContratual(pEvento)
                Case hTipoArquivoXSD.EvtAqProd
                    Return f006EvtAqProd(pEvento)
                Case hTipoArquivoXSD.EvtAvPrevio
                    Return f007EvtAvPrevio(pEvento)
                Case hTipoArquivoXSD.EvtCAT
                    Return f010EvtCAT(pEvento)
                Case hTipoArquivoXSD.EvtComProd
                    Return f011EvtComProd(pEvento)
                Case hTipoArquivoXSD.EvtContratAvNP
                    Return f012EvtContratAvNP(pEvento)
                Case hTipoArquivoXSD.EvtContrSindPatr
                    Return f013EvtContrSindPatr(pEvento)
                Case hTipoArquivoXSD.EvtDeslig
                    Return f015EvtDeslig(pEvento)
                Case hTipoArquivoXSD.EvtExclusao
                    Return f016EvtExclusao(pEvento)
                Case hTipoArquivoXSD.EvtExpRisco
                    Return f017EvtExpRisco(pEvento)
                Case hTipoArquivoXSD.EvtFechaEvPer
                    Return f018EvtFechaEvPer(pEvento)
                Case hTipoArquivoXSD.EvtInfoComplPer
                    Return f019EvtInfoComplPer(pEvento)
                Case hTipoArquivoXSD.EvtInfoEmpregador
                    Return f020EvtInfoEmpregador(pEvento)
                Case hTipoArquivoXSD.EvtMonit
                    Return f024EvtMonit(pEvento)
                Case hTipoArquivoXSD.EvtPgtos
                    Return f025EvtPgtos(pEvento)
                Case hTipoArquivoXSD.EvtReabreEvPer
                    Return f027EvtReabreEvPer(pEvento)
                Case hTipoArquivoXSD.EvtReintegr
                    Return f028EvtReintegr(pEvento)
                Case hTipoArquivoXSD.EvtRemun
                    Return f029EvtRemun(pEvento)
                Case hTipoArquivoXSD.EvtRmnRPPS
                    Return f030EvtRmnRPPS(pEvento)
                Case hTipoArquivoXSD.EvtTabAmbiente
                    Return f032EvtTabAmbiente(pEvento)
                Case hTipoArquivoXSD.EvtTabCargo
                    Return f033EvtTabCargo(pEvento)
                Case hTipoArquivoXSD.EvtTabEstab
                    Return f034EvtTabEstab(pEvento)
                Case hTipoArquivoXSD.EvtTabFuncao
                    Return f035EvtTabFuncao(pEvento)
                Case hTipoArquivoXSD.EvtTabHorTur
                    Return f036EvtTabHorTur(pEvento)
                Case hTipoArquivoXSD.EvtTabLotacao
                    Return f037EvtTabLotacao(pEvento)
                Case hTipoArquivoXSD.EvtTabOperPort
                    Return f038EvtTabOperPort(pEvento)
                Case hTipoArquivoXSD.EvtTabProcesso
                    Return f039EvtTabProcesso(pEvento)
                Case hTipoArquivoXSD.EvtTabRubrica
                    Return f040EvtTabRubrica(pEvento)
                Case hTipoArquivoXSD.EvtTSVAltContr
                    Return f041EvtTSVAltContr(pEvento)
                Case hTipoArquivoXSD.EvtTSVInicio
                    Return f042EvtTSVInicio(pEvento)
                Case hTipoArquivoXSD.EvtTSVTermino
                    Return f043EvtTSVTermino(pEvento)
                Case hTipoArquivoXSD.EvtTabCarreira
                    Return f044EvtTabCarreira(pEvento)
                Case hTipoArquivoXSD.EvtBenPrRP
                    Return f045EvtBenPrRP(pEvento)
                Case hTipoArquivoXSD.EvtCdBenPrRP
                    Return f046EvtCdBenPrRP(pEvento)
                Case hTipoArquivoXSD.EvtTotConting
                    Return f047EvtTotConting(pEvento)
                Case hTipoArquivoXSD.EvtConvInterm
                    Return f048EvtConvInterm(pEvento)
                Case hTipoArquivoXSD.EvtBasesFGTS
                    Return f049EvtBasesFGTS(pEvento)
                Case hTipoArquivoXSD.EvtFGTS
                    Return f050EvtFGTS(pEvento)
                Case hTipoArquivoXSD.EvtToxic
                    Return f051EvtToxic(pEvento)
                Case hTipoArquivoXSD.EvtTreiCap
                    Return f052EvtTreiCap(pEvento)
                ' Only the two batch types receive the protocol id, which takes the place of the
                ' event code and Id in the file name.
                Case hTipoArquivoXSD.ComEnvioLoteEventos
                    Return fEnvioLoteEventos(pEvento, pProtocoloID)
                Case hTipoArquivoXSD.ComConsultaLoteEventos
                    Return fConsultaLoteEventos(pEvento, pProtocoloID)
            End Select
        Catch ex As Exception
            Throw ex
        End Try
        ' Reached only when no Case matched the type.
        Return 0
    End Function


    ''' <summary>
    ''' Housekeeping for a log folder, run at most once a day; a HGeraXML*.tmp marker file records
    ''' the last run. SPathFile is joined directly to the marker name, so it must end with a
    ''' separator, unlike CaminhoArquivo, which its setter normalizes. Any I/O error is rethrown to
    ''' the caller.
    ''' </summary>
    Public Sub RemoveArquivosAntigos(ByVal SPathFile As String)
        Try
            Dim di As DirectoryInfo = New DirectoryInfo(SPathFile)

            ' Nothing is pruned unless the folder already holds at least one HGeraXML*log*.txt
            ' file. A folder without such logs is left untouched and gets no marker.
            Dim arrFIEstat() As FileInfo = di.GetFiles("HGeraXML*log*.txt")
            If arrFIEstat.Length = 0 Then
                Exit Sub
            End If

            arrFIEstat = di.GetFiles("HGeraXML*.tmp")
            For Each ifa As FileInfo In arrFIEstat
                ' A marker written within the last 24 hours ends the run. For example, a marker
                ' written 23 hours ago makes the method exit, and one written 25 hours ago lets it
                ' continue. LastWriteTime and Now are both local time.
                If ifa.LastWriteTime >= DateAndTime.Now.AddDays(-1) Then
                    Exit Sub 'só vai limpar uma vez por dia
                End If
            Next

            'Vamos deletar todos os arquivos anteriores a 'X' dias, para não entupir as coisas por lá
            arrFIEstat = di.GetFiles("*.txt", SearchOption.TopDirectoryOnly)
            ' Deletes every top-level .txt file whose last write is older than mdiasLog days, not
            ' only the HGeraXML logs. With mdiasLog = 7, a file last written 8 days ago is deleted
            ' and one written 6 days ago stays. With 0, the cutoff is the current moment, so
            ' practically every .txt file is deleted.
            For Each ifa As FileInfo In arrFIEstat
                If ifa.LastWriteTime < DateAndTime.Now.AddDays(-1 * mdiasLog) Then
                    File.Delete(ifa.FullName) 'só vai limpar uploads e logs antigos
                End If
            Next

            ' All existing markers are removed before the new one is written, so normally one
            ' marker remains and the daily check above compares against the latest run.
            arrFIEstat = di.GetFiles("HGeraXML*.tmp")
            For Each ifa As FileInfo In arrFIEstat
                File.Delete(ifa.FullName)
            Next

            ' The new marker's name comes from the current time's default string with "/" and ":"
            ' stripped, since Windows file names cannot contain those characters. Its content is
            ' the time as text, and its LastWriteTime is what the next call checks.
            File.WriteAllText(SPathFile & "HGeraXML" & DateAndTime.Now.ToString().Replace("/", "").Replace(":", "") & ".tmp", DateAndTime.Now() & "")
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Métodos de Serialização Objeto para XML"

    ''' <summary>
    ''' Writes the S2200 event for EvtAdmissao, using the pattern every fNNN method below shares. It
    ''' converts pEvento to the namespace's eSocial root and returns 1 if that is Nothing. Otherwise
    ''' it serializes the root with an XmlSerializer built from its runtime type into CaminhoArquivo
    ''' &amp; code &amp; "_" &amp; upper-cased Id &amp; ".xml" and returns 0. For example, folder
    ''' "C:\saida\" and Id "id01" give "C:\saida\S2200_ID01.xml".
    ''' </summary>
    Private Function f001EvtAdmissao(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2200"
        Dim eXml As ns_evtAdmissao.eSocial
        ' Relies on implicit conversion from Object; an object of another type throws here, before
        ' the Nothing test is reached.
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            ' The Id is read from the evtAdmissao child. If that child or its Id is Nothing, the
            ' access throws NullReferenceException before any file is created. StreamWriter opens
            ' without append, so an existing file with the same name is overwritten.
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtAdmissao.Id.ToUpper & ".xml")
                ' Using disposes the writer even when Serialize throws, but a partly written file
                ' can remain on disk in that case.
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2190 file for EvtAdmPrelim, named from evtAdmPrelim.Id; returns 1 for Nothing and 0 after
    ''' writing.
    ''' </summary>
    Private Function f002EvtAdmPrelim(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2190"
        Dim eXml As ns_evtAdmPrelim.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtAdmPrelim.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If

    End Function

    ''' <summary>
    ''' S2230 file for EvtAfastTemp, named from evtAfastTemp.Id, with the same return codes.
    ''' </summary>
    Private Function f003EvtAfastTemp(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2230"
        Dim eXml As ns_evtAfastTemp.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtAfastTemp.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If

    End Function

    ''' <summary>
    ''' S2205 file for EvtAltCadastral. The name uses only the code and the upper-cased Id, so Ids
    ''' that differ only in case, such as "a1" and "A1", map to one file and the later write
    ''' replaces the earlier.
    ''' </summary>
    Private Function f004EvtAltCadastral(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2205"
        Dim eXml As ns_evtAltCadastral.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtAltCadastral.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If

    End Function

    ''' <summary>
    ''' S2206 file for EvtAltContratual, named from evtAltContratual.Id.
    ''' </summary>
    Private Function f005EvtAltContratual(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2206"
        Dim eXml As ns_evtAltContratual.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtAltContratual.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1250 file for EvtAqProd, named from evtAqProd.Id.
    ''' </summary>
    Private Function f006EvtAqProd(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1250"
        Dim eXml As ns_evtAqProd.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtAqProd.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2250 file for EvtAvPrevio, named from evtAvPrevio.Id.
    ''' </summary>
    Private Function f007EvtAvPrevio(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2250"
        Dim eXml As ns_evtAvPrevio.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtAvPrevio.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2210 file for EvtCAT, whose enum value is 9. The numeric prefixes of these method names do
    ''' not follow the enum values, so the Select in fGerarArquivo is the only link between them.
    ''' </summary>
    Private Function f010EvtCAT(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2210"
        Dim eXml As ns_evtCAT.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtCAT.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1260 file for EvtComProd, named from evtComProd.Id.
    ''' </summary>
    Private Function f011EvtComProd(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1260"
        Dim eXml As ns_evtComProd.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtComProd.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1270 file for EvtContratAvNP, named from evtContratAvNP.Id.
    ''' </summary>
    Private Function f012EvtContratAvNP(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1270"
        Dim eXml As ns_evtContratAvNP.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtContratAvNP.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1300 file for EvtContrSindPatr, named from evtContrSindPatr.Id.
    ''' </summary>
    Private Function f013EvtContrSindPatr(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1300"
        Dim eXml As ns_evtContrSindPatr.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtContrSindPatr.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2299 file for EvtDeslig, named from evtDeslig.Id.
    ''' </summary>
    Private Function f015EvtDeslig(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2299"
        Dim eXml As ns_evtDeslig.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtDeslig.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S3000 file for EvtExclusao, named from evtExclusao.Id.
    ''' </summary>
    Private Function f016EvtExclusao(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S3000"
        Dim eXml As ns_evtExclusao.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtExclusao.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2240 file for EvtExpRisco, named from evtExpRisco.Id.
    ''' </summary>
    Private Function f017EvtExpRisco(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2240"
        Dim eXml As ns_evtExpRisco.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtExpRisco.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1299 file for EvtFechaEvPer, named from evtFechaEvPer.Id.
    ''' </summary>
    Private Function f018EvtFechaEvPer(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1299"
        Dim eXml As ns_evtFechaEvPer.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtFechaEvPer.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1280 file for EvtInfoComplPer, named from evtInfoComplPer.Id.
    ''' </summary>
    Private Function f019EvtInfoComplPer(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1280"
        Dim eXml As ns_evtInfoComplPer.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtInfoComplPer.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If

    End Function

    ''' <summary>
    ''' S1000 file for EvtInfoEmpregador, named from evtInfoEmpregador.Id.
    ''' </summary>
    Private Function f020EvtInfoEmpregador(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1000"
        Dim eXml As ns_evtInfoEmpregador.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtInfoEmpregador.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2220 file for EvtMonit, named from evtMonit.Id.
    ''' </summary>
    Private Function f024EvtMonit(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2220"
        Dim eXml As ns_evtMonit.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtMonit.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1210 file for EvtPgtos, named from evtPgtos.Id.
    ''' </summary>
    Private Function f025EvtPgtos(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1210"
        Dim eXml As ns_evtPgtos.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtPgtos.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1298 file for EvtReabreEvPer, named from evtReabreEvPer.Id.
    ''' </summary>
    Private Function f027EvtReabreEvPer(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1298"
        Dim eXml As ns_evtReabreEvPer.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtReabreEvPer.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function


    ''' <summary>
    ''' S2298 file for EvtReintegr, named from evtReintegr.Id.
    ''' </summary>
    Private Function f028EvtReintegr(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2298"
        Dim eXml As ns_evtReintegr.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtReintegr.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1200 file for EvtRemun, named from evtRemun.Id.
    ''' </summary>
    Private Function f029EvtRemun(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1200"
        Dim eXml As ns_evtRemun.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtRemun.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1202 file for EvtRmnRPPS, named from evtRmnRPPS.Id.
    ''' </summary>
    Private Function f030EvtRmnRPPS(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1202"
        Dim eXml As ns_evtRmnRPPS.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtRmnRPPS.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1060 file for EvtTabAmbiente, named from evtTabAmbiente.Id.
    ''' </summary>
    Private Function f032EvtTabAmbiente(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1060"
        Dim eXml As ns_evtTabAmbiente.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabAmbiente.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1030 file for EvtTabCargo. The work sits inside Try, and Return 0 comes after End Try. The
    ''' Nothing case still returns 1 from inside the Try and exceptions are rethrown, so callers get
    ''' the same results as from the simpler form.
    ''' </summary>
    Private Function f033EvtTabCargo(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1030"
        Dim eXml As ns_evtTabCargo.eSocial
        Try
            eXml = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabCargo.Id.ToUpper & ".xml")
                    x.Serialize(sw, eXml)
                End Using
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' S1005 file for EvtTabEstab, with the same Try layout as f033EvtTabCargo and the same return
    ''' codes.
    ''' </summary>
    Private Function f034EvtTabEstab(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1005"
        Dim eXml As ns_evtTabEstab.eSocial
        Try
            eXml = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabEstab.Id.ToUpper & ".xml")
                    x.Serialize(sw, eXml)
                End Using
            End If
        Catch ex As Exception
            Throw ex
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' S1040 file for EvtTabFuncao, named from evtTabFuncao.Id.
    ''' </summary>
    Private Function f035EvtTabFuncao(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1040"
        Dim eXml As ns_evtTabFuncao.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabFuncao.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1050 file for EvtTabHorTur, named from evtTabHorTur.Id.
    ''' </summary>
    Private Function f036EvtTabHorTur(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1050"
        Dim eXml As ns_evtTabHorTur.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabHorTur.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1020 file for EvtTabLotacao, named from evtTabLotacao.Id.
    ''' </summary>
    Private Function f037EvtTabLotacao(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1020"
        Dim eXml As ns_evtTabLotacao.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabLotacao.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1080 file for EvtTabOperPort, named from evtTabOperPort.Id.
    ''' </summary>
    Private Function f038EvtTabOperPort(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1080"
        Dim eXml As ns_evtTabOperPort.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabOperPort.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1070 file for EvtTabProcesso, named from evtTabProcesso.Id.
    ''' </summary>
    Private Function f039EvtTabProcesso(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1070"
        Dim eXml As ns_evtTabProcesso.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabProcesso.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1010 file for EvtTabRubrica, named from evtTabRubrica.Id.
    ''' </summary>
    Private Function f040EvtTabRubrica(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1010"
        Dim eXml As ns_evtTabRubrica.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabRubrica.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2306 file for EvtTSVAltContr, named from evtTSVAltContr.Id.
    ''' </summary>
    Private Function f041EvtTSVAltContr(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2306"
        Dim eXml As ns_evtTSVAltContr.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTSVAltContr.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2300 file for EvtTSVInicio, named from evtTSVInicio.Id.
    ''' </summary>
    Private Function f042EvtTSVInicio(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2300"
        Dim eXml As ns_evtTSVInicio.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTSVInicio.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2399 file for EvtTSVTermino, named from evtTSVTermino.Id.
    ''' </summary>
    Private Function f043EvtTSVTermino(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2399"
        Dim eXml As ns_evtTSVTermino.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTSVTermino.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1035 file for EvtTabCarreira, named from evtTabCarreira.Id.
    ''' </summary>
    Private Function f044EvtTabCarreira(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1035"
        Dim eXml As ns_evtTabCarreira.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTabCarreira.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1207 file for EvtBenPrRP, named from evtBenPrRP.Id.
    ''' </summary>
    Private Function f045EvtBenPrRP(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S1207"
        Dim eXml As ns_evtBenPrRP.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtBenPrRP.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S2400 file for EvtCdBenPrRP, named from evtCdBenPrRP.Id.
    ''' </summary>
    Private Function f046EvtCdBenPrRP(ByVal pEvento As Object) As Int32
        Dim nomeEvento As String = "S2400"
        Dim eXml As ns_evtCdBenPrRP.eSocial
        eXml = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtCdBenPrRP.Id.ToUpper & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' S1295 file for EvtTotConting. The declarations sit inside Try and Return 0 follows the If
    ''' block, which yields the same codes as the other serializers.
    ''' </summary>
    Private Function f047EvtTotConting(ByVal pEvento As Object) As Int32
        Try
            Dim eXml As ns_evtTotConting.eSocial
            Dim nomeEvento As String = "S1295"
            eXml = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTotConting.Id.ToUpper & ".xml")
                    x.Serialize(sw, eXml)
                End Using
            End If
            Return 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' S2260 file for EvtConvInterm; both branches return from inside the Try, and errors are
    ''' rethrown.
    ''' </summary>
    Private Function f048EvtConvInterm(ByVal pEvento As Object) As Int32
        Try
            Dim eXml As ns_evtConvInterm.eSocial
            Dim nomeEvento As String = "S2260"
            eXml = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtConvInterm.Id.ToUpper & ".xml")
                    x.Serialize(sw, eXml)
                End Using
                Return 0
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' S5013 file for EvtBasesFGTS, named from evtBasesFGTS.Id.
    ''' </summary>
    Private Function f049EvtBasesFGTS(ByVal pEvento As Object) As Int32
        Try
            Dim eXml As ns_evtBasesFGTS.eSocial
            Dim nomeEvento As String = "S5013"
            eXml = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtBasesFGTS.Id.ToUpper & ".xml")
                    x.Serialize(sw, eXml)
                End Using
                Return 0
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' S5003 file for EvtFGTS, named from evtFGTS.Id.
    ''' </summary>
    Private Function f050EvtFGTS(ByVal pEvento As Object) As Int32
        Try
            Dim eXml As ns_evtFGTS.eSocial
            Dim nomeEvento As String = "S5003"
            eXml = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtFGTS.Id.ToUpper & ".xml")
                    x.Serialize(sw, eXml)
                End Using
                Return 0
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' S2221 file for EvtToxic, named from evtToxic.Id.
    ''' </summary>
    Private Function f051EvtToxic(ByVal pEvento As Object) As Int32
        Try
            Dim eXml As ns_evtToxic.eSocial
            Dim nomeEvento As String = "S2221"
            eXml = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtToxic.Id.ToUpper & ".xml")
                    x.Serialize(sw, eXml)
                End Using
                Return 0
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' S2245 file for EvtTreiCap, named from evtTreiCap.Id.
    ''' </summary>
    Private Function f052EvtTreiCap(ByVal pEvento As Object) As Int32
        Try
            Dim eXml As ns_evtTreiCap.eSocial
            Dim nomeEvento As String = "S2245"
            eXml = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & nomeEvento.ToUpper & "_" & eXml.evtTreiCap.Id.ToUpper & ".xml")
                    x.Serialize(sw, eXml)
                End Using
                Return 0
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Writes the batch send envelope to CaminhoArquivo &amp; upper-cased protocol id &amp; ".xml";
    ''' for example, protocol "lote7" gives "LOTE7.xml". It returns 1 for Nothing and 0 otherwise.
    ''' Unlike the event serializers, a failure here is rethrown as a new plain Exception whose
    ''' message carries the caught message and stack trace, so the caught exception's type is lost.
    ''' </summary>
    Private Function fEnvioLoteEventos(ByVal pEvento As Object, ByVal pProtocoloID As String) As Int32
        Dim xml As String
        Try
            Dim eXml As NS_EnvioLoteEventos.eSocial = pEvento
            If eXml Is Nothing Then
                Return 1
            Else
                Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & pProtocoloID.ToUpper() & ".xml")
                    x.Serialize(sw, eXml)
                End Using
                xml = File.ReadAllText(Me.mCaminhoArquivo & pProtocoloID & ".xml")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message & " - Trace: " & ex.StackTrace)
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Writes the batch query envelope, whose root class is eSocialConsultaLoteEventos, to
    ''' CaminhoArquivo &amp; protocol id &amp; ".xml", keeping the id's letter case. Errors reach
    ''' the caller unchanged.
    ''' </summary>
    Private Function fConsultaLoteEventos(ByVal pEvento As Object, ByVal pProtocoloID As String) As Int32
        Dim eXml As NS_ConsultaLoteEventos.eSocialConsultaLoteEventos = pEvento
        If eXml Is Nothing Then
            Return 1
        Else
            Dim x As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(eXml.GetType)
            ' Uses the same name scheme as fEnvioLoteEventos apart from case. On a
            ' case-insensitive file system, a query and a send with the same protocol id therefore
            ' write the same file, and the later call replaces the earlier one.
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & pProtocoloID & ".xml")
                x.Serialize(sw, eXml)
            End Using
            Return 0
        End If
    End Function
#End Region

End Class
