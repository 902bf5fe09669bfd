Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), DesignerCategoryAttribute("code")>
Public Class InvoiceItemInfoItemTransportDetailsItemTransportMode

    Private itemTransportModeCodeField As String

    Private valueField As String

    <XmlAttributeAttribute()>
    Public Property ItemTransportModeCode() As String
        Get
            Return Me.itemTransportModeCodeField
        End Get
        Set(ByVal value As String)
            Me.itemTransportModeCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to text content, so setting it to Nothing yields an empty mode element.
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
