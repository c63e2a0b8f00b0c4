' Defines the data classes that XmlSerializer maps to and from XML in the court namespace named on
' each class: a charge entry, a defendant's physical details, and two kinds of person identifier.
' Each class only keeps values in private fields behind plain properties. The serialization
' attributes on those properties decide whether a value becomes a child element, an XML attribute,
' the element's text, or a repeated or wrapped list. Objects nest by reference, so the serializer
' walks from ChargeInType or DefendantTypePersonPhysicalDetails down into the smaller
' code-and-text classes. No property validates or copies its value, so schema constraints are left
' to whoever fills the objects.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization



''' <summary>
''' One charge. A property left as Nothing is dropped from the output, except the two marked
''' IsNullable, which are written as empty elements with xsi:nil set to true. No Order is given, so
''' XmlSerializer emits child elements in the order reflection lists the properties, in practice
''' declaration order. Moving a property can therefore change the element sequence a schema-bound
''' reader expects. Serializable lets field-based formatters handle these objects too, and
''' DebuggerStepThrough makes the debugger step over the accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ChargeInType
    
    ''' <summary>
    ''' Each field here backs exactly one property whose getter and setter only read and write it,
    ''' with no side effects, so the property value is exactly what gets serialized.
    ''' </summary>
    Private chargeSequenceIDField As ChargeSequenceIDType
    
    Private offenseField As OffenseType
    
    Private arrestField As ArrestInType
    
    Private reportField As ReportInType
    
    Private chargeStatuteOrdinanceRuleField As ChargeStatuteOrdinanceRuleInType
    
    ''' <summary>
    ''' Holds the repeated supplemental statute entries; a Nothing array and an empty array both
    ''' produce no elements in the output.
    ''' </summary>
    Private chargeStatuteSupplementalField() As ChargeInTypeChargeStatuteSupplemental
    
    Private communityOfOffenseTextField As CommunityOfOffenseCodeTextType
    
    Private vehicleLicensePlateField As VehicleLicensePlateType
    
    Private accidentDamageTextField As CitationAccidentTypeCodeTextType
    
    Private speedingField As SpeedingType
    
    ''' <summary>
    ''' Kept as String although the schema type is positiveInteger, so the text travels exactly as
    ''' set, for example "3", and the property does not check that it is a whole number above zero.
    ''' </summary>
    Private animalsOverLimitCountField As String
    
    Private vehicleOverweightMeasureField As VehicleOverweightMeasureType
    
    Private bloodAlcoholConcentrationField As BloodAlcoholConcentrationType
    
    '''<remarks/>
    Public Property ChargeSequenceID() As ChargeSequenceIDType
        Get
            Return Me.chargeSequenceIDField
        End Get
        Set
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
            ' XmlElement with an explicit name and no wrapper writes each array item as its own
            ' ChargeStatuteSupplemental element directly inside the charge, so two items give two
            ' sibling elements. When reading, those siblings are gathered back into this array.
            Return Me.chargeStatuteSupplementalField
        End Get
        Set
            ' Keeps the caller's array itself rather than a copy, so later changes to that array
            ' appear in what is serialized.
            Me.chargeStatuteSupplementalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommunityOfOffenseText() As CommunityOfOffenseCodeTextType
        Get
            ' IsNullable makes a Nothing value appear as an empty CommunityOfOffenseText element
            ' with xsi:nil true instead of being omitted, so a reader can tell an explicit empty
            ' value from a missing one.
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
            ' Same nil rule as CommunityOfOffenseText: Nothing is written as a present but nil
            ' AccidentDamageText element.
            Return Me.accidentDamageTextField
        End Get
        Set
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
            ' DataType positiveInteger only names the schema type used for the element; the String
            ' itself carries no numeric range, so a value such as "0" is not stopped here.
            Return Me.animalsOverLimitCountField
        End Get
        Set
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
    ''' Code-and-text pair. code becomes an attribute and Value becomes the element's text content,
    ''' so code "01" with Value "x" is written as one element carrying a code attribute of 01 and
    ''' the text x.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            ' A Nothing code leaves the attribute out entirely; a Nothing Value leaves the element
            ' with no text.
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
    ''' One observed physical feature. The coded text is nillable, while the free comment is an
    ''' ordinary string element that is omitted when Nothing and written empty when set to an empty
    ''' string.
    ''' </summary>
    Private personPhysicalFeatureTextField As PhysicalDetailsTypeCodeTextType
    
    Private personPhysicalFeatureCommentTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PersonPhysicalFeatureText() As PhysicalDetailsTypeCodeTextType
        Get
            Return Me.personPhysicalFeatureTextField
        End Get
        Set
            ' Holding Nothing here still emits the element, marked nil, because of IsNullable on
            ' the property.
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
    ''' Same attribute-plus-text shape as the other code-and-text classes, but a distinct type, so
    ''' XmlSerializer maps it to its own schema type and it cannot be assigned where another of them
    ''' is declared.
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
    ''' Same code attribute and text layout as RaceTypeCodeTextType; kept as a separate type for the
    ''' ethnicity element.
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
    ''' Wrapper holding a single nillable child. If this object exists but the field is Nothing, the
    ''' output is the wrapper element containing one nil LawEnforcementObservedEthnicityText
    ''' element.
    ''' </summary>
    Private lawEnforcementObservedEthnicityTextField As EthnicTypeCodeTextType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LawEnforcementObservedEthnicityText() As EthnicTypeCodeTextType
        Get
            Return Me.lawEnforcementObservedEthnicityTextField
        End Get
        Set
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
    ''' Code attribute plus text value, used for the sex element of the physical details.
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
    
    ''' <summary>
    ''' Code attribute plus text value, used for the hair colour element.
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
Public Class EyeColorTypeCodeTextType
    
    ''' <summary>
    ''' Code attribute plus text value, used for the eye colour element.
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
    ''' A measurement written as element text with the unit as the measureUnitText attribute. Value
    ''' is a Decimal, a value type, so it is always written, and one never set comes out as 0. For
    ''' example, 180.5 with unit "lb" gives text 180.5 and that attribute. On reading, text that is
    ''' not a valid decimal makes deserialization fail.
    ''' </summary>
    Private measureUnitTextField As String
    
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
            ' No range check: negative or zero values are stored and serialized unchanged.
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
    
    ''' <summary>
    ''' Same layout as PersonWeightMeasureType: unit as an attribute and Decimal text that is always
    ''' emitted, 0 when never set.
    ''' </summary>
    Private measureUnitTextField As String
    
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
    ''' Aggregates the defendant's physical description from the measurement and code-and-text
    ''' classes above. The two measurements are omitted when Nothing. The four code-text properties
    ''' are written as nil elements when Nothing. The two arrays use different list layouts.
    ''' </summary>
    Private personHeightMeasureField As PersonHeightMeasureType
    
    Private personWeightMeasureField As PersonWeightMeasureType
    
    Private personEyeColorTextField As EyeColorTypeCodeTextType
    
    Private personHairColorTextField As HairColorTypeCodeTextType
    
    Private personSexTextField As GenderTypeCodeTextType
    
    Private personEthnicityField As DefendantTypePersonPhysicalDetailsPersonEthnicity
    
    ''' <summary>
    ''' Race entries sit inside a PersonRace wrapper element, unlike the physical features, which
    ''' repeat without a wrapper.
    ''' </summary>
    Private personRaceField() As RaceTypeCodeTextType
    
    Private personPhysicalFeatureField() As PersonPhysicalFeatureType
    
    '''<remarks/>
    Public Property PersonHeightMeasure() As PersonHeightMeasureType
        Get
            ' Not marked IsNullable, so a Nothing height drops the element rather than writing a
            ' nil one.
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
            ' XmlArray with IsNullable and a named item gives three outcomes. Nothing writes a
            ' PersonRace element marked nil. An empty array writes an empty PersonRace element.
            ' Two entries write PersonRace containing two LawEnforcementObservedRaceText children,
            ' each with its own code attribute and text.
            Return Me.personRaceField
        End Get
        Set
            ' The stored array is the caller's own instance, so edits to it after assignment
            ' change the serialized race list.
            Me.personRaceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PersonPhysicalFeature")>  _
    Public Property PersonPhysicalFeature() As PersonPhysicalFeatureType()
        Get
            ' Each feature becomes a separate PersonPhysicalFeature element directly under the
            ' physical details; Nothing or an empty array writes none, and on reading the siblings
            ' are collected into this array.
            Return Me.personPhysicalFeatureField
        End Get
        Set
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
    ''' An identifier with two descriptions of its kind, all plain string child elements. Each is
    ''' omitted when Nothing and written as an empty element when set to an empty string.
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
            ' Free-text and coded descriptions of the kind of identifier are stored independently,
            ' and nothing keeps them consistent with each other.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DefendantTypePersonAssignedIDDetailsPersonStateID))>  _
Public Class PersonStateIDType
    
    ''' <summary>
    ''' XmlInclude on the class registers DefendantTypePersonAssignedIDDetailsPersonStateID with the
    ''' serializer. An instance of that subtype placed where this type is declared is therefore
    ''' written with an xsi:type attribute naming it and read back as that subtype. Without the
    ''' registration, XmlSerializer throws when it meets the subtype.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' Plain string element, omitted when Nothing; no format or length is enforced for the
    ''' jurisdiction code.
    ''' </summary>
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
            ' Returns the stored code unchanged; both ID and IDJurisdictionCode are written as
            ' child elements in that order when set.
            Return Me.iDJurisdictionCodeField
        End Get
        Set
            Me.iDJurisdictionCodeField = value
        End Set
    End Property
End Class
