''' <summary>
''' Plain data classes that XmlSerializer maps to and from charge XML in one shared namespace:
''' statutes, ordinances, rules, severity and offense codes, arrests, reports, officers, offense
''' dates and times, and vehicle weight, speed and plate data. Each property only reads or writes
''' its private field, so all behavior comes from the serialization attributes, which choose child
''' element, attribute or element text and the XML data type. Classes nest by reference to form a
''' charge. ChargeStatuteOrdinanceRuleInType.Item picks statute, ordinance, pending statute or rule
''' by its runtime type. Optional value-type members have an ignored Specified flag that callers
''' must set True, or the value is left out.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class VehicleOverweightMeasureType
    
    ''' <summary>
    ''' Being a value type, this always holds some member of WeightMeasurementUnitTextType, so it
    ''' cannot signal absence itself; whether the measureUnitText attribute is written depends only
    ''' on measureUnitTextFieldSpecified.
    ''' </summary>
    Private measureUnitTextField As WeightMeasurementUnitTextType
    
    ''' <summary>
    ''' Starts False, so a new instance omits the measureUnitText attribute until a caller sets
    ''' measureUnitTextSpecified to True; when reading, the serializer sets it True only if the
    ''' attribute was present in the XML.
    ''' </summary>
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
    ''' XmlIgnore keeps this flag out of the XML, and the serializer treats a property named after
    ''' another member plus Specified as that member's presence switch. Setting measureUnitText
    ''' alone writes nothing; both must be set before serializing.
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
    ''' XmlText makes this string the element's own text content rather than a child element, so the
    ''' measure appears as a number carrying an optional unit attribute. The positiveInteger type is
    ''' held as a String, and the setter only assigns it, so a caller storing "0" or "abc" gets no
    ''' error here.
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

''' <summary>
''' Step into passes over these accessors because of DebuggerStepThrough, which is why stepping
''' through code that fills these objects goes straight past each property.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class SpeedingType
    
    ''' <summary>
    ''' Both speeds are positiveInteger strings like the overweight measure, so comparing posted and
    ''' observed speed needs parsing first: as strings, "9" compares greater than "65" because '9'
    ''' sorts after '6'.
    ''' </summary>
    Private postedSpeedMeasureField As String
    
    Private observedSpeedMeasureField As String
    
    ''' <summary>
    ''' Written as a child element named PostedSpeedMeasure; being a reference type that is not
    ''' marked nullable, a Nothing value leaves the element out instead of writing an empty one.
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
    
    ''' <summary>
    ''' Same mapping as PostedSpeedMeasure. Nothing in this class relates the two values, so an
    ''' observed speed below the posted speed is stored and written unchanged.
    ''' </summary>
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class CitationAccidentTypeCodeTextType
    
    ''' <summary>
    ''' Code-plus-text pair: the code becomes an attribute and the value becomes the element's text,
    ''' so one element carries both a code and its readable description. The same layout repeats in
    ''' CommunityOfOffenseCodeTextType, SupplementalStatuteTypeCodeTextType,
    ''' OffenseSeverityLevelTypeCodeTextType and GeneralOffenseCodeTextTypeCodeTextType.
    ''' </summary>
    Private codeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' The lowercase property name is used as the attribute name as it stands, so renaming this
    ''' property changes the attribute other parties read.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element text; if the object exists but both code and Value are Nothing, the serializer still
    ''' writes the element, empty and with no attribute.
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class VehicleLicensePlateTypePlateNumber
    
    ''' <summary>
    ''' The plate number is wrapped in its own ID child element, so it sits one level below
    ''' PlateNumber in the XML rather than being PlateNumber's text.
    ''' </summary>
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
Public Class VehicleLicensePlateType
    
    ''' <summary>
    ''' State is a bare string with no code attribute, unlike the code-text classes, so whatever
    ''' text the caller sets is written as it stands.
    ''' </summary>
    Private plateStateField As String
    
    ''' <summary>
    ''' Held by reference; the getter returns the same object, so changing the ID of an object read
    ''' from PlateNumber also changes this plate.
    ''' </summary>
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class CommunityOfOffenseCodeTextType
    
    ''' <summary>
    ''' Same code-attribute-plus-text layout as CitationAccidentTypeCodeTextType; with no TypeName
    ''' given, the class name becomes the XML type name, which is the only thing setting the two
    ''' apart.
    ''' </summary>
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
    
    ''' <summary>
    ''' Identifier wrapper used by SupplementalStatuteType.StatuteID; structurally identical to
    ''' StatuteIDType, RuleIDType and the other ID classes, but as a separate class it maps to its
    ''' own XML type and cannot be assigned where one of those is expected.
    ''' </summary>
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
Public Class SupplementalStatuteType
    
    ''' <summary>
    ''' Unlike StatuteInType, this carries a citation string as well as the nested ID and the
    ''' description; all three are optional elements left out when Nothing.
    ''' </summary>
    Private statuteIDField As SupplementalStatuteIDType
    
    Private statuteOrdinanceRuleCiteField As String
    
    Private chargeDescriptionTextField As String
    
    ''' <summary>
    ''' Setting the identifier takes two objects: a SupplementalStatuteIDType whose ID is filled,
    ''' assigned here.
    ''' </summary>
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class SupplementalStatuteTypeCodeTextType
    
    ''' <summary>
    ''' Holds the code and text for the supplemental statute's type, used by the nullable
    ''' StatuteTypeText element of ChargeSupplementalStatuteOrdinanceRuleInType.
    ''' </summary>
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
''' XmlInclude registers the derived ChargeInTypeChargeStatuteSupplemental with the serializer, so a
''' member typed as this base class may hold the derived object; it is then written with an xsi:type
''' attribute naming the derived type and read back as the derived class instead of failing.
''' </summary>
<System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeInTypeChargeStatuteSupplemental)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class ChargeSupplementalStatuteOrdinanceRuleInType
    
    ''' <summary>
    ''' Paired with Statute below; the class does not require either, so an empty supplemental
    ''' element is possible.
    ''' </summary>
    Private statuteTypeTextField As SupplementalStatuteTypeCodeTextType
    
    Private statuteField As SupplementalStatuteType
    
    ''' <summary>
    ''' IsNullable means a Nothing value is written as an element marked xsi:nil instead of being
    ''' left out, so StatuteTypeText is always present in the output; a nil element reads back as
    ''' Nothing.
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
    
    ''' <summary>
    ''' Not marked nullable, so Nothing here drops the Statute element entirely, unlike
    ''' StatuteTypeText.
    ''' </summary>
    Public Property Statute() As SupplementalStatuteType
        Get
            Return Me.statuteField
        End Get
        Set
            Me.statuteField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class ChargeInTypeChargeStatuteSupplemental
    Inherits ChargeSupplementalStatuteOrdinanceRuleInType
    
    ''' <summary>
    ''' Adds a severity level to the supplemental statute; the serializer writes inherited members
    ''' first, so SeverityLevelText comes after StatuteTypeText and Statute in the output.
    ''' </summary>
    Private severityLevelTextField As OffenseSeverityLevelTypeCodeTextType
    
    ''' <summary>
    ''' Nullable like StatuteTypeText, so when unset it still appears, as an xsi:nil element.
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class OffenseSeverityLevelTypeCodeTextType
    
    ''' <summary>
    ''' Shared by ChargeInTypeChargeStatuteSupplemental and ChargeStatuteOrdinanceRuleInType for
    ''' their SeverityLevelText, so a change to this class changes both charge shapes.
    ''' </summary>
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
Public Class GeneralOffenseCodeTextTypeCodeTextType
    
    ''' <summary>
    ''' Code and text for the general offense, held in
    ''' ChargeStatuteOrdinanceRuleInType.GeneralOffenseCodeText.
    ''' </summary>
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
    
    ''' <summary>
    ''' ID wrapper for StatuteInType.StatuteID; the identifier sits in a nested ID element, not as
    ''' text of StatuteID.
    ''' </summary>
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
Public Class StatuteInType
    
    ''' <summary>
    ''' The object to place in ChargeStatuteOrdinanceRuleInType.Item when the charge element must be
    ''' Statute; it has no citation member, unlike PendingStatuteType, RuleType and OrdinanceType.
    ''' </summary>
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
    
    ''' <summary>
    ''' ID wrapper for RuleType.RuleID, mapped to its own XML type.
    ''' </summary>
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
Public Class RuleType
    
    ''' <summary>
    ''' Rule variant of the charge choice; the ID lives in a separate RuleIDType, so callers build
    ''' two objects to set it.
    ''' </summary>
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class PendingStatuteType
    
    ''' <summary>
    ''' Carries no ID object at all, only a citation and a description, so a pending statute is
    ''' identified by its citation text alone.
    ''' </summary>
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

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute()>  _
Public Class OrdinanceCategoryIDType
    
    ''' <summary>
    ''' ID wrapper for OrdinanceType.OrdinanceCategoryID.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class OrdinanceType
    
    ''' <summary>
    ''' Ordinance variant of the charge choice, identified by a category ID rather than an ID of the
    ''' ordinance itself, plus the citation and description.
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
    ''' Holds one of four unrelated classes, so it is typed Object; the four XmlElement attributes
    ''' on Item link each class to its element name.
    ''' </summary>
    Private itemField As Object
    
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
            ' The serializer picks the element from the runtime type: StatuteInType writes
            ' Statute, OrdinanceType writes Ordinance, PendingStatuteType writes PendingStatute
            ' and RuleType writes Rule. Assigning any other type compiles but makes serialization
            ' throw an InvalidOperationException. Reading maps the element name back to its class,
            ' so callers check the type with TypeOf before casting; Nothing writes no element.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SeverityLevelText() As OffenseSeverityLevelTypeCodeTextType
        Get
            ' Nullable, as in the supplemental class, so a charge without a severity still writes
            ' an xsi:nil SeverityLevelText element.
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
            ' Also nullable, so an unset general offense code appears as an xsi:nil element rather
            ' than being omitted.
            Return Me.generalOffenseCodeTextField
        End Get
        Set
            Me.generalOffenseCodeTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MinnesotaOffenseCode() As String
        Get
            ' A plain string element rather than a code-text pair, so it carries no description;
            ' omitted when Nothing.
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
    ''' ID wrapper for ReportInType.ReportingAgencyORI; same shape as ArrestingAgencyORIType but a
    ''' distinct XML type, so the two are not interchangeable.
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
    ''' Each part of the report is a separate object left out when Nothing, so a report with only an
    ''' officer set is still serializable.
    ''' </summary>
    Private reportingAgencyORIField As ReportingAgencyORIType
    
    ''' <summary>
    ''' ControlNumberInType is shared with ArrestInType.ArrestingAgencyControlNumber; both write the
    ''' number as a nested ID element.
    ''' </summary>
    Private reportingAgencyControlNumberField As ControlNumberInType
    
    ''' <summary>
    ''' OfficerType is also used by ArrestInType.ArrestingOfficial, so changing it changes both the
    ''' report and the arrest output.
    ''' </summary>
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
    
    ''' <summary>
    ''' Control number carried as a string in a nested ID element, so leading zeros are kept exactly
    ''' as set.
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
Public Class OfficerType
    
    ''' <summary>
    ''' The badge number is nested in its own type while Name is a direct string, so the officer
    ''' element holds a BadgeNumber child that in turn holds an ID child.
    ''' </summary>
    Private badgeNumberField As OfficerBadgeNumberType
    
    ''' <summary>
    ''' A single string; the class does not split the name into parts.
    ''' </summary>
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
    
    ''' <summary>
    ''' ID wrapper for OfficerType.BadgeNumber.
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
Public Class ArrestingAgencyORIType
    
    ''' <summary>
    ''' ID wrapper for ArrestInType.ArrestingAgencyORI.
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
    ''' A Date with no Specified flag, so the ArrestDate element is always written; an unset arrest
    ''' date goes out as Date's default value, Date.MinValue.
    ''' </summary>
    Private arrestDateField As Date
    
    ''' <summary>
    ''' Holds a full Date although only the time of day is serialized for it.
    ''' </summary>
    Private arrestTimeField As Date
    
    ''' <summary>
    ''' Defaults to False, so ArrestTime is left out until a caller sets ArrestTimeSpecified to
    ''' True; setting ArrestTime to 14:30 alone writes nothing for it.
    ''' </summary>
    Private arrestTimeFieldSpecified As Boolean
    
    Private arrestingAgencyORIField As ArrestingAgencyORIType
    
    Private arrestingAgencyControlNumberField As ControlNumberInType
    
    Private arrestingOfficialField As OfficerType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property ArrestDate() As Date
        Get
            ' The date data type writes only the calendar day, so a value at 2:30 PM serializes as
            ' just its day and reads back with midnight as its time.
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
            ' The time data type writes only the time of day; the date part of a value read back
            ' does not come from the XML, so combine it with ArrestDate to get a full moment.
            Return Me.arrestTimeField
        End Get
        Set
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
            ' Agency identifier wrapped in ArrestingAgencyORIType, left out when Nothing.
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
    ''' Like ArrestDate, OffenseDate has no Specified flag, so it is always written, even when never
    ''' set.
    ''' </summary>
    Private offenseDateField As Date
    
    Private offenseTimeField As Date
    
    ''' <summary>
    ''' False until set, so the start time is omitted unless the caller sets OffenseTimeSpecified to
    ''' True as well as OffenseTime.
    ''' </summary>
    Private offenseTimeFieldSpecified As Boolean
    
    Private offenseDateEndField As Date
    
    ''' <summary>
    ''' OffenseDateEnd and OffenseTimeEnd each have their own Specified flag, so a range may carry
    ''' an end date with no end time. Nothing here checks that the end falls after the start.
    ''' </summary>
    Private offenseDateEndFieldSpecified As Boolean
    
    Private offenseTimeEndField As Date
    
    Private offenseTimeEndFieldSpecified As Boolean
    
    ''' <summary>
    ''' No Specified flag, so OffenseDatesOnOrAbout is always written, as false when never set,
    ''' while OffenseTimesAtOrAbout is written only when its flag is True.
    ''' </summary>
    Private offenseDatesOnOrAboutField As Boolean
    
    Private offenseTimesAtOrAboutField As Boolean
    
    ''' <summary>
    ''' Lets the at-or-about marker for times be absent entirely, which a plain Boolean could not
    ''' express.
    ''' </summary>
    Private offenseTimesAtOrAboutFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free-text location, left out when Nothing.
    ''' </summary>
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
            ' Only the time of day is written; pair it with OffenseDate to rebuild the full start
            ' moment.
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
            ' Only the time of day is written; pair it with OffenseDateEnd, when specified, for
            ' the full end moment.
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
    
    ''' <summary>
    ''' The ID is a String, so ordering charges by it is textual unless the caller parses it: "10"
    ''' sorts before "2".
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
