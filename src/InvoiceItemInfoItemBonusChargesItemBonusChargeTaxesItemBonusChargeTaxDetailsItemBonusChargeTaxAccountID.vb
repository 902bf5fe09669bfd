Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True), DesignerCategoryAttribute("code"), DebuggerStepThrough()>
Public Class InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxAccountID

    Private itemBCTaxAccountIDField As String

    Private valueField As String

    ''' <summary>
    ''' This attribute and the element text are separate strings, and either may be set without the
    ''' other.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property ItemBCTaxAccountID() As String
        Get
            Return Me.itemBCTaxAccountIDField
        End Get
        Set(ByVal value As String)
            Me.itemBCTaxAccountIDField = value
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
