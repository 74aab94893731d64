' Books a shipment through the library, prints its label codes and states, and saves its label.
' Usage: mono Example.exe [label.pdf]
Module Program

    Sub Main(ByVal args As String())
        ' Only the first argument is read; with none, the label is written to etiqueta.pdf in the
        ' current directory.
        Dim Ficheiro = If(args.Length > 0, args(0), "etiqueta.pdf")
        Dim CP As New Classes.clsCartas_Porte With {
            .AgenciaEnvialia = "000123", .CodigoClienteEnvialia = "CLIENTE1", .Servico_Ext = "024", .Tipo_Pacote = "PAQ",
            .NomeRemetente = "Transportes Exemplo", .Morada1Remetente = "Rua Principal 1", .Morada2Remetente = "",
            .CidadeRemetente = "Porto", .CodigoPostalRemetente = "4000-001", .PaisRemetente = "PT", .TelefoneRemetente = "220000000",
            .NomeDestinatario = "Cliente Final", .Morada1Destinatario = "Avenida Central 2", .Morada2Destinatario = "1 Esq",
            .CidadeDestinatario = "Lisboa", .CodigoPostalDestinatario = "1000-001", .PaisDestinatario = "PT", .TelefoneDestinatario = "210000000"}
        ' Two packages make CP.Total_Pacotes 2, since that property counts the list instead of
        ' storing a number.
        CP.Pacotes.Add(New Classes.Pacote With {.Id_Pacote = 1, .Peso = 2.5D})
        CP.Pacotes.Add(New Classes.Pacote With {.Id_Pacote = 2, .Peso = 1.25D})

        ' The caller's own system gives the shipment its series and number before it is booked.
        Dim Codigos = Client.Inserir_Carta_Porte(CP, Sub()
                                                         CP.Serie = "EX"
                                                         ' Seconds since midnight, rounded by CInt to a whole
                                                         ' number from 0 to 86400; at 14:30:00 it gives
                                                         ' 52200.
                                                         CP.Carta_Porte = CInt(Now.TimeOfDay.TotalSeconds)
                                                     End Sub)
        ' Main never sets Num_Carta_Porte_Ext, so this line and the label and state steps rely on
        ' Inserir_Carta_Porte having filled it.
        Console.WriteLine("Albaran {0}", CP.Num_Carta_Porte_Ext)
        For Each Row As DataRow In Codigos.Rows
            ' Columns are looked up by name, so a table without an ID or CartaPorte column makes
            ' the DataRow indexer throw.
            Console.WriteLine("Package {0}: {1}", Row("ID"), Row("CartaPorte"))
        Next

        ' The label comes back as Base64 text; FromBase64String throws FormatException on anything
        ' else, and WriteAllBytes replaces an existing file of that name.
        IO.File.WriteAllBytes(Ficheiro, Convert.FromBase64String(Client.Etiqueta(CP.Num_Carta_Porte_Ext, False, 1, CP.AgenciaEnvialia, CP.CodigoClienteEnvialia)))
        Console.WriteLine("Label saved to {0}", IO.Path.GetFullPath(Ficheiro))

        Dim Estados As New List(Of Classes.Carta_Porte_Estado)
        ' Only agency, client and albaran are set. Estados starts empty, so Main prints only
        ' entries the call adds to it.
        Client.Load_Detail_Ref_Ext(New Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia With {
            .Agencia = CP.AgenciaEnvialia, .Cliente = CP.CodigoClienteEnvialia, .Carta_Porte = CP.Num_Carta_Porte_Ext}, Estados)
        For Each Estado In Estados
            Console.WriteLine("{0:yyyy-MM-dd HH:mm:ss} {1}", Estado.Data, Estado.Estado)
        Next
    End Sub

End Module
