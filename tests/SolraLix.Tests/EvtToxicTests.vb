Namespace ns_evtToxic
    ''' <summary>
    ''' Round-trips a toxicological exam part and checks that its state code is written as
    ''' two-letter text and restored along with its Specified flag.
    ''' </summary>
    Public Class EvtToxicTests
        Private Const Ns As String = "http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00"

        <Fact>
        Public Sub ToxicologicoIsWrittenWithItsStateCodeAndReadBack()
            Dim exame As New eSocialEvtToxicToxicologico With {
                .dtExame = #2026-02-10#, .cnpjLab = "01234567000189", .codSeqExame = "AB123456789",
                .nmMed = "Carla", .nrCRM = "12345", .ufCRM = eSocialEvtToxicToxicologicoUfCRM.TO, .ufCRMSpecified = True}
            Dim xml = Write(exame, "toxicologico", Ns)
            ' Enums serialize by member name, so TO appears as text rather than as its numeric
            ' value.
            Assert.Contains("<ufCRM>TO</ufCRM>", xml)

            Dim back = Read(Of eSocialEvtToxicToxicologico)(xml, "toxicologico", Ns)
            Assert.Equal(#2026-02-10#, back.dtExame)
            Assert.Equal("01234567000189", back.cnpjLab)
            Assert.Equal("AB123456789", back.codSeqExame)
            Assert.Equal("Carla", back.nmMed)
            Assert.Equal("12345", back.nrCRM)
            Assert.Equal(eSocialEvtToxicToxicologicoUfCRM.TO, back.ufCRM)
            ' Finding the ufCRM element while reading sets the flag back to True.
            Assert.True(back.ufCRMSpecified)
        End Sub
    End Class
End Namespace
