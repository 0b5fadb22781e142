Option Strict Off
Option Explicit On

Namespace NS_EnvioLoteEventos_1_1_0
	
	''' <summary>
	''' Events wrapper with the same shape as the one in NS_EnvioLoteEventos but bound to a
	''' different namespace. The two types are not interchangeable, and their arrays cannot be
	''' assigned across.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class eSocialEnvioLoteEventosEventos
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos_1_1_0.IeSocialEnvioLoteEventosEventos
		
		Private eventoField() As TArquivoEsocial
		
		''' <summary>
		''' Items are written as repeated evento elements with no wrapper. The field starts as
		''' Nothing, so read Length only after a check or an assignment.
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
	''' Named type for one batch entry in this namespace, distinct from the same-named type in
	''' NS_EnvioLoteEventos.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TArquivoEsocial
		Inherits Object
		Implements Global.HGeraXML.NS_EnvioLoteEventos_1_1_0.ITArquivoEsocial
		
		Private AnyField As System.Xml.XmlElement
		
		Private idField As String
		
		''' <summary>
		''' The held XmlElement is written verbatim under its own name and namespace; on reading, an
		''' unmatched child element is captured here.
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
		''' Id attribute of evento, omitted when Nothing.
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
	
End Namespace
