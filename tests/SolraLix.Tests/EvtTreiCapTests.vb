Namespace ns_evtTreiCap
    ''' <summary>
    ''' Tests a training part: repeated professional entries written as siblings, a date field that
    ''' drops its time, and an optional duration gated by its Specified flag.
    ''' </summary>
    Public Class EvtTreiCapTests
        Private Const Ns As String = "http://www.esocial.gov.br/schema/evt/evtTreiCap/v02_05_00"
        Private ReadOnly x As XNamespace = Ns

        <Fact>
        Public Sub TreiCapIsWrittenWithSiblingProfessionalsAndReadBack()
            ' dtTreiCap carries a time of 14:30 that the date-only element drops on writing.
            Dim trei As New eSocialEvtTreiCapTreiCap With {
                .codTreiCap = "1006", .obsTreiCap = "NR-10",
                .infoComplem = New eSocialEvtTreiCapTreiCapInfoComplem With {
                    .dtTreiCap = New Date(2026, 3, 5, 14, 30, 0),
                    .ideProfResp = {
                        New eSocialEvtTreiCapTreiCapInfoComplemIdeProfResp With {.cpfProf = "01234567890", .nmProf = "Ana", .tpProf = 1, .nacProf = 1},
                        New eSocialEvtTreiCapTreiCapInfoComplemIdeProfResp With {.nmProf = "Bruno", .tpProf = 2, .formProf = "Eng", .codCBO = "214915", .nacProf = 2}}}}
            Dim xml = Write(trei, "treiCap", Ns)

            Dim info = XDocument.Parse(xml).Root.Element(x + "infoComplem")
            ' The element text is only yyyy-MM-dd, so the 14:30 is not written.
            Assert.Equal("2026-03-05", info.Element(x + "dtTreiCap").Value)
            ' There is no wrapper around ideProfResp: both entries sit directly after dtTreiCap
            ' inside infoComplem.
            Assert.Equal({"dtTreiCap", "ideProfResp", "ideProfResp"}, info.Elements().Select(Function(e) e.Name.LocalName))
            Assert.Equal({"Ana", "Bruno"}, info.Elements(x + "ideProfResp").Select(Function(e) e.Element(x + "nmProf").Value))

            Dim back = Read(Of eSocialEvtTreiCapTreiCap)(xml, "treiCap", Ns)
            Assert.Equal("1006", back.codTreiCap)
            Assert.Equal("NR-10", back.obsTreiCap)
            ' Read back, the value is midnight of the same day, so it equals New Date(2026, 3, 5)
            ' and not the original 14:30 value.
            Assert.Equal(New Date(2026, 3, 5), back.infoComplem.dtTreiCap)
            Dim profs = back.infoComplem.ideProfResp
            Assert.Equal(2, profs.Length)
            Assert.Equal("01234567890", profs(0).cpfProf)
            Assert.Equal(1S, profs(0).tpProf)
            Assert.Equal("Bruno", profs(1).nmProf)
            Assert.Equal("214915", profs(1).codCBO)
            Assert.Equal(2S, profs(1).nacProf)
        End Sub

        <Fact>
        Public Sub OptionalValueIsWrittenOnlyWhileItsSpecifiedFlagIsSet()
            ' durTreiCap holds 2.5 but its flag is still False, so no text named durTreiCap may
            ' appear.
            Dim info As New eSocialEvtTreiCapTreiCapInfoComplem With {.dtTreiCap = #2026-03-05#, .durTreiCap = 2.5}
            Assert.DoesNotContain("durTreiCap", Write(info, "infoComplem", Ns))

            ' Setting the flag alone makes the same object write the value, here as 2.5.
            info.durTreiCapSpecified = True
            Dim xml = Write(info, "infoComplem", Ns)
            Assert.Contains("<durTreiCap>2.5</durTreiCap>", xml)

            Dim back = Read(Of eSocialEvtTreiCapTreiCapInfoComplem)(xml, "infoComplem", Ns)
            Assert.True(back.durTreiCapSpecified)
            Assert.Equal(2.5, back.durTreiCap)
            ' modTreiCap was never flagged, so its flag reads back False.
            Assert.False(back.modTreiCapSpecified)
        End Sub
    End Class
End Namespace
