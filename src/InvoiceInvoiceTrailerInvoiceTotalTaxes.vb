Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), DesignerCategoryAttribute("code"), DebuggerStepThrough(), XmlTypeAttribute(AnonymousType:=True), GeneratedCode("xsd", "2.0.50727.42")>
Public Class InvoiceInvoiceTrailerInvoiceTotalTaxes

    Private invoiceTotalTaxField As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTax

    Private invoiceTotalValueForTaxAmountField As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalValueForTaxAmount

    Private invoiceTotalTaxAmountField As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxAmount

    Public Property InvoiceTotalTax() As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTax
        Get
            Return Me.invoiceTotalTaxField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTax)
            Me.invoiceTotalTaxField = value
        End Set
    End Property

    ''' <summary>
    ''' The taxable base has its own class so that its Decimal text value can carry type and
    ''' currency attributes beside it.
    ''' </summary>
    Public Property InvoiceTotalValueForTaxAmount() As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalValueForTaxAmount
        Get
            Return Me.invoiceTotalValueForTaxAmountField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalValueForTaxAmount)
            Me.invoiceTotalValueForTaxAmountField = value
        End Set
    End Property

    Public Property InvoiceTotalTaxAmount() As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxAmount
        Get
            Return Me.invoiceTotalTaxAmountField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxAmount)
            Me.invoiceTotalTaxAmountField = value
        End Set
    End Property
End Class
