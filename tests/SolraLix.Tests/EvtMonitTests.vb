Namespace ns_evtMonit
    ''' <summary>
    ''' Round-trips an occupational exam part holding two exams and two doctors, each doctor's state
    ''' code from its own enum type, and checks how an unflagged optional result is dropped.
    ''' </summary>
    Public Class EvtMonitTests
        Private Const Ns As String = "http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00"
        Private ReadOnly x As XNamespace = Ns

        <Fact>
        Public Sub ExMedOcupIsWrittenWithItsExamsAndDoctorsAndReadBack()
            ' The second exam sets indResult = 3 but not indResultSpecified, so that result must
            ' vanish on writing.
            Dim ex As New eSocialEvtMonitExMedOcup With {
                .tpExameOcup = 1,
                .aso = New eSocialEvtMonitExMedOcupAso With {
                    .dtAso = #2026-04-01#, .resAso = 1,
                    .exame = {
                        New eSocialEvtMonitExMedOcupAsoExame With {.dtExm = #2026-03-30#, .procRealizado = "0295", .ordExame = 1, .indResult = 1, .indResultSpecified = True},
                        New eSocialEvtMonitExMedOcupAsoExame With {.dtExm = #2026-03-31#, .procRealizado = "0583", .ordExame = 2, .indResult = 3}},
                    .medico = New eSocialEvtMonitExMedOcupAsoMedico With {.nmMed = "Rui", .nrCRM = "777", .ufCRM = eSocialEvtMonitExMedOcupAsoMedicoUfCRM.AC}},
                .respMonit = New eSocialEvtMonitExMedOcupRespMonit With {.nmResp = "Lia", .nrCRM = "888", .ufCRM = eSocialEvtMonitExMedOcupRespMonitUfCRM.TO}}
            Dim xml = Write(ex, "exMedOcup", Ns)

            Dim root = XDocument.Parse(xml).Root
            Dim aso = root.Element(x + "aso")
            ' Both doctors have ufCRM set without any Specified flag, and each is still written as
            ' its state code.
            Assert.Equal("AC", aso.Element(x + "medico").Element(x + "ufCRM").Value)
            Assert.Equal("TO", root.Element(x + "respMonit").Element(x + "ufCRM").Value)
            ' Exams keep their order, so the procedure codes come back in the sequence they were
            ' added.
            Assert.Equal({"0295", "0583"}, aso.Elements(x + "exame").Select(Function(e) e.Element(x + "procRealizado").Value))
            ' Counts the indResult children per exam: one for the flagged exam and zero for the
            ' other; Count gives Integers, hence {1, 0}.
            Assert.Equal({1, 0}, aso.Elements(x + "exame").Select(Function(e) e.Elements(x + "indResult").Count()))

            Dim back = Read(Of eSocialEvtMonitExMedOcup)(xml, "exMedOcup", Ns)
            Assert.Equal(1S, back.tpExameOcup)
            Assert.Equal(#2026-04-01#, back.aso.dtAso)
            Assert.Equal(1S, back.aso.resAso)
            Assert.Equal({#2026-03-30#, #2026-03-31#}, back.aso.exame.Select(Function(e) e.dtExm))
            ' The flag is restored from whether the element is present, so the unflagged exam
            ' reads back False and its 3 is lost.
            Assert.Equal({True, False}, back.aso.exame.Select(Function(e) e.indResultSpecified))
            Assert.Equal(1S, back.aso.exame(0).indResult)
            Assert.Equal(eSocialEvtMonitExMedOcupAsoMedicoUfCRM.AC, back.aso.medico.ufCRM)
            Assert.Equal("Rui", back.aso.medico.nmMed)
            Assert.Equal(eSocialEvtMonitExMedOcupRespMonitUfCRM.TO, back.respMonit.ufCRM)
            Assert.Equal("Lia", back.respMonit.nmResp)
        End Sub
    End Class
End Namespace
