Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code")>
Public Class InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalValueForTaxAmount

    Private invoiceTotalValueForTaxAmountTypeField As String

    Private invoiceTotalValueForTaxAmountCurrencyField As String

    Private valueField As Decimal

    <XmlAttributeAttribute()>
    Public Property InvoiceTotalValueForTaxAmountType() As String
        Get
            Return Me.invoiceTotalValueForTaxAmountTypeField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalValueForTaxAmountTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' The currency is a free string. Nothing ties it to the currency of the tax amount.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property InvoiceTotalValueForTaxAmountCurrency() As String
        Get
            Return Me.invoiceTotalValueForTaxAmountCurrencyField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalValueForTaxAmountCurrencyField = value
        End Set
    End Property

    ''' <summary>
    ''' Written with invariant culture and the scale kept, so 1500.00 comes out as "1500.00". Text
    ''' that is not a valid decimal makes Deserialize throw InvalidOperationException, but an empty
    ''' element reads as 0.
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
