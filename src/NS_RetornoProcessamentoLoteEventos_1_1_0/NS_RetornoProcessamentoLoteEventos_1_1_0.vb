Option Strict Off
Option Explicit On

Namespace NS_RetornoProcessamentoLoteEventos_1_1_0
	
	''' <summary>
	''' Root element eSocial of this namespace, wrapping one retornoProcessamentoLoteEventos child.
	''' Deserialize a reply into this type to reach the status, the reception data and the per-event
	''' returns.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0", IsNullable:=false),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocial
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.IeSocial
		
		Private retornoProcessamentoLoteEventosField As eSocialRetornoProcessamentoLoteEventos
		
		Public Sub New()
			MyBase.New
			' Pre-created so the body is never Nothing, either after construction or after reading
			' XML that lacks it.
			Me.retornoProcessamentoLoteEventosField = New eSocialRetornoProcessamentoLoteEventos
		End Sub
		
		Public Property retornoProcessamentoLoteEventos() As eSocialRetornoProcessamentoLoteEventos Implements IeSocial.retornoProcessamentoLoteEventos
			Get
				Return Me.retornoProcessamentoLoteEventosField
			End Get
			Set
				Me.retornoProcessamentoLoteEventosField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Reply body grouping identification, status, reception and processing data, and the per-event
	''' list.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocialRetornoProcessamentoLoteEventos
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.IeSocialRetornoProcessamentoLoteEventos
		
		Private ideEmpregadorField As TIdeEmpregador
		
		Private ideTransmissorField As TIdeTransmissor
		
		Private statusField As TStatus
		
		Private dadosRecepcaoLoteField As TDadosRecepcao
		
		Private dadosProcessamentoLoteField As TDadosProcessamento
		
		Private retornoEventosField As eSocialRetornoProcessamentoLoteEventosRetornoEventos
		
		''' <summary>
		''' All six children are created here, and XmlSerializer replaces each one only when its
		''' element is present. For example, a reply without dadosProcessamentoLote still yields a
		''' TDadosProcessamento whose versaoAplicativoProcessamentoLote is Nothing, and
		''' retornoEventos.evento stays Nothing when no events came back.
		''' </summary>
		Public Sub New()
			MyBase.New
			Me.ideEmpregadorField = New TIdeEmpregador
			Me.ideTransmissorField = New TIdeTransmissor
			Me.statusField = New TStatus
			Me.dadosRecepcaoLoteField = New TDadosRecepcao
			Me.dadosProcessamentoLoteField = New TDadosProcessamento
			Me.retornoEventosField = New eSocialRetornoProcessamentoLoteEventosRetornoEventos
		End Sub
		
		''' <summary>
		''' Element names come from these property names, so renaming a property changes the XML it
		''' reads and writes.
		''' </summary>
		Public Property ideEmpregador() As TIdeEmpregador Implements IeSocialRetornoProcessamentoLoteEventos.ideEmpregador
			Get
				Return Me.ideEmpregadorField
			End Get
			Set
				Me.ideEmpregadorField = value
			End Set
		End Property
		
		''' <summary>
		''' Transmitter identification: same shape as ideEmpregador but a separate type.
		''' </summary>
		Public Property ideTransmissor() As TIdeTransmissor Implements IeSocialRetornoProcessamentoLoteEventos.ideTransmissor
			Get
				Return Me.ideTransmissorField
			End Get
			Set
				Me.ideTransmissorField = value
			End Set
		End Property
		
		''' <summary>
		''' Holds the response code, the description and any reported occurrences. See TStatus for
		''' which members are optional.
		''' </summary>
		Public Property status() As TStatus Implements IeSocialRetornoProcessamentoLoteEventos.status
			Get
				Return Me.statusField
			End Get
			Set
				Me.statusField = value
			End Set
		End Property
		
		''' <summary>
		''' Typed as this namespace's TDadosRecepcao, not the one in NS_RetornoEvento_1_1_0, whose
		''' members are named differently.
		''' </summary>
		Public Property dadosRecepcaoLote() As TDadosRecepcao Implements IeSocialRetornoProcessamentoLoteEventos.dadosRecepcaoLote
			Get
				Return Me.dadosRecepcaoLoteField
			End Get
			Set
				Me.dadosRecepcaoLoteField = value
			End Set
		End Property
		
		''' <summary>
		''' Never Nothing after construction or reading. Check versaoAplicativoProcessamentoLote for
		''' Nothing to tell whether the reply carried this block.
		''' </summary>
		Public Property dadosProcessamentoLote() As TDadosProcessamento Implements IeSocialRetornoProcessamentoLoteEventos.dadosProcessamentoLote
			Get
				Return Me.dadosProcessamentoLoteField
			End Get
			Set
				Me.dadosProcessamentoLoteField = value
			End Set
		End Property
		
		''' <summary>
		''' Wrapper whose evento items each carry one raw XML element, left for the caller to parse.
		''' </summary>
		Public Property retornoEventos() As eSocialRetornoProcessamentoLoteEventosRetornoEventos Implements IeSocialRetornoProcessamentoLoteEventos.retornoEventos
			Get
				Return Me.retornoEventosField
			End Get
			Set
				Me.retornoEventosField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' No XmlRoot, so it only appears as the retornoEventos child.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocialRetornoProcessamentoLoteEventosRetornoEventos
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.IeSocialRetornoProcessamentoLoteEventosRetornoEventos
		
		Private eventoField() As TArquivoEsocial
		
		''' <summary>
		''' Each array item is a separate evento element directly under retornoEventos, with no
		''' extra wrapper element.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("evento")>  _
		Public Property evento() As TArquivoEsocial() Implements IeSocialRetornoProcessamentoLoteEventosRetornoEventos.evento
			Get
				Return Me.eventoField
			End Get
			Set
				Me.eventoField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Per-event entry of the reply: an Id attribute and one embedded element.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TArquivoEsocial
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.ITArquivoEsocial
		
		Private AnyField As System.Xml.XmlElement
		
		Private idField As String
		
		''' <summary>
		''' Captures the event's reply element unparsed, keeping its own name and namespace. Parse
		''' it separately to read its fields.
		''' </summary>
		<System.Xml.Serialization.XmlAnyElementAttribute()>  _
		Public Property Any() As System.Xml.XmlElement Implements ITArquivoEsocial.Any
			Get
				Return Me.AnyField
			End Get
			Set
				Me.AnyField = value
			End Set
		End Property
		
		''' <summary>
		''' Read from the evento element's Id attribute; Nothing when the attribute is absent.
		''' </summary>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property Id() As String Implements ITArquivoEsocial.Id
			Get
				Return Me.idField
			End Get
			Set
				Me.idField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Processing data of the batch: a single string, Nothing when the reply lacks it.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TDadosProcessamento
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.ITDadosProcessamento
		
		Private versaoAplicativoProcessamentoLoteField As String
		
		Public Property versaoAplicativoProcessamentoLote() As String Implements ITDadosProcessamento.versaoAplicativoProcessamentoLote
			Get
				Return Me.versaoAplicativoProcessamentoLoteField
			End Get
			Set
				Me.versaoAplicativoProcessamentoLoteField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Reception data as named in this namespace. Unlike NS_RetornoEvento_1_1_0.TDadosRecepcao it
	''' has no tpAmb and uses versaoAplicativoRecepcao and protocoloEnvio, so its XML element names
	''' differ.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TDadosRecepcao
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.ITDadosRecepcao
		
		Private dhRecepcaoField As Date
		
		Private versaoAplicativoRecepcaoField As String
		
		Private protocoloEnvioField As String
		
		''' <summary>
		''' No Specified flag: a reply without dhRecepcao leaves the Date default, and writing
		''' always emits a value whose offset follows the Date's Kind.
		''' </summary>
		Public Property dhRecepcao() As Date Implements ITDadosRecepcao.dhRecepcao
			Get
				Return Me.dhRecepcaoField
			End Get
			Set
				Me.dhRecepcaoField = value
			End Set
		End Property
		
		Public Property versaoAplicativoRecepcao() As String Implements ITDadosRecepcao.versaoAplicativoRecepcao
			Get
				Return Me.versaoAplicativoRecepcaoField
			End Get
			Set
				Me.versaoAplicativoRecepcaoField = value
			End Set
		End Property
		
		''' <summary>
		''' Same name and String type as eSocialConsultaLoteEventos.protocoloEnvio, so a value read
		''' here can be assigned there directly.
		''' </summary>
		Public Property protocoloEnvio() As String Implements ITDadosRecepcao.protocoloEnvio
			Get
				Return Me.protocoloEnvioField
			End Get
			Set
				Me.protocoloEnvioField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Identification types of this namespace, separate from the same-named types elsewhere.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TIdeEmpregador
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.ITIdeEmpregador
		
		Private tpInscField As Integer
		
		Private nrInscField As String
		
		''' <summary>
		''' An absent element reads as 0.
		''' </summary>
		Public Property tpInsc() As Integer Implements ITIdeEmpregador.tpInsc
			Get
				Return Me.tpInscField
			End Get
			Set
				Me.tpInscField = value
			End Set
		End Property
		
		''' <summary>
		''' Text, so leading zeros are kept.
		''' </summary>
		Public Property nrInsc() As String Implements ITIdeEmpregador.nrInsc
			Get
				Return Me.nrInscField
			End Get
			Set
				Me.nrInscField = value
			End Set
		End Property
	End Class
	
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TIdeTransmissor
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.ITIdeTransmissor
		
		Private tpInscField As Integer
		
		Private nrInscField As String
		
		''' <summary>
		''' Same rules as TIdeEmpregador: an absent tpInsc reads as 0, and an absent nrInsc as
		''' Nothing.
		''' </summary>
		Public Property tpInsc() As Integer Implements ITIdeTransmissor.tpInsc
			Get
				Return Me.tpInscField
			End Get
			Set
				Me.tpInscField = value
			End Set
		End Property
		
		Public Property nrInsc() As String Implements ITIdeTransmissor.nrInsc
			Get
				Return Me.nrInscField
			End Get
			Set
				Me.nrInscField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' One occurrence item, listed under TStatus.ocorrencias as an ocorrencia element.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class TOcorrenciasOcorrencia
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.ITOcorrenciasOcorrencia
		
		Private codigoField As Integer
		
		Private descricaoField As String
		
		Private tipoField As Short
		
		Private localizacaoField As String
		
		''' <summary>
		''' Integer element. A missing one reads as 0, so 0 cannot be told apart from absence.
		''' </summary>
		Public Property codigo() As Integer Implements ITOcorrenciasOcorrencia.codigo
			Get
				Return Me.codigoField
			End Get
			Set
				Me.codigoField = value
			End Set
		End Property
		
		Public Property descricao() As String Implements ITOcorrenciasOcorrencia.descricao
			Get
				Return Me.descricaoField
			End Get
			Set
				Me.descricaoField = value
			End Set
		End Property
		
		''' <summary>
		''' A Short, so values outside -32768 to 32767 fail deserialization.
		''' </summary>
		Public Property tipo() As Short Implements ITOcorrenciasOcorrencia.tipo
			Get
				Return Me.tipoField
			End Get
			Set
				Me.tipoField = value
			End Set
		End Property
		
		''' <summary>
		''' Free text; Nothing when the occurrence has no localizacao element.
		''' </summary>
		Public Property localizacao() As String Implements ITOcorrenciasOcorrencia.localizacao
			Get
				Return Me.localizacaoField
			End Get
			Set
				Me.localizacaoField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Status block: response code and description, an optional estimated completion time, and a
	''' list of occurrences.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class TStatus
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoProcessamentoLoteEventos_1_1_0.ITStatus
		
		Private cdRespostaField As Integer
		
		Private descRespostaField As String
		
		Private tempoEstimadoConclusaoField As Integer
		
		Private tempoEstimadoConclusaoFieldSpecified As Boolean
		
		Private ocorrenciasField() As TOcorrenciasOcorrencia
		
		''' <summary>
		''' Always written and read as a plain Integer. Absence reads as 0.
		''' </summary>
		Public Property cdResposta() As Integer Implements ITStatus.cdResposta
			Get
				Return Me.cdRespostaField
			End Get
			Set
				Me.cdRespostaField = value
			End Set
		End Property
		
		Public Property descResposta() As String Implements ITStatus.descResposta
			Get
				Return Me.descRespostaField
			End Get
			Set
				Me.descRespostaField = value
			End Set
		End Property
		
		''' <summary>
		''' Written only when tempoEstimadoConclusaoSpecified is True. Setting this to 30 alone
		''' leaves the element out, so set both. On reading, the serializer sets the flag when the
		''' element is present.
		''' </summary>
		Public Property tempoEstimadoConclusao() As Integer Implements ITStatus.tempoEstimadoConclusao
			Get
				Return Me.tempoEstimadoConclusaoField
			End Get
			Set
				Me.tempoEstimadoConclusaoField = value
			End Set
		End Property
		
		''' <summary>
		''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
		''' tempoEstimadoConclusao by its name, so renaming either one breaks that link.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property tempoEstimadoConclusaoSpecified() As Boolean Implements ITStatus.tempoEstimadoConclusaoSpecified
			Get
				Return Me.tempoEstimadoConclusaoFieldSpecified
			End Get
			Set
				Me.tempoEstimadoConclusaoFieldSpecified = value
			End Set
		End Property
		
		''' <summary>
		''' Serialized as an ocorrencias wrapper with one ocorrencia child per item. IsNullable
		''' false means Nothing items are skipped, and the field stays Nothing when the reply has no
		''' ocorrencias element.
		''' </summary>
		<System.Xml.Serialization.XmlArrayItemAttribute("ocorrencia", IsNullable:=false)>  _
		Public Property ocorrencias() As TOcorrenciasOcorrencia() Implements ITStatus.ocorrencias
			Get
				Return Me.ocorrenciasField
			End Get
			Set
				Me.ocorrenciasField = value
			End Set
		End Property
	End Class
	
End Namespace
