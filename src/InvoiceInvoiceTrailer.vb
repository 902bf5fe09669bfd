' Holds the closing totals block of an invoice for XmlSerializer. It has one amounts child, any
' number of tax summaries and one bonus-charge total. Each is written as a child element named
' after its property, in declaration order, and a child left as Nothing is not written.
' AnonymousType means the element name comes from the property that holds this class.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code")>
Public Class InvoiceInvoiceTrailer

    Private invoiceTotalAmountsField As InvoiceInvoiceTrailerInvoiceTotalAmounts

    Private invoiceTotalTaxesField() As InvoiceInvoiceTrailerInvoiceTotalTaxes

    Private invoiceTotalBonusChargesField As InvoiceInvoiceTrailerInvoiceTotalBonusCharges

    Public Property InvoiceTotalAmounts() As InvoiceInvoiceTrailerInvoiceTotalAmounts
        Get
            Return Me.invoiceTotalAmountsField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalAmounts)
            Me.invoiceTotalAmountsField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlElement flattens the array: two entries become two sibling InvoiceTotalTaxes elements
    ''' with no wrapping list element, and reading collects every such sibling back into the array.
    ''' </summary>
    <XmlElementAttribute("InvoiceTotalTaxes")>
    Public Property InvoiceTotalTaxes() As InvoiceInvoiceTrailerInvoiceTotalTaxes()
        Get
            Return Me.invoiceTotalTaxesField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalTaxes())
            Me.invoiceTotalTaxesField = value
        End Set
    End Property

    Public Property InvoiceTotalBonusCharges() As InvoiceInvoiceTrailerInvoiceTotalBonusCharges
        Get
            Return Me.invoiceTotalBonusChargesField
        End Get
        Set(ByVal value As InvoiceInvoiceTrailerInvoiceTotalBonusCharges)
            Me.invoiceTotalBonusChargesField = value
        End Set
    End Property
End Class
