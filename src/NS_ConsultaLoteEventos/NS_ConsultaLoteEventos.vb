Option Strict Off
Option Explicit On

Namespace NS_ConsultaLoteEventos
	
	''' <summary>
	''' Root type: serializes as an element named eSocial in the namespace set on both attributes,
	''' holding the single consultaLoteEventos child.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/consulta/retornoProcessamento/v1_0_0"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/consulta/retornoProcessamento/v1_0_0", IsNullable:=false),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocial
		Inherits Object
		Implements Global.HGeraXML.NS_ConsultaLoteEventos.IeSocial
		
		Private consultaLoteEventosField As eSocialConsultaLoteEventos
		
		Public Sub New()
			MyBase.New
			' Creating the child here lets callers set consultaLoteEventos.protocoloEnvio on a new
			' instance without a null check. On deserialization this empty instance stays if the
			' XML lacks the child.
			Me.consultaLoteEventosField = New eSocialConsultaLoteEventos
		End Sub
		
		Public Property consultaLoteEventos() As eSocialConsultaLoteEventos Implements IeSocial.consultaLoteEventos
			Get
				Return Me.consultaLoteEventosField
			End Get
			Set
				Me.consultaLoteEventosField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Has no XmlRoot, so it only appears nested, under the element name taken from the parent's
	''' consultaLoteEventos property.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/consulta/retornoProcessamento/v1_0_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocialConsultaLoteEventos
		Inherits Object
		Implements Global.HGeraXML.NS_ConsultaLoteEventos.IeSocialConsultaLoteEventos
		
		Private protocoloEnvioField As String
		
		''' <summary>
		''' Written as a child element. A Nothing value leaves the element out entirely rather than
		''' writing it empty.
		''' </summary>
		Public Property protocoloEnvio() As String Implements IeSocialConsultaLoteEventos.protocoloEnvio
			Get
				Return Me.protocoloEnvioField
			End Get
			Set
				Me.protocoloEnvioField = value
			End Set
		End Property
	End Class
	
End Namespace
