Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True), DesignerCategoryAttribute("code"), DebuggerStepThrough()>
Public Class InvoiceInvoiceTrailerInvoiceTotalAmounts

    ''' <summary>
    ''' Has no Specified partner, so this total is never omitted; a Decimal cannot be Nothing, and 0
    ''' is written when it was never set.
    ''' </summary>
    Private totalInvoiceField As Decimal

    Private totalLineItemsField As Decimal

    Private totalLineItemsFieldSpecified As Boolean

    Private totalGrossField As Decimal

    Private totalGrossFieldSpecified As Boolean

    Private totalTaxableField As Decimal

    Private totalTaxableFieldSpecified As Boolean

    Private totalPackagingField As Decimal

    Private totalPackagingFieldSpecified As Boolean

    Private totalDiscountsField As Decimal

    Private totalDiscountsFieldSpecified As Boolean

    Public Property TotalInvoice() As Decimal
        Get
            Return Me.totalInvoiceField
        End Get
        Set(ByVal value As Decimal)
            Me.totalInvoiceField = value
        End Set
    End Property

    Public Property TotalLineItems() As Decimal
        Get
            Return Me.totalLineItemsField
        End Get
        Set(ByVal value As Decimal)
            Me.totalLineItemsField = value
        End Set
    End Property

    ''' <summary>
    ''' Matched to TotalLineItems by its name, while XmlIgnore keeps the flag itself out of the XML.
    ''' Example: TotalLineItems = 250.00 with this flag False writes no TotalLineItems element, and
    ''' reading that document back gives 0 with the flag False.
    ''' </summary>
    <XmlIgnoreAttribute()>
    Public Property TotalLineItemsSpecified() As Boolean
        Get
            Return Me.totalLineItemsFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.totalLineItemsFieldSpecified = value
        End Set
    End Property

    Public Property TotalGross() As Decimal
        Get
            Return Me.totalGrossField
        End Get
        Set(ByVal value As Decimal)
            Me.totalGrossField = value
        End Set
    End Property

    ''' <summary>
    ''' The same pairing rule applies to TotalGross: the flag, not a nonzero value, decides whether
    ''' the element is written, so a real total of 0 can still be sent by setting the flag to True.
    ''' </summary>
    <XmlIgnoreAttribute()>
    Public Property TotalGrossSpecified() As Boolean
        Get
            Return Me.totalGrossFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.totalGrossFieldSpecified = value
        End Set
    End Property

    Public Property TotalTaxable() As Decimal
        Get
            Return Me.totalTaxableField
        End Get
        Set(ByVal value As Decimal)
            Me.totalTaxableField = value
        End Set
    End Property

    <XmlIgnoreAttribute()>
    Public Property TotalTaxableSpecified() As Boolean
        Get
            Return Me.totalTaxableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.totalTaxableFieldSpecified = value
        End Set
    End Property

    Public Property TotalPackaging() As Decimal
        Get
            Return Me.totalPackagingField
        End Get
        Set(ByVal value As Decimal)
            Me.totalPackagingField = value
        End Set
    End Property

    <XmlIgnoreAttribute()>
    Public Property TotalPackagingSpecified() As Boolean
        Get
            Return Me.totalPackagingFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.totalPackagingFieldSpecified = value
        End Set
    End Property

    Public Property TotalDiscounts() As Decimal
        Get
            Return Me.totalDiscountsField
        End Get
        Set(ByVal value As Decimal)
            Me.totalDiscountsField = value
        End Set
    End Property

    <XmlIgnoreAttribute()>
    Public Property TotalDiscountsSpecified() As Boolean
        Get
            Return Me.totalDiscountsFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.totalDiscountsFieldSpecified = value
        End Set
    End Property
End Class
