Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), DesignerCategoryAttribute("code"), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True)>
Public Class InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxInvoiceTotalTaxType

    Private invoiceTotalTaxTypeCodeField As String

    Private valueField As String

    ''' <summary>
    ''' Written only when not Nothing, so setting Value alone yields an element with text and no
    ''' code attribute.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property InvoiceTotalTaxTypeCode() As String
        Get
            Return Me.invoiceTotalTaxTypeCodeField
        End Get
        Set(ByVal value As String)
            Me.invoiceTotalTaxTypeCodeField = value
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
