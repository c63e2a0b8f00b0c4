Option Strict Off
Option Explicit On


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class OrdinanceType
    
    ''' <summary>
    ''' XmlType places every type here in the CourtXML/3 namespace. Property names serve
    ''' directly as element names, so renaming a property renames the element the service
    ''' receives.
    ''' </summary>
    Private ordinanceCategoryIDField As OrdinanceCategoryIDType
    
    Private statuteOrdinanceRuleCiteField As String
    
    Private chargeDescriptionTextField As String
    
    '''<remarks/>
    Public Property OrdinanceCategoryID() As OrdinanceCategoryIDType
        Get
            Return Me.ordinanceCategoryIDField
        End Get
        Set
            Me.ordinanceCategoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StatuteOrdinanceRuleCite() As String
        Get
            Return Me.statuteOrdinanceRuleCiteField
        End Get
        Set
            Me.statuteOrdinanceRuleCiteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ChargeDescriptionText() As String
        Get
            Return Me.chargeDescriptionTextField
        End Get
        Set
            Me.chargeDescriptionTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ChargeStatuteOrdinanceRuleInType
    
    ''' <summary>
    ''' Item holds exactly one of four citation kinds, and its runtime type picks the element
    ''' name. A StatuteInType instance is written as Statute, an OrdinanceType as Ordinance, a
    ''' PendingStatuteType as PendingStatute and a RuleType as Rule. Any other type makes
    ''' XmlSerializer throw an InvalidOperationException when the charge is serialized. Nothing
    ''' writes no citation element at all. On reading, whichever of the four elements is present
    ''' decides the object type placed here, so callers must test the type before casting.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' SeverityLevelText and GeneralOffenseCodeText carry IsNullable, so Nothing is written as
    ''' an empty element marked xsi:nil="true" rather than omitted. MinnesotaOffenseCode lacks
    ''' that setting and simply disappears from the output when Nothing.
    ''' </summary>
    Private severityLevelTextField As OffenseSeverityLevelTypeCodeTextType
    
    Private generalOffenseCodeTextField As GeneralOffenseCodeTextTypeCodeTextType
    
    Private minnesotaOffenseCodeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Statute", GetType(StatuteInType)),  _
     System.Xml.Serialization.XmlElementAttribute("Ordinance", GetType(OrdinanceType)),  _
     System.Xml.Serialization.XmlElementAttribute("PendingStatute", GetType(PendingStatuteType)),  _
     System.Xml.Serialization.XmlElementAttribute("Rule", GetType(RuleType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' The compiler accepts any value here because the property is typed Object. A
            ' wrong type only shows up when the charge is serialized.
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SeverityLevelText() As OffenseSeverityLevelTypeCodeTextType
        Get
            Return Me.severityLevelTextField
        End Get
        Set
            Me.severityLevelTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GeneralOffenseCodeText() As GeneralOffenseCodeTextTypeCodeTextType
        Get
            Return Me.generalOffenseCodeTextField
        End Get
        Set
            Me.generalOffenseCodeTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MinnesotaOffenseCode() As String
        Get
            Return Me.minnesotaOffenseCodeField
        End Get
        Set
            Me.minnesotaOffenseCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ReportingAgencyORIType
    
    ''' <summary>
    ''' Each single-ID type wraps one string, so ReportingAgencyORI serializes as a
    ''' ReportingAgencyORI element containing an ID element. A Nothing wrapper drops the outer
    ''' element, and a wrapper whose ID is Nothing writes the outer element with no ID inside.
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
Public Class ReportInType
    
    ''' <summary>
    ''' ControlNumberInType and OfficerType are shared with ArrestInType. A change to either
    ''' type alters both the report and the arrest elements.
    ''' </summary>
    Private reportingAgencyORIField As ReportingAgencyORIType
    
    Private reportingAgencyControlNumberField As ControlNumberInType
    
    Private reportingOfficialField As OfficerType
    
    '''<remarks/>
    Public Property ReportingAgencyORI() As ReportingAgencyORIType
        Get
            Return Me.reportingAgencyORIField
        End Get
        Set
            Me.reportingAgencyORIField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReportingAgencyControlNumber() As ControlNumberInType
        Get
            Return Me.reportingAgencyControlNumberField
        End Get
        Set
            Me.reportingAgencyControlNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReportingOfficial() As OfficerType
        Get
            Return Me.reportingOfficialField
        End Get
        Set
            Me.reportingOfficialField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ControlNumberInType
    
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
Public Class OfficerType
    
    ''' <summary>
    ''' BadgeNumber is itself a single-ID wrapper, so an officer serializes as a BadgeNumber
    ''' element holding an ID element, followed by a Name element. Either is omitted when
    ''' Nothing.
    ''' </summary>
    Private badgeNumberField As OfficerBadgeNumberType
    
    Private nameField As String
    
    '''<remarks/>
    Public Property BadgeNumber() As OfficerBadgeNumberType
        Get
            Return Me.badgeNumberField
        End Get
        Set
            Me.badgeNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class OfficerBadgeNumberType
    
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
Public Class ArrestingAgencyORIType
    
    ''' <summary>
    ''' ArrestingAgencyORIType has the same single-ID shape as ReportingAgencyORIType. The two
    ''' stay separate types so each keeps its own element name.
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
Public Class ArrestInType
    
    ''' <summary>
    ''' ArrestDate has no Specified companion, so it is always written. Left unset, it holds
    ''' Date.MinValue, and that value is sent as the arrest date. DataType "date" writes only
    ''' the calendar day of this Date.
    ''' </summary>
    Private arrestDateField As Date
    
    ''' <summary>
    ''' DataType "time" writes only the time-of-day part of this Date and ignores its date part.
    ''' The day is carried separately by ArrestDate.
    ''' </summary>
    Private arrestTimeField As Date
    
    ''' <summary>
    ''' ArrestTimeSpecified gates ArrestTime. XmlSerializer writes the ArrestTime element only
    ''' while this flag is True, and on reading sets it to True when the element is present.
    ''' XmlIgnore keeps the flag itself out of the XML. It defaults to False, so an arrest time
    ''' assigned without also setting this flag is silently left out of the output.
    ''' </summary>
    Private arrestTimeFieldSpecified As Boolean
    
    Private arrestingAgencyORIField As ArrestingAgencyORIType
    
    Private arrestingAgencyControlNumberField As ControlNumberInType
    
    Private arrestingOfficialField As OfficerType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property ArrestDate() As Date
        Get
            Return Me.arrestDateField
        End Get
        Set
            Me.arrestDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
    Public Property ArrestTime() As Date
        Get
            Return Me.arrestTimeField
        End Get
        Set
            ' Assigning ArrestTime does not change ArrestTimeSpecified. Set both, or the time
            ' is dropped.
            Me.arrestTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ArrestTimeSpecified() As Boolean
        Get
            Return Me.arrestTimeFieldSpecified
        End Get
        Set
            Me.arrestTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ArrestingAgencyORI() As ArrestingAgencyORIType
        Get
            Return Me.arrestingAgencyORIField
        End Get
        Set
            Me.arrestingAgencyORIField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ArrestingAgencyControlNumber() As ControlNumberInType
        Get
            Return Me.arrestingAgencyControlNumberField
        End Get
        Set
            Me.arrestingAgencyControlNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ArrestingOfficial() As OfficerType
        Get
            Return Me.arrestingOfficialField
        End Get
        Set
            Me.arrestingOfficialField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class OffenseType
    
    ''' <summary>
    ''' OffenseType follows the same pattern as ArrestInType. OffenseDate is always written,
    ''' while OffenseTime, OffenseDateEnd, OffenseTimeEnd and OffenseTimesAtOrAbout each appear
    ''' only while their Specified flag is True. For an offense spanning two days, set
    ''' OffenseDate to the first day, OffenseDateEnd to the last and OffenseDateEndSpecified to
    ''' True. If the flag is left False, only the start date goes out and the range is lost.
    ''' </summary>
    Private offenseDateField As Date
    
    Private offenseTimeField As Date
    
    Private offenseTimeFieldSpecified As Boolean
    
    Private offenseDateEndField As Date
    
    Private offenseDateEndFieldSpecified As Boolean
    
    Private offenseTimeEndField As Date
    
    Private offenseTimeEndFieldSpecified As Boolean
    
    ''' <summary>
    ''' OffenseDatesOnOrAbout has no Specified flag, so it is always written, as "false" when
    ''' never set. An unset value is therefore an explicit false in the XML, not an absent
    ''' element.
    ''' </summary>
    Private offenseDatesOnOrAboutField As Boolean
    
    Private offenseTimesAtOrAboutField As Boolean
    
    Private offenseTimesAtOrAboutFieldSpecified As Boolean
    
    Private offenseLocationTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property OffenseDate() As Date
        Get
            Return Me.offenseDateField
        End Get
        Set
            Me.offenseDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
    Public Property OffenseTime() As Date
        Get
            Return Me.offenseTimeField
        End Get
        Set
            Me.offenseTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTimeSpecified() As Boolean
        Get
            Return Me.offenseTimeFieldSpecified
        End Get
        Set
            Me.offenseTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property OffenseDateEnd() As Date
        Get
            Return Me.offenseDateEndField
        End Get
        Set
            ' Setting OffenseDateEnd alone does not set OffenseDateEndSpecified. The same
            ' holds for OffenseTime and OffenseTimeEnd with their own flags.
            Me.offenseDateEndField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseDateEndSpecified() As Boolean
        Get
            Return Me.offenseDateEndFieldSpecified
        End Get
        Set
            Me.offenseDateEndFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
    Public Property OffenseTimeEnd() As Date
        Get
            Return Me.offenseTimeEndField
        End Get
        Set
            Me.offenseTimeEndField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTimeEndSpecified() As Boolean
        Get
            Return Me.offenseTimeEndFieldSpecified
        End Get
        Set
            Me.offenseTimeEndFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OffenseDatesOnOrAbout() As Boolean
        Get
            Return Me.offenseDatesOnOrAboutField
        End Get
        Set
            Me.offenseDatesOnOrAboutField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OffenseTimesAtOrAbout() As Boolean
        Get
            Return Me.offenseTimesAtOrAboutField
        End Get
        Set
            ' Unlike OffenseDatesOnOrAbout, this value is written only when
            ' OffenseTimesAtOrAboutSpecified is True. A True value here with the flag False is
            ' not sent.
            Me.offenseTimesAtOrAboutField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OffenseTimesAtOrAboutSpecified() As Boolean
        Get
            Return Me.offenseTimesAtOrAboutFieldSpecified
        End Get
        Set
            Me.offenseTimesAtOrAboutFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OffenseLocationText() As String
        Get
            Return Me.offenseLocationTextField
        End Get
        Set
            Me.offenseLocationTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ChargeSequenceIDType
    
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
Public Class ChargeInType
    
    ''' <summary>
    ''' No element order is given on these members, so the XML follows the order in which the
    ''' properties are declared. Moving a property moves its element in the output.
    ''' </summary>
    Private chargeSequenceIDField As ChargeSequenceIDType
    
    Private offenseField As OffenseType
    
    Private arrestField As ArrestInType
    
    Private reportField As ReportInType
    
    Private chargeStatuteOrdinanceRuleField As ChargeStatuteOrdinanceRuleInType
    
    ''' <summary>
    ''' XmlElement on an array writes each item as a repeated ChargeStatuteSupplemental element
    ''' directly inside the charge, with no wrapper. Nothing and an empty array both write
    ''' nothing.
    ''' </summary>
    Private chargeStatuteSupplementalField() As ChargeInTypeChargeStatuteSupplemental
    
    ''' <summary>
    ''' CommunityOfOffenseText and AccidentDamageText are nullable elements, so Nothing sends an
    ''' xsi:nil element for each. The other reference-typed members of a charge are omitted when
    ''' Nothing.
    ''' </summary>
    Private communityOfOffenseTextField As CommunityOfOffenseCodeTextType
    
    Private vehicleLicensePlateField As VehicleLicensePlateType
    
    Private accidentDamageTextField As CitationAccidentTypeCodeTextType
    
    Private speedingField As SpeedingType
    
    ''' <summary>
    ''' AnimalsOverLimitCount is a String carrying the schema type positiveInteger. Its content
    ''' must be a whole number of 1 or more, such as "3"; "0", "-2" and "3.5" all fall outside
    ''' that type. Nothing omits the element.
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
    ''' This code/text shape writes code as an XML attribute and Value as the element's text,
    ''' producing an element of the form &lt;Name code="..."&gt;text&lt;/Name&gt;. Either part
    ''' may be Nothing. A missing code drops the attribute, and a missing Value leaves the
    ''' element text empty. Where the owning property has IsNullable, a Nothing object becomes
    ''' xsi:nil instead.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            ' XmlAttribute gives no name here, so the lowercase property name is the attribute
            ' name. XML names are case-sensitive, so renaming this property to Code would
            ' write a different attribute.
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
    
    ''' <summary>
    ''' RaceTypeCodeTextType has the same attribute-plus-text shape as
    ''' PhysicalDetailsTypeCodeTextType. So do EthnicTypeCodeTextType, GenderTypeCodeTextType,
    ''' HairColorTypeCodeTextType and EyeColorTypeCodeTextType, and the lowercase code name rule
    ''' applies to each.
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
    ''' The single nested element is nullable, so a PersonEthnicity object whose
    ''' LawEnforcementObservedEthnicityText is Nothing still writes that inner element as
    ''' xsi:nil.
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
    
    Private measureUnitTextField As String
    
    ''' <summary>
    ''' Value is written as the element text and measureUnitText as an attribute. For example,
    ''' Value 72.5 writes "72.5" as the text beside whatever unit attribute is set. A Decimal
    ''' has no unset state, so an object created without assigning Value sends 0. XmlSerializer
    ''' formats the number independently of the machine's culture, always with a dot as the
    ''' decimal separator.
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
    ''' Height follows the same rules as weight. The Decimal is written as text, the unit as the
    ''' lowercase measureUnitText attribute, and an unassigned Value sends 0.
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
    ''' Every member here is optional. The plain measures are omitted when Nothing, while eye
    ''' color, hair color, sex and ethnicity are nullable and send xsi:nil when Nothing.
    ''' </summary>
    Private personHeightMeasureField As PersonHeightMeasureType
    
    Private personWeightMeasureField As PersonWeightMeasureType
    
    Private personEyeColorTextField As EyeColorTypeCodeTextType
    
    Private personHairColorTextField As HairColorTypeCodeTextType
    
    Private personSexTextField As GenderTypeCodeTextType
    
    Private personEthnicityField As DefendantTypePersonPhysicalDetailsPersonEthnicity
    
    ''' <summary>
    ''' PersonRace is written as a PersonRace wrapper element holding one
    ''' LawEnforcementObservedRaceText element per array item. Because the wrapper is nullable,
    ''' Nothing sends a PersonRace element marked xsi:nil="true", while an empty array sends an
    ''' empty PersonRace element. The two cases produce different output.
    ''' </summary>
    Private personRaceField() As RaceTypeCodeTextType
    
    ''' <summary>
    ''' PersonPhysicalFeature has no wrapper. Each array item becomes its own
    ''' PersonPhysicalFeature element directly inside the physical details, and Nothing or an
    ''' empty array writes none.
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
    ''' These are three independent strings, each omitted when Nothing. Nothing here keeps
    ''' IDTypeText and IDTypeCodeText consistent with each other.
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
    ''' XmlInclude registers DefendantTypePersonAssignedIDDetailsPersonStateID with the
    ''' serializer, so a member typed PersonStateIDType may hold an instance of that type. Such
    ''' an instance is written with an xsi:type attribute naming it. Without the XmlInclude,
    ''' serializing such an instance fails.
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
