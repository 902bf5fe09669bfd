Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code")>
Public Class InvoiceItemInfoItemTransportDetailsItemTransportDetail

    Private itemTransportStageField As String

    Private valueField As String

    ''' <summary>
    ''' Stored as free text, so no list of allowed stage values is checked on read or write.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property ItemTransportStage() As String
        Get
            Return Me.itemTransportStageField
        End Get
        Set(ByVal value As String)
            Me.itemTransportStageField = value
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
