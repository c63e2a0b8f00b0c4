Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Holds the detail of a SOAP 1.2 fault. Its XML type name is "detail" in the SOAP 1.2
''' namespace; the class is named detail1 so it can sit beside the class detail, which has the
''' same XML name in the SOAP 1.1 namespace. DebuggerStepThrough makes the debugger step over
''' these accessors.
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
    ''' Every child element of the detail element lands here as raw XmlElement nodes with no
    ''' typing; any service-specific error data must be read from these nodes by the caller.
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
    ''' Attributes on the detail element that match no member are collected here rather than
    ''' dropped.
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
''' One human-readable reason in a SOAP 1.2 fault, with its language.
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
    ''' Written as xml:lang. The Qualified form with the XML namespace gives the reserved xml
    ''' prefix; without it the attribute would be a plain lang that readers of xml:lang would
    ''' not see.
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
    ''' The reason wording is the text content of the element itself, not a child element.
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
''' A SOAP 1.2 fault subcode, which may hold a further subcode of its own.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class subcode
    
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
    
    ''' <summary>
    ''' Subcodes nest to any depth, and Nothing ends the chain; code walking it should loop
    ''' until Nothing rather than assume a fixed depth.
    ''' </summary>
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
''' The top-level code of a SOAP 1.2 fault. Value is a qualified name, a namespace plus a local
''' name, so comparing only the local part can match codes from another namespace.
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
''' The SOAP 1.2 fault body. Its XML type name is "Fault", kept under the class name Fault1 so
''' it does not clash with the SOAP 1.1 class Fault.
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
    ''' Reason is written as a wrapper element holding one "Text" element per array entry. With
    ''' IsNullable False, a Nothing entry is skipped rather than written as a nil element.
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
    ''' Node and Role are URIs by schema type but kept as plain String, so no URI parsing
    ''' happens here.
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
    ''' Wraps the SOAP 1.2 detail; Nothing when the fault carried no detail element.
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
''' Detail of a SOAP 1.1 fault, holding arbitrary elements and attributes in the same way as
''' detail1.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.xmlsoap.org/soap/envelope/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class detail
    
    Private anyField() As System.Xml.XmlElement
    
    Private anyAttrField() As System.Xml.XmlAttribute
    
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
''' The SOAP 1.1 fault body, a flat set of faultcode, faultstring, faultactor and detail rather
''' than the nested structure of Fault1.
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
    ''' Unqualified form writes faultcode, faultstring, faultactor and detail with no namespace,
    ''' as SOAP 1.1 requires for the children of Fault; a namespaced child would not match on
    ''' reading.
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
''' The reply to one pull. Besides the counts it carries exactly one Item, either a document
''' response or a fault, so callers must handle both outcomes.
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
    
    ''' <summary>
    ''' Elements are written in the order the properties are declared here; moving a property
    ''' changes the element order in the output.
    ''' </summary>
    Public Property RetrievalCode() As String
        Get
            Return Me.retrievalCodeField
        End Get
        Set
            Me.retrievalCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike MessagePulledCount this has no Specified flag, so the element is always written;
    ''' a reply built without setting it carries 0.
    ''' </summary>
    Public Property RemainingMessagesCount() As Integer
        Get
            Return Me.remainingMessagesCountField
        End Get
        Set
            Me.remainingMessagesCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Typed anyURI in the schema but kept as String, so the ID is sent exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
        End Set
    End Property
    
    Public Property MessagePulledCount() As Integer
        Get
            Return Me.messagePulledCountField
        End Get
        Set
            Me.messagePulledCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' MessagePulledCount is written only while this flag is True, and on reading the flag
    ''' becomes True only if the element was present. Left False, a count of 0 and a missing
    ''' count look the same, so check this flag before trusting MessagePulledCount.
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
    ''' The serializer picks the element name from the runtime type held in Item:
    ''' CriminalComplaintDocumentResponse, TabChargeDocumentResponse, Fault1 or Fault. Both
    ''' fault classes are written as an element named "Fault", told apart only by namespace:
    ''' SOAP 1.2 for Fault1 and SOAP 1.1 for Fault. Storing any other type here makes
    ''' serialization throw, and Nothing leaves the element out. Code reading a reply must test
    ''' the type with TypeOf before casting, since any of the four may arrive.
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
    ''' Written as an attribute on the reply element, not as a child element; Nothing leaves the
    ''' attribute out.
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
    ''' The messageProducedDateTime attribute is written only while this is True. Setting the
    ''' date alone sends nothing, and a reply without the attribute reads back as the Date
    ''' default with this flag False.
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
''' Request for the next queued message. Only RetrievalCode is an element; the version and date
''' travel as attributes of the request element.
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
    
    Public Property RetrievalCode() As String
        Get
            Return Me.retrievalCodeField
        End Get
        Set
            Me.retrievalCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing leaves the schemaVersion attribute out of the request.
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
    ''' Same rule as in PullReply: the date attribute goes out only when this is True, so set
    ''' both together.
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
''' The bar number sits in its own ID child element, so a prosecutor serializes as
''' AttorneyBarNumber wrapping ID, not as bare text.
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class CriminalComplaintDocumentProsecutor
    
    Private attorneyBarNumberField As AttorneyBarNumberType
    
    ''' <summary>
    ''' Nothing leaves the AttorneyBarNumber element out of the prosecutor.
    ''' </summary>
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
''' Code plus text pair: code is written as an attribute and Value as the element text. Nothing
''' in code omits the attribute, leaving only the text.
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
''' Blood alcohol level held as Decimal, so a reading with several decimal places keeps its
''' exact digits through serialization, with an optional status code beside it.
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
    
    Public Property Level() As Decimal
        Get
            Return Me.levelField
        End Get
        Set
            Me.levelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Level is written only while this is True. A Level of 0 with this False means no level
    ''' was sent, not a zero reading; set both when a measured level of 0 must go out.
    ''' </summary>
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
    ''' With IsNullable True, a Nothing Status is written as an empty element carrying xsi:nil
    ''' instead of being left out, and such an element reads back as Nothing.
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class VehicleOverweightMeasureType
    
    Private measureUnitTextField As WeightMeasurementUnitTextType
    
    Private measureUnitTextFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property measureUnitText() As WeightMeasurementUnitTextType
        Get
            Return Me.measureUnitTextField
        End Get
        Set
            Me.measureUnitTextField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The unit attribute is written only while this is True; otherwise whatever is in
    ''' measureUnitText is not sent, and a missing attribute reads back with this False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property measureUnitTextSpecified() As Boolean
        Get
            Return Me.measureUnitTextFieldSpecified
        End Get
        Set
            Me.measureUnitTextFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The schema type is positiveInteger but the value is held as a String, so this property
    ''' checks nothing; the caller must supply whole digits above zero, such as "12000", never
    ''' "0", "-5" or "12.5".
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="positiveInteger")>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class SpeedingType
    
    Private postedSpeedMeasureField As String
    
    Private observedSpeedMeasureField As String
    
    ''' <summary>
    ''' Both speeds are positiveInteger in the schema but held as String, so nothing here checks
    ''' them; a posted "55" with an observed "72" is the expected shape. Nothing leaves the
    ''' element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property PostedSpeedMeasure() As String
        Get
            Return Me.postedSpeedMeasureField
        End Get
        Set
            Me.postedSpeedMeasureField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property ObservedSpeedMeasure() As String
        Get
            Return Me.observedSpeedMeasureField
        End Get
        Set
            Me.observedSpeedMeasureField = value
        End Set
    End Property
End Class

''' <summary>
''' Same code plus text shape as BACStatusTypeCodeTextType: code as attribute, Value as element
''' text.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class CitationAccidentTypeCodeTextType
    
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class VehicleLicensePlateTypePlateNumber
    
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
''' PlateState is plain text, while the plate number is wrapped in a child ID element through
''' VehicleLicensePlateTypePlateNumber.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class VehicleLicensePlateType
    
    Private plateStateField As String
    
    Private plateNumberField As VehicleLicensePlateTypePlateNumber
    
    Public Property PlateState() As String
        Get
            Return Me.plateStateField
        End Get
        Set
            Me.plateStateField = value
        End Set
    End Property
    
    Public Property PlateNumber() As VehicleLicensePlateTypePlateNumber
        Get
            Return Me.plateNumberField
        End Get
        Set
            Me.plateNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Code plus text pair; code goes out as an attribute and is omitted when Nothing.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class CommunityOfOffenseCodeTextType
    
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class SupplementalStatuteIDType
    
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
''' A supplemental statute: the ID is wrapped in its own element, followed by the cite and
''' description as text elements in that order.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class SupplementalStatuteType
    
    Private statuteIDField As SupplementalStatuteIDType
    
    Private statuteOrdinanceRuleCiteField As String
    
    Private chargeDescriptionTextField As String
    
    Public Property StatuteID() As SupplementalStatuteIDType
        Get
            Return Me.statuteIDField
        End Get
        Set
            Me.statuteIDField = value
        End Set
    End Property
    
    Public Property StatuteOrdinanceRuleCite() As String
        Get
            Return Me.statuteOrdinanceRuleCiteField
        End Get
        Set
            Me.statuteOrdinanceRuleCiteField = value
        End Set
    End Property
    
    Public Property ChargeDescriptionText() As String
        Get
            Return Me.chargeDescriptionTextField
        End Get
        Set
            Me.chargeDescriptionTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Code plus text pair for the supplemental statute type; code is an attribute, Value the
''' element text.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class SupplementalStatuteTypeCodeTextType
    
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
''' XmlInclude lets the serializer accept a ChargeInTypeChargeStatuteSupplemental wherever this
''' base type is declared, marking it with xsi:type, and map that xsi:type back to the derived
''' class when reading. A further subclass not listed here makes serialization throw.
''' </summary>
<System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeInTypeChargeStatuteSupplemental)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class ChargeSupplementalStatuteOrdinanceRuleInType
    
    Private statuteTypeTextField As SupplementalStatuteTypeCodeTextType
    
    Private statuteField As SupplementalStatuteType
    
    ''' <summary>
    ''' As with Status above, Nothing here produces a nil element rather than no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StatuteTypeText() As SupplementalStatuteTypeCodeTextType
        Get
            Return Me.statuteTypeTextField
        End Get
        Set
            Me.statuteTypeTextField = value
        End Set
    End Property
    
    Public Property Statute() As SupplementalStatuteType
        Get
            Return Me.statuteField
        End Get
        Set
            Me.statuteField = value
        End Set
    End Property
End Class

''' <summary>
''' Inherits StatuteTypeText and Statute; the base members are written before SeverityLevelText,
''' so the derived element always follows them.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class ChargeInTypeChargeStatuteSupplemental
    Inherits ChargeSupplementalStatuteOrdinanceRuleInType
    
    Private severityLevelTextField As OffenseSeverityLevelTypeCodeTextType
    
    ''' <summary>
    ''' Nothing produces a nil SeverityLevelText element, not an absent one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SeverityLevelText() As OffenseSeverityLevelTypeCodeTextType
        Get
            Return Me.severityLevelTextField
        End Get
        Set
            Me.severityLevelTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Code plus text pair for severity level; Nothing in code omits the attribute.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class OffenseSeverityLevelTypeCodeTextType
    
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
''' Code plus text pair for a general offense; same attribute and text layout as the other code
''' types.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class GeneralOffenseCodeTextTypeCodeTextType
    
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class StatuteIDType
    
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
''' Unlike RuleType and SupplementalStatuteType this carries no StatuteOrdinanceRuleCite, only
''' the wrapped ID and the description.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class StatuteInType
    
    Private statuteIDField As StatuteIDType
    
    Private chargeDescriptionTextField As String
    
    Public Property StatuteID() As StatuteIDType
        Get
            Return Me.statuteIDField
        End Get
        Set
            Me.statuteIDField = value
        End Set
    End Property
    
    Public Property ChargeDescriptionText() As String
        Get
            Return Me.chargeDescriptionTextField
        End Get
        Set
            Me.chargeDescriptionTextField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class RuleIDType
    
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
''' A rule: wrapped RuleID, then cite, then description, written in that order.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class RuleType
    
    Private ruleIDField As RuleIDType
    
    Private statuteOrdinanceRuleCiteField As String
    
    Private chargeDescriptionTextField As String
    
    Public Property RuleID() As RuleIDType
        Get
            Return Me.ruleIDField
        End Get
        Set
            Me.ruleIDField = value
        End Set
    End Property
    
    Public Property StatuteOrdinanceRuleCite() As String
        Get
            Return Me.statuteOrdinanceRuleCiteField
        End Get
        Set
            Me.statuteOrdinanceRuleCiteField = value
        End Set
    End Property
    
    Public Property ChargeDescriptionText() As String
        Get
            Return Me.chargeDescriptionTextField
        End Get
        Set
            Me.chargeDescriptionTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries no ID element at all, only the cite and description, so a pending statute is
''' identified by its cite text alone.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class PendingStatuteType
    
    Private statuteOrdinanceRuleCiteField As String
    
    Private chargeDescriptionTextField As String
    
    Public Property StatuteOrdinanceRuleCite() As String
        Get
            Return Me.statuteOrdinanceRuleCiteField
        End Get
        Set
            Me.statuteOrdinanceRuleCiteField = value
        End Set
    End Property
    
    Public Property ChargeDescriptionText() As String
        Get
            Return Me.chargeDescriptionTextField
        End Get
        Set
            Me.chargeDescriptionTextField = value
        End Set
    End Property
End Class

''' <summary>
''' The ordinance category ID is wrapped in its own ID child element, like the other ID types
''' here.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class OrdinanceCategoryIDType
    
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
