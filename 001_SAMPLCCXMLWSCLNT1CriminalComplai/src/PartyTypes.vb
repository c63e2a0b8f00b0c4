'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class DefendantTypePersonAssignedIDDetailsPersonStateID
    Inherits PersonStateIDType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DefendantTypePersonAssignedIDDetailsPersonFBIID))>  _
Public Class PersonFBIIDType
    
    ''' <summary>
    ''' Backing store for ID, written as a child element named ID because the property has no
    ''' XmlElementAttribute. The defendant subclass adds no members of its own; XmlInclude on this
    ''' class lets the serializer accept that subclass wherever this type is declared and mark it
    ''' with xsi:type.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            ' The setter stores the string exactly as given, with no trimming, format or length
            ' check, so whatever is set is what the serializer writes.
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
Public Class DefendantTypePersonAssignedIDDetailsPersonFBIID
    Inherits PersonFBIIDType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID))>  _
Public Class PersonDriverLicenseIDType
    
    ''' <summary>
    ''' Holds the licence number and sits beside the jurisdiction code below, but nothing links the
    ''' two. Each is written as its own child element, ID first and IDJurisdictionCode second,
    ''' following declaration order. Either one is left out of the XML when it is Nothing.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' Kept as a free string with no lookup or check here, and serialized as a child element rather
    ''' than as an attribute, unlike the code properties on the CodeText classes.
    ''' </summary>
    Private iDJurisdictionCodeField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            ' Nothing here clears or checks IDJurisdictionCode, so an ID can be written with no
            ' jurisdiction beside it.
            Me.idField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IDJurisdictionCode() As String
        Get
            Return Me.iDJurisdictionCodeField
        End Get
        Set
            Me.iDJurisdictionCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID
    Inherits PersonDriverLicenseIDType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DefendantTypePersonAssignedIDDetailsPersonSSNID))>  _
Public Class PersonSSNIDType
    
    ''' <summary>
    ''' Same single-ID shape as the FBI and state ID classes. The defendant subclass listed in
    ''' XmlInclude is the type that the details class actually stores in its PersonSSNID array.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            ' Stored as given. The property has no DataType, so the serializer treats the value as
            ' plain text.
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
Public Class DefendantTypePersonAssignedIDDetailsPersonSSNID
    Inherits PersonSSNIDType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonIDType
    
    ''' <summary>
    ''' This ID class carries no XmlInclude and has no subclass listed.
    ''' DefendantTypePersonAssignedIDDetails holds it directly, as a single element rather than an
    ''' array.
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
Public Class DefendantTypePersonAssignedIDDetails
    
    ''' <summary>
    ''' Only PersonID is a single value. Every other ID kind in this class is an array, so one
    ''' identifier of this kind sits beside any number of the others.
    ''' </summary>
    Private personIDField As PersonIDType
    
    ''' <summary>
    ''' Because the property has an XmlElementAttribute, each entry is written as its own sibling
    ''' PersonSSNID element with no wrapper element. On read, consecutive PersonSSNID elements are
    ''' gathered into this array. A Nothing array writes nothing.
    ''' </summary>
    Private personSSNIDField() As DefendantTypePersonAssignedIDDetailsPersonSSNID
    
    ''' <summary>
    ''' Repeated PersonDriverLicenseID elements. Each entry carries its own ID and jurisdiction
    ''' code, so two licences from different jurisdictions are two entries. For example, two entries
    ''' write two sibling elements, in the same order as the array.
    ''' </summary>
    Private personDriverLicenseIDField() As DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID
    
    ''' <summary>
    ''' Repeated PersonFBIID elements, typed as the defendant subclass so that each one is checked
    ''' against that subclass when it is read.
    ''' </summary>
    Private personFBIIDField() As DefendantTypePersonAssignedIDDetailsPersonFBIID
    
    ''' <summary>
    ''' Repeated PersonStateID elements. The element type is the defendant subclass of
    ''' PersonStateIDType.
    ''' </summary>
    Private personStateIDField() As DefendantTypePersonAssignedIDDetailsPersonStateID
    
    ''' <summary>
    ''' Unlike its siblings, this array uses PersonOtherIDType directly rather than a
    ''' defendant-specific subclass.
    ''' </summary>
    Private personOtherIDField() As PersonOtherIDType
    
    '''<remarks/>
    Public Property PersonID() As PersonIDType
        Get
            ' The serializer writes these properties in declaration order: PersonID, then the SSN,
            ' driver licence, FBI, state and other IDs. Moving a property changes the element
            ' order in the output.
            Return Me.personIDField
        End Get
        Set
            Me.personIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonSSNID")>  _
    Public Property PersonSSNID() As DefendantTypePersonAssignedIDDetailsPersonSSNID()
        Get
            ' Returns the stored array itself, not a copy, so changing an element through this
            ' getter changes what is later serialized.
            Return Me.personSSNIDField
        End Get
        Set
            Me.personSSNIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonDriverLicenseID")>  _
    Public Property PersonDriverLicenseID() As DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID()
        Get
            Return Me.personDriverLicenseIDField
        End Get
        Set
            Me.personDriverLicenseIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonFBIID")>  _
    Public Property PersonFBIID() As DefendantTypePersonAssignedIDDetailsPersonFBIID()
        Get
            Return Me.personFBIIDField
        End Get
        Set
            Me.personFBIIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonStateID")>  _
    Public Property PersonStateID() As DefendantTypePersonAssignedIDDetailsPersonStateID()
        Get
            Return Me.personStateIDField
        End Get
        Set
            Me.personStateIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonOtherID")>  _
    Public Property PersonOtherID() As PersonOtherIDType()
        Get
            Return Me.personOtherIDField
        End Get
        Set
            Me.personOtherIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ForeignLanguageTextType))>  _
Public Class LanguageTypeCodeTextType
    
    ''' <summary>
    ''' Written as the code attribute. When it is Nothing the serializer leaves the attribute off,
    ''' and only the text content remains.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' With XmlTextAttribute this becomes the element's text content. For example, code "A" with
    ''' Value "B" serializes as an element carrying code="A" whose text is B.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ForeignLanguageTextType
    Inherits LanguageTypeCodeTextType
    
    ''' <summary>
    ''' Has a Boolean attribute, which cannot be Nothing, so the serializer relies on the companion
    ''' Specified flag below to decide whether the attribute appears at all.
    ''' </summary>
    Private primaryLanguageIndicatorField As Boolean
    
    ''' <summary>
    ''' The serializer writes primaryLanguageIndicator only while this is True, and sets it to True
    ''' on read when the attribute is present. For example, Value True with Specified False writes
    ''' no attribute, while both True writes primaryLanguageIndicator="true".
    ''' </summary>
    Private primaryLanguageIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property primaryLanguageIndicator() As Boolean
        Get
            Return Me.primaryLanguageIndicatorField
        End Get
        Set
            ' Assigning the indicator does not set the Specified flag, so callers must set both,
            ' or the value is dropped on write.
            Me.primaryLanguageIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property primaryLanguageIndicatorSpecified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps this flag out of the XML. It exists only to tell the
            ' serializer about presence.
            Return Me.primaryLanguageIndicatorFieldSpecified
        End Get
        Set
            Me.primaryLanguageIndicatorFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class MaritalStatusCodeTextType
    
    ''' <summary>
    ''' Same code attribute plus text shape as LanguageTypeCodeTextType, but the two classes are
    ''' unrelated, so one cannot be assigned where the other is declared.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' Becomes the element's text through XmlTextAttribute. It is independent of code, and either
    ''' may be Nothing.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CountryTypeCodeTextType
    
    ''' <summary>
    ''' Country code, written as an attribute. It is stored as an open string with no check against
    ''' any list.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' Country text content. The same two-part pattern is repeated in each CodeText class in this
    ''' file.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TelephoneNumberType))>  _
Public Class TelephoneNumberBaseType
    
    ''' <summary>
    ''' The telephone parts are separate strings written as child elements in declaration order,
    ''' from international direct dial through suffix. None is derived from another.
    ''' </summary>
    Private telephoneInternationDirectDialIDField As String
    
    ''' <summary>
    ''' Declared to the serializer as positiveInteger but held as a string. The property itself does
    ''' no numeric conversion or range check.
    ''' </summary>
    Private telephoneCountryCodeIDField As String
    
    ''' <summary>
    ''' Area code, with the same positiveInteger declaration over a string value.
    ''' </summary>
    Private telephoneAreaCodeIDField As String
    
    ''' <summary>
    ''' Exchange part, held as a string with a positiveInteger data type.
    ''' </summary>
    Private telephoneExchangeIDField As String
    
    ''' <summary>
    ''' Subscriber part, the last of the five parts with a positiveInteger data type.
    ''' </summary>
    Private telephoneSubscriberIDField As String
    
    ''' <summary>
    ''' The suffix has no DataType, so unlike the other parts it is plain string content.
    ''' </summary>
    Private telephoneSuffixIDField As String
    
    ''' <summary>
    ''' Written as an attribute on the telephone element rather than as a child, and left off when
    ''' Nothing.
    ''' </summary>
    Private telephoneNumberUsageTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property TelephoneInternationDirectDialID() As String
        Get
            Return Me.telephoneInternationDirectDialIDField
        End Get
        Set
            ' Setters in this class assign without validation. A non-numeric string passes through
            ' here untouched.
            Me.telephoneInternationDirectDialIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property TelephoneCountryCodeID() As String
        Get
            Return Me.telephoneCountryCodeIDField
        End Get
        Set
            Me.telephoneCountryCodeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property TelephoneAreaCodeID() As String
        Get
            Return Me.telephoneAreaCodeIDField
        End Get
        Set
            Me.telephoneAreaCodeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property TelephoneExchangeID() As String
        Get
            Return Me.telephoneExchangeIDField
        End Get
        Set
            Me.telephoneExchangeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property TelephoneSubscriberID() As String
        Get
            Return Me.telephoneSubscriberIDField
        End Get
        Set
            Me.telephoneSubscriberIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TelephoneSuffixID() As String
        Get
            Return Me.telephoneSuffixIDField
        End Get
        Set
            Me.telephoneSuffixIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property telephoneNumberUsageText() As String
        Get
            Return Me.telephoneNumberUsageTextField
        End Get
        Set
            Me.telephoneNumberUsageTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds a full-number field and two flags to the base parts. The base class names this type in
''' XmlInclude, so an instance can stand where TelephoneNumberBaseType is declared, and it is then
''' written with xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class TelephoneNumberType
    Inherits TelephoneNumberBaseType
    
    ''' <summary>
    ''' Stored independently of the base class's part fields. Nothing here builds it from those
    ''' parts or checks that the two agree.
    ''' </summary>
    Private telephoneNumberFullIDField As String
    
    ''' <summary>
    ''' A Boolean attribute with no Specified companion, so it is always written, as "false" when
    ''' unset. An absent attribute reads back as False.
    ''' </summary>
    Private currentTelephoneNumberIndicatorField As Boolean
    
    ''' <summary>
    ''' Also always written. This flag and the current flag can both be True at once, because
    ''' nothing here enforces any relation between them.
    ''' </summary>
    Private invalidTelephoneNumberIndicatorField As Boolean
    
    '''<remarks/>
    Public Property TelephoneNumberFullID() As String
        Get
            Return Me.telephoneNumberFullIDField
        End Get
        Set
            Me.telephoneNumberFullIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentTelephoneNumberIndicator() As Boolean
        Get
            Return Me.currentTelephoneNumberIndicatorField
        End Get
        Set
            Me.currentTelephoneNumberIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property invalidTelephoneNumberIndicator() As Boolean
        Get
            Return Me.invalidTelephoneNumberIndicatorField
        End Get
        Set
            ' The stored flag affects only the attribute that is written. The number fields are
            ' still serialized unchanged.
            Me.invalidTelephoneNumberIndicatorField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddressForeignType
    
    ''' <summary>
    ''' Foreign addresses are kept as four free-form lines with no city, state or postal fields.
    ''' Each line is written only when it is not Nothing.
    ''' </summary>
    Private addressLine1Field As String
    
    Private addressLine2Field As String
    
    Private addressLine3Field As String
    
    ''' <summary>
    ''' The fourth line gives the foreign form one line more than the US non-standard form, which
    ''' has three lines plus city, state and zip.
    ''' </summary>
    Private addressLine4Field As String
    
    '''<remarks/>
    Public Property AddressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            Me.addressLine1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressLine2() As String
        Get
            Return Me.addressLine2Field
        End Get
        Set
            Me.addressLine2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressLine3() As String
        Get
            Return Me.addressLine3Field
        End Get
        Set
            Me.addressLine3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressLine4() As String
        Get
            Return Me.addressLine4Field
        End Get
        Set
            Me.addressLine4Field = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddressUnitTypeCodeTextType
    
    ''' <summary>
    ''' Unit type code attribute. The code plus text pattern is repeated here as its own class.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' The text content of the unit type element.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddressUSStandardTypeAddressUnit
    
    ''' <summary>
    ''' IsNullable on the property means a Nothing value is written as an empty AddressUnitType
    ''' element with xsi:nil="true" instead of being left out, and such an element reads back as
    ''' Nothing.
    ''' </summary>
    Private addressUnitTypeField As AddressUnitTypeCodeTextType
    
    ''' <summary>
    ''' A plain string with no IsNullable, so a Nothing unit number is simply left out.
    ''' </summary>
    Private addressUnitNumberField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AddressUnitType() As AddressUnitTypeCodeTextType
        Get
            Return Me.addressUnitTypeField
        End Get
        Set
            Me.addressUnitTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressUnitNumber() As String
        Get
            Return Me.addressUnitNumberField
        End Get
        Set
            Me.addressUnitNumberField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddressStreetTypeCodeTextType
    
    ''' <summary>
    ''' Street type code attribute. Its shape matches the other CodeText classes, but the types are
    ''' distinct.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class DirectionCodeTextType
    
    ''' <summary>
    ''' One direction class serves both the pre-directional and the post-directional properties of
    ''' the US standard address.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddressUSStandardType
    
    ''' <summary>
    ''' The US standard address splits the street into number, directionals, name, type and unit.
    ''' Its children are written in the declaration order shown here.
    ''' </summary>
    Private addressAttentionField As String
    
    ''' <summary>
    ''' The street number is a string, so a value such as "12A" can be held. Nothing parses it.
    ''' </summary>
    Private addressStreetNumberField As String
    
    ''' <summary>
    ''' Declared IsNullable, like the other code-typed members here, so Nothing becomes an xsi:nil
    ''' element rather than a missing one.
    ''' </summary>
    Private addressPreDirectionalField As DirectionCodeTextType
    
    Private addressStreetField As String
    
    ''' <summary>
    ''' Street type code and text, written as nil when Nothing.
    ''' </summary>
    Private addressStreetTypeField As AddressStreetTypeCodeTextType
    
    ''' <summary>
    ''' A second instance of the same direction type, placed after the street type in the output.
    ''' </summary>
    Private addressPostDirectionalField As DirectionCodeTextType
    
    ''' <summary>
    ''' This member has no IsNullable, so a Nothing unit is omitted outright. That differs from the
    ''' nil handling of its neighbours.
    ''' </summary>
    Private addressUnitField As AddressUSStandardTypeAddressUnit
    
    Private addressCityField As String
    
    ''' <summary>
    ''' State is held as free text here, not as a CodeText type with a code attribute.
    ''' </summary>
    Private addressStateField As String
    
    ''' <summary>
    ''' The zip is held as a string, so its leading zeros and any hyphenated extension survive as
    ''' given.
    ''' </summary>
    Private addressZipCodeField As String
    
    '''<remarks/>
    Public Property AddressAttention() As String
        Get
            Return Me.addressAttentionField
        End Get
        Set
            Me.addressAttentionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressStreetNumber() As String
        Get
            Return Me.addressStreetNumberField
        End Get
        Set
            Me.addressStreetNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AddressPreDirectional() As DirectionCodeTextType
        Get
            Return Me.addressPreDirectionalField
        End Get
        Set
            Me.addressPreDirectionalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressStreet() As String
        Get
            Return Me.addressStreetField
        End Get
        Set
            Me.addressStreetField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AddressStreetType() As AddressStreetTypeCodeTextType
        Get
            Return Me.addressStreetTypeField
        End Get
        Set
            Me.addressStreetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AddressPostDirectional() As DirectionCodeTextType
        Get
            Return Me.addressPostDirectionalField
        End Get
        Set
            Me.addressPostDirectionalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressUnit() As AddressUSStandardTypeAddressUnit
        Get
            Return Me.addressUnitField
        End Get
        Set
            Me.addressUnitField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressCity() As String
        Get
            Return Me.addressCityField
        End Get
        Set
            Me.addressCityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressState() As String
        Get
            Return Me.addressStateField
        End Get
        Set
            Me.addressStateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressZipCode() As String
        Get
            Return Me.addressZipCodeField
        End Get
        Set
            Me.addressZipCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class AddressUSNonStandardType
    
    ''' <summary>
    ''' The non-standard US form keeps three free street lines but shares the city, state and zip
    ''' members with the standard form. The classes are unrelated, though, and one cannot be used
    ''' for the other.
    ''' </summary>
    Private addressLine1Field As String
    
    Private addressLine2Field As String
    
    Private addressLine3Field As String
    
    Private addressCityField As String
    
    Private addressStateField As String
    
    ''' <summary>
    ''' The zip code is written as the last child element, after city and state.
    ''' </summary>
    Private addressZipCodeField As String
    
    '''<remarks/>
    Public Property AddressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            Me.addressLine1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressLine2() As String
        Get
            Return Me.addressLine2Field
        End Get
        Set
            Me.addressLine2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressLine3() As String
        Get
            Return Me.addressLine3Field
        End Get
        Set
            Me.addressLine3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressCity() As String
        Get
            Return Me.addressCityField
        End Get
        Set
            Me.addressCityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressState() As String
        Get
            Return Me.addressStateField
        End Get
        Set
            Me.addressStateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AddressZipCode() As String
        Get
            Return Me.addressZipCodeField
        End Get
        Set
            Me.addressZipCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyAddressType))>  _
Public Class PartyAddressBaseType
    
    ''' <summary>
    ''' Holds exactly one address of any of the three forms. On write, the element name comes from
    ''' the runtime type: an AddressUSStandardType is written as AddressUSStandard. On read, the
    ''' element name picks the class. A value of any other type makes serialization fail with an
    ''' InvalidOperationException.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AddressForeign", GetType(AddressForeignType)),  _
     System.Xml.Serialization.XmlElementAttribute("AddressUSStandard", GetType(AddressUSStandardType)),  _
     System.Xml.Serialization.XmlElementAttribute("AddressUSNonStandard", GetType(AddressUSNonStandardType))>  _
    Public Property Item() As Object
        Get
            ' Typed as Object, so callers test the actual class, for example with TryCast, the way
            ' the example tests a reply's Item.
            Return Me.itemField
        End Get
        Set
            ' The setter accepts any object. A wrong type is only caught when the serializer runs.
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PartyAddressType
    Inherits PartyAddressBaseType
    
    ''' <summary>
    ''' The four address flags are Boolean attributes with no Specified companions. Each is always
    ''' written, and False is the value both when unset and when read from an element that lacks the
    ''' attribute.
    ''' </summary>
    Private caseCorrespondenceIndicatorField As Boolean
    
    ''' <summary>
    ''' Independent of the case flag. Nothing prevents both correspondence flags from being True
    ''' together.
    ''' </summary>
    Private partyCorrespondenceIndicatorField As Boolean
    
    ''' <summary>
    ''' Written on every PartyAddressType element whether or not the caller set it.
    ''' </summary>
    Private currentKnownAddressIndicatorField As Boolean
    
    ''' <summary>
    ''' Nothing relates this flag to the current-address flag, so an address can carry both.
    ''' </summary>
    Private undeliverableIndicatorField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property caseCorrespondenceIndicator() As Boolean
        Get
            Return Me.caseCorrespondenceIndicatorField
        End Get
        Set
            Me.caseCorrespondenceIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property partyCorrespondenceIndicator() As Boolean
        Get
            Return Me.partyCorrespondenceIndicatorField
        End Get
        Set
            Me.partyCorrespondenceIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currentKnownAddressIndicator() As Boolean
        Get
            Return Me.currentKnownAddressIndicatorField
        End Get
        Set
            Me.currentKnownAddressIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property undeliverableIndicator() As Boolean
        Get
            Return Me.undeliverableIndicatorField
        End Get
        Set
            Me.undeliverableIndicatorField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class SuffixNameTypeCodeTextType
    
    ''' <summary>
    ''' Suffix code attribute, paired with the text below. It is stored as given.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PrefixNameTypeCodeTextType
    
    ''' <summary>
    ''' Prefix code attribute, following the same code plus text layout as the suffix type.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonNameType
    
    ''' <summary>
    ''' The prefix is nil-able in the same way as the suffix: Nothing is written as an element with
    ''' xsi:nil="true".
    ''' </summary>
    Private personPrefixNameField As PrefixNameTypeCodeTextType
    
    ''' <summary>
    ''' The given, middle and surname parts are plain strings. Each is omitted when Nothing.
    ''' </summary>
    Private personGivenNameField As String
    
    Private personMiddleNameField As String
    
    ''' <summary>
    ''' The surname has no special handling here. An empty string is written as an empty element,
    ''' unlike Nothing, which is left out.
    ''' </summary>
    Private personSurNameField As String
    
    Private personSuffixNameField As SuffixNameTypeCodeTextType
    
    ''' <summary>
    ''' Stored alongside the parts, not computed from them. A caller that changes a part must update
    ''' the full name separately if the two should agree.
    ''' </summary>
    Private personFullNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonPrefixName() As PrefixNameTypeCodeTextType
        Get
            Return Me.personPrefixNameField
        End Get
        Set
            Me.personPrefixNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PersonGivenName() As String
        Get
            Return Me.personGivenNameField
        End Get
        Set
            Me.personGivenNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PersonMiddleName() As String
        Get
            Return Me.personMiddleNameField
        End Get
        Set
            Me.personMiddleNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PersonSurName() As String
        Get
            Return Me.personSurNameField
        End Get
        Set
            Me.personSurNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonSuffixName() As SuffixNameTypeCodeTextType
        Get
            Return Me.personSuffixNameField
        End Get
        Set
            Me.personSuffixNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PersonFullName() As String
        Get
            Return Me.personFullNameField
        End Get
        Set
            Me.personFullNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DefendantTypePartyAlternateName)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PartyNameType))>  _
Public Class PartyNameBaseType
    
    ''' <summary>
    ''' Holds either a business name or a person name. A String is written as BusinessName and a
    ''' PersonNameType as PersonName, and on read the element name decides which comes back. A
    ''' caller must therefore check for String before treating the value as a person.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BusinessName", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("PersonName", GetType(PersonNameType))>  _
    Public Property Item() As Object
        Get
            ' The two types named in XmlInclude may be serialized in place of this class, with
            ' xsi:type naming the one used. Item behaves the same in both.
            Return Me.itemField
        End Get
        Set
            ' A String assigned here is always serialized as BusinessName, because String maps to
            ' that element name.
            Me.itemField = value
        End Set
    End Property
End Class
