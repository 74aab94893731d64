Imports Xunit

''' <summary>
''' Each job of Client through the generated proxies, against the stub that the fixture starts.
''' </summary>
Public Class ClientTests
    Implements IClassFixture(Of StubFixture)

    Private ReadOnly Stub As StubFixture

    ''' <summary>
    ''' xUnit creates one StubFixture for the whole class and passes that same instance to the
    ''' constructor of every test, so all tests share one running stub and one booking counter.
    ''' </summary>
    Public Sub New(ByVal Stub As StubFixture)
        Me.Stub = Stub
    End Sub

    <Fact>
    Public Sub Login_keeps_one_session_per_agency_and_client()
        Dim Primeira = Client.Login("000123", "LOGIN1")
        Assert.False(String.IsNullOrEmpty(Primeira))
        ' Logging in again with the same agency and client must return the identical session id,
        ' while a different client under the same agency gets a different one.
        Assert.Equal(Primeira, Client.Login("000123", "LOGIN1"))
        Assert.NotEqual(Primeira, Client.Login("000123", "LOGIN2"))
    End Sub

    <Fact>
    Public Sub Inserir_Carta_Porte_books_under_the_callers_number_with_a_label_code_per_package()
        Dim CP = Stub.NovaCartaPorte()
        Dim Codigos = Stub.Reservar(CP)

        ' The external number is "07TA" followed by the number Reservar assigned, padded to five
        ' digits; for example, number 7 gives "07TA00007".
        Assert.Equal(String.Format("07TA{0:00000}", CP.Carta_Porte), CP.Num_Carta_Porte_Ext)
        ' NovaCartaPorte adds two packages, so the table has one row per package and row index 1
        ' is the second package, with ID 2.
        Assert.Equal(2, Codigos.Rows.Count)
        Assert.Equal(2, Codigos.Rows(1)("ID"))
        ' Each label code is the agency, the external number left-padded with zeros to ten
        ' characters, then a fixed suffix; "07TA00007" becomes "007TA00007", giving
        ' "000123007TA00007002024001000".
        Assert.Equal("000123" & CP.Num_Carta_Porte_Ext.PadLeft(10, "0"c) & "002024001000", Codigos.Rows(1)("CartaPorte"))
        Dim Envio = Client.Detalhes(Stub.Referencia(CP)).SelectSingleNode("//ENV_ENVIOS")
        Assert.Equal(Stub.Referencia(CP).Referencia, Envio.Attributes("V_REF").Value)
        ' The recorded weight is the sum of the package weights, 1.5 + 2 = 3.5.
        Assert.Equal("3.5", Envio.Attributes("F_PESO").Value)
        ' A shipment that is not a pickup gets no pickup number.
        Assert.Null(CP.N_Recolha)
    End Sub

    <Fact>
    Public Sub Inserir_Carta_Porte_books_the_pickup_of_a_pickup_shipment()
        Dim CP = Stub.NovaCartaPorte()
        CP.CartaPorteRecolha = True
        ' The pickup window runs from 09:00 to 13:00 tomorrow, so it passes the date check that
        ' the next test trips.
        CP.Data_Recolha = Today.AddDays(1).AddHours(9)
        CP.DataRecolhaFinal = Today.AddDays(1).AddHours(13)
        Stub.Reservar(CP)
        Assert.StartsWith("R", CP.N_Recolha)
    End Sub

    <Fact>
    Public Sub A_pickup_before_today_raises_the_error_that_names_the_day_and_books_nothing()
        Dim CP = Stub.NovaCartaPorte()
        CP.CartaPorteRecolha = True
        CP.Data_Recolha = Today.AddDays(-1).AddHours(9)
        CP.DataRecolhaFinal = Today.AddDays(-1).AddHours(13)
        Dim Chamado = False
        ' xUnit's Assert.Throws matches the exact type, so the error must be a plain Exception.
        ' The callback is the one Reservar uses to assign series and number, and it must not run,
        ' so the date is rejected before any numbering.
        Dim Erro = Assert.Throws(Of Exception)(Function() Client.Inserir_Carta_Porte(CP, Sub() Chamado = True))
        Assert.Equal("Já não é possivel criar recolha para o dia " & Today.AddDays(-1).ToString("yyyy-MM-dd"), Erro.Message)
        Assert.False(Chamado)
        ' With the callback skipped, no external number is ever filled in.
        Assert.Null(CP.Num_Carta_Porte_Ext)
    End Sub

    <Fact>
    Public Sub InserirRecolha_returns_the_pickup_code()
        Dim Recolha As New Classes.Recolha With {.Referencia = "REC1", .NCaixas = 3, .Peso = 4.5D, .Observacoes = ""}
        ' The loop fills both address objects in place, so both must already exist on a new
        ' Recolha.
        For Each Morada In {Recolha.MoradaRecolha, Recolha.MoradaEntrega}
            Morada.Nome = "Nome"
            Morada.Morada1 = "Rua 1"
            Morada.Morada2 = ""
            Morada.Cidade = "Braga"
            Morada.Pais = "PT"
            Morada.CodigoPostal = "4700-001"
            Morada.Telefone = "253000000"
        Next
        Assert.StartsWith("R", Client.InserirRecolha(Recolha))
    End Sub

    <Fact>
    Public Sub Etiqueta_returns_A4_as_sent_and_otherwise_6x4_pages()
        Dim CP = Stub.NovaCartaPorte()
        Stub.Reservar(CP)

        ' Etiqueta returns a Base64 PDF. With True the A4 pages are returned as sent, and 842
        ' points is the A4 height. The two pages match the two packages.
        Dim A4 As New iTextSharp.text.pdf.PdfReader(Convert.FromBase64String(Client.Etiqueta(CP.Num_Carta_Porte_Ext, True, 1, "000123", "CLIENTE1")))
        Assert.Equal(2, A4.NumberOfPages)
        Assert.Equal(842.0F, A4.GetPageSize(1).Height)
        Dim Label As New iTextSharp.text.pdf.PdfReader(Convert.FromBase64String(Client.Etiqueta(CP.Num_Carta_Porte_Ext, False, 1, "000123", "CLIENTE1")))
        Assert.Equal(2, Label.NumberOfPages)
        ' A page of 432 by 288 points is 6 by 4 inches at 72 points per inch.
        Assert.Equal(432.0F, Label.GetPageSize(2).Width)
        Assert.Equal(288.0F, Label.GetPageSize(2).Height)
        ' An unknown number makes Etiqueta return Nothing rather than throw.
        Assert.Null(Client.Etiqueta("07ZZ99999", False, 1, "000123", "CLIENTE1"))
    End Sub

    <Fact>
    Public Sub Eliminar_removes_a_new_shipment()
        Dim CP = Stub.NovaCartaPorte()
        Stub.Reservar(CP)
        Client.Eliminar(CP.Num_Carta_Porte_Ext, "000123", "CLIENTE1")
        ' Once the shipment is deleted, Detalhes finds nothing and returns Nothing.
        Assert.Null(Client.Detalhes(Stub.Referencia(CP)))
    End Sub

    <Fact>
    Public Sub Eliminar_raises_for_an_unknown_a_foreign_and_a_moved_shipment()
        ' Three refusals are checked in turn: a number that was never booked, a shipment booked
        ' for client "OUTRO" under the same agency, and a shipment the courier has already moved
        ' to state 1.
        Assert.Contains("não existe", Assert.Throws(Of Exception)(Sub() Client.Eliminar("07ZZ99999", "000123", "CLIENTE1")).Message)
        Dim Alheio = Stub.NovaCartaPorte("OUTRO")
        Stub.Reservar(Alheio)
        Assert.Contains("não tem permissão", Assert.Throws(Of Exception)(Sub() Client.Eliminar(Alheio.Num_Carta_Porte_Ext, "000123", "CLIENTE1")).Message)
        Dim Expedido = Stub.NovaCartaPorte()
        Stub.Reservar(Expedido)
        Stub.Evento(Expedido.Num_Carta_Porte_Ext, "estado=1")
        Assert.Contains("Já não é possivel eliminar", Assert.Throws(Of Exception)(Sub() Client.Eliminar(Expedido.Num_Carta_Porte_Ext, "000123", "CLIENTE1")).Message)
    End Sub

    <Fact>
    Public Sub Load_Detail_and_Load_Detail_Ref_Ext_read_the_recorded_states()
        Dim CP = Stub.NovaCartaPorte()
        Stub.Reservar(CP)
        ' The courier records state 1 and then state 4 with a signer's id. Together with the state
        ' present from booking, this gives the three states expected below, in order.
        Stub.Evento(CP.Num_Carta_Porte_Ext, "estado=1")
        Stub.Evento(CP.Num_Carta_Porte_Ext, "estado=4&dni=11111111A")

        ' Both loaders go through identical assertions, each one filling its own fresh list.
        For Each Carregar As Action(Of List(Of Classes.Carta_Porte_Estado)) In {
                Sub(l) Client.Load_Detail(Stub.Referencia(CP), l), Sub(l) Client.Load_Detail_Ref_Ext(Stub.Referencia(CP), l)}
            Dim Estados As New List(Of Classes.Carta_Porte_Estado)
            Carregar(Estados)
            Assert.Equal({"Exportada", "Em Trânsito", "Entregue"}, Estados.Select(Function(e) e.Estado))
            Assert.All(Estados, Sub(e)
                                    Assert.Equal(CP.Num_Carta_Porte_Ext, e.Carta_Porte)
                                    ' Each timestamp must fall between five minutes before and one
                                    ' minute after the check.
                                    Assert.InRange(e.Data, Now.AddMinutes(-5), Now.AddMinutes(1))
                                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub LoadIncidencias_and_LoadIncidenciasRefExt_read_the_incidents_with_their_observations()
        Dim CP = Stub.NovaCartaPorte()
        Stub.Reservar(CP)
        ' "%20" in the query decodes to a space, so the observation reads "Cliente ausente". The
        ' incident code D01 is named "Ausente".
        Stub.Evento(CP.Num_Carta_Porte_Ext, "incidencia=D01&obs=Cliente%20ausente")

        For Each Carregar As Action(Of List(Of Classes.Carta_Porte_Estado)) In {
                Sub(l) Client.LoadIncidencias(Stub.Referencia(CP), l), Sub(l) Client.LoadIncidenciasRefExt(Stub.Referencia(CP), l)}
            Dim Estados As New List(Of Classes.Carta_Porte_Estado)
            Carregar(Estados)
            Dim Incidencia = Assert.Single(Estados)
            Assert.Equal("Ausente", Incidencia.Estado)
            Assert.Equal("Cliente ausente", Incidencia.Observacoes)
            Assert.InRange(Incidencia.Data, Now.AddMinutes(-5), Now.AddMinutes(1))
        Next
    End Sub

    <Fact>
    Public Sub Save_PODs_saves_the_signature_by_albaran_and_by_reference_once_delivered()
        ' A shipment whose albaran the courier numbers, booked through the expanded proxy call.
        Dim Header As New srWebService.ROClientIDHeader With {.ID = Client.Login("000123", "CLIENTE1")}
        ' These variables of each type fill the trailing arguments of GrabaEnvio7, and nothing
        ' reads them afterwards.
        Dim S As String = Nothing, D As Double, T As Date, B As Boolean
        Dim Albaran As String
        Using Serv As New srWebService.WebServServiceClient
            Albaran = Serv.GrabaEnvio7(Header, "000123", "000123", "", Now, "", "24", "CLIENTE1", "", "Remetente", "", "Rua 1", "", "", "Porto",
                "4000", "", "", "Destinatario", "", "Rua 2", "", "", "Lisboa", "1000", "", "", 0, 1, 1, 0, 0, 0, 0, 0, 0, 0, "", False, False, False,
                False, False, False, "REF-POD", "", 0, 0, False, "", "", "", "", "", Now, Now, True, "", "", "", "", False,
                S, D, D, D, D, T, S, T, D, B, S, S, S, S, D, S, B, S)
        End Using
        ' Albarans numbered by the courier start with "00", unlike the "07" numbers built for
        ' booked shipments.
        Assert.StartsWith("00", Albaran)
        ' This reference carries only agency, client and albaran, with no Referencia, so Save_PODs
        ' is exercised through the albaran alone.
        Dim PorAlbaran As New Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia With {.Agencia = "000123", .Cliente = "CLIENTE1", .Carta_Porte = Albaran}
        Dim CP = Stub.NovaCartaPorte()
        Stub.Reservar(CP)

        ' Each shipment is checked twice. Before delivery Save_PODs writes nothing, and after
        ' state 4 it writes a file starting with the JPEG start-of-image bytes FF D8.
        For Each Envio In {PorAlbaran, Stub.Referencia(CP)}
            Dim Ficheiro = IO.Path.GetTempFileName()
            ' GetTempFileName creates the file, so it is deleted first; otherwise the existence
            ' check could not show that nothing was written.
            IO.File.Delete(Ficheiro)
            Client.Save_PODs(Envio, Ficheiro)
            Assert.False(IO.File.Exists(Ficheiro))
            Stub.Evento(Envio.Carta_Porte, "estado=4&dni=22222222B")
            Client.Save_PODs(Envio, Ficheiro)
            Assert.Equal(New Byte() {&HFF, &HD8}, IO.File.ReadAllBytes(Ficheiro).Take(2))
            IO.File.Delete(Ficheiro)
        Next
    End Sub

    <Fact>
    Public Sub Save_PODs2_saves_the_signature_and_fills_Assinatura()
        Dim CP = Stub.NovaCartaPorte()
        Stub.Reservar(CP)
        Stub.Evento(CP.Num_Carta_Porte_Ext, "estado=4&dni=33333333C")
        Dim Envio = Stub.Referencia(CP)
        Dim Ficheiro = IO.Path.GetTempFileName()
        IO.File.Delete(Ficheiro)

        Client.Save_PODs2(Envio, Ficheiro)
        ' Save_PODs2 copies the signer's id from the delivery event into Assinatura.
        Assert.Equal("33333333C", Envio.Assinatura)
        ' "JFIF" appears in the header of a JPEG/JFIF image.
        Assert.Contains("JFIF", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(Ficheiro)))
        IO.File.Delete(Ficheiro)
    End Sub

    <Fact>
    Public Sub EnviosDia_lists_the_days_shipments()
        Dim CP = Stub.NovaCartaPorte()
        Stub.Reservar(CP)
        Dim Dia = Client.EnviosDia(Stub.Referencia(CP), Today)
        ' The day's list holds the booked shipment as an ENV_ENVIOS element keyed by its external
        ' number, while a day three days back still returns a document but with no shipments.
        Assert.NotNull(Dia.SelectSingleNode(String.Format("//ENV_ENVIOS[@V_ALBARAN='{0}']", CP.Num_Carta_Porte_Ext)))
        Assert.Null(Client.EnviosDia(Stub.Referencia(CP), Today.AddDays(-3)).SelectSingleNode("//ENV_ENVIOS"))
    End Sub

End Class
