''' <summary>
''' The rules that the document parts rest on: optional totals, decimal text, and the delivery date type.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' TotalGross is set to 5 but is not written while its flag stays False. TotalTaxable is
    ''' written as 0 because its flag is True, and TotalInvoice is written as 0 without any flag.
    ''' </summary>
    <Fact>
    Public Sub OptionalTotalIsWrittenOnlyWhileSpecifiedAndReadingSetsTheFlag()
        Dim amounts As New InvoiceInvoiceTrailerInvoiceTotalAmounts()
        amounts.TotalGross = 5D
        amounts.TotalTaxable = 0D
        amounts.TotalTaxableSpecified = True
        Assert.Equal("<InvoiceTotalAmounts><TotalInvoice>0</TotalInvoice><TotalTaxable>0</TotalTaxable></InvoiceTotalAmounts>",
                     Write("InvoiceTotalAmounts", amounts))

        ' Reading sets the flag for a total that is present, even at 0, and leaves it False for
        ' totals that are absent.
        Dim parsed = Read(Of InvoiceInvoiceTrailerInvoiceTotalAmounts)(
            <InvoiceTotalAmounts><TotalInvoice>1</TotalInvoice><TotalDiscounts>0</TotalDiscounts></InvoiceTotalAmounts>)
        Assert.True(parsed.TotalDiscountsSpecified)
        Assert.False(parsed.TotalLineItemsSpecified)
        Assert.False(parsed.TotalGrossSpecified)
    End Sub

    <Fact>
    Public Sub DecimalTextThatIsNotANumberFailsTheRead()
        ' The text "24,5" is not XML decimal text, so the serializer reports the failed conversion
        ' as InvalidOperationException.
        Assert.Throws(Of InvalidOperationException)(
            Function() Read(Of OrderOrderItemItemInfoItemPackagingItemPackageItemPackageInfo)(<ItemPackageInfo>24,5</ItemPackageInfo>))
    End Sub

    <Fact>
    Public Sub DelDateTypeMustBeDeclaredAndIsWrittenAsRequestedWhenUnset()
        ' "Soon" is not an enum member, so the read throws. An unset type holds the enum's zero
        ' value, which writes as Requested.
        Assert.Throws(Of InvalidOperationException)(
            Function() Read(Of OrderOrderItemItemInfoItemDeliveryLocationsItemDelDate)(<ItemDelDate DelDateType="Soon">2026-12-20</ItemDelDate>))

        Dim unset As New OrderOrderItemItemInfoItemDeliveryLocationsItemDelDate()
        unset.Value = "2026-12-20"
        Assert.Equal("<ItemDelDate DelDateType=""Requested"">2026-12-20</ItemDelDate>", Write("ItemDelDate", unset))
    End Sub
End Class
