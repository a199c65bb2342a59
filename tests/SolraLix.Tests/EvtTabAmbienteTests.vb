Namespace ns_evtTabAmbiente
    ''' <summary>
    ''' Checks a choice member named Item: the runtime type of its value picks the child element,
    ''' reading restores that type, and a type outside the choice cannot be written.
    ''' </summary>
    Public Class EvtTabAmbienteTests
        Private Const Ns As String = "http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00"
        Private ReadOnly x As XNamespace = Ns

        <Fact>
        Public Sub InclusaoIsWrittenAsItsChoiceAndReadBack()
            Dim info As New eSocialEvtTabAmbienteInfoAmbiente With {
                .Item = New eSocialEvtTabAmbienteInfoAmbienteInclusao With {
                    .ideAmbiente = New TIdeAmbiente With {.codAmb = "AMB-1", .iniValid = "2026-01"},
                    .dadosAmbiente = New TDadosAmbiente With {
                        .nmAmb = "Oficina", .dscAmb = "Oficina de solda", .localAmb = 1,
                        .tpInsc = 1, .tpInscSpecified = True, .nrInsc = "01234567000189"}}}
            Dim xml = Write(info, "infoAmbiente", Ns)
            ' Single checks that the choice produced exactly one child, and its local name comes
            ' from the item's type, here inclusao.
            Assert.Equal("inclusao", XDocument.Parse(xml).Root.Elements().Single().Name.LocalName)

            Dim back = Read(Of eSocialEvtTabAmbienteInfoAmbiente)(xml, "infoAmbiente", Ns)
            ' IsType both asserts the exact type and returns the value cast to it, so the field
            ' checks below need no CType.
            Dim inc = Assert.IsType(Of eSocialEvtTabAmbienteInfoAmbienteInclusao)(back.Item)
            Assert.Equal("AMB-1", inc.ideAmbiente.codAmb)
            Assert.Equal("2026-01", inc.ideAmbiente.iniValid)
            Assert.Equal("Oficina", inc.dadosAmbiente.nmAmb)
            Assert.Equal(1S, inc.dadosAmbiente.localAmb)
            Assert.True(inc.dadosAmbiente.tpInscSpecified)
            Assert.Equal(1S, inc.dadosAmbiente.tpInsc)
            Assert.Equal("01234567000189", inc.dadosAmbiente.nrInsc)
        End Sub

        <Fact>
        Public Sub ChoiceIsNamedAfterTheItemTypeAndRejectsOtherTypes()
            ' Only codAmb is set on the nested identifier, which is enough to pick the alteracao
            ' branch on writing and restore it on reading.
            Dim alt As New eSocialEvtTabAmbienteInfoAmbiente With {
                .Item = New eSocialEvtTabAmbienteInfoAmbienteAlteracao With {.ideAmbiente = New TIdeAmbiente With {.codAmb = "AMB-2"}}}
            Dim xml = Write(alt, "infoAmbiente", Ns)
            Assert.NotNull(XDocument.Parse(xml).Root.Element(x + "alteracao"))
            Dim altBack = Read(Of eSocialEvtTabAmbienteInfoAmbiente)(xml, "infoAmbiente", Ns)
            Assert.Equal("AMB-2", Assert.IsType(Of eSocialEvtTabAmbienteInfoAmbienteAlteracao)(altBack.Item).ideAmbiente.codAmb)

            Dim exc As New eSocialEvtTabAmbienteInfoAmbiente With {
                .Item = New eSocialEvtTabAmbienteInfoAmbienteExclusao With {.ideAmbiente = New TIdeAmbiente With {.codAmb = "AMB-3"}}}
            xml = Write(exc, "infoAmbiente", Ns)
            Assert.NotNull(XDocument.Parse(xml).Root.Element(x + "exclusao"))
            Dim excBack = Read(Of eSocialEvtTabAmbienteInfoAmbiente)(xml, "infoAmbiente", Ns)
            Assert.Equal("AMB-3", Assert.IsType(Of eSocialEvtTabAmbienteInfoAmbienteExclusao)(excBack.Item).ideAmbiente.codAmb)

            ' The assignment compiles, but the serializer has no element mapping for this type
            ' under Item, so writing must fail.
            Dim other As New eSocialEvtTabAmbienteInfoAmbiente With {.Item = New TIdeAmbiente With {.codAmb = "AMB-4"}}
            ' The InvalidOperationException comes from Serialize inside Write, not from the
            ' assignment above.
            Assert.Throws(Of InvalidOperationException)(Function() Write(other, "infoAmbiente", Ns))
        End Sub
    End Class
End Namespace
