' Stand-in for the courier's login and web services: a small HTTP server that answers the SOAP
' operations that Client.vb calls, from its own state in memory. Start it with
'   mono EnvialiaStub.exe <url prefix> <password>
' with the prefix and password that src/app.config holds.
Imports System.Net
Imports System.Xml.Linq

Module Program

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Tempuri As XNamespace = "http://tempuri.org/"
    Private Courier As Courier

    Sub Main(ByVal args As String())
        Courier = New Courier(args(0), args(1))
        Dim Listener As New HttpListener
        Listener.Prefixes.Add(args(0))
        Listener.Start()
        Console.WriteLine("Envialia stub listening on {0}", args(0))
        Do
            Dim Context = Listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(Context))
        Loop
    End Sub

    Private Sub Serve(ByVal Context As HttpListenerContext)
        Try
            If Context.Request.HttpMethod = "POST" Then
                ServeSoap(Context)
            Else
                Dim Query = Context.Request.QueryString
                Dim Path = Context.Request.Url.AbsolutePath
                Dim Found As Boolean
                If Path = "/evento" Then
                    Found = Courier.Evento(Query("albaran"), Query("estado"), Query("dni"), Query("incidencia"), Query("obs"))
                    If Found Then Send(Context, 200, "text/plain", Text.Encoding.UTF8.GetBytes("OK"))
                ElseIf Path = "/pod" Then
                    Dim Page = Courier.PaginaPOD(Query("albaran"))
                    Found = Page IsNot Nothing
                    If Found Then Send(Context, 200, "text/html", Text.Encoding.UTF8.GetBytes(Page))
                ElseIf Path.StartsWith("/imagen/") Then
                    Found = Courier.Entregue(IO.Path.GetFileNameWithoutExtension(Path))
                    If Found Then Send(Context, 200, "image/jpeg", Courier.Firma())
                End If
                If Not Found Then Send(Context, 404, "text/plain", Text.Encoding.UTF8.GetBytes("Not found"))
            End If
        Catch ex As Exception
            Console.Error.WriteLine(ex)
            Try
                Context.Response.Abort()
            Catch
            End Try
        End Try
    End Sub

    Private Sub ServeSoap(ByVal Context As HttpListenerContext)
        Dim Envelope As XDocument
        Dim Wrapper As XElement
        Dim Session As String = Nothing
        Try
            Envelope = XDocument.Load(Context.Request.InputStream)
            Wrapper = Envelope.Root.Element(Soap + "Body").Elements.First
            ' Found by local name: Mono writes the header's ID as the field idField, in a namespace of
            ' its own.
            Session = Envelope.Descendants.Where(Function(e) (e.Name.LocalName = "ID" OrElse e.Name.LocalName = "idField") AndAlso e.Parent.Name.LocalName = "ROClientIDHeader").Select(Function(e) e.Value).FirstOrDefault
            Dim Args = Wrapper.Elements.GroupBy(Function(e) e.Name.LocalName).ToDictionary(Function(g) g.Key, Function(g) g.First.Value)
            Dim Reply As Object() = Courier.Operacao(Wrapper.Name.LocalName, Session, Args)
            Dim Members As New List(Of XElement)
            For i = 0 To Reply.Length - 1 Step 2
                Members.Add(New XElement(Tempuri + CStr(Reply(i)), Valor(Reply(i + 1))))
            Next
            SendSoap(Context, 200, New XElement(Soap + "Header", New XElement(Tempuri + "ROClientIDHeader", New XElement(Tempuri + "ID", Session))),
                     New XElement(Soap + "Body", New XElement(Tempuri + (Wrapper.Name.LocalName & "Response"), Members)))
        Catch ex As Exception
            SendSoap(Context, 500, Nothing, New XElement(Soap + "Body", New XElement(Soap + "Fault", New XElement("faultcode", "s:Server"), New XElement("faultstring", ex.Message))))
        End Try
    End Sub

    ''' <summary>
    ''' The XML Schema form of a reply value, as the proxy's XmlSerializer reads it.
    ''' </summary>
    Private Function Valor(ByVal Value As Object) As String
        If TypeOf Value Is Boolean Then Return If(CBool(Value), "true", "false")
        If TypeOf Value Is Date Then Return Xml.XmlConvert.ToString(CDate(Value), Xml.XmlDateTimeSerializationMode.Local)
        Return Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub SendSoap(ByVal Context As HttpListenerContext, ByVal Status As Integer, ByVal Header As XElement, ByVal Body As XElement)
        Dim Doc As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "s", Soap.NamespaceName), Header, Body)
        Send(Context, Status, "text/xml; charset=utf-8", New Text.UTF8Encoding(False).GetBytes(Doc.ToString(SaveOptions.DisableFormatting)))
    End Sub

    Private Sub Send(ByVal Context As HttpListenerContext, ByVal Status As Integer, ByVal ContentType As String, ByVal Data As Byte())
        Context.Response.StatusCode = Status
        Context.Response.ContentType = ContentType
        Context.Response.ContentLength64 = Data.Length
        Context.Response.OutputStream.Write(Data, 0, Data.Length)
        Context.Response.OutputStream.Close()
    End Sub

End Module
