Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), DebuggerStepThrough(), DesignerCategoryAttribute("code"), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True)>
Public Class InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTax

    ''' <summary>
    ''' Written before the account and rate elements because XmlSerializer follows property
    ''' declaration order, so moving these properties reorders the output.
    ''' </summary>
    Private invoiceTotalTaxTypeField As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxType

    Private invoiceTotalTaxAccountIdentificationField As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxAccountIdentification

    Private invoiceTotalTaxRateField As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxRate

    Private invoiceTotalTaxFunctionField As String

    Private invoiceTotalTaxCategoryCodeField As String

    Private invoiceTotalPartyTaxIDNumberField As String

    Public Property InvoiceTotalTaxType() As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxType
        Get
            Return Me.invoiceTotalTaxTypeField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxType)
            Me.invoiceTotalTaxTypeField = value
        End Set
    End Property

    Public Property InvoiceTotalTaxAccountIdentification() As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxAccountIdentification
        Get
            Return Me.invoiceTotalTaxAccountIdentificationField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxAccountIdentification)
            Me.invoiceTotalTaxAccountIdentificationField = value
        End Set
    End Property

    Public Property InvoiceTotalTaxRate() As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxRate
        Get
            Return Me.invoiceTotalTaxRateField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxRate)
            Me.invoiceTotalTaxRateField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlAttribute puts this string on the InvoiceTotalTax start tag rather than in a child
    ''' element, and Nothing leaves the attribute out.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property InvoiceTotalTaxFunction() As String
        Get
            Return Me.invoiceTotalTaxFunctionField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalTaxFunctionField = value
        End Set
    End Property

    <XmlAttributeAttribute()>
    Public Property InvoiceTotalTaxCategoryCode() As String
        Get
            Return Me.invoiceTotalTaxCategoryCodeField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalTaxCategoryCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String, so no format is checked on read or write; any text, including leading
    ''' zeros, round-trips unchanged.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property InvoiceTotalPartyTaxIDNumber() As String
        Get
            Return Me.invoiceTotalPartyTaxIDNumberField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalPartyTaxIDNumberField = value
        End Set
    End Property
End Class
