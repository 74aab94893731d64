Imports System.Configuration

''' <summary>
''' Starts the stub of stubs/ once, at the address and password that src/app.config holds, and
''' stops it at the end. Helpers book shipments and move them on through the stub's courier side.
''' </summary>
Public Class StubFixture
    Implements IDisposable

    Public ReadOnly Base As String = ConfigurationManager.AppSettings("Envialia.URL_Base")
    Private ReadOnly Stub As Process
    Private Numero As Integer

    Public Sub New()
        ' tests/bin/<Configuration>/net48 -> stubs/bin/<Configuration>/net48
        Dim Output As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Dim Exe = IO.Path.Combine(Output.Parent.Parent.Parent.Parent.FullName, "stubs", "bin", Output.Parent.Name, "net48", "EnvialiaStub.exe")
        Stub = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} {2}", Exe, Base, ConfigurationManager.AppSettings("Envialia.Password"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        If Stub.StandardOutput.ReadLine() Is Nothing Then Throw New InvalidOperationException("The stub did not start at " & Base)
    End Sub

    Public Function NovaCartaPorte(Optional ByVal Cliente As String = "CLIENTE1") As Classes.clsCartas_Porte
        Dim CP As New Classes.clsCartas_Porte With {
            .AgenciaEnvialia = "000123", .CodigoClienteEnvialia = Cliente, .Servico_Ext = "024", .Tipo_Pacote = "PAQ",
            .NomeRemetente = "Remetente", .Morada1Remetente = "Rua 1", .Morada2Remetente = "", .CidadeRemetente = "Porto",
            .CodigoPostalRemetente = "4000-001", .PaisRemetente = "PT", .TelefoneRemetente = "220000000",
            .NomeDestinatario = "Destinatario", .Morada1Destinatario = "Rua 2", .Morada2Destinatario = "", .CidadeDestinatario = "Lisboa",
            .CodigoPostalDestinatario = "1000-001", .PaisDestinatario = "PT", .TelefoneDestinatario = "210000000"}
        CP.Pacotes.Add(New Classes.Pacote With {.Id_Pacote = 1, .Peso = 1.5D})
        CP.Pacotes.Add(New Classes.Pacote With {.Id_Pacote = 2, .Peso = 2D})
        Return CP
    End Function

    ''' <summary>
    ''' Books the shipment with the next number of series "TA", as the caller's system would give it.
    ''' </summary>
    Public Function Reservar(ByVal CP As Classes.clsCartas_Porte) As DataTable
        Dim Proximo = Threading.Interlocked.Increment(Numero)
        Return Client.Inserir_Carta_Porte(CP, Sub()
                                                  CP.Serie = "TA"
                                                  CP.Carta_Porte = Proximo
                                              End Sub)
    End Function

    Public Function Referencia(ByVal CP As Classes.clsCartas_Porte) As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia
        Return New Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia With {.Agencia = CP.AgenciaEnvialia, .Cliente = CP.CodigoClienteEnvialia,
            .Carta_Porte = CP.Num_Carta_Porte_Ext, .Referencia = String.Format("{0}{1:00000}", CP.Serie, CP.Carta_Porte)}
    End Function

    ''' <summary>
    ''' The courier's side: for example "estado=4&amp;dni=X" or "incidencia=D01&amp;obs=Y".
    ''' </summary>
    Public Sub Evento(ByVal Albaran As String, ByVal Query As String)
        Using Web As New Net.WebClient
            Web.DownloadString(String.Format("{0}evento?albaran={1}&{2}", Base, Albaran, Query))
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Stub.Kill()
    End Sub

End Class
