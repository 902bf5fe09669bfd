Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), DesignerCategoryAttribute("code")>
Public Class InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxAccountIdentification

    Private invoiceTotalTaxAccountIDField As String

    Private valueField As String

    <XmlAttributeAttribute()>
    Public Property InvoiceTotalTaxAccountID() As String
        Get
            Return Me.invoiceTotalTaxAccountIDField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalTaxAccountIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing writes an empty element, and the attribute is written independently of the text.
    ''' </summary>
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
