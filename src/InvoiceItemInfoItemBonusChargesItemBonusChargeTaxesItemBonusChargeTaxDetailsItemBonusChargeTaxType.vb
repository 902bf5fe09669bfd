Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code")>
Public Class InvoiceItemInfoItemBonusChargesItemBonusChargeTaxesItemBonusChargeTaxDetailsItemBonusChargeTaxType

    Private itemBCTaxTypeCodeField As String

    Private valueField As String

    <XmlAttributeAttribute()>
    Public Property ItemBCTaxTypeCode() As String
        Get
            Return Me.itemBCTaxTypeCodeField
        End Get
        Set(ByVal value As String)
            Me.itemBCTaxTypeCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlText binds this property to the element content, so no child element named Value is
    ''' written.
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
