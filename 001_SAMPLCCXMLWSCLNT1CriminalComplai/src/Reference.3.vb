Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization



''' <summary>
''' One charge of the complaint in the court's XML shape. XmlSerializer writes child elements in
''' the order the properties are declared, so moving a property here moves its element in the
''' output, and the schema sequence checks that order. A member left as Nothing is left out of
''' the output. The exception is a member marked IsNullable, which is still written, as an empty
''' element carrying xsi:nil="true".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ChargeInType
    
    Private chargeSequenceIDField As ChargeSequenceIDType
    
    Private offenseField As OffenseType
    
    Private arrestField As ArrestInType
    
    Private reportField As ReportInType
    
    Private chargeStatuteOrdinanceRuleField As ChargeStatuteOrdinanceRuleInType
    
    ''' <summary>
    ''' Each array entry becomes its own ChargeStatuteSupplemental element directly under the
    ''' charge, with no wrapper element around the group. Nothing and an empty array both write
    ''' no ChargeStatuteSupplemental element at all.
    ''' </summary>
    Private chargeStatuteSupplementalField() As ChargeInTypeChargeStatuteSupplemental
    
    ''' <summary>
    ''' Marked IsNullable, so Nothing here does not drop the element. It still sends
    ''' CommunityOfOffenseText with xsi:nil="true", and the receiving side sees an explicitly
    ''' empty value rather than an absent one.
    ''' </summary>
    Private communityOfOffenseTextField As CommunityOfOffenseCodeTextType
    
    Private vehicleLicensePlateField As VehicleLicensePlateType
    
    ''' <summary>
    ''' Same nil rule as CommunityOfOffenseText: Nothing goes out as an AccidentDamageText
    ''' element with xsi:nil="true", not as a missing element.
    ''' </summary>
    Private accidentDamageTextField As CitationAccidentTypeCodeTextType
    
    Private speedingField As SpeedingType
    
    ''' <summary>
    ''' Held as a String even though the schema type is positiveInteger. Nothing in the type
    ''' stops a caller from assigning "0", "-1", "" or letters, yet the schema accepts only
    ''' whole numbers of 1 or more, such as "3". Leave it as Nothing to send no
    ''' AnimalsOverLimitCount element.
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
            Return Me.chargeStatuteSupplementalField
        End Get
        Set
            Me.chargeStatuteSupplementalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommunityOfOffenseText() As CommunityOfOffenseCodeTextType
        Get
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
    ''' Code-plus-text shape used by the other code text classes in this file. code becomes an
    ''' attribute and Value becomes the element's text. For example, code "X" with Value "abc"
    ''' is written as &lt;PersonPhysicalFeatureText
    ''' code="X"&gt;abc&lt;/PersonPhysicalFeatureText&gt;. Either part left as Nothing is simply
    ''' absent from the element.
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
Public Class PersonPhysicalFeatureType
    
    ''' <summary>
    ''' PersonPhysicalFeatureText is nullable, so Nothing writes it with xsi:nil="true" inside
    ''' the feature. The comment text is an ordinary element and is omitted when Nothing.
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
    ''' Exists only to give the PersonEthnicity element its single child. Because that child is
    ''' nullable, an instance whose child is Nothing writes PersonEthnicity containing a nil
    ''' LawEnforcementObservedEthnicityText. Leaving PersonEthnicity itself as Nothing writes a
    ''' nil PersonEthnicity instead.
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
    ''' Weight as a number with a unit attribute. Value is a Decimal, which cannot be Nothing,
    ''' so it is always written: an instance whose Value was never set sends 0. To send no
    ''' weight at all, leave PersonWeightMeasure on the parent as Nothing. For example, Value
    ''' 180.5 with measureUnitText "u" gives &lt;PersonWeightMeasure
    ''' measureUnitText="u"&gt;180.5&lt;/PersonWeightMeasure&gt;.
    ''' </summary>
    Private measureUnitTextField As String
    
    ''' <summary>
    ''' The Decimal is written in XML number format, so the separator is always a dot whatever
    ''' the Windows culture of the machine sending it.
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
    
    ''' <summary>
    ''' Same shape as PersonWeightMeasureType. Value is always written, with a dot as the
    ''' separator, and an unset Value goes out as 0. Leave PersonHeightMeasure as Nothing on the
    ''' parent to omit the height.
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
    ''' Physical description of the defendant. Height and weight are omitted when Nothing. Eye
    ''' colour, hair colour, sex and ethnicity are nullable and are sent as xsi:nil elements
    ''' when Nothing. Elements are written in the declaration order below.
    ''' </summary>
    Private personHeightMeasureField As PersonHeightMeasureType
    
    Private personWeightMeasureField As PersonWeightMeasureType
    
    Private personEyeColorTextField As EyeColorTypeCodeTextType
    
    Private personHairColorTextField As HairColorTypeCodeTextType
    
    Private personSexTextField As GenderTypeCodeTextType
    
    Private personEthnicityField As DefendantTypePersonPhysicalDetailsPersonEthnicity
    
    ''' <summary>
    ''' Unlike the other arrays in this file, PersonRace uses XmlArray. It writes one PersonRace
    ''' wrapper element holding one LawEnforcementObservedRaceText child per entry. Nothing
    ''' writes PersonRace with xsi:nil="true". An empty array writes an empty PersonRace wrapper
    ''' with no children.
    ''' </summary>
    Private personRaceField() As RaceTypeCodeTextType
    
    ''' <summary>
    ''' Written without a wrapper: each entry is a PersonPhysicalFeature element placed directly
    ''' after PersonRace. Nothing or an empty array writes none.
    ''' </summary>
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
            Return Me.personRaceField
        End Get
        Set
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
    ''' Plain string elements, each omitted when Nothing. Several of these can be sent through
    ''' the PersonOtherID array on DefendantTypePersonAssignedIDDetails.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DefendantTypePersonAssignedIDDetailsPersonStateID))>  _
Public Class PersonStateIDType
    
    ''' <summary>
    ''' XmlInclude registers DefendantTypePersonAssignedIDDetailsPersonStateID with the
    ''' serializer as a subtype of this class. The PersonStateID array on
    ''' DefendantTypePersonAssignedIDDetails is typed as that derived class, so its entries must
    ''' be created as the derived class, not as this base type.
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
    ''' Same base-and-derived pairing as PersonStateIDType. Entries for the PersonFBIID array
    ''' must be DefendantTypePersonAssignedIDDetailsPersonFBIID instances.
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
    ''' Same pairing again. The PersonDriverLicenseID array takes
    ''' DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID instances. ID and
    ''' IDJurisdictionCode are each omitted when Nothing.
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
    ''' Same pairing. The PersonSSNID array takes
    ''' DefendantTypePersonAssignedIDDetailsPersonSSNID instances.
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
    ''' Identifiers assigned to the defendant. PersonID is a single element, while every other
    ''' kind is an array written as repeated elements without a wrapper. Kinds cannot
    ''' interleave: all PersonSSNID entries come first, then all PersonDriverLicenseID,
    ''' PersonFBIID, PersonStateID and PersonOtherID entries, in declaration order. Nothing or
    ''' an empty array for a kind writes no element of that kind.
    ''' </summary>
    Private personIDField As PersonIDType
    
    Private personSSNIDField() As DefendantTypePersonAssignedIDDetailsPersonSSNID
    
    Private personDriverLicenseIDField() As DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID
    
    Private personFBIIDField() As DefendantTypePersonAssignedIDDetailsPersonFBIID
    
    Private personStateIDField() As DefendantTypePersonAssignedIDDetailsPersonStateID
    
    Private personOtherIDField() As PersonOtherIDType
    
    '''<remarks/>
    Public Property PersonID() As PersonIDType
        Get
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
    ''' XmlInclude registers ForeignLanguageTextType with the serializer. A
    ''' ForeignLanguageTextType placed in a member declared as this base type is then written
    ''' with an xsi:type naming it, so its extra attribute survives the round trip instead of
    ''' failing to serialize.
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
Public Class ForeignLanguageTextType
    Inherits LanguageTypeCodeTextType
    
    ''' <summary>
    ''' primaryLanguageIndicator is written only when primaryLanguageIndicatorSpecified is True.
    ''' Setting the indicator alone sends nothing. For example, Specified True with the
    ''' indicator False writes primaryLanguageIndicator="false". On reading, Specified shows
    ''' whether the attribute was present at all, since False is also the Boolean default.
    ''' </summary>
    Private primaryLanguageIndicatorField As Boolean
    
    ''' <summary>
    ''' Carries no XML of its own. The serializer reads it through
    ''' primaryLanguageIndicatorSpecified, which is marked XmlIgnore, to decide whether the
    ''' attribute is emitted.
    ''' </summary>
    Private primaryLanguageIndicatorFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property primaryLanguageIndicator() As Boolean
        Get
            Return Me.primaryLanguageIndicatorField
        End Get
        Set
            Me.primaryLanguageIndicatorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property primaryLanguageIndicatorSpecified() As Boolean
        Get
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
Public Class CountryTypeCodeTextType
    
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TelephoneNumberType))>  _
Public Class TelephoneNumberBaseType
    
    ''' <summary>
    ''' Telephone number split into parts. The first five parts are Strings with schema type
    ''' positiveInteger, so each must be a whole number of 1 or more written in digits. "0", ""
    ''' and "-5" are not valid values, and a part should be left as Nothing, not as an empty
    ''' string, to leave it out. XmlInclude lets a TelephoneNumberType instance placed in a
    ''' member declared as this base type be written with its xsi:type.
    ''' </summary>
    Private telephoneInternationDirectDialIDField As String
    
    Private telephoneCountryCodeIDField As String
    
    Private telephoneAreaCodeIDField As String
    
    Private telephoneExchangeIDField As String
    
    Private telephoneSubscriberIDField As String
    
    ''' <summary>
    ''' Unlike the parts above, the suffix carries no positiveInteger data type, so this mapping
    ''' places no digit-only rule on it.
    ''' </summary>
    Private telephoneSuffixIDField As String
    
    ''' <summary>
    ''' Written as an attribute on the telephone element itself, not as a child element. Nothing
    ''' omits the attribute.
    ''' </summary>
    Private telephoneNumberUsageTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property TelephoneInternationDirectDialID() As String
        Get
            Return Me.telephoneInternationDirectDialIDField
        End Get
        Set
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
