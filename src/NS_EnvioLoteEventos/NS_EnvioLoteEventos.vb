Option Strict Off
Option Explicit On

Namespace NS_EnvioLoteEventos
	
	''' <summary>
	''' Root of the batch envelope that Program fills and hands to GerarLote. It serializes as
	''' element eSocial in this file's namespace, with one envioLoteEventos child.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1", IsNullable:=false),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocial
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos.IeSocial
		
		Private envioLoteEventosField As eSocialEnvioLoteEventos
		
		Public Sub New()
			MyBase.New
			' Pre-creating the body is what lets chained assignments such as
			' lote.envioLoteEventos.grupo = 1 work without creating intermediate objects first.
			Me.envioLoteEventosField = New eSocialEnvioLoteEventos
		End Sub
		
		Public Property envioLoteEventos() As eSocialEnvioLoteEventos Implements IeSocial.envioLoteEventos
			Get
				Return Me.envioLoteEventosField
			End Get
			Set
				Me.envioLoteEventosField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Batch body: employer and transmitter identification, the list of events, and the grupo
	''' attribute.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocialEnvioLoteEventos
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos.IeSocialEnvioLoteEventos
		
		Private ideEmpregadorField As TIdeEmpregador
		
		Private ideTransmissorField As TIdeTransmissor
		
		Private eventosField As eSocialEnvioLoteEventosEventos
		
		Private grupoField As Integer
		
		''' <summary>
		''' Every child object is created up front, but eventos.evento stays Nothing until a caller
		''' assigns an array. A batch built without that step serializes with an empty eventos
		''' element.
		''' </summary>
		Public Sub New()
			MyBase.New
			Me.ideEmpregadorField = New TIdeEmpregador
			Me.ideTransmissorField = New TIdeTransmissor
			Me.eventosField = New eSocialEnvioLoteEventosEventos
		End Sub
		
		Public Property ideEmpregador() As TIdeEmpregador Implements IeSocialEnvioLoteEventos.ideEmpregador
			Get
				Return Me.ideEmpregadorField
			End Get
			Set
				Me.ideEmpregadorField = value
			End Set
		End Property
		
		Public Property ideTransmissor() As TIdeTransmissor Implements IeSocialEnvioLoteEventos.ideTransmissor
			Get
				Return Me.ideTransmissorField
			End Get
			Set
				Me.ideTransmissorField = value
			End Set
		End Property
		
		''' <summary>
		''' The eventos element itself is the wrapper; the entries sit inside it as evento elements.
		''' </summary>
		Public Property eventos() As eSocialEnvioLoteEventosEventos Implements IeSocialEnvioLoteEventos.eventos
			Get
				Return Me.eventosField
			End Get
			Set
				Me.eventosField = value
			End Set
		End Property
		
		''' <summary>
		''' Written as an attribute of envioLoteEventos, not as a child element. Being an Integer
		''' with no Specified flag, it is always emitted, as 0 if never set.
		''' </summary>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property grupo() As Integer Implements IeSocialEnvioLoteEventos.grupo
			Get
				Return Me.grupoField
			End Get
			Set
				Me.grupoField = value
			End Set
		End Property
	End Class
	
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocialEnvioLoteEventosEventos
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos.IeSocialEnvioLoteEventosEventos
		
		''' <summary>
		''' Starts as Nothing, since nothing in this class fills it.
		''' </summary>
		Private eventoField() As TArquivoEsocial
		
		''' <summary>
		''' XmlElement on an array flattens it: each item becomes a repeated evento element directly
		''' inside eventos, with no extra wrapper. The one-item array Program builds therefore gives
		''' exactly one evento.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("evento")>  _
		Public Property evento() As TArquivoEsocial() Implements IeSocialEnvioLoteEventosEventos.evento
			Get
				Return Me.eventoField
			End Get
			Set
				Me.eventoField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' One entry of the batch: an Id attribute plus one arbitrary XML element carried verbatim.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TArquivoEsocial
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos.ITArquivoEsocial
		
		Private AnyField As System.Xml.XmlElement
		
		Private idField As String
		
		''' <summary>
		''' XmlAnyElement writes the held XmlElement under its own name and namespace instead of one
		''' derived from this property, which is how a whole loaded event document nests unchanged.
		''' On reading, an unmatched child element lands here.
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
		''' Attribute on evento. Program copies the event's own Id here so both carry the same
		''' value. Nothing omits the attribute.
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
	''' Employer identification inside the batch body.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TIdeEmpregador
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos.ITIdeEmpregador
		
		Private tpInscField As Integer
		
		Private nrInscField As String
		
		''' <summary>
		''' Integer with no Specified flag, so it is always written, and 0 is sent when the caller
		''' never sets it.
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
		''' Kept as text, so leading zeros survive. Nothing omits the element.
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
	
	''' <summary>
	''' Same shape as TIdeEmpregador but a distinct type, so an instance of one cannot be assigned
	''' to the other's property.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TIdeTransmissor
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos.ITIdeTransmissor
		
		Private tpInscField As Integer
		
		Private nrInscField As String
		
		''' <summary>
		''' Same always-written rule as the employer's tpInsc: an unset value goes out as 0.
		''' </summary>
		Public Property tpInsc() As Integer Implements ITIdeTransmissor.tpInsc
			Get
				Return Me.tpInscField
			End Get
			Set
				Me.tpInscField = value
			End Set
		End Property
		
		''' <summary>
		''' Text like the employer's nrInsc; Nothing leaves the element out.
		''' </summary>
		Public Property nrInsc() As String Implements ITIdeTransmissor.nrInsc
			Get
				Return Me.nrInscField
			End Get
			Set
				Me.nrInscField = value
			End Set
		End Property
	End Class
	
End Namespace
