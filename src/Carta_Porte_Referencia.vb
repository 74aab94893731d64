Namespace Load_Transportes_Data.Apoio.DAL

    Public Class Carta_Porte_Referencia
        Public Property Agencia As String
        Public Property Cliente As String
        ''' <summary>
        ''' The courier's albaran.
        ''' </summary>
        Public Property Carta_Porte As String
        Public Property Referencia As String
        ''' <summary>
        ''' The receiver's ID, filled by Client.Save_PODs2.
        ''' </summary>
        Public Property Assinatura As String
    End Class

End Namespace
