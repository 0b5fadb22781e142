Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System

''' <summary>
''' XmlEnumAttribute sets the text written to the XML. Item1 is written as "1", not as its member
''' name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum categoriaDoTrabalhadorTipo
    
    ''' <summary>
    ''' Underlying values follow declaration order from zero. Item1 is 0 but writes "1", and Item3
    ''' is 1 but writes "3". Casting to Integer gives the position, never the code.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    ''' <summary>
    ''' Item3 has underlying value 1 and writes "3". No member writes "2" or "5", so XmlSerializer
    ''' rejects either text when reading instead of mapping it to a neighbouring member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("3")>  _
    Item3
    
    <System.Xml.Serialization.XmlEnumAttribute("4")>  _
    Item4
    
    ''' <summary>
    ''' Item6 has underlying value 3 and Item7 has 4. Converting a stored integer back, such as
    ''' CType(3, categoriaDoTrabalhadorTipo), yields Item6, which writes "6", not a member writing
    ''' "3".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("6")>  _
    Item6
    
    <System.Xml.Serialization.XmlEnumAttribute("7")>  _
    Item7
End Enum

''' <summary>
''' These members have no XmlEnumAttribute, so each is written exactly as its member name. Renaming
''' a member changes the XML text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum causaDoAfastamentoTipo
    
    ''' <summary>
    ''' The order is not alphabetical. SJ2 has underlying value 0, so reordering members changes
    ''' every stored integer.
    ''' </summary>
    SJ2
    
    ''' <summary>
    ''' JC2 has underlying value 1. Inserting a member above it shifts it and every later member up
    ''' by one.
    ''' </summary>
    JC2
    
    RA2
    
    FE2
    
    FE1
    
    RA1
    
    SJ1
    
    FT1
    
    ''' <summary>
    ''' The trailing digit is only part of the written text and has no numeric role in code. PD0 has
    ''' underlying value 8, not 0.
    ''' </summary>
    PD0
    
    RI2
    
    CR0
    
    ''' <summary>
    ''' FM0 is last, with underlying value 11, so this type has twelve members. Appending new
    ''' members after it leaves existing values unchanged.
    ''' </summary>
    FM0
End Enum

''' <summary>
''' This two-value shape maps "1" to Item1 (underlying 0) and "2" to Item2 (underlying 1), following
''' the same position rule as categoriaDoTrabalhadorTipo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolCalculoMedVariaveisAvisoPrevioTipo
    
    ''' <summary>
    ''' The XmlEnumAttribute text is applied only by XmlSerializer. Item1.ToString() still returns
    ''' "Item1", so code that builds XML text by hand must map the member to "1" itself.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

''' <summary>
''' The text and values match enumBoolCalculoMedVariaveisAvisoPrevioTipo exactly, but this is a
''' separate type, so either can change without affecting the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolCalculoMedVariaveisDecimoTerceiroTipo
    
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    ''' <summary>
    ''' [Enum].Parse(GetType(enumBoolCalculoMedVariaveisDecimoTerceiroTipo), "1") reads "1" as the
    ''' underlying number and returns Item2. XmlSerializer reads the same text as Item1.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolCalculoMedVariaveisFeriasTipo
    
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

''' <summary>
''' A variable of this type left at its default holds 0, which is Item1. It therefore writes "1"
''' rather than being left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolDecTerceiroSalTipo
    
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolFeriasTipo
    
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

''' <summary>
''' XmlTypeAttribute sets no TypeName, so the XML type name is the enum's own name. Renaming this
''' enum changes the type name the serializer uses within the shared namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolJornadaIntegralTipo
    
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolJornadaSemanaTipo
    
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolQuitacaoFeriasTipo
    
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

''' <summary>
''' This type carries the same "1"/"2" text as each specialised two-value enum above. Its members
''' line up by position with theirs, with Item1 as 0 and Item2 as 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumBoolTipo
    
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
End Enum

''' <summary>
''' enumTripleTipo adds a third text value, "3", on top of the two-value shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum enumTripleTipo
    
    ''' <summary>
    ''' Item3 has underlying value 2. [Enum].IsDefined(GetType(enumTripleTipo), 3) is False even
    ''' though "3" is valid XML text for this type.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
    
    <System.Xml.Serialization.XmlEnumAttribute("3")>  _
    Item3
End Enum

''' <summary>
''' Written as the bare member names. Z5 is not listed, so that text cannot be read into this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum motivoTipo
    
    ''' <summary>
    ''' M has underlying value 0, so it is the default for an unassigned variable of this type and
    ''' writes "M".
    ''' </summary>
    M
    
    N1
    
    N2
    
    O1
    
    O2
    
    O3
    
    P1
    
    P2
    
    P3
    
    Q1
    
    Q2
    
    Q3
    
    Q4
    
    Q5
    
    Q6
    
    Q7
    
    R
    
    S2
    
    S3
    
    U1
    
    U3
    
    W
    
    X1
    
    X2
    
    X3
    
    Z1
    
    Z2
    
    Z3
    
    Z4
    
    ''' <summary>
    ''' Z6 follows Z4 with underlying value 29. Inserting a Z5 member in sorted place would shift Z6
    ''' through Z20 up by one.
    ''' </summary>
    Z6
    
    Z7
    
    Z8
    
    Z9
    
    ''' <summary>
    ''' Z10 is declared after Z9, with value 33, so the order is numeric. A plain string sort would
    ''' place it after Z1 and renumber every member between them.
    ''' </summary>
    Z10
    
    Z11
    
    Z12
    
    Z13
    
    Z14
    
    Z15
    
    Z16
    
    Z17
    
    Z18
    
    Z19
    
    ''' <summary>
    ''' Z20 is last, with underlying value 43, so this type has 44 members.
    ''' </summary>
    Z20
End Enum

''' <summary>
''' Text is zero-padded to three digits. Item001 writes "001" with underlying value 0, and Item036
''' writes "036" with underlying value 35.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.18020"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.mte.gov.br/homolog-net_4_10")>  _
Public Enum rubricaTipo
    
    ''' <summary>
    ''' Only the padded text "001" reads into Item001. The unpadded text "1" has no matching member,
    ''' so reading it fails.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("001")>  _
    Item001
    
    <System.Xml.Serialization.XmlEnumAttribute("002")>  _
    Item002
    
    <System.Xml.Serialization.XmlEnumAttribute("003")>  _
    Item003
    
    <System.Xml.Serialization.XmlEnumAttribute("004")>  _
    Item004
    
    <System.Xml.Serialization.XmlEnumAttribute("005")>  _
    Item005
    
    <System.Xml.Serialization.XmlEnumAttribute("006")>  _
    Item006
    
    <System.Xml.Serialization.XmlEnumAttribute("007")>  _
    Item007
    
    <System.Xml.Serialization.XmlEnumAttribute("008")>  _
    Item008
    
    <System.Xml.Serialization.XmlEnumAttribute("009")>  _
    Item009
    
    ''' <summary>
    ''' Codes 001 to 036 run without gaps, so each member's underlying value is its code minus one.
    ''' Item010 is 9.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("010")>  _
    Item010
    
    <System.Xml.Serialization.XmlEnumAttribute("011")>  _
    Item011
    
    <System.Xml.Serialization.XmlEnumAttribute("012")>  _
    Item012
    
    <System.Xml.Serialization.XmlEnumAttribute("013")>  _
    Item013
    
    <System.Xml.Serialization.XmlEnumAttribute("014")>  _
    Item014
    
    <System.Xml.Serialization.XmlEnumAttribute("015")>  _
    Item015
    
    <System.Xml.Serialization.XmlEnumAttribute("016")>  _
    Item016
    
    <System.Xml.Serialization.XmlEnumAttribute("017")>  _
    Item017
    
    <System.Xml.Serialization.XmlEnumAttribute("018")>  _
    Item018
    
    <System.Xml.Serialization.XmlEnumAttribute("019")>  _
    Item019
    
    <System.Xml.Serialization.XmlEnumAttribute("020")>  _
    Item020
    
    <System.Xml.Serialization.XmlEnumAttribute("021")>  _
    Item021
    
    <System.Xml.Serialization.XmlEnumAttribute("022")>  _
    Item022
    
    <System.Xml.Serialization.XmlEnumAttribute("023")>  _
    Item023
    
    <System.Xml.Serialization.XmlEnumAttribute("024")>  _
    Item024
    
    <System.Xml.Serialization.XmlEnumAttribute("025")>  _
    Item025
    
    <System.Xml.Serialization.XmlEnumAttribute("026")>  _
    Item026
    
    <System.Xml.Serialization.XmlEnumAttribute("027")>  _
    Item027
    
    <System.Xml.Serialization.XmlEnumAttribute("028")>  _
    Item028
    
    <System.Xml.Serialization.XmlEnumAttribute("029")>  _
    Item029
    
    <System.Xml.Serialization.XmlEnumAttribute("030")>  _
    Item030
    
    <System.Xml.Serialization.XmlEnumAttribute("031")>  _
    Item031
    
    <System.Xml.Serialization.XmlEnumAttribute("032")>  _
    Item032
    
    <System.Xml.Serialization.XmlEnumAttribute("033")>  _
    Item033
    
    <System.Xml.Serialization.XmlEnumAttribute("034")>  _
    Item034
    
    <System.Xml.Serialization.XmlEnumAttribute("035")>  _
    Item035
    
    ''' <summary>
    ''' Item036 is last. Appending Item037 after it would keep every existing underlying value.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("036")>  _
    Item036
End Enum
