''' <summary>
''' Builds an invoice trailer with a total of 1210 and one 210 EUR tax amount, then serializes it to
''' XML and prints it. The XmlRootAttribute names the root InvoiceTrailer rather than the class
''' name. The same text is then deserialized, and the first tax amount is printed to show the value
''' and currency survived the round trip.
''' </summary>
Module Program

    Sub Main()
        Dim tax As New InvoiceInvoiceTrailerInvoiceTotalTaxes()
        tax.InvoiceTotalTaxAmount = New InvoiceInvoiceTrailerInvoiceTotalTaxesInvoiceTotalTaxAmount()
        tax.InvoiceTotalTaxAmount.InvoiceTotalTaxAmountCurrency = "EUR"
        tax.InvoiceTotalTaxAmount.Value = 210.0D

        Dim trailer As New InvoiceInvoiceTrailer()
        trailer.InvoiceTotalAmounts = New InvoiceInvoiceTrailerInvoiceTotalAmounts()
        trailer.InvoiceTotalAmounts.TotalInvoice = 1210.0D
        trailer.InvoiceTotalTaxes = New InvoiceInvoiceTrailerInvoiceTotalTaxes() {tax}

        Dim serializer As New XmlSerializer(GetType(InvoiceInvoiceTrailer), New XmlRootAttribute("InvoiceTrailer"))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, trailer)
        Console.WriteLine(xml.ToString())

        Dim back = CType(serializer.Deserialize(New StringReader(xml.ToString())), InvoiceInvoiceTrailer)
        Dim amount = back.InvoiceTotalTaxes(0).InvoiceTotalTaxAmount
        Console.WriteLine("Tax amount read back: " & amount.Value & " " & amount.InvoiceTotalTaxAmountCurrency)
    End Sub
End Module
