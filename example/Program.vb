''' <summary>
''' Serializes one toxicological exam record to XML under a root element in the event namespace and
''' prints the text. It then deserializes that same text with the same serializer instance and
''' prints a few of the fields it reads back, so the output shows both directions of the mapping.
''' </summary>
Module Program
    Private Const Ns As String = "http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00"

    Sub Main()
        ' ufCRMSpecified must be True, or the state code is left out of the XML and comes back
        ' unset after reading.
        Dim exame As New eSocialEvtToxicToxicologico With {
            .dtExame = #2026-02-10#, .cnpjLab = "01234567000189", .codSeqExame = "AB123456789",
            .nmMed = "Carla Souza", .nrCRM = "12345", .ufCRM = eSocialEvtToxicToxicologicoUfCRM.SP, .ufCRMSpecified = True}

        ' The part is an anonymous XML type, so the caller names its element and event namespace.
        Dim serializer As New XmlSerializer(GetType(eSocialEvtToxicToxicologico), New XmlRootAttribute("toxicologico") With {.Namespace = Ns})

        Dim xml As String
        Using writer As New StringWriter()
            serializer.Serialize(writer, exame)
            xml = writer.ToString()
        End Using
        Console.WriteLine(xml)

        Using reader As New StringReader(xml)
            Dim back = CType(serializer.Deserialize(reader), eSocialEvtToxicToxicologico)
            Console.WriteLine($"Read back: {back.nmMed}, CRM {back.nrCRM}/{back.ufCRM}, exam of {back.dtExame:yyyy-MM-dd}")
        End Using
    End Sub
End Module
