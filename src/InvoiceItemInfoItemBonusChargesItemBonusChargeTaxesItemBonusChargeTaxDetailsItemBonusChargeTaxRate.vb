Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), GeneratedCode("xsd", "2.0.50727.42"), DebuggerStepThrough(), XmlTypeAttribute(AnonymousType:=True), DesignerCategoryAttribute("code")>
Public Class InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxRate

    Private itemBCTaxRateIDField As String

    Private itemBCTaxRateBasisIDField As String

    ''' <summary>
    ''' A String, not a Decimal, so the rate round-trips as written with no numeric parsing. Code
    ''' that computes with it must parse it itself, with invariant culture so that "7.5" is not
    ''' misread on a comma-decimal locale.
    ''' </summary>
    Private valueField As String

    <XmlAttributeAttribute()>
    Public Property ItemBCTaxRateID() As String
        Get
            Return Me.itemBCTaxRateIDField
        End Get
        Set(ByVal value As String)
            Me.itemBCTaxRateIDField = value
        End Set
    End Property

    <XmlAttributeAttribute()>
    Public Property ItemBCTaxRateBasisID() As String
        Get
            Return Me.itemBCTaxRateBasisIDField
        End Get
        Set(ByVal value As String)
            Me.itemBCTaxRateBasisIDField = value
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
