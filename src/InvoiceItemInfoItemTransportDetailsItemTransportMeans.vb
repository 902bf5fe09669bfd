Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code")>
Public Class InvoiceItemInfoItemTransportDetailsItemTransportMeans

    Private itemTransportMeansIDField As String

    Private itemTransportMeansCountryField As String

    Private valueField As String

    <XmlAttributeAttribute()>
    Public Property ItemTransportMeansID() As String
        Get
            Return Me.itemTransportMeansIDField
        End Get
        Set(ByVal value As String)
            Me.itemTransportMeansIDField = value
        End Set
    End Property

    ''' <summary>
    ''' The country is a plain String, so this class enforces no format, and whatever text is set is
    ''' written unchanged.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property ItemTransportMeansCountry() As String
        Get
            Return Me.itemTransportMeansCountryField
        End Get
        Set(ByVal value As String)
            Me.itemTransportMeansCountryField = value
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
