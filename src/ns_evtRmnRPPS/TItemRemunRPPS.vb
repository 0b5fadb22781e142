' Defines TItemRemunRPPS as a named XML type in its own event schema namespace, which
' XmlSerializer maps property by property in declaration order. qtdRubr, fatorRubr and vrUnit are
' optional Doubles, each paired with an XmlIgnore'd Specified flag that must be True for the value
' to be written. vrRubr has no flag and is always written. Setters store values as given and do no
' checks.
Option Strict Off
Option Explicit On

Imports System

Namespace ns_evtRmnRPPS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v02_05_00")>  _
    Partial Public Class TItemRemunRPPS
        
        ''' <summary>
        ''' codRubr and ideTabRubr are omitted from the output when they are Nothing.
        ''' </summary>
        Private codRubrField As String
        
        Private ideTabRubrField As String
        
        ''' <summary>
        ''' For example, setting qtdRubr to 2.5 while qtdRubrSpecified stays False leaves the
        ''' element out entirely. When a document containing the element is read, the serializer
        ''' sets the flag to True.
        ''' </summary>
        Private qtdRubrField As Double
        
        Private qtdRubrFieldSpecified As Boolean
        
        ''' <summary>
        ''' fatorRubr follows the same rule and needs fatorRubrSpecified to be True before it is
        ''' written.
        ''' </summary>
        Private fatorRubrField As Double
        
        Private fatorRubrFieldSpecified As Boolean
        
        ''' <summary>
        ''' vrUnit is written only while vrUnitSpecified is True.
        ''' </summary>
        Private vrUnitField As Double
        
        Private vrUnitFieldSpecified As Boolean
        
        ''' <summary>
        ''' vrRubr is always written, as 0 if never set, and in the serializer's round-trip Double
        ''' format.
        ''' </summary>
        Private vrRubrField As Double
        
        '''<remarks/>
        Public Property codRubr() As String
            Get
                Return Me.codRubrField
            End Get
            Set
                Me.codRubrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ideTabRubr() As String
            Get
                Return Me.ideTabRubrField
            End Get
            Set
                Me.ideTabRubrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property qtdRubr() As Double
            Get
                Return Me.qtdRubrField
            End Get
            Set
                Me.qtdRubrField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdRubrSpecified() As Boolean
            Get
                Return Me.qtdRubrFieldSpecified
            End Get
            Set
                Me.qtdRubrFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fatorRubr() As Double
            Get
                Return Me.fatorRubrField
            End Get
            Set
                Me.fatorRubrField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fatorRubrSpecified() As Boolean
            Get
                Return Me.fatorRubrFieldSpecified
            End Get
            Set
                Me.fatorRubrFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vrUnit() As Double
            Get
                Return Me.vrUnitField
            End Get
            Set
                Me.vrUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vrUnitSpecified() As Boolean
            Get
                Return Me.vrUnitFieldSpecified
            End Get
            Set
                Me.vrUnitFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vrRubr() As Double
            Get
                Return Me.vrRubrField
            End Get
            Set
                Me.vrRubrField = value
            End Set
        End Property
    End Class
    
End Namespace
