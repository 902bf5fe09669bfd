Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True), DesignerCategoryAttribute("code"), DebuggerStepThrough()>
Public Class InvoiceItemInfoItemBonusChargesItemBonusChargeTaxes

    Private itemBonusChargeTaxDetailsField As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetails

    Private itemBonusChargeTaxAmountField As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxAmount

    Public Property ItemBonusChargeTaxDetails() As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetails
        Get
            Return Me.itemBonusChargeTaxDetailsField
        End Get
        Set(ByVal value As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetails)
            Me.itemBonusChargeTaxDetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' The amount class carries currency and type attributes beside its Decimal text value.
    ''' </summary>
    Public Property ItemBonusChargeTaxAmount() As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxAmount
        Get
            Return Me.itemBonusChargeTaxAmountField
        End Get
        Set(ByVal value As InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxAmount)
            Me.itemBonusChargeTaxAmountField = value
        End Set
    End Property
End Class
