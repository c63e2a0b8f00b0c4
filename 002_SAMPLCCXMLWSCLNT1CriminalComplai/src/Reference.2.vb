' Maps message XML to plain objects for XmlSerializer, covering a pull request, its reply, SOAP
' 1.1 and SOAP 1.2 fault bodies, and a few complaint parts. A PullRequest carries a retrieval code
' outward, and a PullReply carries counts, a message ID and one Item back. That Item is a response
' document or a fault of either SOAP version, and the serializer picks its type from the element's
' name and namespace. The fault classes nest: Fault1 holds a faultcode, which starts a subcode
' chain, plus reasontext entries and wildcard detail1 content. Value-type members that may be
' absent are paired with XmlIgnore Specified flags, which decide whether they are written at all.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Holds whatever children and attributes a SOAP 1.2 fault Detail element carries, without fixing
''' their shape. Its XML type name is detail, and its CLR name takes a suffix because the SOAP 1.1
''' detail class below already uses the plain name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(TypeName:="detail", [Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute()>  _
Public Class detail1
    
    Private anyField() As System.Xml.XmlElement
    
    Private anyAttrField() As System.Xml.XmlAttribute
    
    ''' <summary>
    ''' XmlAnyElement gathers every child element that no other member maps, in document order. This
    ''' class maps no named elements, so all children land here, and a Nothing array writes no
    ''' children.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Collects every attribute found on the element; Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            Me.anyAttrField = value
        End Set
    End Property
End Class

''' <summary>
''' One language-tagged reason string; Fault1.Reason holds an array of these, so a fault can state
''' its reason in several languages.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class reasontext
    
    Private langField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Qualified form in the XML namespace makes this the reserved xml:lang attribute, so a value
    ''' of en is written as xml:lang="en" rather than as a plain lang attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Qualified, [Namespace]:="http://www.w3.org/XML/1998/namespace")>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText places the string as the element's own text content, so an entry reads like &lt;Text
    ''' xml:lang="en"&gt;message&lt;/Text&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Refines a fault code by one level. Subcode has this same type, so the chain can nest to any
''' depth, and it ends at the first Subcode that is Nothing.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class subcode
    
    Private valueField As System.Xml.XmlQualifiedName
    
    Private subcodeField As subcode
    
    ''' <summary>
    ''' A namespace plus a local name, written as prefix:local text; the serializer declares the
    ''' needed prefix in scope.
    ''' </summary>
    Public Property Value() As System.Xml.XmlQualifiedName
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    Public Property Subcode() As subcode
        Get
            Return Me.subcodeField
        End Get
        Set
            Me.subcodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Top of the SOAP 1.2 code chain: Value holds the main code and Subcode begins the optional chain.
''' It has the same two members as subcode but is a separate type.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class faultcode
    
    Private valueField As System.Xml.XmlQualifiedName
    
    Private subcodeField As subcode
    
    Public Property Value() As System.Xml.XmlQualifiedName
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    Public Property Subcode() As subcode
        Get
            Return Me.subcodeField
        End Get
        Set
            Me.subcodeField = value
        End Set
    End Property
End Class

''' <summary>
''' SOAP 1.2 fault body. Its XML type name is Fault in the 1.2 envelope namespace, while the CLR
''' name is Fault1 because the SOAP 1.1 class below already takes Fault.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(TypeName:="Fault", [Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class Fault1
    
    Private codeField As faultcode
    
    Private reasonField() As reasontext
    
    Private nodeField As String
    
    Private roleField As String
    
    Private detailField As detail1
    
    Public Property Code() As faultcode
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serializes as a Reason wrapper holding one Text element per array entry. With IsNullable
    ''' False, Nothing entries are left out instead of being written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Text", IsNullable:=false)>  _
    Public Property Reason() As reasontext()
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Held as a plain String but typed anyURI in the schema; Role below follows the same rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property Node() As String
        Get
            Return Me.nodeField
        End Get
        Set
            Me.nodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property Role() As String
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this to Nothing leaves the Detail element out entirely.
    ''' </summary>
    Public Property Detail() As detail1
        Get
            Return Me.detailField
        End Get
        Set
            Me.detailField = value
        End Set
    End Property
End Class

''' <summary>
''' Same wildcard shape as detail1, but in the SOAP 1.1 envelope namespace, and used only by the
''' Fault class below.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.xmlsoap.org/soap/envelope/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class detail
    
    Private anyField() As System.Xml.XmlElement
    
    Private anyAttrField() As System.Xml.XmlAttribute
    
    ''' <summary>
    ''' Receives every unmapped child element; Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            Me.anyAttrField = value
        End Set
    End Property
End Class

''' <summary>
''' SOAP 1.1 fault body. Unlike Fault1, it keeps one code as a qualified name and one plain string,
''' with no language tags and no subcode chain.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.xmlsoap.org/soap/envelope/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class Fault
    
    Private faultcodeField As System.Xml.XmlQualifiedName
    
    Private faultstringField As String
    
    Private faultactorField As String
    
    Private detailField As detail
    
    ''' <summary>
    ''' Unqualified form writes faultcode, and each sibling below, without a namespace, as SOAP 1.1
    ''' expects for fault children, even though the type itself sits in the envelope namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property faultcode() As System.Xml.XmlQualifiedName
        Get
            Return Me.faultcodeField
        End Get
        Set
            Me.faultcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property faultstring() As String
        Get
            Return Me.faultstringField
        End Get
        Set
            Me.faultstringField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unqualified like its siblings, and typed anyURI while held as a String.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI")>  _
    Public Property faultactor() As String
        Get
            Return Me.faultactorField
        End Get
        Set
            Me.faultactorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property detail() As detail
        Get
            Return Me.detailField
        End Get
        Set
            Me.detailField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a pull. It reports the retrieval code, how many messages remain, and the ID and pull
''' count of the delivered message, and it carries that message or a fault in Item.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class PullReply
    
    Private retrievalCodeField As String
    
    Private remainingMessagesCountField As Integer
    
    Private messageIDField As String
    
    Private messagePulledCountField As Integer
    
    Private messagePulledCountFieldSpecified As Boolean
    
    Private itemField As Object
    
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    Public Property RetrievalCode() As String
        Get
            Return Me.retrievalCodeField
        End Get
        Set
            Me.retrievalCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This has no Specified companion, so the element is always written, and it reads back as 0
    ''' when the input lacks it.
    ''' </summary>
    Public Property RemainingMessagesCount() As Integer
        Get
            Return Me.remainingMessagesCountField
        End Get
        Set
            Me.remainingMessagesCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when MessagePulledCountSpecified is True. Setting this property does not set
    ''' the flag, so a value of 3 with the flag still False is dropped on serialization.
    ''' </summary>
    Public Property MessagePulledCount() As Integer
        Get
            Return Me.messagePulledCountField
        End Get
        Set
            Me.messagePulledCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, XmlSerializer sets this to True when the MessagePulledCount element is present.
    ''' On writing, it reads this flag to decide whether to emit that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessagePulledCountSpecified() As Boolean
        Get
            Return Me.messagePulledCountFieldSpecified
        End Get
        Set
            Me.messagePulledCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element's name and namespace pick the CLR type: CriminalComplaintDocumentResponse or
    ''' TabChargeDocumentResponse for a document, Fault1 for a Fault in the SOAP 1.2 namespace, and
    ''' Fault for one in the SOAP 1.1 namespace. Callers must test the runtime type of Item.
    ''' Assigning a type not listed makes serialization fail, and Nothing writes no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CriminalComplaintDocumentResponse", GetType(CriminalComplaintDocumentResponse)),  _
     System.Xml.Serialization.XmlElementAttribute("Fault", GetType(Fault1), [Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
     System.Xml.Serialization.XmlElementAttribute("Fault", GetType(Fault), [Namespace]:="http://schemas.xmlsoap.org/soap/envelope/"),  _
     System.Xml.Serialization.XmlElementAttribute("TabChargeDocumentResponse", GetType(TabChargeDocumentResponse))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute on the reply element; Nothing omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property schemaVersion() As String
        Get
            Return Me.schemaVersionField
        End Get
        Set
            Me.schemaVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an xs:dateTime attribute, and only when messageProducedDateTimeSpecified is True;
    ''' otherwise it reads back as the default Date.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            Return Me.messageProducedDateTimeField
        End Get
        Set
            Me.messageProducedDateTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading sets this when the attribute is present; writing consults it, exactly as with
    ''' MessagePulledCountSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property messageProducedDateTimeSpecified() As Boolean
        Get
            Return Me.messageProducedDateTimeFieldSpecified
        End Get
        Set
            Me.messageProducedDateTimeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Request side of the pull. It carries a retrieval code plus the same schemaVersion and
''' messageProducedDateTime attributes as PullReply, with the same Specified rule for the date.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class PullRequest
    
    Private retrievalCodeField As String
    
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A String element, so Nothing omits it rather than writing an empty element.
    ''' </summary>
    Public Property RetrievalCode() As String
        Get
            Return Me.retrievalCodeField
        End Get
        Set
            Me.retrievalCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property schemaVersion() As String
        Get
            Return Me.schemaVersionField
        End Get
        Set
            Me.schemaVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when messageProducedDateTimeSpecified is also set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            Return Me.messageProducedDateTimeField
        End Get
        Set
            Me.messageProducedDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property messageProducedDateTimeSpecified() As Boolean
        Get
            Return Me.messageProducedDateTimeFieldSpecified
        End Get
        Set
            Me.messageProducedDateTimeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps the bar number in an ID child element rather than holding it as text content.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class AttorneyBarNumberType
    
    Private idField As String
    
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

''' <summary>
''' Prosecutor entry identified only by an attorney bar number; Nothing omits the AttorneyBarNumber
''' element.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class CriminalComplaintDocumentProsecutor
    
    Private attorneyBarNumberField As AttorneyBarNumberType
    
    Public Property AttorneyBarNumber() As AttorneyBarNumberType
        Get
            Return Me.attorneyBarNumberField
        End Get
        Set
            Me.attorneyBarNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a code attribute with readable text. For example, code X with Value Label writes
''' &lt;Status code="X"&gt;Label&lt;/Status&gt; when used as BloodAlcoholConcentrationType.Status.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class BACStatusTypeCodeTextType
    
    Private codeField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' A measured blood alcohol level plus its status, where Level and Status follow different rules
''' for absence.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class BloodAlcoholConcentrationType
    
    Private levelField As Decimal
    
    Private levelFieldSpecified As Boolean
    
    Private statusField As BACStatusTypeCodeTextType
    
    ''' <summary>
    ''' Written only when LevelSpecified is True. Recording a level of 0.08 needs both Level = 0.08D
    ''' and LevelSpecified = True; otherwise the element is dropped and reads back as 0.
    ''' </summary>
    Public Property Level() As Decimal
        Get
            Return Me.levelField
        End Get
        Set
            Me.levelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LevelSpecified() As Boolean
        Get
            Return Me.levelFieldSpecified
        End Get
        Set
            Me.levelFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable True means a Nothing Status is written as an empty Status element marked
    ''' xsi:nil="true" instead of being omitted. Such an element reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Status() As BACStatusTypeCodeTextType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
End Class
