Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' Anonymous type with no members, so an empty element still deserializes to a non-null instance.
''' </summary>
<Serializable(), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code")>
Public Class InvoiceInvoiceTrailerInvoiceTotalBonusCharges
End Class
