Option Strict Off
Option Explicit On

Namespace NS_RetornoEvento_1_1_0
	
	''' <summary>
	''' Named reception-data type in this namespace. Its member names differ from the TDadosRecepcao
	''' in NS_RetornoProcessamentoLoteEventos_1_1_0, so the two cannot share data by assignment.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None)>  _
	Public Class TDadosRecepcao
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEvento_1_1_0.ITDadosRecepcao
		
		Private tpAmbField As Short
		
		Private dhRecepcaoField As Date
		
		Private versaoAppRecepcaoField As String
		
		Private protocoloEnvioLoteField As String
		
		''' <summary>
		''' A Short, so an XML value outside -32768 to 32767 makes deserialization throw.
		''' </summary>
		Public Property tpAmb() As Short Implements ITDadosRecepcao.tpAmb
			Get
				Return Me.tpAmbField
			End Get
			Set
				Me.tpAmbField = value
			End Set
		End Property
		
		''' <summary>
		''' Written as xs:dateTime, with an offset that depends on the Date's Kind. With no
		''' Specified flag it is always written, the Date default included.
		''' </summary>
		Public Property dhRecepcao() As Date Implements ITDadosRecepcao.dhRecepcao
			Get
				Return Me.dhRecepcaoField
			End Get
			Set
				Me.dhRecepcaoField = value
			End Set
		End Property
		
		Public Property versaoAppRecepcao() As String Implements ITDadosRecepcao.versaoAppRecepcao
			Get
				Return Me.versaoAppRecepcaoField
			End Get
			Set
				Me.versaoAppRecepcaoField = value
			End Set
		End Property
		
		''' <summary>
		''' Plain text, Nothing when the element is absent.
		''' </summary>
		Public Property protocoloEnvioLote() As String Implements ITDadosRecepcao.protocoloEnvioLote
			Get
				Return Me.protocoloEnvioLoteField
			End Get
			Set
				Me.protocoloEnvioLoteField = value
			End Set
		End Property
	End Class
	
End Namespace
