''' <summary>
''' Holds the packaging, delivery location, tax and identity parts of an order item as an object
''' tree that XmlSerializer reads and writes. Every class is a plain holder: private fields behind
''' get and set properties with no checks, so whatever a caller sets is written out as is, and
''' whatever the XML holds comes back unvalidated. Parents reach children through properties typed
''' as the child class, so a document maps to a tree such as ItemPackage, then
''' ItemPackageIdentification, then ItemPackageID. Properties marked XmlAttribute become attributes,
''' those marked XmlText become the element's own text, and the rest become child elements written
''' in declaration order. A null reference is left out on write, and stays null when its element or
''' attribute is missing on read.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemPackaging
    
    ''' <summary>
    ''' The one nested ItemPackage element; while this is null the packaging element is written
    ''' empty, with no children.
    ''' </summary>
    Private itemPackageField As OrderOrderItemItemInfoItemPackagingItemPackage
    
    Public Property ItemPackage() As OrderOrderItemItemInfoItemPackagingItemPackage
        Get
            Return Me.itemPackageField
        End Get
        Set
            Me.itemPackageField = value
        End Set
    End Property
End Class

''' <summary>
''' One package: a single info element followed by any number of identification elements, written in
''' that order because the properties are declared in that order.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemPackagingItemPackage
    
    ''' <summary>
    ''' A null info leaves the ItemPackageInfo element out, so its decimal text is not written as 0
    ''' in that case.
    ''' </summary>
    Private itemPackageInfoField As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageInfo
    
    ''' <summary>
    ''' Backing array for the repeated identifications; it stays null until a caller or the reader
    ''' sets it.
    ''' </summary>
    Private itemPackageIdentificationField() As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentification
    
    Public Property ItemPackageInfo() As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageInfo
        Get
            Return Me.itemPackageInfoField
        End Get
        Set
            Me.itemPackageInfoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A named XmlElement on an array makes each item a sibling ItemPackageIdentification element
    ''' directly inside ItemPackage, with no wrapping list element. For example, a two-item array
    ''' writes two such elements one after the other. A null or empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ItemPackageIdentification")>  _
    Public Property ItemPackageIdentification() As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentification()
        Get
            ' The same array instance is handed out, so a caller that changes its items changes
            ' this object; resizing needs a new array set through the setter.
            Return Me.itemPackageIdentificationField
        End Get
        Set
            Me.itemPackageIdentificationField = value
        End Set
    End Property
End Class

''' <summary>
''' Element whose two attributes describe the package and whose text is a decimal number.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemPackagingItemPackageItemPackageInfo
    
    ''' <summary>
    ''' Attribute text is taken as given; no list of allowed levels is checked here, so any string
    ''' round-trips.
    ''' </summary>
    Private packageLevelField As String
    
    Private packageTypeField As String
    
    ''' <summary>
    ''' A Decimal field starts at 0, which is what gets written when the value is never assigned.
    ''' </summary>
    Private valueField As Decimal
    
    ''' <summary>
    ''' With no name given, the XML attribute is named exactly after the property, so renaming the
    ''' property renames the attribute and breaks existing documents.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PackageLevel() As String
        Get
            Return Me.packageLevelField
        End Get
        Set
            Me.packageLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PackageType() As String
        Get
            Return Me.packageTypeField
        End Get
        Set
            Me.packageTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element text is read as an XML decimal, so it must use a dot as separator whatever the
    ''' machine culture. For example "24.5" reads as 24.5D, but "24,5" makes the whole read fail, and
    ''' an empty element reads as 0. There is no matching Specified flag, so this is always written,
    ''' as 0 when never set.
    ''' </summary>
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

''' <summary>
''' One identification of a package: an ID, an ID reference, a date and further IDs, each a child
''' element written in this order.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentification
    
    Private itemPackageIDField As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageID
    
    Private itemPackageIDReferenceField As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageIDReference
    
    ''' <summary>
    ''' Kept as text, so no date parsing happens on read or write: any text round-trips, and a
    ''' malformed date raises no error here.
    ''' </summary>
    Private itemPackageDateField As String
    
    Private itemPackageAdditionalIDsField As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageAdditionalIDs
    
    ''' <summary>
    ''' Without an attribute on it, this becomes a child element named ItemPackageID; a null value
    ''' leaves the element out.
    ''' </summary>
    Public Property ItemPackageID() As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageID
        Get
            Return Me.itemPackageIDField
        End Get
        Set
            Me.itemPackageIDField = value
        End Set
    End Property
    
    Public Property ItemPackageIDReference() As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageIDReference
        Get
            Return Me.itemPackageIDReferenceField
        End Get
        Set
            Me.itemPackageIDReferenceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a plain ItemPackageDate child element holding the string; a null string leaves
    ''' the element out.
    ''' </summary>
    Public Property ItemPackageDate() As String
        Get
            Return Me.itemPackageDateField
        End Get
        Set
            Me.itemPackageDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper element that today carries only the goods ID, so extra IDs would be added as
    ''' properties on that class.
    ''' </summary>
    Public Property ItemPackageAdditionalIDs() As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageAdditionalIDs
        Get
            Return Me.itemPackageAdditionalIDsField
        End Get
        Set
            Me.itemPackageAdditionalIDsField = value
        End Set
    End Property
End Class

''' <summary>
''' Element with a code attribute and a text value; an instance with PckIDCode "A" and Value "123"
''' writes as an ItemPackageID element with PckIDCode="A" and text 123.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageID
    
    ''' <summary>
    ''' Null leaves the PckIDCode attribute out of the element.
    ''' </summary>
    Private pckIDCodeField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PckIDCode() As String
        Get
            Return Me.pckIDCodeField
        End Get
        Set
            Me.pckIDCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A null Value still writes the element, carrying only its attribute and no text.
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
''' Reference element: three attributes on one element, plus the referenced value as its text.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageIDReference
    
    ''' <summary>
    ''' Version stays text, so no numeric or format check applies.
    ''' </summary>
    Private pckIDRefVersionField As String
    
    Private pckIDRefCodeField As String
    
    ''' <summary>
    ''' Line number held as a string, so "007" is written back as "007"; a numeric type would turn
    ''' it into 7.
    ''' </summary>
    Private pckIDRefLineNbrField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Any of the three attributes may be null and is then simply missing from the element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PckIDRefVersion() As String
        Get
            Return Me.pckIDRefVersionField
        End Get
        Set
            Me.pckIDRefVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PckIDRefCode() As String
        Get
            Return Me.pckIDRefCodeField
        End Get
        Set
            Me.pckIDRefCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PckIDRefLineNbr() As String
        Get
            Return Me.pckIDRefLineNbrField
        End Get
        Set
            Me.pckIDRefLineNbrField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The referenced value is the element text, not an attribute, so it cannot be null-checked
    ''' through the attributes.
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
''' Container for additional package IDs with a single goods ID child.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageAdditionalIDs
    
    ''' <summary>
    ''' Only one goods ID fits here; a second ItemPackageGoodsID element in the input is not kept as
    ''' a separate entry.
    ''' </summary>
    Private itemPackageGoodsIDField As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageAdditionalIDsItemPackageGoodsID
    
    Public Property ItemPackageGoodsID() As OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageAdditionalIDsItemPackageGoodsID
        Get
            Return Me.itemPackageGoodsIDField
        End Get
        Set
            Me.itemPackageGoodsIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Goods ID element: the code type attribute qualifies the text value that follows.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemPackagingItemPackageItemPackageIdentificationItemPackageAdditionalIDsItemPackageGoodsID
    
    Private pckGoodIDCodeTypeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Attribute is named PckGoodIDCodeType exactly, after the property.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PckGoodIDCodeType() As String
        Get
            Return Me.pckGoodIDCodeTypeField
        End Get
        Set
            Me.pckGoodIDCodeTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text content of ItemPackageGoodsID; it stays a string, so leading zeros and spaces inside it
    ''' are kept.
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
''' One delivery location of an item: three location IDs, a quantity and a date as child elements,
''' plus a LocationType attribute on this element.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemDeliveryLocations
    
    ''' <summary>
    ''' Each of the three location IDs has its own class because each uses a differently named
    ''' description attribute.
    ''' </summary>
    Private itemDelLocationIDField As OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocationID
    
    Private itemDelLocation1IDField As OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocation1ID
    
    Private itemDelLocation2IDField As OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocation2ID
    
    ''' <summary>
    ''' Quantity object with its own type and unit attributes; a null leaves the whole quantity
    ''' element out.
    ''' </summary>
    Private itemDelQuantityField As OrderOrderItemItemInfoItemDeliveryLocationsItemDelQuantity
    
    ''' <summary>
    ''' Date object; when it is present, its enum attribute is always written.
    ''' </summary>
    Private itemDelDateField As OrderOrderItemItemInfoItemDeliveryLocationsItemDelDate
    
    ''' <summary>
    ''' Attribute on the delivery location element itself, not on any child.
    ''' </summary>
    Private locationTypeField As String
    
    ''' <summary>
    ''' Children are written in declaration order: ItemDelLocationID, ItemDelLocation1ID,
    ''' ItemDelLocation2ID, ItemDelQuantity, ItemDelDate. Moving a property moves its element in the
    ''' output.
    ''' </summary>
    Public Property ItemDelLocationID() As OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocationID
        Get
            Return Me.itemDelLocationIDField
        End Get
        Set
            Me.itemDelLocationIDField = value
        End Set
    End Property
    
    Public Property ItemDelLocation1ID() As OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocation1ID
        Get
            Return Me.itemDelLocation1IDField
        End Get
        Set
            Me.itemDelLocation1IDField = value
        End Set
    End Property
    
    Public Property ItemDelLocation2ID() As OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocation2ID
        Get
            Return Me.itemDelLocation2IDField
        End Get
        Set
            Me.itemDelLocation2IDField = value
        End Set
    End Property
    
    Public Property ItemDelQuantity() As OrderOrderItemItemInfoItemDeliveryLocationsItemDelQuantity
        Get
            Return Me.itemDelQuantityField
        End Get
        Set
            Me.itemDelQuantityField = value
        End Set
    End Property
    
    Public Property ItemDelDate() As OrderOrderItemItemInfoItemDeliveryLocationsItemDelDate
        Get
            Return Me.itemDelDateField
        End Get
        Set
            Me.itemDelDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a LocationType attribute; null leaves it out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property LocationType() As String
        Get
            Return Me.locationTypeField
        End Get
        Set
            Me.locationTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' First location ID: text value with a LocationIDDesc attribute.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocationID
    
    ''' <summary>
    ''' The description sits in the LocationIDDesc attribute, separate from the ID text.
    ''' </summary>
    Private locationIDDescField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property LocationIDDesc() As String
        Get
            Return Me.locationIDDescField
        End Get
        Set
            Me.locationIDDescField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The ID itself as element text; null writes the element with no text.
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
''' Second location ID; same shape as the first, but the attribute is named Location1IDDesc.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocation1ID
    
    Private location1IDDescField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Attribute named Location1IDDesc after the property; a null value omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Location1IDDesc() As String
        Get
            Return Me.location1IDDescField
        End Get
        Set
            Me.location1IDDescField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The ID text for ItemDelLocation1ID.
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
''' Third location ID; same shape again, with the attribute named Location2IDDesc.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemDeliveryLocationsItemDelLocation2ID
    
    Private location2IDDescField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Attribute named Location2IDDesc after the property; a null value omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Location2IDDesc() As String
        Get
            Return Me.location2IDDescField
        End Get
        Set
            Me.location2IDDescField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The ID text for ItemDelLocation2ID.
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
''' Quantity element: a type and a unit as attributes, and the amount as decimal text.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemDeliveryLocationsItemDelQuantity
    
    ''' <summary>
    ''' Free text: no allowed set of quantity types is enforced.
    ''' </summary>
    Private delQuantityTypeField As String
    
    ''' <summary>
    ''' Unit attribute kept as given; the decimal amount is not converted between units anywhere
    ''' here.
    ''' </summary>
    Private delQuantityUMField As String
    
    Private valueField As Decimal
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DelQuantityType() As String
        Get
            Return Me.delQuantityTypeField
        End Get
        Set
            Me.delQuantityTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DelQuantityUM() As String
        Get
            Return Me.delQuantityUMField
        End Get
        Set
            Me.delQuantityUMField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read and written as an XML decimal, like the package value: a dot separator only, and an
    ''' empty element reads as 0. An unset quantity is still written as 0, because a value type
    ''' has no "absent" state here.
    ''' </summary>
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

''' <summary>
''' Delivery date element: an enum attribute says which kind of date the text holds.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemDeliveryLocationsItemDelDate
    
    ''' <summary>
    ''' An enum field starts at its first member, so a new object has DelDateType Requested before
    ''' anything is assigned.
    ''' </summary>
    Private delDateTypeField As OrderOrderItemItemInfoItemDeliveryLocationsItemDelDateDelDateType
    
    Private valueField As String
    
    ''' <summary>
    ''' Enum attributes are written by member name, for example DelDateType="Latest". Being a value
    ''' type with no Specified flag, the attribute is always written. On read, text that matches no
    ''' member name makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DelDateType() As OrderOrderItemItemInfoItemDeliveryLocationsItemDelDateDelDateType
        Get
            Return Me.delDateTypeField
        End Get
        Set
            Me.delDateTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The date is text only; no DateTime conversion is done, so its format is whatever the sender
    ''' used.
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
''' Allowed values of the delivery date type attribute; the member names are the exact XML text.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Enum OrderOrderItemItemInfoItemDeliveryLocationsItemDelDateDelDateType
    
    ''' <summary>
    ''' First member, so it is both the numeric value 0 and the default for a new date object;
    ''' reordering the members changes that default.
    ''' </summary>
    Requested
    
    ''' <summary>
    ''' Matched case-sensitively on read, so "earliest" would not match this member.
    ''' </summary>
    Earliest
    
    ''' <summary>
    ''' Written as the text "Latest".
    ''' </summary>
    Latest
End Enum

''' <summary>
''' Tax block of an item: the details of the tax, then the amount, written in that order.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemTaxes
    
    ''' <summary>
    ''' Null leaves the ItemTaxDetails element out.
    ''' </summary>
    Private itemTaxDetailsField As OrderOrderItemItemInfoItemTaxesItemTaxDetails
    
    ''' <summary>
    ''' Null leaves the ItemTaxAmount element out, so its decimal is then not written as 0.
    ''' </summary>
    Private itemTaxAmountField As OrderOrderItemItemInfoItemTaxesItemTaxAmount
    
    Public Property ItemTaxDetails() As OrderOrderItemItemInfoItemTaxesItemTaxDetails
        Get
            Return Me.itemTaxDetailsField
        End Get
        Set
            Me.itemTaxDetailsField = value
        End Set
    End Property
    
    Public Property ItemTaxAmount() As OrderOrderItemItemInfoItemTaxesItemTaxAmount
        Get
            Return Me.itemTaxAmountField
        End Get
        Set
            Me.itemTaxAmountField = value
        End Set
    End Property
End Class

''' <summary>
''' Tax details: three child elements (type, account identification, rate) plus three attributes on
''' this element.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemTaxesItemTaxDetails
    
    Private itemTaxTypeField As OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxType
    
    Private itemTaxAccountIdentificationField As OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxAccountIdentification
    
    Private itemTaxRateField As OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxRate
    
    ''' <summary>
    ''' Attributes are written on the ItemTaxDetails element whatever order they take in the XML
    ''' text.
    ''' </summary>
    Private itemTaxFunctionField As String
    
    ''' <summary>
    ''' Category code is taken as given, with no lookup or validation.
    ''' </summary>
    Private itemTaxCategoryCodeField As String
    
    ''' <summary>
    ''' Attribute named ItemPartyTaxIDNumber, after the property.
    ''' </summary>
    Private itemPartyTaxIDNumberField As String
    
    ''' <summary>
    ''' Child elements come out as ItemTaxType, then ItemTaxAccountIdentification, then ItemTaxRate.
    ''' </summary>
    Public Property ItemTaxType() As OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxType
        Get
            Return Me.itemTaxTypeField
        End Get
        Set
            Me.itemTaxTypeField = value
        End Set
    End Property
    
    Public Property ItemTaxAccountIdentification() As OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxAccountIdentification
        Get
            Return Me.itemTaxAccountIdentificationField
        End Get
        Set
            Me.itemTaxAccountIdentificationField = value
        End Set
    End Property
    
    Public Property ItemTaxRate() As OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxRate
        Get
            Return Me.itemTaxRateField
        End Get
        Set
            Me.itemTaxRateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemTaxFunction() As String
        Get
            Return Me.itemTaxFunctionField
        End Get
        Set
            Me.itemTaxFunctionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemTaxCategoryCode() As String
        Get
            Return Me.itemTaxCategoryCodeField
        End Get
        Set
            Me.itemTaxCategoryCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemPartyTaxIDNumber() As String
        Get
            Return Me.itemPartyTaxIDNumberField
        End Get
        Set
            Me.itemPartyTaxIDNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Tax type element: a code attribute alongside descriptive text.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxType
    
    Private itemTaxTypeCodeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Null omits the ItemTaxTypeCode attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemTaxTypeCode() As String
        Get
            Return Me.itemTaxTypeCodeField
        End Get
        Set
            Me.itemTaxTypeCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text of ItemTaxType; null leaves only the attribute.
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
''' Account identification: the ID sits in an attribute, and the element text holds a separate
''' value.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxAccountIdentification
    
    Private itemTaxAccountIDField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Attribute ItemTaxAccountID; null omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemTaxAccountID() As String
        Get
            Return Me.itemTaxAccountIDField
        End Get
        Set
            Me.itemTaxAccountIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element text of ItemTaxAccountIdentification.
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
''' Tax rate element with two identifying attributes and the rate as text.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemTaxesItemTaxDetailsItemTaxRate
    
    Private itemTaxRateIDField As String
    
    Private itemTaxRateBasisIDField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Null omits the ItemTaxRateID attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemTaxRateID() As String
        Get
            Return Me.itemTaxRateIDField
        End Get
        Set
            Me.itemTaxRateIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Basis ID is a separate attribute; nothing here ties it to the rate text.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemTaxRateBasisID() As String
        Get
            Return Me.itemTaxRateBasisIDField
        End Get
        Set
            Me.itemTaxRateBasisIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the decimal amounts here, the rate stays a string, so "7,5" is read and written
    ''' unchanged instead of failing, and nothing checks that it is a number.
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
''' Tax amount element: a type and a currency as attributes, and the amount as decimal text.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemTaxesItemTaxAmount
    
    Private itemTaxAmountTypeField As String
    
    Private itemTaxAmountCurrencyField As String
    
    Private valueField As Decimal
    
    ''' <summary>
    ''' Amount type is free text, with no fixed set.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemTaxAmountType() As String
        Get
            Return Me.itemTaxAmountTypeField
        End Get
        Set
            Me.itemTaxAmountTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The currency travels only in this attribute; the decimal below carries none, so a null here
    ''' leaves the amount without a currency.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemTaxAmountCurrency() As String
        Get
            Return Me.itemTaxAmountCurrencyField
        End Get
        Set
            Me.itemTaxAmountCurrencyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal text keeps its scale on write: 12.30D is written as "12.30" and 12.3D as "12.3", so
    ''' the digits after the separator follow how the value was built, not the currency.
    ''' </summary>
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

''' <summary>
''' Identity block: a single identity followed by any number of ID references.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemIdenties
    
    ''' <summary>
    ''' One identity only; null leaves the ItemIdentity element out.
    ''' </summary>
    Private itemIdentityField As OrderOrderItemItemInfoItemIdentiesItemIdentity
    
    ''' <summary>
    ''' Backing array for the repeated references; it stays null until set.
    ''' </summary>
    Private itemIdReferenceField() As OrderOrderItemItemInfoItemIdentiesItemIdReference
    
    Public Property ItemIdentity() As OrderOrderItemItemInfoItemIdentiesItemIdentity
        Get
            Return Me.itemIdentityField
        End Get
        Set
            Me.itemIdentityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each array item becomes its own ItemIdReference element directly inside this block, with no
    ''' wrapper; a null or empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ItemIdReference")>  _
    Public Property ItemIdReference() As OrderOrderItemItemInfoItemIdentiesItemIdReference()
        Get
            Return Me.itemIdReferenceField
        End Get
        Set
            Me.itemIdReferenceField = value
        End Set
    End Property
End Class

''' <summary>
''' Identity element: a typed ID, then name, address, city, post code and country as plain text
''' child elements, in that order.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemIdentiesItemIdentity
    
    ''' <summary>
    ''' The typed ID comes first in the output because it is declared first.
    ''' </summary>
    Private itemIdentityIDField As OrderOrderItemItemInfoItemIdentiesItemIdentityItemIdentityID
    
    ''' <summary>
    ''' These string fields map to child elements of the same name; any that are null are left out
    ''' rather than written empty.
    ''' </summary>
    Private itemIdNameField As String
    
    Private itemIdAddressField As String
    
    Private itemIdCityField As String
    
    ''' <summary>
    ''' Post code stays text, so leading zeros and letters survive.
    ''' </summary>
    Private itemIdPostCodeField As String
    
    ''' <summary>
    ''' Country is free text, with no code list check.
    ''' </summary>
    Private itemIdCountryField As String
    
    Public Property ItemIdentityID() As OrderOrderItemItemInfoItemIdentiesItemIdentityItemIdentityID
        Get
            Return Me.itemIdentityIDField
        End Get
        Set
            Me.itemIdentityIDField = value
        End Set
    End Property
    
    Public Property ItemIdName() As String
        Get
            Return Me.itemIdNameField
        End Get
        Set
            Me.itemIdNameField = value
        End Set
    End Property
    
    Public Property ItemIdAddress() As String
        Get
            Return Me.itemIdAddressField
        End Get
        Set
            Me.itemIdAddressField = value
        End Set
    End Property
    
    Public Property ItemIdCity() As String
        Get
            Return Me.itemIdCityField
        End Get
        Set
            Me.itemIdCityField = value
        End Set
    End Property
    
    Public Property ItemIdPostCode() As String
        Get
            Return Me.itemIdPostCodeField
        End Get
        Set
            Me.itemIdPostCodeField = value
        End Set
    End Property
    
    Public Property ItemIdCountry() As String
        Get
            Return Me.itemIdCountryField
        End Get
        Set
            Me.itemIdCountryField = value
        End Set
    End Property
End Class

''' <summary>
''' Identity ID element: a type attribute and the ID text.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemIdentiesItemIdentityItemIdentityID
    
    Private itemIdTypeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Attribute ItemIdType; null omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemIdType() As String
        Get
            Return Me.itemIdTypeField
        End Get
        Set
            Me.itemIdTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The ID as element text; null writes the element with only its attribute.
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
''' Reference element: four attributes on one element, plus the referenced value as its text.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
Public Class OrderOrderItemItemInfoItemIdentiesItemIdReference
    
    ''' <summary>
    ''' Version kept as text, with no format check.
    ''' </summary>
    Private itemIDRefVersionField As String
    
    Private itemIDRefCodeField As String
    
    ''' <summary>
    ''' The attribute is IdRefName, not prefixed like its neighbours, because the name comes
    ''' straight from the property.
    ''' </summary>
    Private idRefNameField As String
    
    ''' <summary>
    ''' Line number held as a string, so "010" round-trips as "010" rather than becoming 10.
    ''' </summary>
    Private itemIDRefLineNbrField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemIDRefVersion() As String
        Get
            Return Me.itemIDRefVersionField
        End Get
        Set
            Me.itemIDRefVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemIDRefCode() As String
        Get
            Return Me.itemIDRefCodeField
        End Get
        Set
            Me.itemIDRefCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property IdRefName() As String
        Get
            Return Me.idRefNameField
        End Get
        Set
            Me.idRefNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ItemIDRefLineNbr() As String
        Get
            Return Me.itemIDRefLineNbrField
        End Get
        Set
            Me.itemIDRefLineNbrField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The referenced value as element text; null writes the element with attributes only.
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
