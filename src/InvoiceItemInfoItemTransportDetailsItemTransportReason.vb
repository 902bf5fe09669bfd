Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), DesignerCategoryAttribute("code"), GeneratedCode("xsd", "2.0.50727.42"), DebuggerStepThrough(), XmlTypeAttribute(AnonymousType:=True)>
Public Class InvoiceItemInfoItemTransportDetailsItemTransportReason

    Private itemTransportReasonCodeField As String

    Private itemTransportReasonResponsibilityField As String

    Private valueField As String

    <XmlAttributeAttribute()>
    Public Property ItemTransportReasonCode() As String
        Get
            Return Me.itemTransportReasonCodeField
        End Get
        Set(ByVal value As String)
            Me.itemTransportReasonCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of the code: either attribute may appear alone, since the class sets no rule
    ''' linking them.
    ''' </summary>
    <XmlAttributeAttribute()>
    Public Property ItemTransportReasonResponsibility() As String
        Get
            Return Me.itemTransportReasonResponsibilityField
        End Get
        Set(ByVal value As String)
            Me.itemTransportReasonResponsibilityField = value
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
