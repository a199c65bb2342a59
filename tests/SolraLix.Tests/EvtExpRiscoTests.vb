Namespace ns_evtExpRisco
    ''' <summary>
    ''' Writes an exposure-to-risk part with repeated environments, a nested risk factor with its
    ''' protective gear list and a responsible person, then checks element order, enum text and the
    ''' values read back.
    ''' </summary>
    Public Class EvtExpRiscoTests
        Private Const Ns As String = "http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00"
        Private ReadOnly x As XNamespace = Ns

        <Fact>
        Public Sub InfoExpRiscoIsWrittenWithItsPartsAndReadBack()
            ' intConc carries its Specified flag so 85.5 reaches the XML; limTol is never touched,
            ' and ufOC in respReg is set without any flag yet is still expected in the output.
            Dim info As New eSocialEvtExpRiscoInfoExpRisco With {
                .dtIniCondicao = #2026-01-02#,
                .infoAmb = {
                    New eSocialEvtExpRiscoInfoExpRiscoInfoAmb With {.codAmb = "AMB-1"},
                    New eSocialEvtExpRiscoInfoExpRiscoInfoAmb With {.codAmb = "AMB-2"}},
                .infoAtiv = New eSocialEvtExpRiscoInfoExpRiscoInfoAtiv With {
                    .dscAtivDes = "Solda",
                    .ativPericInsal = {New eSocialEvtExpRiscoInfoExpRiscoInfoAtivAtivPericInsal With {.codAtiv = "01.001"}}},
                .fatRisco = {New eSocialEvtExpRiscoInfoExpRiscoFatRisco With {
                    .codFatRis = "01.01.001", .tpAval = 1, .intConc = 85.5, .intConcSpecified = True,
                    .epcEpi = New eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpi With {
                        .utilizEPC = 2, .utilizEPI = 2,
                        .epi = {
                            New eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpiEpi With {.caEPI = "12345"},
                            New eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpiEpi With {.caEPI = "67890"}}}}},
                .respReg = {New eSocialEvtExpRiscoInfoExpRiscoRespReg With {
                    .cpfResp = "01234567890", .nmResp = "Eva", .ideOC = 4, .nrOC = "999", .ufOC = eSocialEvtExpRiscoInfoExpRiscoRespRegUfOC.MG}},
                .obs = New eSocialEvtExpRiscoInfoExpRiscoObs With {.metErg = "NIOSH", .obsCompl = "Sem ressalvas"}}
            Dim xml = Write(info, "infoExpRisco", Ns)

            Dim root = XDocument.Parse(xml).Root
            ' Seven children are expected: the two infoAmb entries repeat directly under the root,
            ' and the one-entry arrays fatRisco and respReg each yield a single element.
            Assert.Equal({"dtIniCondicao", "infoAmb", "infoAmb", "infoAtiv", "fatRisco", "respReg", "obs"}, root.Elements().Select(Function(e) e.Name.LocalName))
            ' Nested order is checked as well: metErg comes before obsCompl inside obs.
            Assert.Equal({"metErg", "obsCompl"}, root.Element(x + "obs").Elements().Select(Function(e) e.Name.LocalName))
            Assert.Equal("MG", root.Element(x + "respReg").Element(x + "ufOC").Value)

            Dim back = Read(Of eSocialEvtExpRiscoInfoExpRisco)(xml, "infoExpRisco", Ns)
            Assert.Equal(#2026-01-02#, back.dtIniCondicao)
            Assert.Equal({"AMB-1", "AMB-2"}, back.infoAmb.Select(Function(a) a.codAmb))
            Assert.Equal("01.001", back.infoAtiv.ativPericInsal.Single().codAtiv)
            ' Single throws if the array read back holds zero or more than one entry, so it also
            ' checks the count.
            Dim fat = back.fatRisco.Single()
            Assert.True(fat.intConcSpecified)
            ' 85.5 is exactly representable in binary, so plain equality on the Double holds after
            ' the round trip through text.
            Assert.Equal(85.5, fat.intConc)
            ' A flag never set before writing stays False after reading, because no limTol element
            ' was emitted.
            Assert.False(fat.limTolSpecified)
            Assert.Equal({"12345", "67890"}, fat.epcEpi.epi.Select(Function(e) e.caEPI))
            Assert.Equal(eSocialEvtExpRiscoInfoExpRiscoRespRegUfOC.MG, back.respReg.Single().ufOC)
            Assert.Equal("01234567890", back.respReg.Single().cpfResp)
            Assert.Equal("NIOSH", back.obs.metErg)
            Assert.Equal("Sem ressalvas", back.obs.obsCompl)
        End Sub
    End Class
End Namespace
