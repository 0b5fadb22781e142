Option Strict Off
Option Explicit On

Namespace NS_RetornoEnvioLoteEventos
	
	''' <summary>
	''' Root element eSocial of this namespace, wrapping a single retornoEnvioLoteEventos child;
	''' deserialize into this type to reach that child.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0", IsNullable:=false),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocial
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEnvioLoteEventos.IeSocial
		
		Private retornoEnvioLoteEventosField As eSocialRetornoEnvioLoteEventos
		
		Public Sub New()
			MyBase.New
			' XmlSerializer runs this constructor before reading. When the XML has no
			' retornoEnvioLoteEventos element, the property still returns this empty instance
			' rather than Nothing, so testing for Nothing cannot detect a missing child.
			Me.retornoEnvioLoteEventosField = New eSocialRetornoEnvioLoteEventos
		End Sub
		
		Public Property retornoEnvioLoteEventos() As eSocialRetornoEnvioLoteEventos Implements IeSocial.retornoEnvioLoteEventos
			Get
				Return Me.retornoEnvioLoteEventosField
			End Get
			Set
				Me.retornoEnvioLoteEventosField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Separate from the same-named types in the batch-sending namespaces, so values have to be
	''' copied field by field between them.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TIdeEmpregador
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEnvioLoteEventos.ITIdeEmpregador
		
		Private tpInscField As Integer
		
		Private nrInscField As String
		
		''' <summary>
		''' On reading, a missing tpInsc element leaves 0. On writing, the value is always emitted.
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
		''' A String rather than a number, so an inscription with leading zeros round-trips
		''' unchanged. Nothing leaves the element out.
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
	''' Mirrors TIdeEmpregador with its own type, so the two cannot be swapped.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoEnvio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TIdeTransmissor
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEnvioLoteEventos.ITIdeTransmissor
		
		Private tpInscField As Integer
		
		Private nrInscField As String
		
		''' <summary>
		''' Same rule as the employer's tpInsc: absent reads as 0, and it is always written.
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
		''' Same rule as the employer's nrInsc: text kept as-is, omitted when Nothing.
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
