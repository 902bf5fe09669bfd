Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True), DesignerCategoryAttribute("code")>
Public Class InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetails

    Private itemBonusChargeTaxTypeField As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxType

    ''' <summary>
    ''' Despite the ID suffix, this property holds an element object, not a string; the account ID
    ''' string is that object's ItemBCTaxAccountID attribute.
    ''' </summary>
    Private itemBonusChargeTaxAccountIDField As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxAccountID

    Private itemBonusChargeTaxRateField As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxRate

    Private itemBCTaxFunctionField As String

    Private itemBCTaxCategoryCodeField As String

    Private itemBCPartyTaxIDNumberField As String

    Public Property ItemBonusChargeTaxType() As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxType
        Get
            Return Me.itemBonusChargeTaxTypeField
        End Get
        Set(ByVal value As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxType)
            Me.itemBonusChargeTaxTypeField = value
        End Set
    End Property

    Public Property ItemBonusChargeTaxAccountID() As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxAccountID
        Get
            Return Me.itemBonusChargeTaxAccountIDField
        End Get
        Set(ByVal value As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxAccountID)
            Me.itemBonusChargeTaxAccountIDField = value
        End Set
    End Property

    Public Property ItemBonusChargeTaxRate() As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxRate
        Get
            Return Me.itemBonusChargeTaxRateField
        End Get
        Set(ByVal value As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxRate)
            Me.itemBonusChargeTaxRateField = value
        End Set
    End Property

    ''' <summary>
    ''' No explicit name is given to XmlAttribute, so the property name is the XML attribute name:
    ''' here it is exactly ItemBCTaxFunction, and renaming the property changes what is read and
    ''' written.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property ItemBCTaxFunction() As String
        Get
            Return Me.itemBCTaxFunctionField
        End Get
        Set(ByVal value As String)
            Me.itemBCTaxFunctionField = value
        End Set
    End Property

    <XmlAttributeAttribute()>
    Public Property ItemBCTaxCategoryCode() As String
        Get
            Return Me.itemBCTaxCategoryCodeField
        End Get
        Set(ByVal value As String)
            Me.itemBCTaxCategoryCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as plain text with no format check on read or write, so whatever string is set
    ''' round-trips unchanged.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property ItemBCPartyTaxIDNumber() As String
        Get
            Return Me.itemBCPartyTaxIDNumberField
        End Get
        Set(ByVal value As String)
            Me.itemBCPartyTaxIDNumberField = value
        End Set
    End Property
End Class
