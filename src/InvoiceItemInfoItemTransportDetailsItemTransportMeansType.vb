Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), DesignerCategoryAttribute("code"), GeneratedCode("xsd", "2.0.50727.42"), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough()>
Public Class InvoiceItemInfoItemTransportDetailsItemTransportMeansType

    Private itemTransportMeansTypeIDField As String

    Private valueField As String

    ''' <summary>
    ''' Unlike the means element, this one has no country attribute, only the type ID, and Nothing
    ''' leaves that attribute out.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property ItemTransportMeansTypeID() As String
        Get
            Return Me.itemTransportMeansTypeIDField
        End Get
        Set(ByVal value As String)
            Me.itemTransportMeansTypeIDField = value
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
