' Talks to a courier's web services to create shipments and pickups, print labels, delete
' shipments, read status and incident history, shipment details and daily lists, and save
' proof-of-delivery images to disk. Every public call first gets a session ID from Login, which
' caches one session per agency and client pair in a shared list under a lock and logs in again
' after SessionTimeOut minutes. Status and incident replies arrive as XML strings; their codes are
' turned into Portuguese text by Converte_Estado and ConverteIncidencia and appended to a caller's
' list. Proof-of-delivery pages are read as HTML and the image is taken from the raw bytes, an
' inline base64 image or a link, then written to the requested path.
Imports System.IO
Imports System.ServiceModel
Imports System.Xml

Public Class Client

    ''' <summary>
    ''' Cache of logged-in sessions shared by all callers; Login reads, removes and adds entries
    ''' only inside SyncLock on this list.
    ''' </summary>
    Private Shared Property Sessions As New List(Of EnvialiaSession)
    ''' <summary>
    ''' Minutes a cached session stays usable, counted from its SessionData login time.
    ''' </summary>
    Private Shared Property SessionTimeOut As Int16 = 10

    ' Dados normais
    Private Shared Property Password As String = System.Configuration.ConfigurationManager.AppSettings("Envialia.Password")
    ''' <summary>
    ''' Prefix added to relative image links found on proof-of-delivery pages, so those hrefs must
    ''' be relative to this base.
    ''' </summary>
    Private Shared Property URL_Base As String = System.Configuration.ConfigurationManager.AppSettings("Envialia.URL_Base")
    ''' <summary>
    ''' Format provider for parsing the services' date attributes, with "-" as the date separator
    ''' and ":" as the time separator.
    ''' </summary>
    Private Shared Property DtFormat As New Globalization.DateTimeFormatInfo With {.ShortDatePattern = "MM/dd/yyyy HH:mm:ss", .DateSeparator = "-", .TimeSeparator = ":"}
    ''' <summary>
    ''' Returns the distinct src values of img tags in the HTML. The lookbehind only allows
    ''' whitespace between "&lt;img" and "src=", so a tag with another attribute first is not
    ''' matched, and the match is case-sensitive. The value runs up to the next single or double
    ''' quote.
    ''' </summary>
    Private Shared Function GetNewLinks2(ByVal content As String) As ISet(Of String)
        'get all urls
        Dim regex = New System.Text.RegularExpressions.Regex("(?<=<img\s*?src=(?:'|""))[^'""]*?(?=(?:'|""))")

        ' A HashSet keeps each src once, in no guaranteed order.
        Dim newUniqueLinks As ISet(Of String) = New HashSet(Of String)()
        For Each match As System.Text.RegularExpressions.Match In regex.Matches(content)
            If Not newUniqueLinks.Contains(match.ToString()) Then
                newUniqueLinks.Add(match.ToString())
            End If
        Next
        Return newUniqueLinks
    End Function
    ''' <summary>
    ''' Returns the distinct href values of anchor tags, with the same rules as GetNewLinks2: only
    ''' whitespace may come between "&lt;a" and "href=", matching is case-sensitive, and the value
    ''' stops at the first quote. Save_PODs scans these hrefs for the proof-of-delivery image link.
    ''' </summary>
    Private Shared Function GetNewLinks(ByVal content As String) As ISet(Of String)
        'get all urls
        Dim regex = New System.Text.RegularExpressions.Regex("(?<=<a\s*?href=(?:'|""))[^'""]*?(?=(?:'|""))")

        Dim newUniqueLinks As ISet(Of String) = New HashSet(Of String)()
        For Each match As System.Text.RegularExpressions.Match In regex.Matches(content)
            If Not newUniqueLinks.Contains(match.ToString()) Then
                newUniqueLinks.Add(match.ToString())
            End If
        Next
        Return newUniqueLinks
    End Function
    ''' <summary>
    ''' Downloads a shipment's proof-of-delivery image into File. Carta_Porte values starting with
    ''' "00" are looked up by albaran number and any others by the Referencia field. Both branches
    ''' then run the same steps: pull an http URL out of the reply, download that page, and save the
    ''' image it holds. If the reply has no http URL or no image is found, nothing is written and no
    ''' error is raised.
    ''' </summary>
    Public Shared Sub Save_PODs(ByVal Carta_Porte_Ext As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia, ByVal File As String)

        ' The "00" prefix chooses lookup by albaran number; any other value is looked up by its
        ' reference.
        If Carta_Porte_Ext.Carta_Porte.StartsWith("00") Then

            Using Serv As New srWebService.WebServServiceClient

                Dim Req As New srWebService.ConsEnvPODDigRequest With {.ROClientIDHeader = New srWebService.ROClientIDHeader}
                ' Login returns a cached session ID while it is still fresh, so repeated calls for
                ' the same agency and client do not log in again each time.
                Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)
                Req.strAlbaran = Carta_Porte_Ext.Carta_Porte

                Dim Rsp As srWebService.ConsEnvPODDigResponse = Serv.ConsEnvPODDig(Req)

                If Not String.IsNullOrEmpty(Rsp.strURLEnvPODDig) Then
                    ' The reply is markup, not a bare URL, so the address is located
                    ' case-insensitively and cut out of it.
                    If Rsp.strURLEnvPODDig.ToUpper.IndexOf("HTTP://") <> -1 Then
                        Dim URL As String = Rsp.strURLEnvPODDig
                        URL = URL.Substring(URL.ToUpper.IndexOf("HTTP://"))
                        ' Cuts at the first quote followed by "/", which ends the attribute in the
                        ' reply's markup. If that sequence is missing, IndexOf returns -1 and
                        ' Substring throws.
                        URL = URL.Substring(0, URL.IndexOf("""" & "/"))
                        ' Undoes HTML escaping, for example "a=1&amp;b=2" becomes "a=1&b=2".
                        URL = URL.Replace("amp;", "").Replace("AMP;", "")

                        Using WClient As New System.Net.WebClient

                            ' The page is read as a string first so its content can decide how the
                            ' image is saved.
                            Dim SiteHTML As String = WClient.DownloadString(URL)

                            ' "JFIF" appearing means the URL serves the JPEG itself, so it is
                            ' fetched again as raw bytes; writing SiteHTML to disk would damage
                            ' the binary data.
                            If SiteHTML.IndexOf("JFIF") <> -1 Then
                                WClient.DownloadFile(URL, File)
                            ElseIf SiteHTML.IndexOf("data:image/jpg;base64,") <> -1 Then
                                ' 22 is the length of "data:image/jpg;base64,", so the text left
                                ' starts at the encoded data.
                                SiteHTML = SiteHTML.Substring(SiteHTML.IndexOf("data:image/jpg;base64,") + 22)
                                ' The data ends at the closing quote before ">". Spaces become "+"
                                ' because "+" in the base64 text may have been turned into a
                                ' space; FromBase64String throws if the result is not valid
                                ' base64.
                                SiteHTML = SiteHTML.Substring(0, SiteHTML.IndexOf("""" & ">")).Replace(" ", "+")
                                SaveToFile(System.Convert.FromBase64String(SiteHTML), File)
                            Else
                                ' Fallback: the first anchor whose href contains "imagen" is taken
                                ' as the image link; Exit Sub stops after one download, and the
                                ' Using blocks still dispose the clients.
                                For Each link In GetNewLinks(SiteHTML)
                                    If link.IndexOf("imagen") <> -1 Then
                                        ' The href is added to URL_Base without a check, so only
                                        ' relative hrefs give a usable address here.
                                        WClient.DownloadFile(URL_Base & link, File)
                                        Exit Sub
                                    End If
                                Next

                            End If

                        End Using

                    End If
                End If

            End Using

        Else

            ' Reference-based lookup; the rest follows the same extraction and download steps as
            ' the albaran branch above.
            Using Serv As New srWebService.WebServServiceClient

                Dim Req As New srWebService.ConsEnvPODDigRefRequest With {.ROClientIDHeader = New srWebService.ROClientIDHeader}
                Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)
                Req.strRef = Carta_Porte_Ext.Referencia

                Dim Rsp As srWebService.ConsEnvPODDigRefResponse = Serv.ConsEnvPODDigRef(Req)

                If Not String.IsNullOrEmpty(Rsp.strURLEnvPODDigRef) Then
                    If Rsp.strURLEnvPODDigRef.ToUpper.IndexOf("HTTP://") <> -1 Then

                        Dim URL As String = Rsp.strURLEnvPODDigRef
                        URL = URL.Substring(URL.ToUpper.IndexOf("HTTP://"))
                        URL = URL.Substring(0, URL.IndexOf("""" & "/"))
                        URL = URL.Replace("amp;", "").Replace("AMP;", "")

                        Using WClient As New System.Net.WebClient

                            Dim SiteHTML As String = WClient.DownloadString(URL)

                            If SiteHTML.IndexOf("JFIF") <> -1 Then
                                WClient.DownloadFile(URL, File)
                            ElseIf SiteHTML.IndexOf("data:image/jpg;base64,") <> -1 Then
                                SiteHTML = SiteHTML.Substring(SiteHTML.IndexOf("data:image/jpg;base64,") + 22)
                                SiteHTML = SiteHTML.Substring(0, SiteHTML.IndexOf("""" & ">")).Replace(" ", "+")
                                SaveToFile(System.Convert.FromBase64String(SiteHTML), File)
                            Else
                                For Each link In GetNewLinks(SiteHTML)
                                    If link.IndexOf("imagen") <> -1 Then
                                        WClient.DownloadFile(URL_Base & link, File)
                                        Exit Sub
                                    End If
                                Next
                            End If

                        End Using

                    End If
                End If

            End Using

        End If

    End Sub
    ''' <summary>
    ''' Newer proof-of-delivery path that asks for the page URL by agency and albaran, then reads
    ''' the page's hidden form fields. A hidden strDniRec field is copied into
    ''' Carta_Porte_Ext.Assinatura, and a strFicheroFirma field gives a URL that is downloaded to
    ''' File. If File still does not exist afterwards, the same JFIF, base64 and link fallbacks as
    ''' Save_PODs are tried. A saved file of exactly 20188 bytes is then deleted.
    ''' </summary>
    Public Shared Sub Save_PODs2(ByVal Carta_Porte_Ext As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia, ByVal File As String)

        Using Serv As New srWebService.WebServServiceClient

            Dim Req As New srWebService.ConsEnvPODDigRequest With {.ROClientIDHeader = New srWebService.ROClientIDHeader}
            Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)

            Dim Accepted As Boolean = False

            ' Agencia is passed as both agency arguments. Accepted is passed ByRef, so the service
            ' can set it, but nothing below reads it.
            Dim URL As String = Serv.ConsEnvPODDig2(Req.ROClientIDHeader, Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Carta_Porte, Accepted)

            Using WClient As New System.Net.WebClient

                Dim SiteHTML As String = WClient.DownloadString(URL)

                Dim doc As New HtmlAgilityPack.HtmlDocument
                doc.LoadHtml(SiteHTML)

                ' An input is selected if it has no id or value attribute, or if they are present
                ' and non-empty; the predicates only exclude inputs whose id or value is exactly
                ' empty.
                Dim nodes As HtmlAgilityPack.HtmlNodeCollection = doc.DocumentNode.SelectNodes("//input[not(@id='') and not(@value='')]")

                If Not nodes Is Nothing Then

                    For Each node In nodes

                        ' Attributes("type") and Attributes("name") are read without a Nothing
                        ' check, so a selected input lacking either attribute throws a
                        ' NullReferenceException.
                        If node.Attributes("type").Value = "hidden" Then

                            Select Case node.Attributes("name").Value

                                Case "strDniRec"
                                    Carta_Porte_Ext.Assinatura = node.Attributes("value").Value

                                Case "strFicheroFirma"
                                    ' Downloads straight to File; this is what the Exists check
                                    ' below detects, so the fallbacks run only when no such field
                                    ' was found.
                                    WClient.DownloadFile(node.Attributes("value").Value, File)

                            End Select

                        End If

                    Next

                End If

                ' Any file already at this path, even one left from an earlier run, also skips the
                ' fallbacks.
                If Not System.IO.File.Exists(File) Then
                    If SiteHTML.IndexOf("JFIF") <> -1 Then
                        WClient.DownloadFile(URL, File)
                    ElseIf SiteHTML.IndexOf("data:image/jpg;base64,") <> -1 Then
                        SiteHTML = SiteHTML.Substring(SiteHTML.IndexOf("data:image/jpg;base64,") + 22)
                        SiteHTML = SiteHTML.Substring(0, SiteHTML.IndexOf("""" & ">")).Replace(" ", "+")
                        SaveToFile(System.Convert.FromBase64String(SiteHTML), File)
                    Else
                        For Each link In LinkFinder.Find(SiteHTML)
                            If Not String.IsNullOrEmpty(link.Href) Then
                                If link.Href.IndexOf("imagen") <> -1 Then
                                    ' Absolute hrefs starting with "http" (any case) are used as
                                    ' they are; others get URL_Base in front. Exit For keeps only
                                    ' the first match.
                                    WClient.DownloadFile(If(link.Href.ToLower.StartsWith("http"), "", URL_Base) & link.Href, File)
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                End If

                If System.IO.File.Exists(File) Then
                    Dim fi As New IO.FileInfo(File)
                    ' A file of exactly 20188 bytes is removed, so callers find no file at that
                    ' path after this method returns.
                    If fi.Length = 20188 Then fi.Delete()
                End If

            End Using

        End Using

    End Sub
    ''' <summary>
    ''' Writes the bytes to Ficheiro; FileMode.Create replaces an existing file rather than adding
    ''' to it.
    ''' </summary>
    Private Shared Sub SaveToFile(ByVal imageBytes As Byte(), ByVal Ficheiro As String)
        Using stream As New FileStream(Ficheiro, FileMode.Create)
            stream.Write(imageBytes, 0, imageBytes.Length)
        End Using
    End Sub
    ''' <summary>
    ''' Returns a session ID for the agency and client pair, reusing a cached one if it is younger
    ''' than SessionTimeOut minutes. Example: a session made at 09:00 is reused until 09:10; the
    ''' first call after that removes it, logs in again and caches the new one. The lock is held
    ''' during the remote login, so concurrent callers wait instead of opening duplicate sessions.
    ''' If LoginCli throws, the list is left as it was, because the entry is added only after the
    ''' reply arrives.
    ''' </summary>
    Public Shared Function Login(ByVal AgenciaCliente As Object, ByVal CodigoCliente As Object) As String

        Dim Actual As EnvialiaSession

        SyncLock Sessions

            ' The parameters are Object, so these comparisons are resolved at run time; string
            ' arguments compare by value.
            Actual = Sessions.Where(Function(x) x.Agencia = AgenciaCliente And x.Cliente = CodigoCliente).FirstOrDefault

            If Actual Is Nothing OrElse Actual.SessionData.AddMinutes(SessionTimeOut) < Now Then
                ' Stale entries are removed before the new one is added, so the list keeps at most
                ' one session per pair.
                If Not Actual Is Nothing Then Sessions.Remove(Actual)

                Actual = New EnvialiaSession With {.Agencia = AgenciaCliente, .Cliente = CodigoCliente}

                Using ClientWeb As New srLogin.LoginWSServiceClient

                    Dim ReqLoginCli As New srLogin.LoginCliRequest With {.strCodAge = Actual.Agencia, .strCod = CodigoCliente, .strPass = Password}
                    Dim RspLoginCli As srLogin.LoginCliResponse = ClientWeb.LoginCli(ReqLoginCli)

                    Actual.SessionID = RspLoginCli.strSesion
                    Actual.SessionData = Now

                    Sessions.Add(Actual)

                End Using

            End If

        End SyncLock

        ' Read after the lock is released; Actual is a local reference, so later changes to the
        ' list do not affect the value returned.
        Return Actual.SessionID

    End Function
    ''' <summary>
    ''' Maps a status code string to its Portuguese label. The codes must match exactly, for example
    ''' "04" is not "4". Codes not listed, including "11", fall to the same label as "9".
    ''' </summary>
    Public Shared Function Converte_Estado(ByVal Estado As String) As String
        Select Case Estado
            Case "0"
                Return "Exportada"
            Case "1"
                Return "Em Trânsito"
            Case "2"
                Return "Em Distribuição"
            Case "3"
                Return "Incidência"
            Case "4"
                Return "Entregue"
            Case "5"
                Return "Devolvido"
            Case "6"
                Return "Reexpedido"
            Case "7"
                Return "Pendente de Chegada"
            Case "8"
                Return "Destruído"
            Case "9"
                Return "Excepção"
            Case "10"
                Return "Retida em Armazém"
            Case "12"
                Return "Cliente levanta em armazém"
            Case "13"
                Return "Anulada"
            Case "14"
                Return "Entrega Parcial"
            Case "15"
                Return "Trânsito 72H"
            Case Else
                Return "Excepção"
        End Select
    End Function
    ''' <summary>
    ''' Maps an incident code to its Portuguese label. D01 and D02 give the same text, and any
    ''' unlisted code, including a lowercase one, returns the general "Incidência" label.
    ''' </summary>
    Public Shared Function ConverteIncidencia(ByVal Incidencia As String) As String
        Select Case Incidencia
            Case "C01"
                Return "Parado na plataforma"
            Case "C02"
                Return "Reclamado"
            Case "C03"
                Return "Alteração de reembolso"
            Case "D01"
                Return "Ausente"
            Case "D02"
                Return "Ausente"
            Case "D03"
                Return "Endereço desconhecido"
            Case "D04"
                Return "Entrega recusada"
            Case "D05"
                Return "Endereço incorreto"
            Case "D06"
                Return "Espera reagendamento"
            Case "D07"
                Return "Não aceita os portes"
            Case "D08"
                Return "Recusa reembolso"
            Case "D09"
                Return "Recusa taxas alfandegárias"
            Case "D10"
                Return "Fechado"
            Case "D11"
                Return "Recolha não efetuada"
            Case "D12"
                Return "Pendente de levantamento em agencia"
            Case "D13"
                Return "Para distribuição no dia seguinte"
            Case "D14"
                Return "Mercadoria furtada"
            Case "P01"
                Return "Pendente de chegada à agência de destino"
            Case "P02"
                Return "Expedição incompleta"
            Case "P03"
                Return "Código postal errado"
            Case "P04"
                Return "Mercadoria em mau estado"
            Case "P05"
                Return "Falta documentos"
            Case "P06"
                Return "Atraso na rota"
            Case "P07"
                Return "Retido na alfândega"
            Case Else
                Return "Incidência"
        End Select
    End Function
    ''' <summary>
    ''' Appends the status history of the shipment found by Referencia to Estados. Entries are
    ''' added, never cleared, so the caller must pass a non-null list and any entries already in it
    ''' stay. The result comes back only through Estados; the return value is always Nothing.
    ''' </summary>
    Public Shared Function Load_Detail(ByVal Carta_Porte_Ext As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia, ByRef Estados As List(Of Classes.Carta_Porte_Estado))

        Using ClientWeb As New srWebService.WebServServiceClient

            Dim Req As New srWebService.ConsEnvEstadosRefRequest
            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)
            Req.strRef = Carta_Porte_Ext.Referencia
            Dim Rsp As srWebService.ConsEnvEstadosRefResponse = ClientWeb.ConsEnvEstadosRef(Req)

            ' An empty or missing reply adds nothing and is not an error.
            If Not Rsp Is Nothing AndAlso Not String.IsNullOrEmpty(Rsp.strEnvEstadosRef) Then

                Dim xml As New XmlDocument
                xml.LoadXml(Rsp.strEnvEstadosRef)

                Dim xnlst As XmlNodeList = xml.SelectNodes("//ENV_ESTADOS_REF")

                ' Each ENV_ESTADOS_REF element becomes one entry. It must carry D_FEC_HORA_ALTA
                ' and V_COD_TIPO_EST; if either is missing, .Value throws. A date that DtFormat
                ' cannot parse throws a FormatException.
                For Each node As XmlNode In xnlst
                    Dim Estado As New Classes.Carta_Porte_Estado

                    ' Every entry is tagged with the caller's Carta_Porte, not with any value from
                    ' the reply.
                    Estado.Carta_Porte = Carta_Porte_Ext.Carta_Porte
                    Estado.Data = Convert.ToDateTime(node.Attributes("D_FEC_HORA_ALTA").Value, DtFormat)
                    Estado.Estado = Converte_Estado(node.Attributes("V_COD_TIPO_EST").Value)

                    Estados.Add(Estado)
                Next

            End If

        End Using

        Return Nothing

    End Function
    ''' <summary>
    ''' Same as Load_Detail but for incidents: each ENV_INCIDENCIAS_REF element is mapped through
    ''' ConverteIncidencia, and its T_OBS text goes into Observacoes. That makes T_OBS a required
    ''' attribute too.
    ''' </summary>
    Public Shared Function LoadIncidencias(ByVal Carta_Porte_Ext As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia, ByRef Estados As List(Of Classes.Carta_Porte_Estado))

        Using ClientWeb As New srWebService.WebServServiceClient

            Dim Req As New srWebService.ConsEnvIncidenciasRefRequest
            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)
            Req.strRef = Carta_Porte_Ext.Referencia
            Dim Rsp As srWebService.ConsEnvIncidenciasRefResponse = ClientWeb.ConsEnvIncidenciasRef(Req)

            If Not Rsp Is Nothing AndAlso Not String.IsNullOrEmpty(Rsp.strEnvIncidenciasRef) Then

                Dim xml As New XmlDocument
                xml.LoadXml(Rsp.strEnvIncidenciasRef)

                Dim xnlst As XmlNodeList = xml.SelectNodes("//ENV_INCIDENCIAS_REF")

                For Each node As XmlNode In xnlst
                    Dim Estado As New Classes.Carta_Porte_Estado

                    Estado.Carta_Porte = Carta_Porte_Ext.Carta_Porte
                    Estado.Data = Convert.ToDateTime(node.Attributes("D_FEC_HORA_ALTA").Value, DtFormat)
                    Estado.Estado = ConverteIncidencia(node.Attributes("V_COD_TIPO_INC").Value)
                    Estado.Observacoes = node.Attributes("T_OBS").Value
                    Estados.Add(Estado)
                Next

            End If

        End Using

        Return Nothing

    End Function

    ''' <summary>
    ''' Status history looked up by albaran number, with Agencia as both the charge and origin
    ''' agency, instead of by reference. It parses ENV_ESTADOS elements with the same attributes and
    ''' rules as Load_Detail.
    ''' </summary>
    Public Shared Function Load_Detail_Ref_Ext(ByVal Carta_Porte_Ext As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia, ByRef Estados As List(Of Classes.Carta_Porte_Estado))

        Using ClientWeb As New srWebService.WebServServiceClient

            Dim Req As New srWebService.ConsEnvEstadosRequest
            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)
            Req.strAlbaran = Carta_Porte_Ext.Carta_Porte
            Req.strCodAgeCargo = Carta_Porte_Ext.Agencia
            Req.strCodAgeOri = Carta_Porte_Ext.Agencia
            Dim Rsp As srWebService.ConsEnvEstadosResponse = ClientWeb.ConsEnvEstados(Req)

            If Not Rsp Is Nothing AndAlso Not String.IsNullOrEmpty(Rsp.strEnvEstados) Then

                Dim xml As New XmlDocument
                xml.LoadXml(Rsp.strEnvEstados)

                Dim xnlst As XmlNodeList = xml.SelectNodes("//ENV_ESTADOS")

                For Each node As XmlNode In xnlst
                    Dim Estado As New Classes.Carta_Porte_Estado

                    Estado.Carta_Porte = Carta_Porte_Ext.Carta_Porte
                    Estado.Data = Convert.ToDateTime(node.Attributes("D_FEC_HORA_ALTA").Value, DtFormat)
                    Estado.Estado = Converte_Estado(node.Attributes("V_COD_TIPO_EST").Value)

                    Estados.Add(Estado)
                Next

            End If

        End Using

        Return Nothing

    End Function
    ''' <summary>
    ''' Incident history by albaran number and agency. It parses ENV_INCIDENCIAS elements like
    ''' LoadIncidencias, so each element needs D_FEC_HORA_ALTA, V_COD_TIPO_INC and T_OBS.
    ''' </summary>
    Public Shared Function LoadIncidenciasRefExt(ByVal Carta_Porte_Ext As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia, ByRef Estados As List(Of Classes.Carta_Porte_Estado))

        Using ClientWeb As New srWebService.WebServServiceClient

            Dim Req As New srWebService.ConsEnvIncidenciasRequest
            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)
            Req.strAlbaran = Carta_Porte_Ext.Carta_Porte
            Req.strCodAgeCargo = Carta_Porte_Ext.Agencia
            Req.strCodAgeOri = Carta_Porte_Ext.Agencia
            Dim Rsp As srWebService.ConsEnvIncidenciasResponse = ClientWeb.ConsEnvIncidencias(Req)

            If Not Rsp Is Nothing AndAlso Not String.IsNullOrEmpty(Rsp.strEnvIncidencias) Then

                Dim xml As New XmlDocument
                xml.LoadXml(Rsp.strEnvIncidencias)

                Dim xnlst As XmlNodeList = xml.SelectNodes("//ENV_INCIDENCIAS")

                For Each node As XmlNode In xnlst
                    Dim Estado As New Classes.Carta_Porte_Estado

                    Estado.Carta_Porte = Carta_Porte_Ext.Carta_Porte
                    Estado.Data = Convert.ToDateTime(node.Attributes("D_FEC_HORA_ALTA").Value, DtFormat)
                    Estado.Estado = ConverteIncidencia(node.Attributes("V_COD_TIPO_INC").Value)
                    Estado.Observacoes = node.Attributes("T_OBS").Value
                    Estados.Add(Estado)
                Next

            End If

        End Using

        Return Nothing

    End Function
    ''' <summary>
    ''' Registers a shipment with the service and returns one label-code row per package. The same
    ''' request is sent twice. The first GrabaEnvio7 call goes out without boInsert. Then the pickup
    ''' is booked if needed and InserirCP_Sistema is invoked. The second call sets boInsert and an
    ''' albaran built from Serie and Carta_Porte, and the returned albaran is stored in
    ''' Num_Carta_Porte_Ext.
    ''' </summary>
    Public Shared Function Inserir_Carta_Porte(ByRef umaCarta_Porte As Classes.clsCartas_Porte, ByVal InserirCP_Sistema As Action) As DataTable

        Dim DtCP As New DataTable("CartasPorte")

        With DtCP
            .Columns.Add("ID", System.Type.GetType("System.Int32"))
            .Columns.Add("CartaPorte", System.Type.GetType("System.String"))
            .Columns.Add("Etiqueta", System.Type.GetType("System.String"))
        End With

        Using Serv As New srWebService.WebServServiceClient

            Dim Req As New srWebService.GrabaEnvio7Request

            Dim AgenciaCliente As String = umaCarta_Porte.AgenciaEnvialia
            Dim CodigoCliente As String = umaCarta_Porte.CodigoClienteEnvialia

            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(AgenciaCliente, CodigoCliente)

            Req.strCodAgeOri = AgenciaCliente
            Req.strCodAgeCargo = AgenciaCliente
            ' Leading zeros and surrounding spaces are removed from the service code, for example
            ' "024 " becomes "24".
            Req.strCodTipoServ = umaCarta_Porte.Servico_Ext.TrimStart("0").Trim
            ' Pickup shipments are dated with their pickup date; all others are dated now.
            Req.dtFecha = If(umaCarta_Porte.CartaPorteRecolha, umaCarta_Porte.Data_Recolha, Now)
            Req.strCodCli = CodigoCliente
            Req.strNomOri = umaCarta_Porte.NomeRemetente
            Req.strDirOri = umaCarta_Porte.Morada1Remetente & " " & umaCarta_Porte.Morada2Remetente
            Req.strPobOri = umaCarta_Porte.CidadeRemetente
            ' Portuguese postal codes keep only their first four characters, for example
            ' "4000-123" becomes "4000". Codes from other countries are sent unchanged.
            Req.strCPOri = If(umaCarta_Porte.PaisRemetente.ToUpper = "PT", Left(umaCarta_Porte.CodigoPostalRemetente, 4), umaCarta_Porte.CodigoPostalRemetente)
            Req.strTlfOri = umaCarta_Porte.TelefoneRemetente
            Req.strNomDes = umaCarta_Porte.NomeDestinatario
            Req.strDirDes = umaCarta_Porte.Morada1Destinatario & " " & umaCarta_Porte.Morada2Destinatario
            Req.strPobDes = umaCarta_Porte.CidadeDestinatario
            Req.strCPDes = If(umaCarta_Porte.PaisDestinatario.ToUpper = "PT", Left(umaCarta_Porte.CodigoPostalDestinatario, 4), umaCarta_Porte.CodigoPostalDestinatario)
            Req.strTlfDes = umaCarta_Porte.TelefoneDestinatario

            ' Type "ltr" (any case) is sent as one document with no package count; any other type
            ' sends the number of packages.
            If umaCarta_Porte.Tipo_Pacote.ToLower = "ltr" Then
                Req.intDoc = 1
            Else
                Req.intPaq = umaCarta_Porte.Pacotes.Count
            End If

            Dim PesoGlobal = 0D

            ' Total weight is the sum of package weights, for example 0.5 and 1.2 give 1.7. A
            ' total of 0 is sent as 1 below.
            umaCarta_Porte.Pacotes.ForEach(Sub(x) PesoGlobal += x.Peso)

            Req.dPesoOri = If(PesoGlobal = 0, 1, PesoGlobal)
            Req.dAltoOri = 0
            Req.dAnchoOri = 0
            Req.dLargoOri = 0
            ' Cash-on-delivery amount and insured value are sent only when their flags are set;
            ' otherwise they are 0.
            Req.dReembolso = If(umaCarta_Porte.Contra_Reembolso, umaCarta_Porte.Valor, 0)
            Req.strObs = umaCarta_Porte.Pedido_Documento_Observacoes
            Req.strRef = umaCarta_Porte.Num_Carta_Porte_Ext
            Req.boSabado = umaCarta_Porte.EntregaSabado

            Req.boRetorno = umaCarta_Porte.Recolha_Entrega
            Req.strPersContacto = umaCarta_Porte.Para
            Req.dValor = If(umaCarta_Porte.Seguro, umaCarta_Porte.Valor_Mercadoria, 0)
            Req.boAcuse = umaCarta_Porte.Pedido_Documento

            Dim Rsp As srWebService.GrabaEnvio7Response = Serv.GrabaEnvio7(Req)

            ' A pickup is booked only if none exists yet. InserirRecolhaCP sets N_Recolha on
            ' success, so running this again does not book a second pickup, and it throws if the
            ' service refuses the date.
            If umaCarta_Porte.CartaPorteRecolha AndAlso String.IsNullOrEmpty(umaCarta_Porte.N_Recolha) Then
                InserirRecolhaCP(umaCarta_Porte)
            End If

            ' Serie and Carta_Porte are read only after this callback has run, so the second
            ' request sees whatever it has set on umaCarta_Porte.
            InserirCP_Sistema.Invoke()

            Req.boInsert = True
            ' Example: Serie "A" and Carta_Porte 123 give albaran "07A00123" and reference
            ' "A00123"; the number is zero-padded to five digits.
            Req.strAlbaran = String.Format("07{0}{1:00000}", umaCarta_Porte.Serie, umaCarta_Porte.Carta_Porte)
            Req.strRef = String.Format("{0}{1:00000}", umaCarta_Porte.Serie, umaCarta_Porte.Carta_Porte)

            Rsp = Serv.GrabaEnvio7(Req)

            ' Rsp is used here before the Nothing check below, so a null reply would throw at this
            ' line.
            umaCarta_Porte.Num_Carta_Porte_Ext = Rsp.strAlbaranOut

            'Pacotes
            If Not Rsp Is Nothing Then
                umaCarta_Porte.Pacotes.ForEach(Sub(pacote)

                                                   Dim row_A = DtCP.NewRow
                                                   row_A(0) = pacote.Id_Pacote
                                                   ' Label code made of padded fields: origin agency to
                                                   ' 6, albaran to 10, package id to 3, service to 3
                                                   ' and destination agency to 6. Example: "123", "45",
                                                   ' 1, "24", "678" give
                                                   ' "0001230000000045001024000678". PadLeft never cuts
                                                   ' values that are already longer.
                                                   row_A(1) = String.Format("{0}{1}{2}{3}{4}", Rsp.strCodAgeOriOut.PadLeft(6, "0"), Rsp.strAlbaranOut.PadLeft(10, "0"), pacote.Id_Pacote.ToString.PadLeft(3, "0"), Rsp.strCodTipoServOut.PadLeft(3, "0"), Rsp.strCodAgeDesOut.PadLeft(6, "0"))
                                                   row_A(2) = Nothing
                                                   DtCP.Rows.Add(row_A)
                                               End Sub)

            End If
        End Using

        Return DtCP

    End Function
    ''' <summary>
    ''' Fetches a shipment label as a base64 PDF string. A4 output is returned as received;
    ''' otherwise the label is cropped to a 6x4 inch page by ScaleToPrint. Nothing is returned when
    ''' the reply is empty.
    ''' </summary>
    Public Shared Function Etiqueta(ByVal Albaran As String, ByVal A4 As Boolean, ByVal Posicao As Int16, ByVal AgenciaCliente As String, ByVal CodigoCliente As String) As String

        ' Positions 1 and 2 are swapped before sending, so position 1 is sent as 2 and 2 as 1.
        ' Every other value is sent unchanged.
        If Posicao = 1 Then
            Posicao = 2
        ElseIf Posicao = 2 Then
            Posicao = 1
        End If

        Using Serv As New srWebService.WebServServiceClient

            Dim Req As New srWebService.ConsEtiquetaEnvio5Request
            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(AgenciaCliente, CodigoCliente)
            Req.strCodAgeOri = AgenciaCliente
            Req.strAlbaran = Albaran
            Req.boPaginaA4 = A4
            Req.intNumEtiqImpresasA4 = Posicao
            Dim Rsp As srWebService.ConsEtiquetaEnvio5Response = Serv.ConsEtiquetaEnvio5(Req)

            If Not Rsp Is Nothing AndAlso Not String.IsNullOrEmpty(Rsp.strEtiqueta) Then
                Return If(A4, Rsp.strEtiqueta, ScaleToPrint(Rsp.strEtiqueta))
            Else
                Return Nothing
            End If
        End Using

    End Function
    ''' <summary>
    ''' Deletes a shipment at the service. Error codes 1, 2 and 3 become exceptions with Portuguese
    ''' messages; any other code, including 0, returns normally.
    ''' </summary>
    Public Shared Sub Eliminar(ByVal Albaran As String, ByVal AgenciaCliente As String, ByVal CodigoCliente As String)
        Using Serv As New srWebService.WebServServiceClient

            Dim Req As New srWebService.BorraEnvioRequest
            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(AgenciaCliente, CodigoCliente)
            Req.strCodAgeOri = AgenciaCliente
            Req.strCodAgeCargo = AgenciaCliente
            Req.strAlbaran = Albaran

            Dim Rsp As srWebService.BorraEnvioResponse = Serv.BorraEnvio(Req)

            Select Case Rsp.intCodError
                Case 1
                    Throw New Exception("O envio não existe na Envialia!")
                Case 2
                    Throw New Exception("O utilizador não tem permissão para eliminar este envio!")
                Case 3
                    Throw New Exception("Já não é possivel eliminar o envio na Envialia!")
            End Select

        End Using
    End Sub
    ''' <summary>
    ''' Takes a base64 PDF and returns a base64 PDF with 432 by 288 point pages, which is 6 by 4
    ''' inches at 72 points per inch. One output page is made for each input page. Invalid base64 or
    ''' PDF data throws.
    ''' </summary>
    Public Shared Function ScaleToPrint(ByVal inPDF As String) As String
        Using rdr = New iTextSharp.text.pdf.PdfReader(New MemoryStream(Convert.FromBase64String(inPDF)))
            Using doc = New iTextSharp.text.Document(New iTextSharp.text.Rectangle(0, 0, 432, 288))
                Using ms = New MemoryStream()
                    Using writer = iTextSharp.text.pdf.PdfWriter.GetInstance(doc, ms)
                        doc.Open()
                        Dim cb As iTextSharp.text.pdf.PdfContentByte = writer.DirectContent
                        For i = 1 To rdr.NumberOfPages
                            Dim page As iTextSharp.text.pdf.PdfImportedPage = writer.GetImportedPage(rdr, i)
                            doc.NewPage()
                            ' Placing the source page 144 points lower (half the 288 height) shows
                            ' the part of the source page between heights 144 and 432 from its
                            ' bottom edge; anything outside the 432 by 288 box is cut off.
                            cb.AddTemplate(page, 0, -doc.PageSize.Height / 2)
                        Next
                        ' Closing the document writes the PDF trailer, so this must happen before
                        ' the stream's bytes are read.
                        doc.Close()
                        Return Convert.ToBase64String(ms.ToArray())
                    End Using
                End Using
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Returns the service's details for one shipment as parsed XML, looked up by albaran and
    ''' agency. An empty reply gives Nothing, and malformed XML throws an XmlException.
    ''' </summary>
    Public Shared Function Detalhes(ByVal Carta_Porte_Ext As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia) As Xml.XmlDocument
        Using Serv As New srWebService.WebServServiceClient

            Dim Req As New srWebService.ConsEnvioRequest
            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)
            Req.strAlbaran = Carta_Porte_Ext.Carta_Porte
            Req.strCodAgeCargo = Carta_Porte_Ext.Agencia
            Req.strCodAgeOri = Carta_Porte_Ext.Agencia
            Dim Rsp As srWebService.ConsEnvioResponse = Serv.ConsEnvio(Req)

            If Not Rsp Is Nothing AndAlso Not String.IsNullOrEmpty(Rsp.strEnvio) Then
                Dim Document = New Xml.XmlDocument
                Document.LoadXml(Rsp.strEnvio)
                Return Document
            End If
        End Using
    End Function
    ''' <summary>
    ''' Returns the list of shipments for one day as parsed XML, or Nothing if the reply is empty.
    ''' </summary>
    Public Shared Function EnviosDia(ByVal Carta_Porte_Ext As Load_Transportes_Data.Apoio.DAL.Carta_Porte_Referencia, ByVal Dia As Date) As Xml.XmlDocument
        Using Serv As New srWebService.WebServServiceClient

            Dim Req As New srWebService.InfEnviosRequest
            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(Carta_Porte_Ext.Agencia, Carta_Porte_Ext.Cliente)
            ' In a custom date format "/" is replaced by the current culture's date separator, so
            ' the text sent depends on the thread's culture.
            Req.dtFecha = Dia.ToString("yyyy/MM/dd")
            Dim Rsp As srWebService.InfEnviosResponse = Serv.InfEnvios(Req)

            If Not Rsp Is Nothing AndAlso Not String.IsNullOrEmpty(Rsp.strInfEnvios) Then
                Dim Document = New Xml.XmlDocument
                Document.LoadXml(Rsp.strInfEnvios)
                Return Document
            End If
        End Using
    End Function
    ''' <summary>
    ''' Books a pickup under fixed agency and client codes, not the caller's. Every start, end and
    ''' afternoon time is set to this moment one day ahead. Returns the pickup code from the reply,
    ''' or Nothing when the reply is Nothing.
    ''' </summary>
    Public Shared Function InserirRecolha(ByRef umaRecolha As Classes.Recolha) As String
        Using Serv As New srWebService.WebServServiceClient

            Dim Req As New srWebService.GrabaRecogida2Request

            Dim AgenciaCliente As String = "005244"
            Dim CodigoCliente As String = "BRAROTRA"

            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(AgenciaCliente, CodigoCliente)
            Req.strCodAgeCargo = AgenciaCliente
            Req.dtFecRec = Now.AddDays(1)
            Req.dtHoraRecIni = Now.AddDays(1)
            Req.dtHoraRecIniTarde = Now.AddDays(1)
            Req.dtHoraRecFin = Now.AddDays(1)
            Req.dtHoraRecFinTarde = Now.AddDays(1)

            Req.intBul = umaRecolha.NCaixas
            Req.dPeso = umaRecolha.Peso
            Req.strNomOri = umaRecolha.MoradaRecolha.Nome
            Req.strDirOri = String.Format("{0} {1}", umaRecolha.MoradaRecolha.Morada1, umaRecolha.MoradaRecolha.Morada2).TrimEnd
            Req.strPobOri = umaRecolha.MoradaRecolha.Cidade
            Req.strCPOri = If(umaRecolha.MoradaRecolha.Pais.ToUpper = "PT", Left(umaRecolha.MoradaRecolha.CodigoPostal, 4), umaRecolha.MoradaRecolha.CodigoPostal)
            Req.strTlfOri = umaRecolha.MoradaRecolha.Telefone
            Req.strNomDes = umaRecolha.MoradaEntrega.Nome
            Req.strDirDes = String.Format("{0} {1}", umaRecolha.MoradaEntrega.Morada1, umaRecolha.MoradaEntrega.Morada2).TrimEnd
            Req.strPobDes = umaRecolha.MoradaEntrega.Cidade
            Req.strCPDes = If(umaRecolha.MoradaEntrega.Pais.ToUpper = "PT", Left(umaRecolha.MoradaEntrega.CodigoPostal, 4), umaRecolha.MoradaEntrega.CodigoPostal)
            Req.strTlfDes = umaRecolha.MoradaEntrega.Telefone
            Req.strObs = umaRecolha.Observacoes
            Req.strCodTipoServ = "24"
            Req.strCodEnv = umaRecolha.Referencia

            Dim Rsp As srWebService.GrabaRecogida2Response = Serv.GrabaRecogida2(Req)

            Return If(Rsp Is Nothing, Nothing, Rsp.strCodOut)
        End Using
    End Function
    ''' <summary>
    ''' Books the pickup for a shipment using its own agency, client, pickup window and sender
    ''' address, and stores the returned code in N_Recolha. Data_Recolha and DataRecolhaFinal must
    ''' have values, or .Value throws InvalidOperationException. An empty code in the reply throws
    ''' with the pickup date in the message. The return value is always Nothing.
    ''' </summary>
    Public Shared Function InserirRecolhaCP(ByRef umaCartaPorte As Classes.clsCartas_Porte)
        Using Serv As New srWebService.WebServServiceClient

            Dim Req As New srWebService.GrabaRecogemeRequest

            Dim AgenciaCliente As String = umaCartaPorte.AgenciaEnvialia
            Dim CodigoCliente As String = umaCartaPorte.CodigoClienteEnvialia

            Req.ROClientIDHeader = New srWebService.ROClientIDHeader
            Req.ROClientIDHeader.ID = Login(AgenciaCliente, CodigoCliente)
            Req.strCodAgeCargo = AgenciaCliente

            Req.dtFecRec = umaCartaPorte.Data_Recolha.Value
            Req.dtHoraRecIni = umaCartaPorte.Data_Recolha.Value
            Req.dtHoraRecFin = umaCartaPorte.DataRecolhaFinal.Value

            ' The afternoon window is optional; each of its ends is sent only when that value is
            ' set.
            If umaCartaPorte.DataRecolhaInicial2.HasValue Then
                Req.dtHoraRecIniTarde = umaCartaPorte.DataRecolhaInicial2.Value
            End If

            If umaCartaPorte.DataRecolhaFinal2.HasValue Then
                Req.dtHoraRecFinTarde = umaCartaPorte.DataRecolhaFinal2.Value
            End If

            ' The box count comes from Total_Pacotes, while the weight below is summed from
            ' Pacotes, so the two can disagree if Total_Pacotes does not match the list.
            Req.intBul = umaCartaPorte.Total_Pacotes
            Dim PesoGlobal = 0D
            umaCartaPorte.Pacotes.ForEach(Sub(x) PesoGlobal += x.Peso)

            ' A total weight of 0 is sent as 1, the same rule Inserir_Carta_Porte uses.
            Req.dPeso = If(PesoGlobal = 0, 1, PesoGlobal)
            Req.strNomOri = umaCartaPorte.NomeRemetente
            Req.strDirOri = String.Format("{0} {1}", umaCartaPorte.Morada1Remetente, umaCartaPorte.Morada2Remetente).TrimEnd
            Req.strPobOri = umaCartaPorte.CidadeRemetente
            Req.strCPOri = If(umaCartaPorte.PaisRemetente.ToUpper = "PT", Left(umaCartaPorte.CodigoPostalRemetente, 4), umaCartaPorte.CodigoPostalRemetente)
            Req.strTlfOri = umaCartaPorte.TelefoneRemetente
            Req.boRemEmail = True
            Dim Lista As New List(Of String) From {"recolhas@empresa.example"}
            If Not String.IsNullOrEmpty(umaCartaPorte.EmailDestinatario) Then Lista.Add(umaCartaPorte.EmailDestinatario)
            If Not String.IsNullOrEmpty(umaCartaPorte.EmailRemetente) Then Lista.Add(umaCartaPorte.EmailRemetente)
            Req.strRemDirEmails = String.Join(";", Lista)
            Req.strRemDirEmails = "recolhas@empresa.example"

            Req.boRemAlta = True
            Req.strCodVeh = "4"
            Req.strObs = umaCartaPorte.Pedido_Documento_Observacoes

            Dim Rsp As srWebService.GrabaRecogemeResponse = Serv.GrabaRecogeme(Req)

            If Not Rsp Is Nothing Then
                ' An empty code is treated as the service refusing the requested pickup date.
                If String.IsNullOrEmpty(Rsp.strCodOut) Then
                    Throw New System.Exception(String.Format("Já não é possivel criar recolha para o dia {0}", umaCartaPorte.Data_Recolha?.ToString("yyyy-MM-dd")))
                Else
                    ' This is the value Inserir_Carta_Porte checks to decide whether a pickup
                    ' still needs to be booked.
                    umaCartaPorte.N_Recolha = Rsp.strCodOut
                End If
            End If
        End Using
        Return Nothing
    End Function

End Class
