' The stand-in courier's state and operations, kept in memory for as long as the stub runs.
Imports System.Globalization
Imports System.Xml
Imports System.Xml.Linq
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Class Courier

    Private Class Envio
        Public Albaran, Referencia, Agencia, Cliente, Servico As String
        Public Data As Date
        Public Volumes As Integer
        Public Peso As Double
        ' Name, address, town, postal code and phone.
        Public Remetente, Destinatario As String()
        Public Estados As New List(Of String())
        Public Incidencias As New List(Of String())
        Public Dni As String
    End Class

    Private ReadOnly Base As String
    Private ReadOnly Password As String
    Private ReadOnly Sessoes As New Dictionary(Of String, String())
    Private ReadOnly Envios As New List(Of Envio)
    Private ReadOnly Recolhas As New Dictionary(Of String, Dictionary(Of String, String))
    Private UltimoAlbaran As Integer

    Public Sub New(ByVal Base As String, ByVal Password As String)
        Me.Base = Base
        Me.Password = Password
    End Sub

    ''' <summary>
    ''' Runs one SOAP operation, named by its body wrapper, and returns the reply members as name and
    ''' value pairs in the message contract's order. Throws for anything it does not serve.
    ''' </summary>
    Public Function Operacao(ByVal Nome As String, ByVal Sessao As String, ByVal Args As Dictionary(Of String, String)) As Object()
        Dim A As Func(Of String, String) = Function(k) If(Args.ContainsKey(k), Args(k), "")
        SyncLock Me
            If Nome = "LoginWSService___LoginCli" Then
                If A("strPass") <> Password Then Return {"Result", False, "strError", "Invalid password"}
                Dim Id = Guid.NewGuid.ToString("N")
                Sessoes.Add(Id, {A("strCodAge"), A("strCod")})
                Return {"Result", True, "strError", "", "strSesion", Id}
            End If
            Dim Cliente As String() = Nothing
            If Not Nome.StartsWith("WebServService___") Then Throw New NotSupportedException("Operation not served: " & Nome)
            If Sessao Is Nothing OrElse Not Sessoes.TryGetValue(Sessao, Cliente) Then Throw New UnauthorizedAccessException("Unknown session")
            Dim Operation = Nome.Substring("WebServService___".Length)
            Dim PorAlbaran = Envios.FirstOrDefault(Function(e) e.Albaran = A("strAlbaran"))
            Dim PorRef = Envios.FirstOrDefault(Function(e) e.Referencia = A("strRef") AndAlso e.Agencia = Cliente(0) AndAlso e.Cliente = Cliente(1))
            Select Case Operation
                Case "GrabaEnvio7"
                    Return GrabaEnvio7(Cliente, A)
                Case "GrabaRecogeme", "GrabaRecogida2"
                    If Data(A("dtFecRec")).Date < Today Then Return {"strCodOut", ""}
                    Dim Codigo = "R" & (Recolhas.Count + 1).ToString("0000000")
                    Recolhas.Add(Codigo, Args)
                    Return {"strCodOut", Codigo}
                Case "ConsEtiquetaEnvio5"
                    Return {"strEtiqueta", If(PorAlbaran Is Nothing, "", Etiqueta(PorAlbaran, XmlConvert.ToBoolean(A("boPaginaA4"))))}
                Case "BorraEnvio"
                    Dim Erro = 0
                    If PorAlbaran Is Nothing Then
                        Erro = 1
                    ElseIf PorAlbaran.Agencia <> Cliente(0) OrElse PorAlbaran.Cliente <> Cliente(1) Then
                        Erro = 2
                    ElseIf PorAlbaran.Estados.Last()(1) <> "0" Then
                        Erro = 3
                    Else
                        Envios.Remove(PorAlbaran)
                    End If
                    Return {"intCodError", Erro}
                Case "ConsEnvio"
                    Return {"strEnvio", If(PorAlbaran Is Nothing, "", New XElement("ENVIOS", EnvioXml(PorAlbaran)).ToString)}
                Case "InfEnvios"
                    Dim Dia = Data(A("dtFecha")).Date
                    Return {"strInfEnvios", New XElement("ENVIOS", Envios.Where(Function(e) e.Agencia = Cliente(0) AndAlso e.Cliente = Cliente(1) AndAlso e.Data.Date = Dia).Select(AddressOf EnvioXml)).ToString}
                Case "ConsEnvEstados"
                    Return {"strEnvEstados", Eventos(PorAlbaran, "ENV_ESTADOS")}
                Case "ConsEnvEstadosRef"
                    Return {"strEnvEstadosRef", Eventos(PorRef, "ENV_ESTADOS_REF")}
                Case "ConsEnvIncidencias"
                    Return {"strEnvIncidencias", Eventos(PorAlbaran, "ENV_INCIDENCIAS")}
                Case "ConsEnvIncidenciasRef"
                    Return {"strEnvIncidenciasRef", Eventos(PorRef, "ENV_INCIDENCIAS_REF")}
                Case "ConsEnvPODDig"
                    Return {"strURLEnvPODDig", If(Entregue(PorAlbaran), String.Format("<iframe src=""{0}""/>", UrlPOD(PorAlbaran).Replace("&", "&amp;")), "")}
                Case "ConsEnvPODDigRef"
                    Return {"strURLEnvPODDigRef", If(Entregue(PorRef), String.Format("<img src=""{0}""/>", UrlFirma(PorRef)), "")}
                Case "ConsEnvPODDig2"
                    Return {"boDigitalizado", Entregue(PorAlbaran), "strURLEnvPODDig", If(Entregue(PorAlbaran), UrlPOD(PorAlbaran), "")}
            End Select
            Throw New NotSupportedException("Operation not served: " & Operation)
        End SyncLock
    End Function

    Private Function GrabaEnvio7(ByVal Cliente As String(), ByVal A As Func(Of String, String)) As Object()
        If A("strCodTipoServ") = "" OrElse A("strNomDes") = "" OrElse A("strCPDes") = "" Then
            Throw New ArgumentException("strCodTipoServ, strNomDes and strCPDes are required")
        End If
        Dim Albaran = A("strAlbaran")
        ' The destination agency serves the area of the postal code's first four digits.
        Dim AgenciaDestino = New String(A("strCPDes").Where(AddressOf Char.IsDigit).Take(4).ToArray)
        If XmlConvert.ToBoolean(A("boInsert")) Then
            If Albaran = "" Then
                UltimoAlbaran += 1
                Albaran = "00" & UltimoAlbaran.ToString("00000000")
            End If
            If Envios.Any(Function(e) e.Albaran = Albaran) Then Throw New ArgumentException("Albaran exists already: " & Albaran)
            Dim Novo As New Envio With {.Albaran = Albaran, .Referencia = A("strRef"), .Agencia = Cliente(0), .Cliente = Cliente(1),
                .Servico = A("strCodTipoServ"), .Data = Data(A("dtFecha")),
                .Volumes = Math.Max(1, Math.Max(CInt(Val(A("intPaq"))), CInt(Val(A("intDoc"))))), .Peso = Val(A("dPesoOri")),
                .Remetente = {A("strNomOri"), A("strDirOri"), A("strPobOri"), A("strCPOri"), A("strTlfOri")},
                .Destinatario = {A("strNomDes"), A("strDirDes"), A("strPobDes"), A("strCPDes"), A("strTlfDes")}}
            Novo.Estados.Add({Agora(), "0"})
            Envios.Add(Novo)
        End If
        Return {"strCodTipoServOut", A("strCodTipoServ"), "strCodAgeOriOut", Cliente(0), "strCodAgeDesOut", AgenciaDestino, "strAlbaranOut", Albaran}
    End Function

    ''' <summary>
    ''' The courier's own side: appends a state (4 = delivered, with the receiver's ID) or an
    ''' incident to a shipment, at the current time. False for an unknown albaran.
    ''' </summary>
    Public Function Evento(ByVal Albaran As String, ByVal Estado As String, ByVal Dni As String, ByVal Incidencia As String, ByVal Obs As String) As Boolean
        SyncLock Me
            Dim Envio = Envios.FirstOrDefault(Function(e) e.Albaran = Albaran)
            If Envio Is Nothing Then Return False
            If Not String.IsNullOrEmpty(Estado) Then Envio.Estados.Add({Agora(), Estado})
            If Not String.IsNullOrEmpty(Dni) Then Envio.Dni = Dni
            If Not String.IsNullOrEmpty(Incidencia) Then Envio.Incidencias.Add({Agora(), Incidencia, Obs})
            Return True
        End SyncLock
    End Function

    Public Function Entregue(ByVal Albaran As String) As Boolean
        SyncLock Me
            Return Entregue(Envios.FirstOrDefault(Function(e) e.Albaran = Albaran))
        End SyncLock
    End Function

    Private Function Entregue(ByVal Envio As Envio) As Boolean
        Return Envio IsNot Nothing AndAlso Envio.Estados.Any(Function(e) e(1) = "4")
    End Function

    ''' <summary>
    ''' The proof-of-delivery page of a delivered shipment, or Nothing.
    ''' </summary>
    Public Function PaginaPOD(ByVal Albaran As String) As String
        SyncLock Me
            Dim Envio = Envios.FirstOrDefault(Function(e) e.Albaran = Albaran)
            If Not Entregue(Envio) Then Return Nothing
            Return String.Format("<html><body><p>POD {0}</p>" &
                "<input type=""hidden"" id=""strDniRec"" name=""strDniRec"" value=""{1}""/>" &
                "<input type=""hidden"" id=""strFicheroFirma"" name=""strFicheroFirma"" value=""{2}""/>" &
                "<a href=""imagen/{0}.jpg"">Firma</a></body></html>", Envio.Albaran, Net.WebUtility.HtmlEncode(Envio.Dni), UrlFirma(Envio))
        End SyncLock
    End Function

    Private Function UrlPOD(ByVal Envio As Envio) As String
        Return String.Format("{0}pod?albaran={1}&agencia={2}", Base, Envio.Albaran, Envio.Agencia)
    End Function

    Private Function UrlFirma(ByVal Envio As Envio) As String
        Return String.Format("{0}imagen/{1}.jpg", Base, Envio.Albaran)
    End Function

    ''' <summary>
    ''' A blank white 8 x 8 greyscale baseline JPEG with its JFIF header: one quantisation table of
    ''' ones and Huffman tables of one code each. The single block's DC value is 8 * (255 - 128) =
    ''' 1016 and all its AC values are 0, which codes as the bits 0 1111111000 0, padded with ones.
    ''' </summary>
    Public Function Firma() As Byte()
        Dim Jpeg As New List(Of Byte) From {&HFF, &HD8, &HFF, &HE0, 0, 16, &H4A, &H46, &H49, &H46, 0, 1, 1, 0, 0, 1, 0, 1, 0, 0, &HFF, &HDB, 0, 67, 0}
        Jpeg.AddRange(Enumerable.Repeat(CByte(1), 64))
        Jpeg.AddRange({&HFF, &HC0, 0, 11, 8, 0, 8, 0, 8, 1, 1, &H11, 0})
        For Each Tabela In {New Byte() {&H0, 10}, New Byte() {&H10, 0}}
            Jpeg.AddRange({&HFF, &HC4, 0, 20, Tabela(0), 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, Tabela(1)})
        Next
        Jpeg.AddRange({&HFF, &HDA, 0, 8, 1, 1, 0, 0, 63, 0, &H7F, &HF, &HFF, &HD9})
        Return Jpeg.ToArray
    End Function

    Private Shared Function Agora() As String
        Return Now.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Private Shared Function Data(ByVal Valor As String) As Date
        Return XmlConvert.ToDateTime(Valor, XmlDateTimeSerializationMode.Local)
    End Function

    Private Shared Function Eventos(ByVal Envio As Envio, ByVal Elemento As String) As String
        If Envio Is Nothing Then Return ""
        Dim Lista = If(Elemento.StartsWith("ENV_ESTADOS"), Envio.Estados, Envio.Incidencias)
        Return New XElement("CONSULTA", Lista.Select(Function(e) New XElement(Elemento,
            New XAttribute("V_ALBARAN", Envio.Albaran), New XAttribute("D_FEC_HORA_ALTA", e(0)),
            If(e.Length = 2, New XAttribute("V_COD_TIPO_EST", e(1)), New XAttribute("V_COD_TIPO_INC", e(1))),
            If(e.Length = 2, Nothing, New XAttribute("T_OBS", If(e(2), "")))))).ToString
    End Function

    Private Shared Function EnvioXml(ByVal Envio As Envio) As XElement
        Return New XElement("ENV_ENVIOS", New XAttribute("V_ALBARAN", Envio.Albaran), New XAttribute("V_REF", If(Envio.Referencia, "")),
            New XAttribute("V_COD_AGE_ORI", Envio.Agencia), New XAttribute("V_COD_CLI", Envio.Cliente), New XAttribute("V_COD_TIPO_SERV", Envio.Servico),
            New XAttribute("D_FECHA", Envio.Data.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture)),
            New XAttribute("I_BUL", Envio.Volumes), New XAttribute("F_PESO", Envio.Peso.ToString(CultureInfo.InvariantCulture)),
            New XAttribute("V_NOM_ORI", Envio.Remetente(0)), New XAttribute("V_CP_ORI", Envio.Remetente(3)),
            New XAttribute("V_NOM_DES", Envio.Destinatario(0)), New XAttribute("V_CP_DES", Envio.Destinatario(3)),
            New XAttribute("V_COD_TIPO_EST", Envio.Estados.Last()(1)))
    End Function

    ''' <summary>
    ''' The shipment's label as a base64 PDF, one page per package: an A4 page, or a page 432 points
    ''' wide and high whose content sits in its upper 288 points.
    ''' </summary>
    Private Shared Function Etiqueta(ByVal Envio As Envio, ByVal A4 As Boolean) As String
        Dim Tamanho = If(A4, PageSize.A4, New Rectangle(432, 432))
        Dim Fonte = BaseFont.CreateFont(BaseFont.HELVETICA, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
        Using Ms As New IO.MemoryStream
            Dim Doc As New Document(Tamanho)
            Dim Writer = PdfWriter.GetInstance(Doc, Ms)
            Doc.Open()
            Dim Cb = Writer.DirectContent
            For Volume = 1 To Envio.Volumes
                Doc.NewPage()
                Cb.Rectangle(10, Tamanho.Height - 278, 412, 268)
                Cb.Stroke()
                Dim Linhas = {"Albaran " & Envio.Albaran, "Ref " & Envio.Referencia, String.Format("Bulto {0} / {1}", Volume, Envio.Volumes),
                    "Servicio " & Envio.Servico, "Remitente: " & Envio.Remetente(0), "Destinatario: " & Envio.Destinatario(0),
                    Envio.Destinatario(1), Envio.Destinatario(3) & " " & Envio.Destinatario(2)}
                Cb.BeginText()
                Cb.SetFontAndSize(Fonte, 14)
                For i = 0 To Linhas.Length - 1
                    Cb.ShowTextAligned(Element.ALIGN_LEFT, Linhas(i), 24, Tamanho.Height - 40 - 28 * i, 0)
                Next
                Cb.EndText()
            Next
            Doc.Close()
            Return Convert.ToBase64String(Ms.ToArray)
        End Using
    End Function

End Class
