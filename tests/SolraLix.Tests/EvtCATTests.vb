Namespace ns_evtCAT
    ''' <summary>
    ''' Builds a full accident report part with repeated, nested and optional members, writes it,
    ''' checks the raw XML shape, then reads it back and compares the fields.
    ''' </summary>
    Public Class EvtCATTests
        Private Const Ns As String = "http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00"
        ''' <summary>
        ''' Lets the LINQ to XML lookups below build names in the event namespace, e.g. x + "uf"; a
        ''' bare string name would match no element.
        ''' </summary>
        Private ReadOnly x As XNamespace = Ns

        <Fact>
        Public Sub CatIsWrittenWithItsPartsAndReadBack()
            ' dtObito gets a value while dtObitoSpecified stays False, so that value must not
            ' reach the XML.
            Dim cat As New eSocialEvtCATCat With {
                .dtAcid = #2026-03-05#, .tpCat = 1, .dtObito = #2026-03-06#,
                .parteAtingida = {
                    New eSocialEvtCATCatParteAtingida With {.codParteAting = "753030000", .lateralidade = 1},
                    New eSocialEvtCATCatParteAtingida With {.codParteAting = "755040000", .lateralidade = 2}},
                .agenteCausador = {
                    New eSocialEvtCATCatAgenteCausador With {.codAgntCausador = "302010300"},
                    New eSocialEvtCATCatAgenteCausador With {.codAgntCausador = "303005000"}},
                .localAcidente = New eSocialEvtCATCatLocalAcidente With {
                    .tpLocal = 1, .uf = eSocialEvtCATCatLocalAcidenteUF.SP, .ufSpecified = True,
                    .ideLocalAcid = New eSocialEvtCATCatLocalAcidenteIdeLocalAcid With {.tpInsc = 1, .nrInsc = "01234567000189"}},
                .atestado = New eSocialEvtCATCatAtestado With {
                    .dtAtendimento = #2026-03-05#,
                    .emitente = New eSocialEvtCATCatAtestadoEmitente With {
                        .nmEmit = "Dr. Lima", .ideOC = 1, .nrOC = "4321", .ufOC = eSocialEvtCATCatAtestadoEmitenteUfOC.TO, .ufOCSpecified = True}},
                .catOrigem = New eSocialEvtCATCatCatOrigem With {.nrRecCatOrig = "1.2.0000000000000000001"}}
            Dim xml = Write(cat, "cat", Ns)

            Dim root = XDocument.Parse(xml).Root
            Assert.Empty(root.Elements(x + "dtObito"))
            Assert.Equal("SP", root.Element(x + "localAcidente").Element(x + "uf").Value)
            ' The enum member is spelled [TO] in VB because To is a keyword, yet its XML text is
            ' plain TO.
            Assert.Equal("TO", root.Element(x + "atestado").Element(x + "emitente").Element(x + "ufOC").Value)
            ' Element order follows the class, not this initializer: localAcidente precedes
            ' parteAtingida, arrays become repeated siblings with no wrapper, and iniciatCAT is
            ' expected even though it is never assigned here.
            Assert.Equal({"dtAcid", "tpCat", "iniciatCAT", "localAcidente", "parteAtingida", "parteAtingida", "agenteCausador", "agenteCausador", "atestado", "catOrigem"},
                         root.Elements().Select(Function(e) e.Name.LocalName))

            Dim back = Read(Of eSocialEvtCATCat)(xml, "cat", Ns)
            Assert.Equal(#2026-03-05#, back.dtAcid)
            Assert.Equal(1S, back.tpCat)
            ' Reading XML without a dtObito element leaves the flag False, so the skipped date is
            ' not recovered.
            Assert.False(back.dtObitoSpecified)
            Assert.Equal({"753030000", "755040000"}, back.parteAtingida.Select(Function(p) p.codParteAting))
            ' Array order in the XML is kept on reading, so index 1 is the second part listed in
            ' the initializer.
            Assert.Equal(2S, back.parteAtingida(1).lateralidade)
            Assert.Equal({"302010300", "303005000"}, back.agenteCausador.Select(Function(a) a.codAgntCausador))
            Assert.Equal(eSocialEvtCATCatLocalAcidenteUF.SP, back.localAcidente.uf)
            Assert.True(back.localAcidente.ufSpecified)
            Assert.Equal(1S, back.localAcidente.ideLocalAcid.tpInsc)
            Assert.Equal("01234567000189", back.localAcidente.ideLocalAcid.nrInsc)
            Assert.Equal("Dr. Lima", back.atestado.emitente.nmEmit)
            Assert.Equal(eSocialEvtCATCatAtestadoEmitenteUfOC.TO, back.atestado.emitente.ufOC)
            Assert.True(back.atestado.emitente.ufOCSpecified)
            Assert.Equal("1.2.0000000000000000001", back.catOrigem.nrRecCatOrig)
        End Sub
    End Class
End Namespace
