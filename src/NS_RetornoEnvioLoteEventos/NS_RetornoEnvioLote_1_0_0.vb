' Maps the reply to a batch submission, in the retornoEnvio namespace, onto classes XmlSerializer
' fills when reading it. eSocialRetornoEnvioLoteEventos groups employer and transmitter
' identification, a TStatus and a TDadosRecepcao. TStatus carries the response code, its text and
' a list of occurrences. TDadosRecepcao carries reception time, receiving application version and
' protocol string. The top-level constructor creates all four children, so a reply missing a
' section still yields non-null parts to read, while the occurrence array stays Nothing until
' filled.
Imports System.Runtime.InteropServices

Namespace NS_RetornoEnvioLoteEventos
	
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class eSocialRetornoEnvioLoteEventos
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEnvioLoteEventos.IeSocialRetornoEnvioLoteEventos
		
		Private ideEmpregadorField As TIdeEmpregador
		
		Private ideTransmissorField As TIdeTransmissor
		
		Private statusField As TStatus
		
		Private dadosRecepcaoLoteField As TDadosRecepcao
		
		''' <summary>
		''' Because these children exist before deserialization, reading status.cdResposta or
		''' dadosRecepcaoLote.protocoloEnvio from a reply that lacks those elements gives default
		''' values instead of a NullReferenceException.
		''' </summary>
		Public Sub New()
			MyBase.New
			Me.ideEmpregadorField = New TIdeEmpregador
			Me.ideTransmissorField = New TIdeTransmissor
			Me.statusField = New TStatus
			Me.dadosRecepcaoLoteField = New TDadosRecepcao
		End Sub
		
		Public Property ideEmpregador() As TIdeEmpregador Implements IeSocialRetornoEnvioLoteEventos.ideEmpregador
			Get
				Return Me.ideEmpregadorField
			End Get
			Set
				Me.ideEmpregadorField = value
			End Set
		End Property
		
		Public Property ideTransmissor() As TIdeTransmissor Implements IeSocialRetornoEnvioLoteEventos.ideTransmissor
			Get
				Return Me.ideTransmissorField
			End Get
			Set
				Me.ideTransmissorField = value
			End Set
		End Property
		
		Public Property status() As TStatus Implements IeSocialRetornoEnvioLoteEventos.status
			Get
				Return Me.statusField
			End Get
			Set
				Me.statusField = value
			End Set
		End Property
		
		Public Property dadosRecepcaoLote() As TDadosRecepcao Implements IeSocialRetornoEnvioLoteEventos.dadosRecepcaoLote
			Get
				Return Me.dadosRecepcaoLoteField
			End Get
			Set
				Me.dadosRecepcaoLoteField = value
			End Set
		End Property
	End Class
	
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class TDadosRecepcao
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEnvioLoteEventos.ITDadosRecepcao
		
		''' <summary>
		''' Read as xs:dateTime; if the reply omits it, the property keeps the Date default,
		''' Date.MinValue, which is how absence shows up.
		''' </summary>
		Private dhRecepcaoField As Date
		
		Private versaoAplicativoRecepcaoField As String
		
		''' <summary>
		''' Kept exactly as the text received, and Nothing when the reply has no protocoloEnvio
		''' element.
		''' </summary>
		Private protocoloEnvioField As String
		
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
	''' Has no constructor, so ocorrencias is Nothing unless the reply contains an ocorrencias
	''' element. It also carries no ClassInterface attribute, unlike the classes around it, so COM
	''' gets the runtime's default class interface for it.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class TStatus
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEnvioLoteEventos.ITStatus
		
		''' <summary>
		''' An absent cdResposta element leaves this at 0, so a literal zero code cannot be told
		''' apart from a missing one.
		''' </summary>
		Private cdRespostaField As Integer
		
		Private descRespostaField As String
		
		Private ocorrenciasField() As TOcorrenciasOcorrencia
		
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
		''' Maps a wrapper element ocorrencias with one ocorrencia child per array entry; for
		''' example, three ocorrencia children become a three-element array. IsNullable false means
		''' Nothing entries are skipped on write instead of being emitted as xsi:nil. Test for
		''' Nothing before looping, because a reply without the wrapper leaves the array unset.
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
	
	''' <summary>
	''' When serialized, elements are written in property order: codigo, descricao, tipo,
	''' localizacao. That differs from the same-named type in NS_RetornoEvento_1_1_0, so reordering
	''' these properties changes the output order.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class TOcorrenciasOcorrencia
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEnvioLoteEventos.ITOcorrenciasOcorrencia
		
		Private codigoField As Integer
		
		Private descricaoField As String
		
		''' <summary>
		''' Short, so a tipo value outside -32768 to 32767 in the reply makes the whole
		''' deserialization throw.
		''' </summary>
		Private tipoField As Short
		
		Private localizacaoField As String
		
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
		
		Public Property tipo() As Short Implements ITOcorrenciasOcorrencia.tipo
			Get
				Return Me.tipoField
			End Get
			Set
				Me.tipoField = value
			End Set
		End Property
		
		Public Property localizacao() As String Implements ITOcorrenciasOcorrencia.localizacao
			Get
				Return Me.localizacaoField
			End Get
			Set
				Me.localizacaoField = value
			End Set
		End Property
	End Class
	
End Namespace
