Namespace Classes

    ''' <summary>
    ''' Shipment handed to booking. It has no constructor logic; apart from Pacotes and the derived
    ''' Total_Pacotes, every property starts at its type's default (Nothing, 0 or False).
    ''' </summary>
    Public Class clsCartas_Porte
        Public Property Serie As String
        Public Property Carta_Porte As Integer
        Public Property Num_Carta_Porte_Ext As String
        Public Property AgenciaEnvialia As String
        Public Property CodigoClienteEnvialia As String
        Public Property Servico_Ext As String
        Public Property Tipo_Pacote As String
        ''' <summary>
        ''' Created with its own empty list, so callers can Add packages straight after
        ''' construction, as Main does, without assigning a list first.
        ''' </summary>
        Public Property Pacotes As New List(Of Pacote)
        ''' <summary>
        ''' Counts packages, not weight: packages of 2.5 and 1.25 give 2, not 3.75. Being read-only,
        ''' it cannot appear in an object initializer and cannot disagree with Pacotes.
        ''' </summary>
        Public ReadOnly Property Total_Pacotes As Integer
            Get
                Return Pacotes.Count
            End Get
        End Property
        Public Property CartaPorteRecolha As Boolean
        Public Property N_Recolha As String
        ''' <summary>
        ''' The collection dates are nullable, so Nothing marks an unset date, unlike the
        ''' non-nullable Date fields elsewhere, which fall back to Date.MinValue.
        ''' </summary>
        Public Property Data_Recolha As Date?
        Public Property DataRecolhaFinal As Date?
        Public Property DataRecolhaInicial2 As Date?
        Public Property DataRecolhaFinal2 As Date?
        Public Property NomeRemetente As String
        Public Property Morada1Remetente As String
        Public Property Morada2Remetente As String
        Public Property CidadeRemetente As String
        Public Property CodigoPostalRemetente As String
        Public Property PaisRemetente As String
        Public Property TelefoneRemetente As String
        Public Property EmailRemetente As String
        Public Property NomeDestinatario As String
        Public Property Morada1Destinatario As String
        Public Property Morada2Destinatario As String
        Public Property CidadeDestinatario As String
        Public Property CodigoPostalDestinatario As String
        Public Property PaisDestinatario As String
        Public Property TelefoneDestinatario As String
        Public Property EmailDestinatario As String
        Public Property Para As String
        ''' <summary>
        ''' Each Boolean flag and its Decimal amount (Contra_Reembolso with Valor, Seguro with
        ''' Valor_Mercadoria) are separate properties; nothing in this class ties an amount to its
        ''' flag.
        ''' </summary>
        Public Property Contra_Reembolso As Boolean
        Public Property Valor As Decimal
        Public Property Seguro As Boolean
        Public Property Valor_Mercadoria As Decimal
        Public Property EntregaSabado As Boolean
        Public Property Recolha_Entrega As Boolean
        Public Property Pedido_Documento As Boolean
        Public Property Pedido_Documento_Observacoes As String
    End Class

    Public Class Pacote
        Public Property Id_Pacote As Integer
        ''' <summary>
        ''' Decimal keeps weights such as 1.25 exact; summing them, if needed, is left to callers,
        ''' since Pacote holds one weight and clsCartas_Porte only counts packages.
        ''' </summary>
        Public Property Peso As Decimal
    End Class

    Public Class Carta_Porte_Estado
        Public Property Carta_Porte As String
        ''' <summary>
        ''' Not nullable, so a state built without a date holds Date.MinValue.
        ''' </summary>
        Public Property Data As Date
        Public Property Estado As String
        Public Property Observacoes As String
    End Class

    Public Class Recolha
        Public Property Referencia As String
        Public Property NCaixas As Integer
        Public Property Peso As Decimal
        Public Property Observacoes As String
        ''' <summary>
        ''' Each Recolha creates its own pair of Morada objects, so editing the pickup address never
        ''' changes the delivery address or another Recolha's.
        ''' </summary>
        Public Property MoradaRecolha As New Morada
        Public Property MoradaEntrega As New Morada
    End Class

    Public Class Morada
        Public Property Nome As String
        Public Property Morada1 As String
        Public Property Morada2 As String
        Public Property Cidade As String
        Public Property Pais As String
        Public Property CodigoPostal As String
        Public Property Telefone As String
    End Class

End Namespace
