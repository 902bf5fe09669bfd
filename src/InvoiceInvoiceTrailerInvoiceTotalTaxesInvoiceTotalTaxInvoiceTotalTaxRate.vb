Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), XmlTypeAttribute(AnonymousType:=True), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code"), DebuggerStepThrough()>
Public Class InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxRate

    Private invoiceTotalTaxRateIDField As String

    Private invoiceTotalTaxRateBasisIDField As String

    ''' <summary>
    ''' Typed as String rather than Decimal, so the rate text is kept exactly as written: for
    ''' example, "19.0" stays "19.0", and nothing checks that it is numeric.
    ''' </summary>
    Private valueField As String

    <XmlAttributeAttribute()>
    Public Property InvoiceTotalTaxRateID() As String
        Get
            Return Me.invoiceTotalTaxRateIDField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalTaxRateIDField = value
        End Set
    End Property

    <XmlAttributeAttribute()>
    Public Property InvoiceTotalTaxRateBasisID() As String
        Get
            Return Me.invoiceTotalTaxRateBasisIDField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalTaxRateBasisIDField = value
        End Set
    End Property

    <XmlTextAttribute()>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class
