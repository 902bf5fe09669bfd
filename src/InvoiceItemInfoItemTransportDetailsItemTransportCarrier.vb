Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), XmlTypeAttribute(AnonymousType:=True), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code"), DebuggerStepThrough()>
Public Class InvoiceItemInfoItemTransportDetailsItemTransportCarrier

    Private itemTransportCarrierIDField As String

    Private valueField As String

    <XmlAttributeAttribute()>
    Public Property ItemTransportCarrierID() As String
        Get
            Return Me.itemTransportCarrierIDField
        End Get
        Set(ByVal value As String)
            Me.itemTransportCarrierIDField = value
        End Set
    End Property

    ''' <summary>
    ''' The text and the ID are independent, so setting only the ID writes an empty element that
    ''' still carries the attribute.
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
