' Defines plain data classes that the .NET XmlSerializer turns into and reads back from XML
' elements of a court data namespace, covering a criminal charge, a defendant's physical
' description and person identifiers. Each class keeps one private backing field per public
' read/write property and does nothing else, so all the mapping lives in the serialization
' attributes: unmarked properties become child elements, XmlAttribute properties become
' attributes, and XmlText properties become the element's own text. ChargeInType and
' DefendantTypePersonPhysicalDetails hold the smaller code/text and measure classes as members, so
' a whole charge or description is built by filling an object graph and handing its root to the
' serializer. No accessor validates, copies or reorders anything, so any rule a receiving schema
' imposes must be kept by the calling code.
Option Strict Off
Option Explicit On


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ChargeInType
    
    ''' <summary>
    ''' Properties with no XML attribute, such as the one backed by this field, are written as child
    ''' elements named after the property, and the serializer emits them in the order the properties
    ''' are declared, so moving a property changes the element sequence a schema-checking reader
    ''' sees.
    ''' </summary>
    Private chargeSequenceIDField As ChargeSequenceIDType
    
    Private offenseField As OffenseType
    
    ''' <summary>
    ''' Leaving any of these reference-typed fields as Nothing makes the serializer leave that
    ''' element out entirely, which is how an optional element is expressed here; the IsNullable
    ''' properties further down behave differently.
    ''' </summary>
    Private arrestField As ArrestInType
    
    Private reportField As ReportInType
    
    Private chargeStatuteOrdinanceRuleField As ChargeStatuteOrdinanceRuleInType
    
    ''' <summary>
    ''' Stays Nothing until a caller or the serializer assigns an array; the property's attribute
    ''' decides how its items appear in the XML.
    ''' </summary>
    Private chargeStatuteSupplementalField() As ChargeInTypeChargeStatuteSupplemental
    
    ''' <summary>
    ''' Unlike the fields above, Nothing here does not drop the element, because the property is
    ''' marked IsNullable.
    ''' </summary>
    Private communityOfOffenseTextField As CommunityOfOffenseCodeTextType
    
    Private vehicleLicensePlateField As VehicleLicensePlateType
    
    Private accidentDamageTextField As CitationAccidentTypeCodeTextType
    
    Private speedingField As SpeedingType
    
    ''' <summary>
    ''' Held as text rather than a number, so this class puts no numeric range on the count.
    ''' </summary>
    Private animalsOverLimitCountField As String
    
    Private vehicleOverweightMeasureField As VehicleOverweightMeasureType
    
    Private bloodAlcoholConcentrationField As BloodAlcoholConcentrationType
    
    '''<remarks/>
    Public Property ChargeSequenceID() As ChargeSequenceIDType
        Get
            ' Returns the stored reference itself, not a copy, so changes made through the
            ' returned object show up in this charge and in its next serialization.
            Return Me.chargeSequenceIDField
        End Get
        Set
            ' Stores the value without any check; assigning Nothing removes the Arrest element
            ' from the next output.
            Me.chargeSequenceIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Offense() As OffenseType
        Get
            Return Me.offenseField
        End Get
        Set
            Me.offenseField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Arrest() As ArrestInType
        Get
            Return Me.arrestField
        End Get
        Set
            Me.arrestField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Report() As ReportInType
        Get
            Return Me.reportField
        End Get
        Set
            Me.reportField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ChargeStatuteOrdinanceRule() As ChargeStatuteOrdinanceRuleInType
        Get
            Return Me.chargeStatuteOrdinanceRuleField
        End Get
        Set
            Me.chargeStatuteOrdinanceRuleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ChargeStatuteSupplemental")>  _
    Public Property ChargeStatuteSupplemental() As ChargeInTypeChargeStatuteSupplemental()
        Get
            ' Returns the live array: editing its items changes this charge, but adding an item
            ' needs a new, longer array assigned through the setter, because .NET arrays have a
            ' fixed length.
            Return Me.chargeStatuteSupplementalField
        End Get
        Set
            ' XmlElementAttribute on an array makes each item a sibling ChargeStatuteSupplemental
            ' element with no wrapper around them; two items give two such elements in a row,
            ' while Nothing or an empty array gives none.
            Me.chargeStatuteSupplementalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommunityOfOffenseText() As CommunityOfOffenseCodeTextType
        Get
            ' When the field is Nothing the element is still written, as an empty element carrying
            ' xsi:nil set to true, and reading such an element back yields Nothing again.
            Return Me.communityOfOffenseTextField
        End Get
        Set
            Me.communityOfOffenseTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VehicleLicensePlate() As VehicleLicensePlateType
        Get
            Return Me.vehicleLicensePlateField
        End Get
        Set
            Me.vehicleLicensePlateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccidentDamageText() As CitationAccidentTypeCodeTextType
        Get
            Return Me.accidentDamageTextField
        End Get
        Set
            ' Setting Nothing here keeps AccidentDamageText in the output as a nil element,
            ' whereas setting Nothing on Speeding or VehicleLicensePlate makes those elements
            ' disappear.
            Me.accidentDamageTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Speeding() As SpeedingType
        Get
            Return Me.speedingField
        End Get
        Set
            Me.speedingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property AnimalsOverLimitCount() As String
        Get
            ' Returns the raw text; the positiveInteger data type only tells the serializer which
            ' XML schema type the element carries, so a caller wanting a count must parse it, for
            ' example the text 3 into the number 3.
            Return Me.animalsOverLimitCountField
        End Get
        Set
            ' Nothing here checks that the text is a whole number above zero, so any string
            ' assigned is written as it stands.
            Me.animalsOverLimitCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VehicleOverweightMeasure() As VehicleOverweightMeasureType
        Get
            Return Me.vehicleOverweightMeasureField
        End Get
        Set
            Me.vehicleOverweightMeasureField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BloodAlcoholConcentration() As BloodAlcoholConcentrationType
        Get
            Return Me.bloodAlcoholConcentrationField
        End Get
        Set
            ' BloodAlcoholConcentration is declared last and is therefore the last child element
            ' of a charge; a property added after it would be written after it.
            Me.bloodAlcoholConcentrationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PhysicalDetailsTypeCodeTextType
    
    ''' <summary>
    ''' Written as an attribute named code on the owning element, because its property carries
    ''' XmlAttribute; when Nothing, the attribute is left out.
    ''' </summary>
    Private codeField As String
    
    ''' <summary>
    ''' Becomes the element's text content, so a code of X and a Value of Y give one element whose
    ''' code attribute is X and whose text is Y, the element's name coming from the property that
    ''' holds this object.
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
Public Class PersonPhysicalFeatureType
    
    ''' <summary>
    ''' Nil-able element: a feature whose code and text are unknown can still produce a
    ''' PersonPhysicalFeatureText element, marked nil, next to its comment text.
    ''' </summary>
    Private personPhysicalFeatureTextField As PhysicalDetailsTypeCodeTextType
    
    ''' <summary>
    ''' Plain string element, omitted when Nothing, so a feature may carry a code, a comment, both
    ''' or neither.
    ''' </summary>
    Private personPhysicalFeatureCommentTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonPhysicalFeatureText() As PhysicalDetailsTypeCodeTextType
        Get
            Return Me.personPhysicalFeatureTextField
        End Get
        Set
            Me.personPhysicalFeatureTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PersonPhysicalFeatureCommentText() As String
        Get
            Return Me.personPhysicalFeatureCommentTextField
        End Get
        Set
            Me.personPhysicalFeatureCommentTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class RaceTypeCodeTextType
    
    ''' <summary>
    ''' Same code-attribute-plus-text shape as PhysicalDetailsTypeCodeTextType; keeping separate
    ''' classes lets each property name its own schema type even though the members match.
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
Public Class EthnicTypeCodeTextType
    
    ''' <summary>
    ''' The code attribute and the text are independent strings, so a caller can send a code without
    ''' text or text without a code.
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
Public Class DefendantTypePersonPhysicalDetailsPersonEthnicity
    
    ''' <summary>
    ''' Sole member of the ethnicity class, so a PersonEthnicity element contains at most one
    ''' LawEnforcementObservedEthnicityText child.
    ''' </summary>
    Private lawEnforcementObservedEthnicityTextField As EthnicTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LawEnforcementObservedEthnicityText() As EthnicTypeCodeTextType
        Get
            Return Me.lawEnforcementObservedEthnicityTextField
        End Get
        Set
            ' When this is Nothing but the ethnicity object exists, the child is still written, as
            ' a nil element inside PersonEthnicity.
            Me.lawEnforcementObservedEthnicityTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class GenderTypeCodeTextType
    
    ''' <summary>
    ''' Holds the code attribute for the element that PersonSexText produces; its text comes from
    ''' Value below.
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
Public Class HairColorTypeCodeTextType
    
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
Public Class EyeColorTypeCodeTextType
    
    ''' <summary>
    ''' As with the other code/text classes, the serializer matches the attribute name code
    ''' case-sensitively, so renaming the property changes the XML attribute.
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
Public Class PersonWeightMeasureType
    
    ''' <summary>
    ''' Attribute text giving the unit; nothing ties it to Value, so a caller must set both to
    ''' describe a weight fully.
    ''' </summary>
    Private measureUnitTextField As String
    
    ''' <summary>
    ''' Decimal is a value type, so it starts at 0 and is always written as the element text, even
    ''' when no weight was set; the serializer writes it in culture-invariant form, for example
    ''' 180.5 with a period.
    ''' </summary>
    Private valueField As Decimal
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property measureUnitText() As String
        Get
            Return Me.measureUnitTextField
        End Get
        Set
            Me.measureUnitTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Decimal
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
Public Class PersonHeightMeasureType
    
    Private measureUnitTextField As String
    
    ''' <summary>
    ''' Same rule as the weight class: with a unit set and Value 70 the element carries that unit as
    ''' an attribute and 70 as its text, while an object whose Value was never set still writes 0.
    ''' </summary>
    Private valueField As Decimal
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property measureUnitText() As String
        Get
            Return Me.measureUnitTextField
        End Get
        Set
            Me.measureUnitTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Decimal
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
Public Class DefendantTypePersonPhysicalDetails
    
    ''' <summary>
    ''' Leaving the height or weight object as Nothing omits the element, which differs from
    ''' assigning an object whose Value was never set, since that writes 0.
    ''' </summary>
    Private personHeightMeasureField As PersonHeightMeasureType
    
    Private personWeightMeasureField As PersonWeightMeasureType
    
    Private personEyeColorTextField As EyeColorTypeCodeTextType
    
    Private personHairColorTextField As HairColorTypeCodeTextType
    
    Private personSexTextField As GenderTypeCodeTextType
    
    ''' <summary>
    ''' Holds the wrapper class rather than the ethnicity text directly, which adds one element
    ''' level between PersonEthnicity and LawEnforcementObservedEthnicityText.
    ''' </summary>
    Private personEthnicityField As DefendantTypePersonPhysicalDetailsPersonEthnicity
    
    ''' <summary>
    ''' Unlike PersonPhysicalFeature, this array is written inside a single PersonRace wrapper
    ''' element whose items are each named LawEnforcementObservedRaceText.
    ''' </summary>
    Private personRaceField() As RaceTypeCodeTextType
    
    Private personPhysicalFeatureField() As PersonPhysicalFeatureType
    
    '''<remarks/>
    Public Property PersonHeightMeasure() As PersonHeightMeasureType
        Get
            Return Me.personHeightMeasureField
        End Get
        Set
            Me.personHeightMeasureField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PersonWeightMeasure() As PersonWeightMeasureType
        Get
            Return Me.personWeightMeasureField
        End Get
        Set
            Me.personWeightMeasureField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonEyeColorText() As EyeColorTypeCodeTextType
        Get
            Return Me.personEyeColorTextField
        End Get
        Set
            Me.personEyeColorTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonHairColorText() As HairColorTypeCodeTextType
        Get
            Return Me.personHairColorTextField
        End Get
        Set
            Me.personHairColorTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonSexText() As GenderTypeCodeTextType
        Get
            Return Me.personSexTextField
        End Get
        Set
            Me.personSexTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonEthnicity() As DefendantTypePersonPhysicalDetailsPersonEthnicity
        Get
            Return Me.personEthnicityField
        End Get
        Set
            Me.personEthnicityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("LawEnforcementObservedRaceText")>  _
    Public Property PersonRace() As RaceTypeCodeTextType()
        Get
            ' Returns the live array, so an item changed through it changes this object's next
            ' output.
            Return Me.personRaceField
        End Get
        Set
            ' With Nothing, IsNullable on the array attribute writes the PersonRace wrapper as a
            ' nil element instead of leaving it out; an empty array writes the wrapper with no
            ' items.
            Me.personRaceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonPhysicalFeature")>  _
    Public Property PersonPhysicalFeature() As PersonPhysicalFeatureType()
        Get
            Return Me.personPhysicalFeatureField
        End Get
        Set
            ' Flat repeated PersonPhysicalFeature elements with no wrapper: three features give
            ' three sibling elements, while Nothing gives none.
            Me.personPhysicalFeatureField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonOtherIDType
    
    ''' <summary>
    ''' The identifier and its two type strings are independent and none is required by the class,
    ''' so an ID may be written with neither type element.
    ''' </summary>
    Private idField As String
    
    Private iDTypeTextField As String
    
    Private iDTypeCodeTextField As String
    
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
    Public Property IDTypeText() As String
        Get
            Return Me.iDTypeTextField
        End Get
        Set
            Me.iDTypeTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IDTypeCodeText() As String
        Get
            Return Me.iDTypeCodeTextField
        End Get
        Set
            Me.iDTypeCodeTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DefendantTypePersonAssignedIDDetailsPersonStateID)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class PersonStateIDType
    
    ''' <summary>
    ''' Because the class lists an XmlInclude type, the serializer knows that type up front, and a
    ''' property declared as PersonStateIDType may hold an instance of it, which is then written
    ''' with an xsi:type attribute naming it.
    ''' </summary>
    Private idField As String
    
    Private iDJurisdictionCodeField As String
    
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
    Public Property IDJurisdictionCode() As String
        Get
            Return Me.iDJurisdictionCodeField
        End Get
        Set
            ' Stored as given; as a plain string element written after ID in declaration order, it
            ' is omitted from the output when Nothing.
            Me.iDJurisdictionCodeField = value
        End Set
    End Property
End Class
