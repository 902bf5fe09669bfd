''' <summary>
''' Reads and writes one document part as a caller does, with the root element named as in the XML.
''' </summary>
Friend Module Document

    Private Function Serializer(Of T)(root As String) As XmlSerializer
        Return New XmlSerializer(GetType(T), New XmlRootAttribute(root))
    End Function

    Function Read(Of T)(xml As XElement) As T
        Return CType(Serializer(Of T)(xml.Name.LocalName).Deserialize(xml.CreateReader()), T)
    End Function

    Function Write(Of T)(root As String, value As T) As String
        Dim names As New XmlSerializerNamespaces()
        names.Add("", "")
        Dim output As New StringWriter()
        Using writer = XmlWriter.Create(output, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            Serializer(Of T)(root).Serialize(writer, value, names)
        End Using
        Return output.ToString()
    End Function

    Sub AssertWrites(Of T)(xml As XElement, value As T)
        Assert.Equal(xml.ToString(SaveOptions.DisableFormatting), Write(xml.Name.LocalName, value))
    End Sub
End Module
