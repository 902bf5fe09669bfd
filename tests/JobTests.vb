''' <summary>
''' One test a document part: read it from its XML form, check what came back, write it again.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Every test follows three steps. Read parses the literal using its root name, the asserts
    ''' check the typed values, and AssertWrites compares the serializer output with the literal
    ''' written unformatted. That final comparison is character by character, so the literal must
    ''' list elements and attributes in the order the classes write them. Otherwise it fails even
    ''' when every value was read correctly.
    ''' </summary>
    <Fact>
    Public Sub InvoiceTrailerReadsAndWrites()
        ' The two InvoiceTotalTaxes siblings become a two-entry array. The second entry has only a
        ' rate and a currency, so its other attributes read as Nothing and must also be left out
        ' when written.
        Dim xml = <InvoiceTrailer>
                      <InvoiceTotalAmounts>
                          <TotalInvoice>1262.00</TotalInvoice>
                          <TotalTaxable>1100.00</TotalTaxable>
                      </InvoiceTotalAmounts>
                      <InvoiceTotalTaxes>
                          <InvoiceTotalTax InvoiceTotalTaxFunction="7" InvoiceTotalTaxCategoryCode="S" InvoiceTotalPartyTaxIDNumber="NL001">
                              <InvoiceTotalTaxType InvoiceTotalTaxTypeCode="VAT">Value added tax</InvoiceTotalTaxType>
                              <InvoiceTotalTaxAccountIdentification InvoiceTotalTaxAccountID="A1">Sales</InvoiceTotalTaxAccountIdentification>
                              <InvoiceTotalTaxRate InvoiceTotalTaxRateID="S" InvoiceTotalTaxRateBasisID="B">16.00</InvoiceTotalTaxRate>
                          </InvoiceTotalTax>
                          <InvoiceTotalValueForTaxAmount InvoiceTotalValueForTaxAmountType="125" InvoiceTotalValueForTaxAmountCurrency="EUR">1000.00</InvoiceTotalValueForTaxAmount>
                          <InvoiceTotalTaxAmount InvoiceTotalTaxAmountType="124" InvoiceTotalTaxAmountCurrency="EUR">160.00</InvoiceTotalTaxAmount>
                      </InvoiceTotalTaxes>
                      <InvoiceTotalTaxes>
                          <InvoiceTotalTax>
                              <InvoiceTotalTaxRate>2.00</InvoiceTotalTaxRate>
                          </InvoiceTotalTax>
                          <InvoiceTotalTaxAmount InvoiceTotalTaxAmountCurrency="USD">2.00</InvoiceTotalTaxAmount>
                      </InvoiceTotalTaxes>
                      <InvoiceTotalBonusCharges/>
                  </InvoiceTrailer>
        ' The root override is InvoiceTrailer, taken from the literal, because the class name
        ' InvoiceInvoiceTrailer would not match the element.
        Dim trailer = Read(Of InvoiceInvoiceTrailer)(xml)

        ' Decimals compare by value, so 1262.00D equals the parsed 1262.00. The parsed value keeps
        ' both decimal places, which lets the write reproduce the text exactly.
        Assert.Equal(1262.00D, trailer.InvoiceTotalAmounts.TotalInvoice)
        Assert.Equal(1100.00D, trailer.InvoiceTotalAmounts.TotalTaxable)
        ' Repeated InvoiceTotalTaxes elements, with no wrapper around them, collect into one
        ' array, so two siblings give Length 2.
        Assert.Equal(2, trailer.InvoiceTotalTaxes.Length)
        Dim first = trailer.InvoiceTotalTaxes(0)
        ' Reaches an attribute on an element nested two levels below the taxes entry.
        Assert.Equal("VAT", first.InvoiceTotalTax.InvoiceTotalTaxType.InvoiceTotalTaxTypeCode)
        Assert.Equal("Sales", first.InvoiceTotalTax.InvoiceTotalTaxAccountIdentification.Value)
        ' The rate is compared as the string "16.00", so its text is kept exactly as written
        ' rather than read as a number.
        Assert.Equal("16.00", first.InvoiceTotalTax.InvoiceTotalTaxRate.Value)
        ' The text of this element becomes a decimal (1000.00 reads as 1000D), while the type and
        ' currency attributes beside it stay strings.
        Assert.Equal(1000D, first.InvoiceTotalValueForTaxAmount.Value)
        Assert.Equal(160D, first.InvoiceTotalTaxAmount.Value)
        Assert.Equal("EUR", first.InvoiceTotalTaxAmount.InvoiceTotalTaxAmountCurrency)
        ' The second entry keeps its own currency, USD, so entries are not filled in from the
        ' first one.
        Assert.Equal("USD", trailer.InvoiceTotalTaxes(1).InvoiceTotalTaxAmount.InvoiceTotalTaxAmountCurrency)
        ' The empty element produces an instance rather than Nothing, and that instance is what
        ' writes the empty element back.
        Assert.NotNull(trailer.InvoiceTotalBonusCharges)
        ' Passes only if every part absent from the literal reads as unset and is left out again
        ' on writing.
        AssertWrites(xml, trailer)
    End Sub

    <Fact>
    Public Sub InvoiceItemBonusChargeTaxesReadAndWrite()
        ' The root is the part's own element, so this part reads on its own without a surrounding
        ' invoice.
        Dim xml = <ItemBonusChargeTaxes>
                      <ItemBonusChargeTaxDetails ItemBCTaxFunction="7" ItemBCTaxCategoryCode="S" ItemBCPartyTaxIDNumber="NL001">
                          <ItemBonusChargeTaxType ItemBCTaxTypeCode="VAT">Value added tax</ItemBonusChargeTaxType>
                          <ItemBonusChargeTaxAccountID ItemBCTaxAccountID="A1">Charges</ItemBonusChargeTaxAccountID>
                          <ItemBonusChargeTaxRate ItemBCTaxRateID="S" ItemBCTaxRateBasisID="B">21.00</ItemBonusChargeTaxRate>
                      </ItemBonusChargeTaxDetails>
                      <ItemBonusChargeTaxAmount ItemBCTaxAmountType="124" ItemBCTaxAmountCurrency="EUR">1234.50</ItemBonusChargeTaxAmount>
                  </ItemBonusChargeTaxes>
        Dim taxes = Read(Of InvoiceItemInfoItemBonusChargesItemBonusChargeTaxes)(xml)

        ' ItemBonusChargeTaxDetails is a single object rather than an array, matching the one
        ' element in the literal.
        Dim details = taxes.ItemBonusChargeTaxDetails
        Assert.Equal("S", details.ItemBCTaxCategoryCode)
        Assert.Equal("Value added tax", details.ItemBonusChargeTaxType.Value)
        Assert.Equal("A1", details.ItemBonusChargeTaxAccountID.ItemBCTaxAccountID)
        ' Read back as the string "21.00", not as a number.
        Assert.Equal("21.00", details.ItemBonusChargeTaxRate.Value)
        ' 1234.50 reads as 1234.5D; the value comparison ignores the trailing zero, but the write
        ' still reproduces it.
        Assert.Equal(1234.5D, taxes.ItemBonusChargeTaxAmount.Value)
        Assert.Equal("EUR", taxes.ItemBonusChargeTaxAmount.ItemBCTaxAmountCurrency)
        AssertWrites(xml, taxes)
    End Sub

    <Fact>
    Public Sub InvoiceItemTransportDetailsReadAndWrite()
        ' Each child carries both text and attributes; the asserts read the text through Value and
        ' the codes through attribute properties.
        Dim xml = <ItemTransportDetails>
                      <ItemTransportDetail ItemTransportStage="20">Main carriage</ItemTransportDetail>
                      <ItemTransportMode ItemTransportModeCode="3">Road</ItemTransportMode>
                      <ItemTransportMeansType ItemTransportMeansTypeID="31">Truck</ItemTransportMeansType>
                      <ItemTransportMeans ItemTransportMeansID="AB-12-CD" ItemTransportMeansCountry="NL">Trailer</ItemTransportMeans>
                      <ItemTransportCarrier ItemTransportCarrierID="C9">Carrier</ItemTransportCarrier>
                      <ItemTransportReason ItemTransportReasonCode="R1" ItemTransportReasonResponsibility="Seller">Delivery</ItemTransportReason>
                  </ItemTransportDetails>
        Dim transport = Read(Of InvoiceItemInfoItemTransportDetails)(xml)

        ' The stage "20" stays a string and is not converted to a number.
        Assert.Equal("20", transport.ItemTransportDetail.ItemTransportStage)
        Assert.Equal("Road", transport.ItemTransportMode.Value)
        Assert.Equal("31", transport.ItemTransportMeansType.ItemTransportMeansTypeID)
        ' The country attribute and the text Trailer come from the same element.
        Assert.Equal("NL", transport.ItemTransportMeans.ItemTransportMeansCountry)
        Assert.Equal("Trailer", transport.ItemTransportMeans.Value)
        Assert.Equal("C9", transport.ItemTransportCarrier.ItemTransportCarrierID)
        Assert.Equal("Seller", transport.ItemTransportReason.ItemTransportReasonResponsibility)
        Assert.Equal("Delivery", transport.ItemTransportReason.Value)
        AssertWrites(xml, transport)
    End Sub

    <Fact>
    Public Sub OrderItemPackagingReadsAndWrites()
        ' The two ItemPackageIdentification siblings form an array. The second has only its ID, so
        ' its reference, date and additional IDs read as Nothing and are not written.
        Dim xml = <ItemPackaging>
                      <ItemPackage>
                          <ItemPackageInfo PackageLevel="1" PackageType="BX">24.5</ItemPackageInfo>
                          <ItemPackageIdentification>
                              <ItemPackageID PckIDCode="SSCC">000000001</ItemPackageID>
                              <ItemPackageIDReference PckIDRefVersion="1" PckIDRefCode="DN" PckIDRefLineNbr="007">DN-1</ItemPackageIDReference>
                              <ItemPackageDate>2026-12-01</ItemPackageDate>
                              <ItemPackageAdditionalIDs>
                                  <ItemPackageGoodsID PckGoodIDCodeType="GTIN">8712345678906</ItemPackageGoodsID>
                              </ItemPackageAdditionalIDs>
                          </ItemPackageIdentification>
                          <ItemPackageIdentification>
                              <ItemPackageID PckIDCode="SSCC">000000002</ItemPackageID>
                          </ItemPackageIdentification>
                      </ItemPackage>
                  </ItemPackaging>
        Dim packaging = Read(Of OrderOrderItemItemInfoItemPackaging)(xml)

        Dim package = packaging.ItemPackage
        ' The text 24.5 reads as a decimal; RuleTests shows the comma form 24,5 failing instead.
        Assert.Equal(24.5D, package.ItemPackageInfo.Value)
        Assert.Equal("BX", package.ItemPackageInfo.PackageType)
        Assert.Equal(2, package.ItemPackageIdentification.Length)
        Dim first = package.ItemPackageIdentification(0)
        ' The ID is kept as a string, so the leading zeros of "000000001" survive; as a number it
        ' would become 1.
        Assert.Equal("000000001", first.ItemPackageID.Value)
        ' The line number "007" keeps its leading zeros for the same reason.
        Assert.Equal("007", first.ItemPackageIDReference.PckIDRefLineNbr)
        ' The date is compared as the string "2026-12-01", so its text is kept verbatim rather
        ' than parsed as a date.
        Assert.Equal("2026-12-01", first.ItemPackageDate)
        ' Here ItemPackageAdditionalIDs holds a single goods ID, read through one object.
        Assert.Equal("GTIN", first.ItemPackageAdditionalIDs.ItemPackageGoodsID.PckGoodIDCodeType)
        Assert.Equal("000000002", package.ItemPackageIdentification(1).ItemPackageID.Value)
        AssertWrites(xml, packaging)
    End Sub

    <Fact>
    Public Sub OrderItemDeliveryLocationsReadAndWrite()
        ' The LocationType attribute sits on the root element itself and maps to a property of the
        ' read object.
        Dim xml = <ItemDeliveryLocations LocationType="DP">
                      <ItemDelLocationID LocationIDDesc="GLN">8710000000001</ItemDelLocationID>
                      <ItemDelLocation1ID Location1IDDesc="Dock">D1</ItemDelLocation1ID>
                      <ItemDelLocation2ID Location2IDDesc="Gate">G2</ItemDelLocation2ID>
                      <ItemDelQuantity DelQuantityType="21" DelQuantityUM="PCE">12</ItemDelQuantity>
                      <ItemDelDate DelDateType="Latest">2026-12-20</ItemDelDate>
                  </ItemDeliveryLocations>
        Dim locations = Read(Of OrderOrderItemItemInfoItemDeliveryLocations)(xml)

        Assert.Equal("DP", locations.LocationType)
        Assert.Equal("8710000000001", locations.ItemDelLocationID.Value)
        Assert.Equal("D1", locations.ItemDelLocation1ID.Value)
        Assert.Equal("Gate", locations.ItemDelLocation2ID.Location2IDDesc)
        ' The quantity text 12 reads as the decimal 12D.
        Assert.Equal(12D, locations.ItemDelQuantity.Value)
        Assert.Equal("PCE", locations.ItemDelQuantity.DelQuantityUM)
        ' The attribute text "Latest" becomes the enum member of the same name; an undeclared name
        ' fails the read, as RuleTests shows.
        Assert.Equal(OrderOrderItemItemInfoItemDeliveryLocationsItemDelDateDelDateType.Latest, locations.ItemDelDate.DelDateType)
        ' The date stays a string, written back exactly as read.
        Assert.Equal("2026-12-20", locations.ItemDelDate.Value)
        AssertWrites(xml, locations)
    End Sub

    <Fact>
    Public Sub OrderItemTaxesReadAndWrite()
        ' Same shape as the bonus-charge taxes part, using the Item prefixes for names and
        ' attributes.
        Dim xml = <ItemTaxes>
                      <ItemTaxDetails ItemTaxFunction="7" ItemTaxCategoryCode="S" ItemPartyTaxIDNumber="NL001">
                          <ItemTaxType ItemTaxTypeCode="VAT">Value added tax</ItemTaxType>
                          <ItemTaxAccountIdentification ItemTaxAccountID="A1">Purchases</ItemTaxAccountIdentification>
                          <ItemTaxRate ItemTaxRateID="S" ItemTaxRateBasisID="B">21.00</ItemTaxRate>
                      </ItemTaxDetails>
                      <ItemTaxAmount ItemTaxAmountType="124" ItemTaxAmountCurrency="EUR">19.00</ItemTaxAmount>
                  </ItemTaxes>
        Dim taxes = Read(Of OrderOrderItemItemInfoItemTaxes)(xml)

        Dim details = taxes.ItemTaxDetails
        Assert.Equal("NL001", details.ItemPartyTaxIDNumber)
        Assert.Equal("VAT", details.ItemTaxType.ItemTaxTypeCode)
        Assert.Equal("Purchases", details.ItemTaxAccountIdentification.Value)
        Assert.Equal("21.00", details.ItemTaxRate.Value)
        ' The amount text 19.00 reads as 19D, and its currency attribute stays a string.
        Assert.Equal(19D, taxes.ItemTaxAmount.Value)
        Assert.Equal("EUR", taxes.ItemTaxAmount.ItemTaxAmountCurrency)
        AssertWrites(xml, taxes)
    End Sub

    <Fact>
    Public Sub OrderItemIdentitiesReadAndWrite()
        ' The root element keeps the spelling ItemIdenties from the class name; the read and the
        ' write both depend on that exact name.
        Dim xml = <ItemIdenties>
                      <ItemIdentity>
                          <ItemIdentityID ItemIdType="GLN">8710000000002</ItemIdentityID>
                          <ItemIdName>Shop</ItemIdName>
                          <ItemIdAddress>Main Street 1</ItemIdAddress>
                          <ItemIdCity>Utrecht</ItemIdCity>
                          <ItemIdPostCode>3511 AA</ItemIdPostCode>
                          <ItemIdCountry>NL</ItemIdCountry>
                      </ItemIdentity>
                      <ItemIdReference ItemIDRefVersion="1" ItemIDRefCode="ON" IdRefName="Order" ItemIDRefLineNbr="001">PO-1</ItemIdReference>
                      <ItemIdReference ItemIDRefCode="DN">DN-2</ItemIdReference>
                  </ItemIdenties>
        Dim identities = Read(Of OrderOrderItemItemInfoItemIdenties)(xml)

        ' A single ItemIdentity holds plain child elements that map to string properties.
        Dim identity = identities.ItemIdentity
        Assert.Equal("GLN", identity.ItemIdentityID.ItemIdType)
        Assert.Equal("Shop", identity.ItemIdName)
        Assert.Equal("Utrecht", identity.ItemIdCity)
        ' Two repeated ItemIdReference siblings give an array of Length 2.
        Assert.Equal(2, identities.ItemIdReference.Length)
        ' The line number "001" keeps its zeros as a string.
        Assert.Equal("001", identities.ItemIdReference(0).ItemIDRefLineNbr)
        Assert.Equal("PO-1", identities.ItemIdReference(0).Value)
        ' The second reference carries only ItemIDRefCode, so its other attributes stay Nothing
        ' and are left out of the write.
        Assert.Equal("DN-2", identities.ItemIdReference(1).Value)
        AssertWrites(xml, identities)
    End Sub
End Class
