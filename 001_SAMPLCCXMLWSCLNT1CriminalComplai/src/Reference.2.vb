' Plain data classes that map the XML messages of a court filing exchange: release and pull
' requests with their replies, criminal complaint and tab charge document responses with their
' status shapes, small identifier wrappers, and fault bodies for SOAP 1.1 and SOAP 1.2. None of
' the classes holds logic; each property only reads or writes one private field, and
' System.Xml.Serialization.XmlSerializer turns the attributes into elements, attributes and
' choices. A PullReply nests one document response or one fault in its Item, and a document
' response nests one status object in its own Item. Each optional Date, Integer or Decimal has a
' Specified flag that callers must set for the value to be written.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Reply holding the same MessageID, schemaVersion and produced timestamp as ReleaseRequest, plus
''' MessageReleased. The class-level attributes make the debugger step over the accessors, allow
''' runtime serialization through Serializable, and place the type in the court schema namespace for
''' XmlSerializer.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReleaseReply
    
    ''' <summary>
    ''' Backs MessageID, which is typed as xs:anyURI on the wire; Nothing leaves the MessageID
    ''' element out entirely.
    ''' </summary>
    Private messageIDField As String
    
    ''' <summary>
    ''' A Boolean with no Specified companion, so MessageReleased is written on every serialization,
    ''' as false when it was never set.
    ''' </summary>
    Private messageReleasedField As Boolean
    
    Private schemaVersionField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue; that default is never emitted, because the attribute is written
    ''' only while messageProducedDateTimeFieldSpecified is True.
    ''' </summary>
    Private messageProducedDateTimeField As Date
    
    ''' <summary>
    ''' XmlSerializer reads this flag to decide whether to write messageProducedDateTime, and sets
    ''' it to True when reading finds the attribute.
    ''' </summary>
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
        End Set
    End Property
    
    Public Property MessageReleased() As Boolean
        Get
            Return Me.messageReleasedField
        End Get
        Set
            Me.messageReleasedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped to an XML attribute on this element rather than a child element; Nothing omits the
    ''' attribute.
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
    ''' XmlIgnore keeps the flag itself out of the XML. Assigning messageProducedDateTime without
    ''' also setting this to True drops the timestamp on serialization without any error.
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
''' Request counterpart of ReleaseReply: the same identifying members without MessageReleased.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReleaseRequest
    
    Private messageIDField As String
    
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same anyURI mapping as ReleaseReply.MessageID, so a MessageID copied between the two classes
    ''' is written the same way.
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
    ''' Example: messageProducedDateTime set to some date while this stays False yields an element
    ''' whose only attribute is schemaVersion.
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
''' One of three status shapes that CriminalComplaintDocumentResponse.Item can hold; which class is
''' stored there is what the XML records as the outcome.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CriminalComplaintDocumentResponseAcceptedByCourt
    
    ''' <summary>
    ''' Nothing omits the CourtFileNumber element; a CourtFileNumberType whose ID is Nothing still
    ''' produces an empty CourtFileNumber element.
    ''' </summary>
    Private courtFileNumberField As CourtFileNumberType
    
    ''' <summary>
    ''' No Specified flag accompanies this Date, so an unset value is still written, as 0001-01-01.
    ''' </summary>
    Private caseFiledDateField As Date
    
    Public Property CourtFileNumber() As CourtFileNumberType
        Get
            Return Me.courtFileNumberField
        End Get
        Set
            Me.courtFileNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar part in yyyy-MM-dd form, and reading gives a Date at
    ''' midnight, so any time of day assigned here is lost in a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property CaseFiledDate() As Date
        Get
            Return Me.caseFiledDateField
        End Get
        Set
            Me.caseFiledDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one string in an ID child element; EFileIDType, SubmittingAgencyORIType and
''' AttorneyBarNumberType use the same layout but stay separate classes, each bound to its own
''' schema type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CourtFileNumberType
    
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
''' Rejected status; ReasonText and CommentText are independent optional strings, each omitted when
''' Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CriminalComplaintDocumentResponseRejected
    
    Private reasonTextField As String
    
    Private commentTextField As String
    
    Public Property ReasonText() As String
        Get
            Return Me.reasonTextField
        End Get
        Set
            Me.reasonTextField = value
        End Set
    End Property
    
    Public Property CommentText() As String
        Get
            Return Me.commentTextField
        End Get
        Set
            Me.commentTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Pending status with only ReasonText; an instance whose text is Nothing still produces an empty
''' PendingCourtReview element, so the status itself survives a round trip.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CriminalComplaintDocumentResponsePendingCourtReview
    
    Private reasonTextField As String
    
    Public Property ReasonText() As String
        Get
            Return Me.reasonTextField
        End Get
        Set
            Me.reasonTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Response to a criminal complaint document: filing and agency identifiers, a repeatable list of
''' other agency numbers, at most one status object in Item, and the schemaVersion and timestamp
''' attributes shared with the other messages.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CriminalComplaintDocumentResponse
    
    Private eFileIDField As EFileIDType
    
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    ''' <summary>
    ''' Nothing and an empty array both produce no OtherAgencyNumber elements, and reading a
    ''' response without any leaves this Nothing.
    ''' </summary>
    Private otherAgencyNumberField() As OtherAgencyNumberType
    
    ''' <summary>
    ''' Holds a Rejected, AcceptedByCourt or PendingCourtReview instance of the criminal complaint
    ''' classes; the element name is picked from its runtime type.
    ''' </summary>
    Private itemField As Object
    
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    Public Property EFileID() As EFileIDType
        Get
            Return Me.eFileIDField
        End Get
        Set
            Me.eFileIDField = value
        End Set
    End Property
    
    Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
        Get
            Return Me.submittingAgencyORIField
        End Get
        Set
            Me.submittingAgencyORIField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Naming the element on an array property flattens it: each entry becomes a sibling
    ''' OtherAgencyNumber element with no wrapper, so two entries give two consecutive elements and
    ''' reading them back yields a two-element array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OtherAgencyNumber")>  _
    Public Property OtherAgencyNumber() As OtherAgencyNumberType()
        Get
            Return Me.otherAgencyNumberField
        End Get
        Set
            Me.otherAgencyNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three XmlElement attributes form a choice. On writing, the runtime type of Item selects
    ''' Rejected, AcceptedByCourt or PendingCourtReview as the element name; on reading, the element
    ''' name selects the class to create. Any other type makes Serialize throw
    ''' InvalidOperationException, and Nothing writes no status element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Rejected", GetType(CriminalComplaintDocumentResponseRejected)),  _
     System.Xml.Serialization.XmlElementAttribute("AcceptedByCourt", GetType(CriminalComplaintDocumentResponseAcceptedByCourt)),  _
     System.Xml.Serialization.XmlElementAttribute("PendingCourtReview", GetType(CriminalComplaintDocumentResponsePendingCourtReview))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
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
    ''' Same role as the flag on the release and pull messages: the timestamp attribute appears only
    ''' while this is True.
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

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EFileIDType
    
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

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmittingAgencyORIType
    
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
''' One OtherAgencyNumber entry: the identifier plus two descriptive strings, each a child element
''' omitted when Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OtherAgencyNumberType
    
    Private idField As String
    
    Private iDTypeTextField As String
    
    Private iDTypeCodeTextField As String
    
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property IDTypeText() As String
        Get
            Return Me.iDTypeTextField
        End Get
        Set
            Me.iDTypeTextField = value
        End Set
    End Property
    
    Public Property IDTypeCodeText() As String
        Get
            Return Me.iDTypeCodeTextField
        End Get
        Set
            Me.iDTypeCodeTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Tab charge counterpart of the criminal complaint status classes; the members and mappings match,
''' but the types are distinct, so each response binds only its own status classes in Item.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TabChargeDocumentResponseAcceptedByCourt
    
    Private courtFileNumberField As CourtFileNumberType
    
    Private caseFiledDateField As Date
    
    Public Property CourtFileNumber() As CourtFileNumberType
        Get
            Return Me.courtFileNumberField
        End Get
        Set
            Me.courtFileNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with the complaint status, only the date part is serialized, and the value is written
    ''' even when never assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property CaseFiledDate() As Date
        Get
            Return Me.caseFiledDateField
        End Get
        Set
            Me.caseFiledDateField = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TabChargeDocumentResponseRejected
    
    Private reasonTextField As String
    
    Private commentTextField As String
    
    Public Property ReasonText() As String
        Get
            Return Me.reasonTextField
        End Get
        Set
            Me.reasonTextField = value
        End Set
    End Property
    
    Public Property CommentText() As String
        Get
            Return Me.commentTextField
        End Get
        Set
            Me.commentTextField = value
        End Set
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TabChargeDocumentResponsePendingCourtReview
    
    Private reasonTextField As String
    
    Public Property ReasonText() As String
        Get
            Return Me.reasonTextField
        End Get
        Set
            Me.reasonTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Same layout as CriminalComplaintDocumentResponse, differing only in the status classes that Item
''' accepts.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TabChargeDocumentResponse
    
    Private eFileIDField As EFileIDType
    
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    Private otherAgencyNumberField() As OtherAgencyNumberType
    
    Private itemField As Object
    
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    Public Property EFileID() As EFileIDType
        Get
            Return Me.eFileIDField
        End Get
        Set
            Me.eFileIDField = value
        End Set
    End Property
    
    Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
        Get
            Return Me.submittingAgencyORIField
        End Get
        Set
            Me.submittingAgencyORIField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("OtherAgencyNumber")>  _
    Public Property OtherAgencyNumber() As OtherAgencyNumberType()
        Get
            Return Me.otherAgencyNumberField
        End Get
        Set
            Me.otherAgencyNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Choice over the tab charge status classes only; assigning a criminal complaint status object
    ''' here is not a listed type and fails at serialization. The order of the three attributes
    ''' differs from the complaint response but does not change which element name is used.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PendingCourtReview", GetType(TabChargeDocumentResponsePendingCourtReview)),  _
     System.Xml.Serialization.XmlElementAttribute("AcceptedByCourt", GetType(TabChargeDocumentResponseAcceptedByCourt)),  _
     System.Xml.Serialization.XmlElementAttribute("Rejected", GetType(TabChargeDocumentResponseRejected))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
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
''' Open detail content of a SOAP 1.2 fault. The class name carries a 1 because detail is already
''' taken by the SOAP 1.1 type below; TypeName restores the schema name detail.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="detail", [Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class detail1
    
    Private anyField() As System.Xml.XmlElement
    
    Private anyAttrField() As System.Xml.XmlAttribute
    
    ''' <summary>
    ''' XmlAnyElement gathers every child element that no property maps, keeping arbitrary fault
    ''' detail as raw XmlElement nodes that are written back unchanged.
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
    ''' Likewise gathers attributes of the detail element that no property maps; Nothing writes
    ''' none.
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
''' One language-tagged reason string of a SOAP 1.2 fault; Fault1.Reason holds one per language.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class reasontext
    
    Private langField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Qualified in the XML namespace, so this is written as xml:lang; for example lang = en gives
    ''' xml:lang="en" on the Text element.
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
    ''' XmlText makes Value the element's text content instead of a child element, so lang and Value
    ''' together form one Text element.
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
''' Recursive type: each subcode may hold a further Subcode, forming a chain that ends at the first
''' Nothing. A faultcode whose Subcode has Value A and whose inner Subcode has Value B serializes as
''' Subcode elements nested two deep.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class subcode
    
    ''' <summary>
    ''' An XmlQualifiedName is written as prefix:localname, so its namespace must be resolvable
    ''' through a prefix when the XML is read back.
    ''' </summary>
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
''' Top of the SOAP 1.2 code chain; same shape as subcode but a separate type mapped to the Code
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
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
''' SOAP 1.2 Fault body; TypeName keeps the wire name Fault, and PullReply tells it apart from the
''' SOAP 1.1 Fault by namespace alone.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="Fault", [Namespace]:="http://www.w3.org/2003/05/soap-envelope"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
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
    ''' The array is wrapped in a Reason element with one Text child per entry; IsNullable false
    ''' means Nothing entries are skipped rather than written as nil.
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
    ''' Node and Role are plain strings typed as anyURI; either is omitted when Nothing.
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
''' SOAP 1.1 fault detail with the same open content model as detail1, but in the SOAP 1.1 envelope
''' namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.xmlsoap.org/soap/envelope/"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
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
''' SOAP 1.1 Fault. The Fault element is namespaced, while its four children are written with no
''' namespace through Form Unqualified.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.xmlsoap.org/soap/envelope/"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Fault
    
    Private faultcodeField As System.Xml.XmlQualifiedName
    
    Private faultstringField As String
    
    Private faultactorField As String
    
    Private detailField As detail
    
    ''' <summary>
    ''' Removing Form Unqualified would place these children in the envelope namespace, and faults
    ''' read from XML with unqualified children would no longer fill these properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property faultcode() As System.Xml.XmlQualifiedName
        Get
            Return Me.faultcodeField
        End Get
        Set
            Me.faultcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property faultstring() As String
        Get
            Return Me.faultstringField
        End Get
        Set
            Me.faultstringField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI")>  _
    Public Property faultactor() As String
        Get
            Return Me.faultactorField
        End Get
        Set
            Me.faultactorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property shares the name detail with its type; Nothing omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
''' Reply to a PullRequest: the retrieval code, two counters, the message identifier, and at most
''' one payload in Item, which is either document response or a fault in either SOAP version.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PullReply
    
    Private retrievalCodeField As String
    
    ''' <summary>
    ''' An Integer with no Specified flag, so it is written on every serialization, as 0 when unset.
    ''' </summary>
    Private remainingMessagesCountField As Integer
    
    Private messageIDField As String
    
    Private messagePulledCountField As Integer
    
    ''' <summary>
    ''' MessagePulledCount is written only while this is True; reading sets it when the element is
    ''' present, so False after reading means the reply carried no count.
    ''' </summary>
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
    
    Public Property MessagePulledCount() As Integer
        Get
            Return Me.messagePulledCountField
        End Get
        Set
            Me.messagePulledCountField = value
        End Set
    End Property
    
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
    ''' Four-way choice. Two options share the element name Fault and differ only in namespace: a
    ''' Fault instance is written in the SOAP 1.1 envelope namespace and a Fault1 in the SOAP 1.2
    ''' one, and on reading the namespace of the Fault element decides which class is created. The
    ''' other two names select the criminal complaint or tab charge document response.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CriminalComplaintDocumentResponse", GetType(CriminalComplaintDocumentResponse)),  _
     System.Xml.Serialization.XmlElementAttribute("Fault", GetType(Fault), [Namespace]:="http://schemas.xmlsoap.org/soap/envelope/"),  _
     System.Xml.Serialization.XmlElementAttribute("TabChargeDocumentResponse", GetType(TabChargeDocumentResponse)),  _
     System.Xml.Serialization.XmlElementAttribute("Fault", GetType(Fault1), [Namespace]:="http://www.w3.org/2003/05/soap-envelope")>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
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
''' Request counterpart of PullReply, carrying only RetrievalCode plus the shared schemaVersion and
''' timestamp attributes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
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

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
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
''' Holds the AttorneyBarNumber as a nested element; Nothing omits it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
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
''' One element that carries both a code attribute and text content; for example code = X with Value
''' = Y is written as an element with attribute code="X" and text Y.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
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
''' Level and Status are optional in different ways: Level through a Specified flag, Status through
''' an explicit nil element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class BloodAlcoholConcentrationType
    
    ''' <summary>
    ''' A Decimal defaults to 0, so without levelFieldSpecified a zero level and a missing level
    ''' would look the same.
    ''' </summary>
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
    ''' Must be True for Level to be written; reading XML without a Level element leaves it False
    ''' and Level at 0.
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
    ''' IsNullable true writes a Nothing Status as an empty element with xsi:nil="true" instead of
    ''' leaving it out, and reading that element gives Nothing back.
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
