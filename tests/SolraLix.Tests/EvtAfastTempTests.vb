Namespace ns_evtAfastTemp
    ''' <summary>
    ''' Round-trips the employer and employment-link parts of the leave event through the shared
    ''' Write and Read helpers, checking namespace placement and each field value.
    ''' </summary>
    Public Class EvtAfastTempTests
        Private Const Ns As String = "http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00"

        <Fact>
        Public Sub EmpregadorAndVinculoAreWrittenInTheEventNamespaceAndReadBack()
            Dim emp As New TEmpregador With {.tpInsc = 1, .nrInsc = "01234567"}
            Dim xml = Write(emp, "ideEmpregador", Ns)
            ' Every element, the root included, must report the namespace handed to the
            ' serializer, so no child falls back to an empty or different namespace.
            Assert.All(XDocument.Parse(xml).Root.DescendantsAndSelf(), Sub(e) Assert.Equal(Ns, e.Name.NamespaceName))
            Dim empBack = Read(Of TEmpregador)(xml, "ideEmpregador", Ns)
            Assert.Equal(1S, empBack.tpInsc)
            Assert.Equal("01234567", empBack.nrInsc)

            Dim vinc As New eSocialEvtAfastTempIdeVinculo With {
                .cpfTrab = "01234567890", .nisTrab = "12345678901", .matricula = "M-7", .codCateg = "101"}
            xml = Write(vinc, "ideVinculo", Ns)
            ' The unprefixed literal tag is expected, so the event namespace must be declared as
            ' the default one rather than through a prefix.
            Assert.Contains("<cpfTrab>01234567890</cpfTrab>", xml)
            Dim vincBack = Read(Of eSocialEvtAfastTempIdeVinculo)(xml, "ideVinculo", Ns)
            Assert.Equal("01234567890", vincBack.cpfTrab)
            Assert.Equal("12345678901", vincBack.nisTrab)
            Assert.Equal("M-7", vincBack.matricula)
            Assert.Equal("101", vincBack.codCateg)
        End Sub
    End Class
End Namespace
