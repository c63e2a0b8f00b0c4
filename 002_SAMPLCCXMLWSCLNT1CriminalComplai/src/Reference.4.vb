' Defines the XML data classes, SOAP header classes and asynchronous-completion types used to
' exchange criminal complaint documents with an XML web service. CriminalComplaintDocument is the
' top of the object graph: it holds a filing, a defendant, repeated charges and prosecutor
' details. XmlSerializer writes each public property as a child element in one shared XML
' namespace, or as an attribute where a property is marked that way. A value-type property paired
' with a Specified flag is written only when that flag is True. SubmittingAgencyORI and
' HoldResponse derive from SoapHeader, and the three CompletedEventArgs classes hold an
' asynchronous call's result array and rethrow its error or cancellation when Result is read.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Each data class and enum in this file uses this same XmlType namespace. Changing it on one class
''' alone would put that class's elements in a different namespace from the rest of the document,
''' and they would no longer match on read. SerializableAttribute also permits runtime serialization
''' of instances.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PartyNameType
    Inherits PartyNameBaseType
    
    ''' <summary>
    ''' This is a value type with no Specified partner, so the serializer always writes the
    ''' currentNameIndicator attribute, as false when it was never set.
    ''' </summary>
    Private currentNameIndicatorField As Boolean
    
    ''' <summary>
    ''' This is serialized as an attribute on the name element. A Nothing value leaves the attribute
    ''' out of the output.
    ''' </summary>
    Private nameTypeTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentNameIndicator() As Boolean
        Get
            Return Me.currentNameIndicatorField
        End Get
        Set
            Me.currentNameIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property nameTypeText() As String
        Get
            Return Me.nameTypeTextField
        End Get
        Set
            Me.nameTypeTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class DefendantTypePartyAlternateName
    Inherits PartyNameBaseType
    
    ''' <summary>
    ''' This is the same nameTypeText attribute as on PartyNameType. This class has no
    ''' currentNameIndicator, so an alternate name never carries that attribute.
    ''' </summary>
    Private nameTypeTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property nameTypeText() As String
        Get
            Return Me.nameTypeTextField
        End Get
        Set
            Me.nameTypeTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class IntegrationIDType
    
    ''' <summary>
    ''' The property has no XmlAttribute marking, so the value is written as an ID child element
    ''' rather than as an attribute.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class DefendantType
    
    ''' <summary>
    ''' XmlSerializer writes the child elements in the order the properties are declared. Reordering
    ''' the properties below changes the element order in the produced XML.
    ''' </summary>
    Private partyKeyField As IntegrationIDType
    
    ''' <summary>
    ''' This is typed as the base class, so it can hold a PartyNameType, with its extra
    ''' currentNameIndicator and nameTypeText attributes, or any other derived name.
    ''' </summary>
    Private partyNameField As PartyNameBaseType
    
    ''' <summary>
    ''' The XmlElement naming on the property turns the array into repeated PartyAlternateName
    ''' sibling elements with no wrapper element. Nothing or an empty array writes none.
    ''' </summary>
    Private partyAlternateNameField() As DefendantTypePartyAlternateName
    
    Private partyAddressField As PartyAddressBaseType
    
    ''' <summary>
    ''' This is written as repeated PartyTelephoneNumber elements with no enclosing list element.
    ''' </summary>
    Private partyTelephoneNumberField() As TelephoneNumberBaseType
    
    ''' <summary>
    ''' This is serialized with the xs:anyURI schema type instead of plain xs:string.
    ''' </summary>
    Private partyEmailField As String
    
    ''' <summary>
    ''' Each entry becomes its own PersonBirthDate element. The date DataType writes only the
    ''' calendar part, so 17 May 1980 at 14:30 is written as 1980-05-17 and the time of day is
    ''' dropped.
    ''' </summary>
    Private personBirthDateField() As Date
    
    ''' <summary>
    ''' IsNullable is set on the property, so a Nothing value is written as an empty element with
    ''' xsi:nil="true" instead of being left out.
    ''' </summary>
    Private personCitizenshipTextField As CountryTypeCodeTextType
    
    Private maritalStatusTextField As MaritalStatusCodeTextType
    
    ''' <summary>
    ''' This is a nullable array: each Nothing entry inside it becomes its own xsi:nil element. A
    ''' Nothing for the whole array writes no ForeignLanguageText elements at all.
    ''' </summary>
    Private foreignLanguageTextField() As ForeignLanguageTextType
    
    ''' <summary>
    ''' This is written only when interpreterNeededIndicatorFieldSpecified is True. An unset flag
    ''' therefore means the element was not sent, not that no interpreter is needed.
    ''' </summary>
    Private interpreterNeededIndicatorField As Boolean
    
    ''' <summary>
    ''' The serializer pairs this flag with InterpreterNeededIndicator by the Specified suffix. It
    ''' reads the flag before writing and sets it True when it reads the element. XmlIgnore on its
    ''' property keeps the flag itself out of the XML.
    ''' </summary>
    Private interpreterNeededIndicatorFieldSpecified As Boolean
    
    Private personAssignedIDDetailsField As DefendantTypePersonAssignedIDDetails
    
    Private personPhysicalDetailsField As DefendantTypePersonPhysicalDetails
    
    '''<remarks/>
    Public Property PartyKey() As IntegrationIDType
        Get
            Return Me.partyKeyField
        End Get
        Set
            Me.partyKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PartyName() As PartyNameBaseType
        Get
            Return Me.partyNameField
        End Get
        Set
            Me.partyNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyAlternateName")>  _
    Public Property PartyAlternateName() As DefendantTypePartyAlternateName()
        Get
            Return Me.partyAlternateNameField
        End Get
        Set
            Me.partyAlternateNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PartyAddress() As PartyAddressBaseType
        Get
            Return Me.partyAddressField
        End Get
        Set
            Me.partyAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PartyTelephoneNumber")>  _
    Public Property PartyTelephoneNumber() As TelephoneNumberBaseType()
        Get
            Return Me.partyTelephoneNumberField
        End Get
        Set
            Me.partyTelephoneNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property PartyEmail() As String
        Get
            Return Me.partyEmailField
        End Get
        Set
            Me.partyEmailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonBirthDate", DataType:="date")>  _
    Public Property PersonBirthDate() As Date()
        Get
            Return Me.personBirthDateField
        End Get
        Set
            Me.personBirthDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonCitizenshipText() As CountryTypeCodeTextType
        Get
            Return Me.personCitizenshipTextField
        End Get
        Set
            Me.personCitizenshipTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MaritalStatusText() As MaritalStatusCodeTextType
        Get
            Return Me.maritalStatusTextField
        End Get
        Set
            Me.maritalStatusTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ForeignLanguageText", IsNullable:=true)>  _
    Public Property ForeignLanguageText() As ForeignLanguageTextType()
        Get
            Return Me.foreignLanguageTextField
        End Get
        Set
            Me.foreignLanguageTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InterpreterNeededIndicator() As Boolean
        Get
            Return Me.interpreterNeededIndicatorField
        End Get
        Set
            ' Assigning a value here alone does not put it in the XML.
            ' InterpreterNeededIndicatorSpecified must also be set True.
            Me.interpreterNeededIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InterpreterNeededIndicatorSpecified() As Boolean
        Get
            Return Me.interpreterNeededIndicatorFieldSpecified
        End Get
        Set
            Me.interpreterNeededIndicatorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PersonAssignedIDDetails() As DefendantTypePersonAssignedIDDetails
        Get
            Return Me.personAssignedIDDetailsField
        End Get
        Set
            Me.personAssignedIDDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PersonPhysicalDetails() As DefendantTypePersonPhysicalDetails
        Get
            Return Me.personPhysicalDetailsField
        End Get
        Set
            Me.personPhysicalDetailsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CourtJurisdictionORIType
    
    ''' <summary>
    ''' This has the same shape as IntegrationIDType: a single ID child element. It is a distinct
    ''' type, so its XML type name differs.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ProsecutingAgencyORIType
    
    Private idField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CriminalComplaintDocumentFiling
    
    ''' <summary>
    ''' The ORI values are wrapped in their own small types, so each appears as an element
    ''' containing an ID child.
    ''' </summary>
    Private prosecutingAgencyORIField As ProsecutingAgencyORIType
    
    ''' <summary>
    ''' The enum is written as its XmlEnum text, so ComplaintWarrant is written as
    ''' "Complaint--Warrant". Extradition has no XmlEnum attribute and is written under its own
    ''' name.
    ''' </summary>
    Private complaintTypeTextField As CriminalComplaintDocumentFilingComplaintTypeText
    
    Private courtJurisdictionORIField As CourtJurisdictionORIType
    
    ''' <summary>
    ''' This is written as repeated OtherAgencyNumber elements. Nothing writes none.
    ''' </summary>
    Private otherAgencyNumberField() As OtherAgencyNumberType
    
    ''' <summary>
    ''' Unlike InterpreterNeededIndicator, neither boolean in this class has a Specified flag. Both
    ''' elements are always emitted and default to false.
    ''' </summary>
    Private fingerPrintedIndicatorField As Boolean
    
    Private fingerprintsNeededIndicatorField As Boolean
    
    '''<remarks/>
    Public Property ProsecutingAgencyORI() As ProsecutingAgencyORIType
        Get
            Return Me.prosecutingAgencyORIField
        End Get
        Set
            Me.prosecutingAgencyORIField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ComplaintTypeText() As CriminalComplaintDocumentFilingComplaintTypeText
        Get
            Return Me.complaintTypeTextField
        End Get
        Set
            Me.complaintTypeTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CourtJurisdictionORI() As CourtJurisdictionORIType
        Get
            Return Me.courtJurisdictionORIField
        End Get
        Set
            Me.courtJurisdictionORIField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OtherAgencyNumber")>  _
    Public Property OtherAgencyNumber() As OtherAgencyNumberType()
        Get
            Return Me.otherAgencyNumberField
        End Get
        Set
            Me.otherAgencyNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FingerPrintedIndicator() As Boolean
        Get
            Return Me.fingerPrintedIndicatorField
        End Get
        Set
            Me.fingerPrintedIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FingerprintsNeededIndicator() As Boolean
        Get
            Return Me.fingerprintsNeededIndicatorField
        End Get
        Set
            Me.fingerprintsNeededIndicatorField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CriminalComplaintDocument
    
    ''' <summary>
    ''' This is the top of the complaint graph. Its element properties become children in
    ''' declaration order, while schemaVersion and messageProducedDateTime sit as attributes on the
    ''' enclosing element.
    ''' </summary>
    Private eFileIDField As EFileIDType
    
    ''' <summary>
    ''' This is the body-level SubmittingAgencyORIType. It is a different class from the
    ''' SubmittingAgencyORI SOAP header declared further down.
    ''' </summary>
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    Private filingField As CriminalComplaintDocumentFiling
    
    Private defendantField As DefendantType
    
    ''' <summary>
    ''' Each ChargeInType entry becomes its own Charge element directly under the document.
    ''' </summary>
    Private chargeField() As ChargeInType
    
    Private prosecutorField As CriminalComplaintDocumentProsecutor
    
    ''' <summary>
    ''' This is a plain string element. Nothing omits it, while an empty string writes an empty
    ''' element.
    ''' </summary>
    Private probableCauseTextField As String
    
    ''' <summary>
    ''' This is written as an attribute. Nothing leaves the attribute off.
    ''' </summary>
    Private schemaVersionField As String
    
    ''' <summary>
    ''' This is serialized as an xs:dateTime attribute, but only when
    ''' messageProducedDateTimeFieldSpecified is True. If the value is set to the current time but
    ''' the flag is left False, no attribute is written.
    ''' </summary>
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property EFileID() As EFileIDType
        Get
            Return Me.eFileIDField
        End Get
        Set
            Me.eFileIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
        Get
            Return Me.submittingAgencyORIField
        End Get
        Set
            Me.submittingAgencyORIField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Filing() As CriminalComplaintDocumentFiling
        Get
            Return Me.filingField
        End Get
        Set
            Me.filingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Defendant() As DefendantType
        Get
            Return Me.defendantField
        End Get
        Set
            Me.defendantField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Charge")>  _
    Public Property Charge() As ChargeInType()
        Get
            Return Me.chargeField
        End Get
        Set
            Me.chargeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Prosecutor() As CriminalComplaintDocumentProsecutor
        Get
            Return Me.prosecutorField
        End Get
        Set
            Me.prosecutorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProbableCauseText() As String
        Get
            Return Me.probableCauseTextField
        End Get
        Set
            Me.probableCauseTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property schemaVersion() As String
        Get
            Return Me.schemaVersionField
        End Get
        Set
            Me.schemaVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            Return Me.messageProducedDateTimeField
        End Get
        Set
            ' The flag in messageProducedDateTimeSpecified must also be set True, or this value is
            ' silently dropped on output.
            Me.messageProducedDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", IsNullable:=false)>  _
Public Class SubmittingAgencyORI
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Because the class derives from SoapHeader, an instance travels in the SOAP envelope header.
    ''' ID becomes a child element of the header element, and the XmlRoot with IsNullable false
    ''' means no xsi:nil root is written for it.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' XmlAnyAttribute collects every attribute on the header element that no property maps. It
    ''' writes those attributes back out when the header is serialized, so they survive a round
    ''' trip.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", IsNullable:=false)>  _
Public Class HoldResponse
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' RetrievalCode is carried as a child element of the HoldResponse SOAP header.
    ''' </summary>
    Private retrievalCodeField As String
    
    ''' <summary>
    ''' This catches unmapped attributes on the HoldResponse header element, as in
    ''' SubmittingAgencyORI.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute
    
    '''<remarks/>
    Public Property RetrievalCode() As String
        Get
            Return Me.retrievalCodeField
        End Get
        Set
            Me.retrievalCodeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmitCriminalComplaintDocumentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the raw result array of the asynchronous call. Result reads element 0 as the
    ''' Boolean return value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Exception, cancelled and userState go to AsyncCompletedEventArgs, which supplies Error,
    ''' Cancelled and UserState. The constructor is Friend, so only code in this assembly creates
    ''' these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' If Error is set, this throws a TargetInvocationException wrapping it. If the call
            ' was cancelled, it throws an InvalidOperationException. In either case results is
            ' never read unless the call completed normally.
            Me.RaiseExceptionIfNecessary
            ' This converts the first array entry to Boolean. It relies on the results array
            ' holding at least one element.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PullHeldCriminalComplaintDocumentResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This is the result array of the pull call. Element 0 carries the PullReply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This has the same construction as the submit arguments: the status values go to the base
    ''' class and the array is kept for Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PullReply
        Get
            ' This rethrows the stored failure or cancellation before any result is touched.
            ' Handlers should check Error or Cancelled first if they want to avoid the exception.
            Me.RaiseExceptionIfNecessary
            ' This casts entry 0 to PullReply. A Nothing entry yields Nothing, and an object of
            ' another type raises InvalidCastException.
            Return CType(Me.results(0),PullReply)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReleaseHeldCriminalComplaintDocumentResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This is the result array of the release call. Element 0 carries the ReleaseReply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Exception, cancelled and userState are passed to AsyncCompletedEventArgs unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ReleaseReply
        Get
            ' This throws for a failed or cancelled call, so reading Result in a handler needs the
            ' same care as in the other two argument classes.
            Me.RaiseExceptionIfNecessary
            ' This casts the first result to ReleaseReply. A Nothing entry yields Nothing rather
            ' than an error.
            Return CType(Me.results(0),ReleaseReply)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum CriminalComplaintDocumentFilingComplaintTypeText
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Summons")>  _
    ComplaintSummons
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Warrant")>  _
    ComplaintWarrant
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Order For Detention")>  _
    ComplaintOrderForDetention
    
    '''<remarks/>
    Extradition
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub PullHeldCriminalComplaintDocumentResponseCompletedEventHandler(ByVal sender As Object, ByVal e As PullHeldCriminalComplaintDocumentResponseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ReleaseHeldCriminalComplaintDocumentResponseCompletedEventHandler(ByVal sender As Object, ByVal e As ReleaseHeldCriminalComplaintDocumentResponseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SubmitCriminalComplaintDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitCriminalComplaintDocumentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Enum WeightMeasurementUnitTextType
    
    '''<remarks/>
    Pounds
End Enum
