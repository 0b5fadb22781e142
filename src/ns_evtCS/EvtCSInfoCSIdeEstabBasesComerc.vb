' Holds one establishment's commercialization figures as an object that XmlSerializer can read and
' write inside the eSocial evtCS schema namespace. The class has two required values and three
' optional suspended amounts. Each optional Double is paired with a Boolean flag named with a
' Specified suffix. XmlSerializer reads that flag to decide whether to write the element, and sets
' it to True when it reads the element back. Callers must set a flag together with its value, or
' the value is silently left out of the XML.
Namespace ns_evtCS

    ''' <summary>
    ''' The XmlType attribute puts this anonymous type's elements in the schema's target namespace,
    ''' so the serializer matches elements only when the namespace matches exactly.
    ''' DebuggerStepThrough makes the debugger step over these plain accessors.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v02_05_00")> _
    Public Class EvtCSInfoCSIdeEstabBasesComerc

        ''' <summary>
        ''' indComerc and vrBcComPR have no Specified companion, so XmlSerializer always writes
        ''' them. An unset instance emits indComerc 0 and vrBcComPR 0 rather than omitting them.
        ''' </summary>
        Private indComercField As Short
        Private vrBcComPRField As Double
        Private vrCPSuspField As Double
        ''' <summary>
        ''' Only True on this flag makes vrCPSusp appear in the output. For example, vrCPSusp =
        ''' 150.5 with the flag still False produces no vrCPSusp element at all. The flag is kept in
        ''' its own field, so it also survives binary serialization under the Serializable
        ''' attribute.
        ''' </summary>
        Private vrCPSuspFieldSpecified As Boolean
        Private vrRatSuspField As Double
        Private vrRatSuspFieldSpecified As Boolean
        Private vrSenarSuspField As Double
        Private vrSenarSuspFieldSpecified As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property indComerc() As Short
            Get
                Return Me.indComercField
            End Get
            Set(value As Short)
                Me.indComercField = value
            End Set
        End Property

        Public Property vrBcComPR() As Double
            Get
                Return Me.vrBcComPRField
            End Get
            Set(value As Double)
                Me.vrBcComPRField = value
            End Set
        End Property

        Public Property vrCPSusp() As Double
            Get
                Return Me.vrCPSuspField
            End Get
            Set(value As Double)
                Me.vrCPSuspField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML while the serializer still uses it by
        ''' naming convention to gate vrCPSusp. The same holds for the two flags below.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vrCPSuspSpecified() As Boolean
            Get
                Return Me.vrCPSuspFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vrCPSuspFieldSpecified = value
            End Set
        End Property

        Public Property vrRatSusp() As Double
            Get
                Return Me.vrRatSuspField
            End Get
            Set(value As Double)
                Me.vrRatSuspField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vrRatSuspSpecified() As Boolean
            Get
                Return Me.vrRatSuspFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vrRatSuspFieldSpecified = value
            End Set
        End Property

        Public Property vrSenarSusp() As Double
            Get
                Return Me.vrSenarSuspField
            End Get
            Set(value As Double)
                Me.vrSenarSuspField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vrSenarSuspSpecified() As Boolean
            Get
                Return Me.vrSenarSuspFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vrSenarSuspFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
