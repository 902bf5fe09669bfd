Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True), DesignerCategoryAttribute("code")>
Public Class InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxAmount

    Private itemBCTaxAmountTypeField As String

    Private itemBCTaxAmountCurrencyField As String

    Private valueField As Decimal

    <XmlAttributeAttribute()>
    Public Property ItemBCTaxAmountType() As String
        Get
            Return Me.itemBCTaxAmountTypeField
        End Get
        Set(ByVal value As String)
            Me.itemBCTaxAmountTypeField = value
        End Set
    End Property

    <XmlAttributeAttribute()>
    Public Property ItemBCTaxAmountCurrency() As String
        Get
            Return Me.itemBCTaxAmountCurrencyField
        End Get
        Set(ByVal value As String)
            Me.itemBCTaxAmountCurrencyField = value
        End Set
    End Property

    ''' <summary>
    ''' Written with invariant culture and the scale kept, so 1234.50 appears as "1234.50" with a
    ''' dot on any locale. Non-decimal text makes Deserialize throw InvalidOperationException, but an
    ''' empty element reads as 0.
    ''' </summary>
    <XmlTextAttribute()>
    Public Property Value() As Decimal
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As Decimal)
            Me.valueField = value
        End Set
    End Property
End Class
