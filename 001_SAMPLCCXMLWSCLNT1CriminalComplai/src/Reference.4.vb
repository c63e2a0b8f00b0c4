' Data classes that XmlSerializer maps to and from criminal-complaint XML in the CourtXML/3
' namespace for use with ASP.NET SOAP services. CriminalComplaintDocument is the top-level object:
' it holds the filing section, one defendant, an array of charges and the prosecutor, and
' DefendantType in turn holds the name, alternate names, address, phones and personal details.
' Each property only reads and writes its private field, so the XML shape comes entirely from the
' attributes. SubmittingAgencyORI and HoldResponse derive from SoapHeader, so they travel in the
' SOAP header rather than in the body.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PartyNameType
    Inherits PartyNameBaseType
    
    ''' <summary>
    ''' Written as the currentNameIndicator XML attribute; with no companion Specified flag, the
    ''' serializer always emits it, so an unset value still goes out as "false".
    ''' </summary>
    Private currentNameIndicatorField As Boolean
    
    ''' <summary>
    ''' Serialized as an attribute; a Nothing value leaves the attribute out of the element
    ''' entirely.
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
    ''' Same attribute mapping as PartyNameType.nameTypeText, but this type has no
    ''' currentNameIndicator, so alternate names carry no current-name flag.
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
    ''' Serialized as a child element named ID, not as an attribute, because the property has no
    ''' XmlAttribute marker.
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
    ''' Members with no XmlAttribute marker become child elements, and XmlSerializer writes them in
    ''' declaration order, so reordering these properties changes the element order of the Defendant
    ''' XML.
    ''' </summary>
    Private partyKeyField As IntegrationIDType
    
    ''' <summary>
    ''' Declared as the base type PartyNameBaseType; PartyNameType above is one subclass that adds
    ''' currentNameIndicator and nameTypeText.
    ''' </summary>
    Private partyNameField As PartyNameBaseType
    
    ''' <summary>
    ''' Through the XmlElement("PartyAlternateName") marker the array is flattened: each entry
    ''' becomes its own PartyAlternateName sibling element with no wrapping element, and a Nothing
    ''' or empty array writes nothing.
    ''' </summary>
    Private partyAlternateNameField() As DefendantTypePartyAlternateName
    
    Private partyAddressField As PartyAddressBaseType
    
    ''' <summary>
    ''' Flattened like PartyAlternateName: one PartyTelephoneNumber element per entry, in array
    ''' order.
    ''' </summary>
    Private partyTelephoneNumberField() As TelephoneNumberBaseType
    
    ''' <summary>
    ''' Typed as xsd:anyURI in the XML; the value is kept as a plain String.
    ''' </summary>
    Private partyEmailField As String
    
    ''' <summary>
    ''' DataType "date" writes only the calendar date as xsd:date, so any time part is dropped; for
    ''' example a value of 14 May 1980 2:30 PM is written as 1980-05-14. Each entry becomes a
    ''' separate PersonBirthDate element.
    ''' </summary>
    Private personBirthDateField() As Date
    
    ''' <summary>
    ''' IsNullable true means a Nothing value is written as an element with xsi:nil="true" instead
    ''' of being left out.
    ''' </summary>
    Private personCitizenshipTextField As CountryTypeCodeTextType
    
    Private maritalStatusTextField As MaritalStatusCodeTextType
    
    ''' <summary>
    ''' Flattened array of ForeignLanguageText elements; because IsNullable is true, a Nothing entry
    ''' inside the array is written as an element marked xsi:nil.
    ''' </summary>
    Private foreignLanguageTextField() As ForeignLanguageTextType
    
    ''' <summary>
    ''' A Boolean has no Nothing state, so on its own it cannot show whether the element was
    ''' present; InterpreterNeededIndicatorSpecified supplies that.
    ''' </summary>
    Private interpreterNeededIndicatorField As Boolean
    
    ''' <summary>
    ''' Controls whether InterpreterNeededIndicator is serialized: when False the element is left
    ''' out regardless of the indicator's value, and on deserialization the serializer sets it True
    ''' only if the element was present. Callers must set both members to send a value.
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
            Me.interpreterNeededIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InterpreterNeededIndicatorSpecified() As Boolean
        Get
            ' Marked XmlIgnore so the flag itself never appears in the XML; the serializer matches
            ' it to InterpreterNeededIndicator by the name suffix "Specified".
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
    ''' Same single ID element layout as IntegrationIDType, kept as a separate class so the schema
    ''' type name differs.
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
    
    ''' <summary>
    ''' Same single ID element layout as CourtJurisdictionORIType.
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
Public Class CriminalComplaintDocumentFiling
    
    ''' <summary>
    ''' Child elements of Filing are written in declaration order: agency, complaint type,
    ''' jurisdiction, other agency numbers, then the two fingerprint indicators.
    ''' </summary>
    Private prosecutingAgencyORIField As ProsecutingAgencyORIType
    
    Private complaintTypeTextField As CriminalComplaintDocumentFilingComplaintTypeText
    
    Private courtJurisdictionORIField As CourtJurisdictionORIType
    
    ''' <summary>
    ''' Flattened: each entry becomes an OtherAgencyNumber sibling element, and a Nothing array
    ''' writes none.
    ''' </summary>
    Private otherAgencyNumberField() As OtherAgencyNumberType
    
    ''' <summary>
    ''' With no Specified companion, this and FingerprintsNeededIndicator are always emitted, as
    ''' "false" when never set.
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
    ''' Element order of the document follows these declarations: EFileID, SubmittingAgencyORI,
    ''' Filing, Defendant, Charge, Prosecutor, ProbableCauseText; schemaVersion and
    ''' messageProducedDateTime go on the root as attributes.
    ''' </summary>
    Private eFileIDField As EFileIDType
    
    ''' <summary>
    ''' Typed as SubmittingAgencyORIType, which is a different class from the SubmittingAgencyORI
    ''' SOAP header class further down; values are not shared between the two.
    ''' </summary>
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    Private filingField As CriminalComplaintDocumentFiling
    
    Private defendantField As DefendantType
    
    ''' <summary>
    ''' Flattened array: each charge is written as its own Charge element directly under the
    ''' document, in array order.
    ''' </summary>
    Private chargeField() As ChargeInType
    
    Private prosecutorField As CriminalComplaintDocumentProsecutor
    
    Private probableCauseTextField As String
    
    ''' <summary>
    ''' Written as the schemaVersion attribute on the document element; a Nothing value omits it.
    ''' </summary>
    Private schemaVersionField As String
    
    ''' <summary>
    ''' Written as an xsd:dateTime attribute, but only when messageProducedDateTimeSpecified is
    ''' True; assigning this value alone leaves it out of the XML.
    ''' </summary>
    Private messageProducedDateTimeField As Date
    
    ''' <summary>
    ''' XmlSerializer reads this as the presence flag for messageProducedDateTime: False by default,
    ''' so the timestamp is skipped until a caller sets it to True, and on deserialization it is
    ''' True only if the attribute appeared.
    ''' </summary>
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
    ''' Inheriting SoapHeader lets this class be bound to a web-service proxy member and sent as a
    ''' header element whose namespace comes from the XmlRoot marker; IsNullable false there means
    ''' no xsi:nil root is ever written.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' Through XmlAnyAttribute, any attribute on the header element that no other member maps is
    ''' collected here when reading and written back out when serializing.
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
    ''' Header carried in the SOAP response; RetrievalCode is its only mapped child element.
    ''' </summary>
    Private retrievalCodeField As String
    
    ''' <summary>
    ''' Holds unmapped attributes of the HoldResponse element, the same way as
    ''' SubmittingAgencyORI.AnyAttr.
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
