Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable(), XmlTypeAttribute(AnonymousType:=True), DebuggerStepThrough(), GeneratedCode("xsd", "2.0.50727.42"), DesignerCategoryAttribute("code")>
Public Class InvoiceItemInfoItemTransportDetails

    ''' <summary>
    ''' Only one of each child is held; the class has no array for several stages.
    ''' </summary>
    Private itemTransportDetailField As InvoiceItemInfoItemTransportDetailsItemTransportDetail

    Private itemTransportModeField As InvoiceItemInfoItemTransportDetailsItemTransportMode

    Private itemTransportMeansTypeField As InvoiceItemInfoItemTransportDetailsItemTransportMeansType

    Private itemTransportMeansField As InvoiceItemInfoItemTransportDetailsItemTransportMeans

    Private itemTransportCarrierField As InvoiceItemInfoItemTransportDetailsItemTransportCarrier

    Private itemTransportReasonField As InvoiceItemInfoItemTransportDetailsItemTransportReason

    Public Property ItemTransportDetail() As InvoiceItemInfoItemTransportDetailsItemTransportDetail
        Get
            Return Me.itemTransportDetailField
        End Get
        Set(ByVal value As InvoiceItemInfoItemTransportDetailsItemTransportDetail)
            Me.itemTransportDetailField = value
        End Set
    End Property

    Public Property ItemTransportMode() As InvoiceItemInfoItemTransportDetailsItemTransportMode
        Get
            Return Me.itemTransportModeField
        End Get
        Set(ByVal value As InvoiceItemInfoItemTransportDetailsItemTransportMode)
            Me.itemTransportModeField = value
        End Set
    End Property

    Public Property ItemTransportMeansType() As InvoiceItemInfoItemTransportDetailsItemTransportMeansType
        Get
            Return Me.itemTransportMeansTypeField
        End Get
        Set(ByVal value As InvoiceItemInfoItemTransportDetailsItemTransportMeansType)
            Me.itemTransportMeansTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' Means and means type are separate elements: the type carries a single ID attribute, while
    ''' the means element carries an ID and a country.
    ''' </summary>
    Public Property ItemTransportMeans() As InvoiceItemInfoItemTransportDetailsItemTransportMeans
        Get
            Return Me.itemTransportMeansField
        End Get
        Set(ByVal value As InvoiceItemInfoItemTransportDetailsItemTransportMeans)
            Me.itemTransportMeansField = value
        End Set
    End Property

    Public Property ItemTransportCarrier() As InvoiceItemInfoItemTransportDetailsItemTransportCarrier
        Get
            Return Me.itemTransportCarrierField
        End Get
        Set(ByVal value As InvoiceItemInfoItemTransportDetailsItemTransportCarrier)
            Me.itemTransportCarrierField = value
        End Set
    End Property

    ''' <summary>
    ''' Reason is the last element written, and its class adds a responsibility attribute beside the
    ''' reason code.
    ''' </summary>
    Public Property ItemTransportReason() As InvoiceItemInfoItemTransportDetailsItemTransportReason
        Get
            Return Me.itemTransportReasonField
        End Get
        Set(ByVal value As InvoiceItemInfoItemTransportDetailsItemTransportReason)
            Me.itemTransportReasonField = value
        End Set
    End Property
End Class
