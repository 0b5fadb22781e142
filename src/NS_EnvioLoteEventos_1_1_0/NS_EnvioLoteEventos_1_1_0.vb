Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Runtime.InteropServices

Namespace NS_EnvioLoteEventos_1_1_0

	''' <summary>
	''' AnonymousType marks the schema type as unnamed. XmlRoot makes an instance of this class the
	''' document element, named eSocial in the envio namespace, and IsNullable false means a null
	''' root is not written as xsi:nil.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_0"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_0", IsNullable:=false),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class eSocial
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos_1_1_0.IeSocial
		
		''' <summary>
		''' Created in the constructor, so the envioLoteEventos child element appears even when the
		''' caller never assigns it; setting the property to Nothing drops the element from the
		''' output.
		''' </summary>
		Private envioLoteEventosField As eSocialEnvioLoteEventos
		
		Public Sub New()
			MyBase.New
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
	
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class eSocialEnvioLoteEventos
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos_1_1_0.IeSocialEnvioLoteEventos
		
		Private ideEmpregadorField As TIdeEmpregador
		
		Private ideTransmissorField As TIdeTransmissor
		
		Private eventosField As eSocialEnvioLoteEventosEventos
		
		Private grupoField As Integer
		
		''' <summary>
		''' Pre-creating all three children lets callers assign paths such as ideEmpregador.nrInsc
		''' right after New without null checks.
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
		
		Public Property eventos() As eSocialEnvioLoteEventosEventos Implements IeSocialEnvioLoteEventos.eventos
			Get
				Return Me.eventosField
			End Get
			Set
				Me.eventosField = value
			End Set
		End Property
		
		''' <summary>
		''' Written as an attribute on the envioLoteEventos element rather than as a child element.
		''' Being an Integer it is always emitted, so an unset group serializes as grupo="0".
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
	
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class TIdeEmpregador
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos_1_1_0.ITIdeEmpregador
		
		''' <summary>
		''' Value type, so it is always written; a caller that never sets it sends tpInsc 0 rather
		''' than leaving the element out.
		''' </summary>
		Private tpInscField As Integer
		
		''' <summary>
		''' Stays Nothing until assigned, and a null string makes the serializer omit the nrInsc
		''' element entirely.
		''' </summary>
		Private nrInscField As String
		
		Public Property tpInsc() As Integer Implements ITIdeEmpregador.tpInsc
			Get
				Return Me.tpInscField
			End Get
			Set
				Me.tpInscField = value
			End Set
		End Property
		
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
	''' Same members as TIdeEmpregador but a separate type, emitted as the ideTransmissor element;
	''' tpInsc is always written and nrInsc is omitted while Nothing.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class TIdeTransmissor
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos_1_1_0.ITIdeTransmissor
		
		Private tpInscField As Integer
		
		Private nrInscField As String
		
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
	
End Namespace
