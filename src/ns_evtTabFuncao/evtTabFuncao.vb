Option Strict Off
Option Explicit On

Namespace ns_evtTabFuncao
    
    ''' <summary>
    ''' Root of the evtTabFuncao event file: one evtTabFuncao element, created here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabFuncao/v02_05_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabFuncao/v02_05_00", IsNullable:=false)>  _
    Partial Public Class eSocial
        
        ''' <summary>
        ''' The child event element evtTabFuncao, in the XML namespace given on the type attributes.
        ''' </summary>
        Private evtTabFuncaoField As EvtTabFuncao
        
        ''' <summary>
        ''' Called by XmlSerializer when reading, so the child built here survives if the document
        ''' has no evtTabFuncao element.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' A new root therefore always has a non-null child, and serializing it writes an
            ' evtTabFuncao element even before anything is set.
            Me.evtTabFuncaoField = New EvtTabFuncao()
        End Sub
        
        Public Property evtTabFuncao() As EvtTabFuncao
            Get
                Return Me.evtTabFuncaoField
            End Get
            Set
                ' The given object is stored by reference; Nothing removes the element from the
                ' output.
                Me.evtTabFuncaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabFuncao/v02_05_00")>  _
    Partial Public Class EvtTabFuncao
        
        Private idField As String
        
        ''' <summary>
        ''' Written as the xs:ID attribute of evtTabFuncao. It stays Nothing after construction, so
        ''' the attribute is missing until a value is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
End Namespace
