Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' Anonymous type: the element name comes from the containing property or from a root override, as
''' the tests' Read supplies.
''' </summary>
<Serializable(), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code")>
Public Class InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxAmount

    ''' <summary>
    ''' Holds the type attribute; while it is Nothing the serializer leaves the attribute out.
    ''' </summary>
    Private invoiceTotalTaxAmountTypeField As String

    Private invoiceTotalTaxAmountCurrencyField As String

    ''' <summary>
    ''' Defaults to 0 when the element has no text set.
    ''' </summary>
    Private valueField As Decimal

    ''' <summary>
    ''' Kept as a string, so a code such as "124" round-trips unchanged.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property InvoiceTotalTaxAmountType() As String
        Get
            Return Me.invoiceTotalTaxAmountTypeField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalTaxAmountTypeField = value
        End Set
    End Property

    <XmlAttributeAttribute()>
    Public Property InvoiceTotalTaxAmountCurrency() As String
        Get
            Return Me.invoiceTotalTaxAmountCurrencyField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalTaxAmountCurrencyField = value
        End Set
    End Property

    ''' <summary>
    ''' The element text must be XML decimal text: "160.00" reads as 160D, while the decimal keeps
    ''' its two places for writing.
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
