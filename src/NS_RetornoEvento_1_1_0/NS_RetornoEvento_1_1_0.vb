' Maps the per-event processing result in the evt/retornoEvento namespace to classes XmlSerializer
' can read and write. The root eSocial wraps one eSocialRetornoEvento, whose Id attribute
' identifies the event. Its children give the employer, a reception record, a processing record
' and a receipt. The processing record holds response code, application version, timestamp and
' occurrences, and the receipt holds a number and a hash. Constructors create the nested objects,
' so sections absent from the XML read as default-valued objects; the occurrence arrays and string
' fields stay Nothing when absent. Types share names with the batch namespaces but are distinct
' classes, so instances cannot be passed between the graphs.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Runtime.InteropServices

Namespace NS_RetornoEvento_1_1_0
	
	''' <summary>
	''' XmlRoot makes eSocial the document element in the retornoEvento namespace. The root name
	''' matches the envio graph's, so only the namespace tells the two documents apart, and a
	''' serializer built for one type refuses the other's root element.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0", IsNullable:=false),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class eSocial
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEvento_1_1_0.IeSocial
		
		Private retornoEventoField As eSocialRetornoEvento
		
		Public Sub New()
			MyBase.New
			Me.retornoEventoField = New eSocialRetornoEvento
		End Sub
		
		Public Property retornoEvento() As eSocialRetornoEvento Implements IeSocial.retornoEvento
			Get
				Return Me.retornoEventoField
			End Get
			Set
				Me.retornoEventoField = value
			End Set
		End Property
	End Class
	
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class eSocialRetornoEvento
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEvento_1_1_0.IeSocialRetornoEvento
		
		Private ideEmpregadorField As TIdeEmpregador
		
		Private recepcaoField As TDadosRecepcao
		
		Private processamentoField As TDadosProcessamentoEvento
		
		Private reciboField As TDadosRecibo
		
		''' <summary>
		''' Not created in the constructor; it stays Nothing until set, and a Nothing Id leaves the
		''' attribute out of the output.
		''' </summary>
		Private idField As String
		
		''' <summary>
		''' The four children are built eagerly, so reads such as processamento.cdResposta or
		''' recibo.nrRecibo on a fresh or partly deserialized instance do not hit a null reference.
		''' </summary>
		Public Sub New()
			MyBase.New
			Me.ideEmpregadorField = New TIdeEmpregador
			Me.recepcaoField = New TDadosRecepcao
			Me.processamentoField = New TDadosProcessamentoEvento
			Me.reciboField = New TDadosRecibo
		End Sub
		
		Public Property ideEmpregador() As TIdeEmpregador Implements IeSocialRetornoEvento.ideEmpregador
			Get
				Return Me.ideEmpregadorField
			End Get
			Set
				Me.ideEmpregadorField = value
			End Set
		End Property
		
		Public Property recepcao() As TDadosRecepcao Implements IeSocialRetornoEvento.recepcao
			Get
				Return Me.recepcaoField
			End Get
			Set
				Me.recepcaoField = value
			End Set
		End Property
		
		Public Property processamento() As TDadosProcessamentoEvento Implements IeSocialRetornoEvento.processamento
			Get
				Return Me.processamentoField
			End Get
			Set
				Me.processamentoField = value
			End Set
		End Property
		
		Public Property recibo() As TDadosRecibo Implements IeSocialRetornoEvento.recibo
			Get
				Return Me.reciboField
			End Get
			Set
				Me.reciboField = value
			End Set
		End Property
		
		''' <summary>
		''' Written as the Id attribute with schema type xs:ID, whose values are NCNames: they must
		''' start with a letter or underscore and contain no spaces or colons.
		''' </summary>
		<System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
		Public Property Id() As String Implements IeSocialRetornoEvento.Id
			Get
				Return Me.idField
			End Get
			Set
				Me.idField = value
			End Set
		End Property
	End Class
	
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class TIdeEmpregador
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEvento_1_1_0.ITIdeEmpregador
		
		Private tpInscField As Integer
		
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
	''' Both values are plain strings taken as text from the reply; nrRecibo and hash are Nothing
	''' when their elements are absent.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None)>  _
	Public Class TDadosRecibo
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEvento_1_1_0.ITDadosRecibo
		
		Private nrReciboField As String
		
		Private hashField As String
		
		Public Property nrRecibo() As String Implements ITDadosRecibo.nrRecibo
			Get
				Return Me.nrReciboField
			End Get
			Set
				Me.nrReciboField = value
			End Set
		End Property
		
		Public Property hash() As String Implements ITDadosRecibo.hash
			Get
				Return Me.hashField
			End Get
			Set
				Me.hashField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Has no constructor, so ocorrencias starts as Nothing. Like the occurrence class below, it
	''' lacks the ClassInterface attribute its siblings carry, so COM gets the runtime's default
	''' class interface for it.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class TDadosProcessamentoEvento
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEvento_1_1_0.ITDadosProcessamentoEvento
		
		''' <summary>
		''' Integer has no unset state here, so an absent cdResposta and a literal 0 both read as 0.
		''' </summary>
		Private cdRespostaField As Integer
		
		Private descRespostaField As String
		
		Private versaoAppProcessamentoField As String
		
		''' <summary>
		''' Read from xs:dateTime text. A value ending in Z is marked UTC, one with an offset is
		''' converted to local time, and one with neither has Kind Unspecified, so keep that in mind
		''' when comparing it with the reception time.
		''' </summary>
		Private dhProcessamentoField As Date
		
		Private ocorrenciasField() As TOcorrenciasOcorrencia
		
		Public Property cdResposta() As Integer Implements ITDadosProcessamentoEvento.cdResposta
			Get
				Return Me.cdRespostaField
			End Get
			Set
				Me.cdRespostaField = value
			End Set
		End Property
		
		Public Property descResposta() As String Implements ITDadosProcessamentoEvento.descResposta
			Get
				Return Me.descRespostaField
			End Get
			Set
				Me.descRespostaField = value
			End Set
		End Property
		
		Public Property versaoAppProcessamento() As String Implements ITDadosProcessamentoEvento.versaoAppProcessamento
			Get
				Return Me.versaoAppProcessamentoField
			End Get
			Set
				Me.versaoAppProcessamentoField = value
			End Set
		End Property
		
		Public Property dhProcessamento() As Date Implements ITDadosProcessamentoEvento.dhProcessamento
			Get
				Return Me.dhProcessamentoField
			End Get
			Set
				Me.dhProcessamentoField = value
			End Set
		End Property
		
		''' <summary>
		''' Same layout as the batch reply: an ocorrencias wrapper around repeated ocorrencia
		''' elements, with Nothing entries not written. A reply without the wrapper leaves this
		''' property Nothing, so check before iterating.
		''' </summary>
		<System.Xml.Serialization.XmlArrayItemAttribute("ocorrencia", IsNullable:=false)>  _
		Public Property ocorrencias() As TOcorrenciasOcorrencia() Implements ITDadosProcessamentoEvento.ocorrencias
			Get
				Return Me.ocorrenciasField
			End Get
			Set
				Me.ocorrenciasField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Declares tipo before codigo, so this graph writes tipo first, the reverse of
	''' NS_RetornoEnvioLoteEventos.TOcorrenciasOcorrencia. The two types have matching members but
	''' cannot be used in place of each other.
	''' </summary>
	<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/retornoEvento/v1_1_0"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
	 Global.System.SerializableAttribute(),  _
	 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class TOcorrenciasOcorrencia
		Inherits Object
		Implements Global.HGeraXML.NS_RetornoEvento_1_1_0.ITOcorrenciasOcorrencia
		
		''' <summary>
		''' The Short range bounds the accepted tipo values; a number beyond it in the reply makes
		''' the whole Deserialize call fail.
		''' </summary>
		Private tipoField As Short
		
		Private codigoField As Integer
		
		Private descricaoField As String
		
		Private localizacaoField As String
		
		Public Property tipo() As Short Implements ITOcorrenciasOcorrencia.tipo
			Get
				Return Me.tipoField
			End Get
			Set
				Me.tipoField = value
			End Set
		End Property
		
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
