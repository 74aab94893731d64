Namespace srWebService
    
    ''' <summary>
    ''' This is the WCF client for the WebServService contract. Each operation appears twice: once
    ''' as an interface member that takes and returns the request/response message objects, and once
    ''' as a public wrapper. The wrapper spreads those objects into ordinary parameters, carries
    ''' ROClientIDHeader in and back out by reference, and returns the main result field. Calls are
    ''' synchronous and block until the service answers or the binding's send timeout expires. After
    ''' a communication failure the inherited channel is faulted and cannot be used for further
    ''' calls, so the client must be aborted and a new instance created. Regenerating the service
    ''' reference rewrites this file, so edits made here are lost.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class WebServServiceClient
        Inherits System.ServiceModel.ClientBase(Of Envialia.srWebService.WebServService)
        Implements Envialia.srWebService.WebServService
        
        ''' <summary>
        ''' This reads the client endpoint for the contract from the application configuration. It
        ''' needs exactly one such endpoint: if there is none, or more than one, construction fails.
        ''' </summary>
        Public Sub New()
            ' No network traffic happens while the client is constructed. The inherited Channel is
            ' created and opened on the first operation call. A wrong address or an unreachable
            ' server therefore shows up as an exception from that first wrapper call, not from
            ' New. Disposing the client, for example at the end of a Using block, calls Close.
            ' Close itself throws when the channel is already faulted, which is why a failed
            ' client has to be aborted rather than disposed.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This uses the client endpoint whose name matches endpointConfigurationName. The name
        ''' must match the configuration exactly, or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The lookup matches both the endpoint's name and this client's contract type. An
            ' endpoint element with the right name that is declared for a different contract is
            ' not chosen, and construction then fails just as it does for a name that is absent.
            ' Several endpoints for this contract can therefore sit side by side in configuration,
            ' and this overload can reach each of them by name.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address from the named endpoint is replaced by remoteAddress, which must be an
        ''' absolute URI. The binding and behaviours still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Supplying the address in code lets one named endpoint, with its binding and
            ' behaviours, point at different servers at run time. The string becomes a plain
            ' address with no identity and no address headers of its own. A scheme the configured
            ' binding does not accept, such as https on a binding without transport security, is
            ' rejected by WCF and not by this class.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This takes the same configuration lookup as the string overload, but accepts an already
        ''' built EndpointAddress, which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Address headers held by the EndpointAddress are added to every outgoing message on
            ' this client's channel. They are separate from ROClientIDHeader, which each wrapper
            ' puts on its own request object for each call. Nothing in this class reads the
            ' address headers or moves ROClientIDHeader into the address, so the two mechanisms
            ' never affect each other.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No configuration is read here. The binding and the address come entirely from the
        ''' caller, which allows the client to be built where no config file is available.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Every setting that configuration would otherwise supply, such as SendTimeout or
            ' MaxReceivedMessageSize, must already be on the Binding instance. SendTimeout bounds
            ' how long each wrapper call blocks. On the standard HTTP bindings
            ' MaxReceivedMessageSize defaults to 65536 bytes, and a larger reply raises an
            ' exception instead of returning. That limit matters for operations whose whole result
            ' is a single string of whatever length the service sends.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This member is Public by VB's default for class procedures, but EditorBrowsable Advanced
        ''' hides it from IntelliSense in the default view. Calling it directly with a prebuilt
        ''' request is allowed. In that case nothing copies the response's header back, so the
        ''' caller must read ROClientIDHeader from the returned object itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvio(ByVal request As Envialia.srWebService.ConsEnvioRequest) As Envialia.srWebService.ConsEnvioResponse Implements Envialia.srWebService.WebServService.ConsEnvio
            ' Channel is created by ClientBase on first use and opened on the first call. Service
            ' faults, transport errors and timeouts surface here as exceptions, and are neither
            ' caught nor converted anywhere in this class.
            Return MyBase.Channel.ConsEnvio(request)
        End Function
        
        ''' <summary>
        ''' This looks a shipment up by strCodAgeCargo, strCodAgeOri and strAlbaran. The strings are
        ''' sent as given, Nothing included, with no trimming or validation.
        ''' </summary>
        Public Function ConsEnvio(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, ByVal strAlbaran As String) As String
            ' A new request object is built on every call and is never stored on the client. One
            ' call's inputs can therefore reach the next call only through the header variable the
            ' caller passes back in. Apart from the inherited channel, the client keeps no
            ' per-call state between these wrappers.
            Dim inValue As Envialia.srWebService.ConsEnvioRequest = New Envialia.srWebService.ConsEnvioRequest()
            ' The header goes into the request just as the caller holds it, Nothing included. No
            ' default header is created here, so whatever the first call in a sequence should send
            ' must be set up by the caller before that call.
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            ' The cast selects the contract member that takes the request object, rather than this
            ' wrapper's own overload, so the call goes through the same path as a direct call with
            ' a prebuilt request.
            Dim retVal As Envialia.srWebService.ConsEnvioResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvio(inValue)
            ' This overwrites the caller's header unconditionally with whatever header the
            ' response carries. Pass the same variable into the next call so that each request
            ' carries the header returned by the previous one. Concurrent calls that share one
            ' header variable each overwrite it on return, and the last call to finish wins. If
            ' the service call throws, this line never runs: the caller's header keeps the value
            ' it had before.
            ROClientIDHeader = retVal.ROClientIDHeader
            ' Only the header and strEnvio are read from the response. strEnvio is returned as
            ' received: Nothing stays Nothing, and no trimming or parsing is done. Any structure
            ' inside the string is for the caller to interpret.
            Return retVal.strEnvio
        End Function
        
        ''' <summary>
        ''' Each request-object member in this class passes its argument to the channel untouched
        ''' and returns the response object the channel produced, with nothing inspected in between.
        ''' The ByRef wrapper below is the only code here that builds a ConsEnviosRefRequest, and it
        ''' reads just ROClientIDHeader and strEnviosRef from the reply. Call this member instead
        ''' when the whole response object is wanted.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnviosRef(ByVal request As Envialia.srWebService.ConsEnviosRefRequest) As Envialia.srWebService.ConsEnviosRefResponse Implements Envialia.srWebService.WebServService.ConsEnviosRef
            Return MyBase.Channel.ConsEnviosRef(request)
        End Function
        
        ''' <summary>
        ''' This looks shipments up by strRef alone. The service returns everything as one string,
        ''' strEnviosRef, which is not parsed here.
        ''' </summary>
        Public Function ConsEnviosRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            ' Only the header and strRef are placed in the request. Two calls with the same strRef
            ' therefore differ only in the header they carry, which is why the caller's header
            ' variable has to be passed in again each time.
            Dim inValue As Envialia.srWebService.ConsEnviosRefRequest = New Envialia.srWebService.ConsEnviosRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsEnviosRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnviosRef(inValue)
            ' The header is refreshed before the result is read. By the time the caller sees
            ' strEnviosRef, the ByRef header already holds the reply's value. Every wrapper in
            ' this class uses this same order: header first, then any other outputs, then the
            ' return value.
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEnviosRef
        End Function
        
        ''' <summary>
        ''' A caller can build a ConsEnvEstadosRequest and pass it here, setting the three key
        ''' strings by member name instead of by position. The same three-field key of
        ''' strCodAgeCargo, strCodAgeOri and strAlbaran also appears in ConsEnvio,
        ''' ConsEnvIncidencias, ConsEnvPODDig, ConsEnvPODDig2, BorraEnvio and ConsEnvEstInc.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvEstados(ByVal request As Envialia.srWebService.ConsEnvEstadosRequest) As Envialia.srWebService.ConsEnvEstadosResponse Implements Envialia.srWebService.WebServService.ConsEnvEstados
            Return MyBase.Channel.ConsEnvEstados(request)
        End Function
        
        ''' <summary>
        ''' This uses the same three-part key as ConsEnvio and returns retVal.strEnvEstados
        ''' unparsed.
        ''' </summary>
        Public Function ConsEnvEstados(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, ByVal strAlbaran As String) As String
            Dim inValue As Envialia.srWebService.ConsEnvEstadosRequest = New Envialia.srWebService.ConsEnvEstadosRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' The three key parts are assigned by name, so their order here has no effect; only
            ' the caller's argument order matters. A call such as ConsEnvEstados(h, strAlbaran,
            ' strCodAgeOri, strCodAgeCargo) compiles, because all three parameters are String, and
            ' it sends the strAlbaran value as strCodAgeCargo.
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            Dim retVal As Envialia.srWebService.ConsEnvEstadosResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvEstados(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEnvEstados
        End Function
        
        ''' <summary>
        ''' ConsEnvEstadosRef pairs with ConsEnvEstados in the same way that ConsEnviosRef pairs
        ''' with ConsEnvio. The key is a single reference string instead of the three-part key, and
        ''' the name of the result member gains a Ref suffix: strEnvEstadosRef instead of
        ''' strEnvEstados.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvEstadosRef(ByVal request As Envialia.srWebService.ConsEnvEstadosRefRequest) As Envialia.srWebService.ConsEnvEstadosRefResponse Implements Envialia.srWebService.WebServService.ConsEnvEstadosRef
            Return MyBase.Channel.ConsEnvEstadosRef(request)
        End Function
        
        ''' <summary>
        ''' This is the by-reference form of ConsEnvEstados and returns retVal.strEnvEstadosRef
        ''' unparsed.
        ''' </summary>
        Public Function ConsEnvEstadosRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            Dim inValue As Envialia.srWebService.ConsEnvEstadosRefRequest = New Envialia.srWebService.ConsEnvEstadosRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsEnvEstadosRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvEstadosRef(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEnvEstadosRef
        End Function
        
        ''' <summary>
        ''' Every ConsRec operation in this class except ConsRecEstIncCambioEstado takes a single
        ''' key string. None of them takes the three-part strCodAgeCargo, strCodAgeOri, strAlbaran
        ''' key that the matching ConsEnv operations use, so arguments cannot be carried over
        ''' one-for-one between the two families.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecogida(ByVal request As Envialia.srWebService.ConsRecogidaRequest) As Envialia.srWebService.ConsRecogidaResponse Implements Envialia.srWebService.WebServService.ConsRecogida
            Return MyBase.Channel.ConsRecogida(request)
        End Function
        
        ''' <summary>
        ''' The pickup is identified by strCod. The result is retVal.strRecogida, returned unparsed.
        ''' </summary>
        Public Function ConsRecogida(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCod As String) As String
            Dim inValue As Envialia.srWebService.ConsRecogidaRequest = New Envialia.srWebService.ConsRecogidaRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' strCod is the whole request apart from the header. This method cannot tell what kind
            ' of key it has been given, and it sends the string unchanged whatever it holds.
            inValue.strCod = strCod
            Dim retVal As Envialia.srWebService.ConsRecogidaResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecogida(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strRecogida
        End Function
        
        ''' <summary>
        ''' This member and its ByRef wrapper work exactly like ConsEnviosRef: one strRef goes in,
        ''' and one unparsed string, strRecogidasRef, comes out of the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecogidasRef(ByVal request As Envialia.srWebService.ConsRecogidasRefRequest) As Envialia.srWebService.ConsRecogidasRefResponse Implements Envialia.srWebService.WebServService.ConsRecogidasRef
            Return MyBase.Channel.ConsRecogidasRef(request)
        End Function
        
        ''' <summary>
        ''' This looks pickups up by strRef and returns retVal.strRecogidasRef unparsed.
        ''' </summary>
        Public Function ConsRecogidasRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            Dim inValue As Envialia.srWebService.ConsRecogidasRefRequest = New Envialia.srWebService.ConsRecogidasRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsRecogidasRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecogidasRef(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strRecogidasRef
        End Function
        
        ''' <summary>
        ''' The request-object form lets a caller keep the whole ConsRecEstadosResponse, where the
        ''' ByRef wrapper below returns only strRecEstados and updates the header.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecEstados(ByVal request As Envialia.srWebService.ConsRecEstadosRequest) As Envialia.srWebService.ConsRecEstadosResponse Implements Envialia.srWebService.WebServService.ConsRecEstados
            Return MyBase.Channel.ConsRecEstados(request)
        End Function
        
        ''' <summary>
        ''' The pickup is identified by strCodRec. The result is retVal.strRecEstados, returned
        ''' unparsed.
        ''' </summary>
        Public Function ConsRecEstados(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodRec As String) As String
            Dim inValue As Envialia.srWebService.ConsRecEstadosRequest = New Envialia.srWebService.ConsRecEstadosRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' The key member is named strCodRec, not strCod as in ConsRecogida. A named argument
            ' must use this spelling, and strCod:= does not bind here.
            inValue.strCodRec = strCodRec
            Dim retVal As Envialia.srWebService.ConsRecEstadosResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecEstados(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strRecEstados
        End Function
        
        ''' <summary>
        ''' As with the other reference lookups, the only request member besides the header is
        ''' strRef, and the response is reduced by the wrapper below to strRecEstadosRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecEstadosRef(ByVal request As Envialia.srWebService.ConsRecEstadosRefRequest) As Envialia.srWebService.ConsRecEstadosRefResponse Implements Envialia.srWebService.WebServService.ConsRecEstadosRef
            Return MyBase.Channel.ConsRecEstadosRef(request)
        End Function
        
        ''' <summary>
        ''' This looks pickups up by strRef and returns retVal.strRecEstadosRef unparsed.
        ''' </summary>
        Public Function ConsRecEstadosRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            Dim inValue As Envialia.srWebService.ConsRecEstadosRefRequest = New Envialia.srWebService.ConsRecEstadosRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsRecEstadosRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecEstadosRef(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strRecEstadosRef
        End Function
        
        ''' <summary>
        ''' GrabaEnvio and GrabaEnvio2 to GrabaEnvio7 are separate contract operations, each with
        ''' its own request and response types. A call to one never goes through another, so picking
        ''' a number picks which service operation runs and which request members exist at all.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaEnvio(ByVal request As Envialia.srWebService.GrabaEnvioRequest) As Envialia.srWebService.GrabaEnvioResponse Implements Envialia.srWebService.WebServService.GrabaEnvio
            Return MyBase.Channel.GrabaEnvio(request)
        End Function
        
        ''' <summary>
        ''' This is the only GrabaEnvio variant that takes the volumetric inputs (dPesoVolpes and
        ''' its dimensions), the *Anterior amounts, boValidado, boCliente, boTecleDes,
        ''' strAsociadoRet, strTipoAsoc and strTipoEnvOld. It returns neither strCodTipoServOut,
        ''' strCodPaisOut nor boRetornoOut. The result is retVal.strAlbaranOut, which need not equal
        ''' the strAlbaran passed in.
        ''' </summary>
        Public Function GrabaEnvio(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String, ByVal dtFecha As Date, ByVal strCodAgeDes As String, _
                    ByVal strCodTipoServ As String, ByVal strCodCli As String, ByVal strCodCliDep As String, _
                    ByVal strNomOri As String, ByVal strTipoViaOri As String, ByVal strDirOri As String, _
                    ByVal strNumOri As String, ByVal strPisoOri As String, ByVal strPobOri As String, _
                    ByVal strCPOri As String, ByVal strCodProOri As String, ByVal strTlfOri As String, _
                    ByVal strNomDes As String, ByVal strTipoViaDes As String, ByVal strDirDes As String, _
                    ByVal strNumDes As String, ByVal strPisoDes As String, ByVal strPobDes As String, _
                    ByVal strCPDes As String, ByVal strCodProDes As String, ByVal strTlfDes As String, _
                    ByVal intDoc As Integer, ByVal intPaq As Integer, ByVal dPesoOri As Double, _
                    ByVal dAltoOri As Double, ByVal dAnchoOri As Double, ByVal dLargoOri As Double, _
                    ByVal dPesoVolpes As Double, ByVal dAltoVolpes As Double, ByVal dAnchoVolpes As Double, _
                    ByVal dLargoVolpes As Double, ByVal dReembolso As Double, ByVal dReembolsoAnterior As Double, _
                    ByVal dValor As Double, ByVal dAnticipo As Double, ByVal dAnticipoAnterior As Double, _
                    ByVal dCobCli As Double, ByVal dCobCliAnterior As Double, ByVal dPorteDebAnterior As Double, _
                    ByVal strObs As String, ByVal dtFecEntr As Date, ByVal boSabado As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, _
                    ByVal boAnulado As Boolean, ByVal boAcuse As Boolean, ByVal boTecleDes As Boolean, _
                    ByVal strCodRep As String, ByVal strRef As String, ByVal strAsociadoRet As String, _
                    ByVal strTipoAsoc As String, ByVal strCodSalRuta As String, ByVal dBaseImp As Double, _
                    ByVal dImpuesto As Double, ByVal boValidado As Boolean, ByVal boCliente As Boolean, _
                    ByVal boPorteDebCli As Boolean, ByVal boInsert As Boolean, ByVal strTipoEnvOld As String, _
                    ByVal strPersContacto As String, ByVal boDesSMS As Boolean, ByVal strDesMoviles As String, _
                    ByRef dPesoVolpesOut As Double, ByRef dAltoVolpesOut As Double, ByRef dAnchoVolpesOut As Double, _
                    ByRef dLargoVolpesOut As Double, ByRef dtFecEntrOut As Date, ByRef strTipoEnvOut As String, _
                    ByRef dtFecHoraAltaOut As Date, ByRef dKmsManOut As Double, ByRef boTecleDesOut As Boolean, _
                    ByRef strCodAgeDesOut As String, ByRef strCodProDesOut As String, ByRef dPorteDebOut As Double, _
                    ByRef strGuidOut As String) As String
            ' The request is filled one named member at a time, so the order of these assignments
            ' has no effect on what is sent; GrabaEnvioRequest itself sets the wire layout. What
            ' does matter is the order of the caller's arguments. It is purely positional across
            ' many parameters of the same type: swapping strPobOri and strCPOri, for example,
            ' compiles and sends each value in the other's member.
            Dim inValue As Envialia.srWebService.GrabaEnvioRequest = New Envialia.srWebService.GrabaEnvioRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            ' strAlbaran and boInsert, assigned further down, travel as independent members.
            ' Nothing here checks that one is set when the other is, or that they agree, so every
            ' combination the caller passes reaches the service.
            inValue.strAlbaran = strAlbaran
            inValue.dtFecha = dtFecha
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strCodProOri = strCodProOri
            inValue.strTlfOri = strTlfOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strCodProDes = strCodProDes
            inValue.strTlfDes = strTlfDes
            inValue.intDoc = intDoc
            inValue.intPaq = intPaq
            ' Weights and sizes are Double and go out unrounded. A value such as 0.1 is held as
            ' the nearest binary fraction, so a caller who needs exact decimal figures must round
            ' before calling. Nothing here rejects zero, negative or NaN values.
            inValue.dPesoOri = dPesoOri
            inValue.dAltoOri = dAltoOri
            inValue.dAnchoOri = dAnchoOri
            inValue.dLargoOri = dLargoOri
            ' The four volumetric inputs are sent as given. The figures the service settles on
            ' come back separately in dPesoVolpesOut and its three dimension outputs, so a caller
            ' that wants to keep what the service ended up with should read those outputs instead
            ' of reusing these inputs.
            inValue.dPesoVolpes = dPesoVolpes
            inValue.dAltoVolpes = dAltoVolpes
            inValue.dAnchoVolpes = dAnchoVolpes
            inValue.dLargoVolpes = dLargoVolpes
            ' Each current amount is sent next to its Anterior counterpart, and the wrapper works
            ' out no difference between them. For example, dReembolso 50 with dReembolsoAnterior
            ' 30 goes out as 50 and 30, not as a change of 20.
            inValue.dReembolso = dReembolso
            inValue.dReembolsoAnterior = dReembolsoAnterior
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.dAnticipoAnterior = dAnticipoAnterior
            inValue.dCobCli = dCobCli
            inValue.dCobCliAnterior = dCobCliAnterior
            ' dPorteDebAnterior has no matching current input in this method. The current figure
            ' appears only in the reply, as dPorteDebOut.
            inValue.dPorteDebAnterior = dPorteDebAnterior
            inValue.strObs = strObs
            ' dtFecEntr goes out as given. dtFecEntrOut is a different variable that is read from
            ' the response after the call, so the two can hold different values, and the caller's
            ' dtFecEntr is never changed.
            inValue.dtFecEntr = dtFecEntr
            inValue.boSabado = boSabado
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.boAnulado = boAnulado
            inValue.boAcuse = boAcuse
            ' boTecleDes is input only. The service's value comes back separately as
            ' boTecleDesOut, and this method never writes the input back.
            inValue.boTecleDes = boTecleDes
            inValue.strCodRep = strCodRep
            inValue.strRef = strRef
            inValue.strAsociadoRet = strAsociadoRet
            inValue.strTipoAsoc = strTipoAsoc
            inValue.strCodSalRuta = strCodSalRuta
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            inValue.boValidado = boValidado
            inValue.boCliente = boCliente
            inValue.boPorteDebCli = boPorteDebCli
            ' boInsert is sent exactly as passed, and the wrapper takes no path of its own based
            ' on it. Whatever it selects is decided by the service, and the same outputs are read
            ' back whether it is True or False.
            inValue.boInsert = boInsert
            ' strTipoEnvOld is an input and strTipoEnvOut an output. Neither one is derived from
            ' the other here.
            inValue.strTipoEnvOld = strTipoEnvOld
            inValue.strPersContacto = strPersContacto
            inValue.boDesSMS = boDesSMS
            inValue.strDesMoviles = strDesMoviles
            ' Every ByRef output below is assigned only after the call returns. If the call
            ' throws, none of them change, and any values left in those variables from an earlier
            ' call remain. Do not read the outputs after an exception.
            Dim retVal As Envialia.srWebService.GrabaEnvioResponse = CType(Me,Envialia.srWebService.WebServService).GrabaEnvio(inValue)
            ' From here on each output is copied from its own member of the response. No output
            ' depends on another, so the order of these assignments carries no meaning beyond the
            ' header coming first.
            ROClientIDHeader = retVal.ROClientIDHeader
            dPesoVolpesOut = retVal.dPesoVolpesOut
            dAltoVolpesOut = retVal.dAltoVolpesOut
            dAnchoVolpesOut = retVal.dAnchoVolpesOut
            dLargoVolpesOut = retVal.dLargoVolpesOut
            dtFecEntrOut = retVal.dtFecEntrOut
            strTipoEnvOut = retVal.strTipoEnvOut
            ' dtFecHoraAltaOut has no input counterpart in any GrabaEnvio variant, so the reply is
            ' its only source.
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            dKmsManOut = retVal.dKmsManOut
            boTecleDesOut = retVal.boTecleDesOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProDesOut = retVal.strCodProDesOut
            dPorteDebOut = retVal.dPorteDebOut
            strGuidOut = retVal.strGuidOut
            ' The number the service settles on reaches the caller only through the return value.
            ' It is not also written into a ByRef parameter, so ignoring the return value discards
            ' it.
            Return retVal.strAlbaranOut
        End Function
        
        ''' <summary>
        ''' GrabaEnvio2's request type has no strAlbaran and no boInsert member, so neither can be
        ''' supplied even through this request-object form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaEnvio2(ByVal request As Envialia.srWebService.GrabaEnvio2Request) As Envialia.srWebService.GrabaEnvio2Response Implements Envialia.srWebService.WebServService.GrabaEnvio2
            Return MyBase.Channel.GrabaEnvio2(request)
        End Function
        
        ''' <summary>
        ''' There is no strAlbaran or boInsert input here, so the return value is the only place the
        ''' shipment number appears. Compared with GrabaEnvio, it adds strCodPais and adds three
        ''' outputs: strCodTipoServOut, strCodPaisOut and boRetornoOut. It drops the volumetric
        ''' inputs, the *Anterior amounts and dtFecEntr.
        ''' </summary>
        Public Function GrabaEnvio2(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal dtFecha As Date, ByVal strCodAgeDes As String, ByVal strCodTipoServ As String, _
                    ByVal strCodCli As String, ByVal strCodCliDep As String, ByVal strNomOri As String, _
                    ByVal strTipoViaOri As String, ByVal strDirOri As String, ByVal strNumOri As String, _
                    ByVal strPisoOri As String, ByVal strPobOri As String, ByVal strCPOri As String, _
                    ByVal strCodProOri As String, ByVal strTlfOri As String, ByVal strNomDes As String, _
                    ByVal strTipoViaDes As String, ByVal strDirDes As String, ByVal strNumDes As String, _
                    ByVal strPisoDes As String, ByVal strPobDes As String, ByVal strCPDes As String, _
                    ByVal strCodProDes As String, ByVal strTlfDes As String, ByVal intDoc As Integer, _
                    ByVal intPaq As Integer, ByVal dPesoOri As Double, ByVal dAltoOri As Double, _
                    ByVal dAnchoOri As Double, ByVal dLargoOri As Double, ByVal dReembolso As Double, _
                    ByVal dValor As Double, ByVal dAnticipo As Double, ByVal dCobCli As Double, _
                    ByVal strObs As String, ByVal boSabado As Boolean, ByVal boRetorno As Boolean, _
                    ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, ByVal boAnulado As Boolean, _
                    ByVal boAcuse As Boolean, ByVal strCodRep As String, ByVal strRef As String, _
                    ByVal strCodSalRuta As String, ByVal dBaseImp As Double, ByVal dImpuesto As Double, _
                    ByVal boPorteDebCli As Boolean, ByVal strPersContacto As String, ByVal boDesSMS As Boolean, _
                    ByVal strDesMoviles As String, ByVal strCodPais As String, ByRef strCodTipoServOut As String, _
                    ByRef dPesoVolpesOut As Double, ByRef dAltoVolpesOut As Double, ByRef dAnchoVolpesOut As Double, _
                    ByRef dLargoVolpesOut As Double, ByRef dtFecEntrOut As Date, ByRef strTipoEnvOut As String, _
                    ByRef dtFecHoraAltaOut As Date, ByRef dKmsManOut As Double, ByRef boTecleDesOut As Boolean, _
                    ByRef strCodAgeDesOut As String, ByRef strCodProDesOut As String, ByRef dPorteDebOut As Double, _
                    ByRef strCodPaisOut As String, ByRef boRetornoOut As Boolean, ByRef strGuidOut As String) As String
            Dim inValue As Envialia.srWebService.GrabaEnvio2Request = New Envialia.srWebService.GrabaEnvio2Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.dtFecha = dtFecha
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strCodProOri = strCodProOri
            inValue.strTlfOri = strTlfOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strCodProDes = strCodProDes
            inValue.strTlfDes = strTlfDes
            inValue.intDoc = intDoc
            inValue.intPaq = intPaq
            inValue.dPesoOri = dPesoOri
            inValue.dAltoOri = dAltoOri
            inValue.dAnchoOri = dAnchoOri
            inValue.dLargoOri = dLargoOri
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.dCobCli = dCobCli
            inValue.strObs = strObs
            inValue.boSabado = boSabado
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.boAnulado = boAnulado
            inValue.boAcuse = boAcuse
            inValue.strCodRep = strCodRep
            inValue.strRef = strRef
            inValue.strCodSalRuta = strCodSalRuta
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            inValue.boPorteDebCli = boPorteDebCli
            inValue.strPersContacto = strPersContacto
            inValue.boDesSMS = boDesSMS
            inValue.strDesMoviles = strDesMoviles
            ' strCodPais is passed through unchanged. The wrapper neither fills in a default
            ' country nor compares it with strCodPaisOut, which is read from the reply further
            ' down.
            inValue.strCodPais = strCodPais
            Dim retVal As Envialia.srWebService.GrabaEnvio2Response = CType(Me,Envialia.srWebService.WebServService).GrabaEnvio2(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            ' strCodTipoServOut is read from the response independently of the strCodTipoServ that
            ' was sent. The two are separate variables, so the caller's input stays unchanged, and
            ' any difference between them shows only when the caller compares them after the call.
            strCodTipoServOut = retVal.strCodTipoServOut
            dPesoVolpesOut = retVal.dPesoVolpesOut
            dAltoVolpesOut = retVal.dAltoVolpesOut
            dAnchoVolpesOut = retVal.dAnchoVolpesOut
            dLargoVolpesOut = retVal.dLargoVolpesOut
            dtFecEntrOut = retVal.dtFecEntrOut
            strTipoEnvOut = retVal.strTipoEnvOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            dKmsManOut = retVal.dKmsManOut
            boTecleDesOut = retVal.boTecleDesOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProDesOut = retVal.strCodProDesOut
            dPorteDebOut = retVal.dPorteDebOut
            strCodPaisOut = retVal.strCodPaisOut
            ' boRetornoOut is the reply's flag. The boRetorno argument is ByVal and is never
            ' updated, so code that needs the value the service kept must read this output.
            boRetornoOut = retVal.boRetornoOut
            strGuidOut = retVal.strGuidOut
            Return retVal.strAlbaranOut
        End Function
        
        ''' <summary>
        ''' GrabaEnvio3 has its own request and response types. A GrabaEnvio2Request cannot be
        ''' passed here, even though every one of its members also exists on GrabaEnvio3Request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaEnvio3(ByVal request As Envialia.srWebService.GrabaEnvio3Request) As Envialia.srWebService.GrabaEnvio3Response Implements Envialia.srWebService.WebServService.GrabaEnvio3
            Return MyBase.Channel.GrabaEnvio3(request)
        End Function
        
        ''' <summary>
        ''' This is GrabaEnvio2 plus strAlbaran, inserted third, and boInsert, inserted after
        ''' strCodPais. The extra third argument moves dtFecha and every later input one place to
        ''' the right relative to GrabaEnvio2.
        ''' </summary>
        Public Function GrabaEnvio3(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String, ByVal dtFecha As Date, ByVal strCodAgeDes As String, _
                    ByVal strCodTipoServ As String, ByVal strCodCli As String, ByVal strCodCliDep As String, _
                    ByVal strNomOri As String, ByVal strTipoViaOri As String, ByVal strDirOri As String, _
                    ByVal strNumOri As String, ByVal strPisoOri As String, ByVal strPobOri As String, _
                    ByVal strCPOri As String, ByVal strCodProOri As String, ByVal strTlfOri As String, _
                    ByVal strNomDes As String, ByVal strTipoViaDes As String, ByVal strDirDes As String, _
                    ByVal strNumDes As String, ByVal strPisoDes As String, ByVal strPobDes As String, _
                    ByVal strCPDes As String, ByVal strCodProDes As String, ByVal strTlfDes As String, _
                    ByVal intDoc As Integer, ByVal intPaq As Integer, ByVal dPesoOri As Double, _
                    ByVal dAltoOri As Double, ByVal dAnchoOri As Double, ByVal dLargoOri As Double, _
                    ByVal dReembolso As Double, ByVal dValor As Double, ByVal dAnticipo As Double, _
                    ByVal dCobCli As Double, ByVal strObs As String, ByVal boSabado As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, _
                    ByVal boAnulado As Boolean, ByVal boAcuse As Boolean, ByVal strCodRep As String, _
                    ByVal strRef As String, ByVal strCodSalRuta As String, ByVal dBaseImp As Double, _
                    ByVal dImpuesto As Double, ByVal boPorteDebCli As Boolean, ByVal strPersContacto As String, _
                    ByVal boDesSMS As Boolean, ByVal strDesMoviles As String, ByVal strCodPais As String, _
                    ByVal boInsert As Boolean, ByRef strCodTipoServOut As String, ByRef dPesoVolpesOut As Double, _
                    ByRef dAltoVolpesOut As Double, ByRef dAnchoVolpesOut As Double, ByRef dLargoVolpesOut As Double, _
                    ByRef dtFecEntrOut As Date, ByRef strTipoEnvOut As String, ByRef dtFecHoraAltaOut As Date, _
                    ByRef dKmsManOut As Double, ByRef boTecleDesOut As Boolean, ByRef strCodAgeDesOut As String, _
                    ByRef strCodProDesOut As String, ByRef dPorteDebOut As Double, ByRef strCodPaisOut As String, _
                    ByRef boRetornoOut As Boolean, ByRef strGuidOut As String) As String
            ' Apart from strAlbaran and boInsert, the assignments below match GrabaEnvio2 member
            ' for member, and the outputs read afterwards are the same set. Moving from
            ' GrabaEnvio2 to this method therefore changes only those two inputs and which service
            ' operation runs.
            Dim inValue As Envialia.srWebService.GrabaEnvio3Request = New Envialia.srWebService.GrabaEnvio3Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            inValue.dtFecha = dtFecha
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strCodProOri = strCodProOri
            inValue.strTlfOri = strTlfOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strCodProDes = strCodProDes
            inValue.strTlfDes = strTlfDes
            inValue.intDoc = intDoc
            inValue.intPaq = intPaq
            inValue.dPesoOri = dPesoOri
            inValue.dAltoOri = dAltoOri
            inValue.dAnchoOri = dAnchoOri
            inValue.dLargoOri = dLargoOri
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.dCobCli = dCobCli
            inValue.strObs = strObs
            inValue.boSabado = boSabado
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.boAnulado = boAnulado
            inValue.boAcuse = boAcuse
            inValue.strCodRep = strCodRep
            inValue.strRef = strRef
            inValue.strCodSalRuta = strCodSalRuta
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            inValue.boPorteDebCli = boPorteDebCli
            inValue.strPersContacto = strPersContacto
            inValue.boDesSMS = boDesSMS
            inValue.strDesMoviles = strDesMoviles
            inValue.strCodPais = strCodPais
            ' boInsert is the last input here, just as in GrabaEnvio. In GrabaEnvio4 and later it
            ' still comes after the added String inputs, so in a positional call it stays the
            ' final argument before the ByRef outputs.
            inValue.boInsert = boInsert
            Dim retVal As Envialia.srWebService.GrabaEnvio3Response = CType(Me,Envialia.srWebService.WebServService).GrabaEnvio3(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strCodTipoServOut = retVal.strCodTipoServOut
            dPesoVolpesOut = retVal.dPesoVolpesOut
            dAltoVolpesOut = retVal.dAltoVolpesOut
            dAnchoVolpesOut = retVal.dAnchoVolpesOut
            dLargoVolpesOut = retVal.dLargoVolpesOut
            dtFecEntrOut = retVal.dtFecEntrOut
            strTipoEnvOut = retVal.strTipoEnvOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            dKmsManOut = retVal.dKmsManOut
            boTecleDesOut = retVal.boTecleDesOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProDesOut = retVal.strCodProDesOut
            dPorteDebOut = retVal.dPorteDebOut
            strCodPaisOut = retVal.strCodPaisOut
            boRetornoOut = retVal.boRetornoOut
            strGuidOut = retVal.strGuidOut
            Return retVal.strAlbaranOut
        End Function
        
        ''' <summary>
        ''' GrabaEnvio4Request has no boDesSMS member, so a Boolean that was sent with GrabaEnvio3
        ''' has no field in this operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaEnvio4(ByVal request As Envialia.srWebService.GrabaEnvio4Request) As Envialia.srWebService.GrabaEnvio4Response Implements Envialia.srWebService.WebServService.GrabaEnvio4
            Return MyBase.Channel.GrabaEnvio4(request)
        End Function
        
        ''' <summary>
        ''' Compared with GrabaEnvio3, boDesSMS is gone, strDesDirEmails is added, and strCodPais
        ''' now comes before strDesMoviles instead of after it. Both are String, so a positional
        ''' call carried over from GrabaEnvio3 can pass the country where the mobile list belongs
        ''' without any compile error.
        ''' </summary>
        Public Function GrabaEnvio4(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String, ByVal dtFecha As Date, ByVal strCodAgeDes As String, _
                    ByVal strCodTipoServ As String, ByVal strCodCli As String, ByVal strCodCliDep As String, _
                    ByVal strNomOri As String, ByVal strTipoViaOri As String, ByVal strDirOri As String, _
                    ByVal strNumOri As String, ByVal strPisoOri As String, ByVal strPobOri As String, _
                    ByVal strCPOri As String, ByVal strCodProOri As String, ByVal strTlfOri As String, _
                    ByVal strNomDes As String, ByVal strTipoViaDes As String, ByVal strDirDes As String, _
                    ByVal strNumDes As String, ByVal strPisoDes As String, ByVal strPobDes As String, _
                    ByVal strCPDes As String, ByVal strCodProDes As String, ByVal strTlfDes As String, _
                    ByVal intDoc As Integer, ByVal intPaq As Integer, ByVal dPesoOri As Double, _
                    ByVal dAltoOri As Double, ByVal dAnchoOri As Double, ByVal dLargoOri As Double, _
                    ByVal dReembolso As Double, ByVal dValor As Double, ByVal dAnticipo As Double, _
                    ByVal dCobCli As Double, ByVal strObs As String, ByVal boSabado As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, _
                    ByVal boAnulado As Boolean, ByVal boAcuse As Boolean, ByVal strCodRep As String, _
                    ByVal strRef As String, ByVal strCodSalRuta As String, ByVal dBaseImp As Double, _
                    ByVal dImpuesto As Double, ByVal boPorteDebCli As Boolean, ByVal strPersContacto As String, _
                    ByVal strCodPais As String, ByVal strDesMoviles As String, ByVal strDesDirEmails As String, _
                    ByVal boInsert As Boolean, ByRef strCodTipoServOut As String, ByRef dPesoVolpesOut As Double, _
                    ByRef dAltoVolpesOut As Double, ByRef dAnchoVolpesOut As Double, ByRef dLargoVolpesOut As Double, _
                    ByRef dtFecEntrOut As Date, ByRef strTipoEnvOut As String, ByRef dtFecHoraAltaOut As Date, _
                    ByRef dKmsManOut As Double, ByRef boTecleDesOut As Boolean, ByRef strCodAgeDesOut As String, _
                    ByRef strCodProDesOut As String, ByRef dPorteDebOut As Double, ByRef strCodPaisOut As String, _
                    ByRef boRetornoOut As Boolean, ByRef strGuidOut As String) As String
            Dim inValue As Envialia.srWebService.GrabaEnvio4Request = New Envialia.srWebService.GrabaEnvio4Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            inValue.dtFecha = dtFecha
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strCodProOri = strCodProOri
            inValue.strTlfOri = strTlfOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strCodProDes = strCodProDes
            inValue.strTlfDes = strTlfDes
            inValue.intDoc = intDoc
            inValue.intPaq = intPaq
            inValue.dPesoOri = dPesoOri
            inValue.dAltoOri = dAltoOri
            inValue.dAnchoOri = dAnchoOri
            inValue.dLargoOri = dLargoOri
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.dCobCli = dCobCli
            inValue.strObs = strObs
            inValue.boSabado = boSabado
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.boAnulado = boAnulado
            inValue.boAcuse = boAcuse
            inValue.strCodRep = strCodRep
            inValue.strRef = strRef
            inValue.strCodSalRuta = strCodSalRuta
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            inValue.boPorteDebCli = boPorteDebCli
            inValue.strPersContacto = strPersContacto
            ' This assignment and the next two take strCodPais, strDesMoviles and strDesDirEmails
            ' by name. Once the arguments are in their proper places, each request member receives
            ' the right value; the only risk lies in the caller's argument order.
            inValue.strCodPais = strCodPais
            inValue.strDesMoviles = strDesMoviles
            ' strDesDirEmails is a single String. If more than one value is meant to travel here,
            ' the caller packs them into this one string; nothing is split, joined or checked, the
            ' same as for strDesMoviles.
            inValue.strDesDirEmails = strDesDirEmails
            inValue.boInsert = boInsert
            Dim retVal As Envialia.srWebService.GrabaEnvio4Response = CType(Me,Envialia.srWebService.WebServService).GrabaEnvio4(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strCodTipoServOut = retVal.strCodTipoServOut
            dPesoVolpesOut = retVal.dPesoVolpesOut
            dAltoVolpesOut = retVal.dAltoVolpesOut
            dAnchoVolpesOut = retVal.dAnchoVolpesOut
            dLargoVolpesOut = retVal.dLargoVolpesOut
            dtFecEntrOut = retVal.dtFecEntrOut
            strTipoEnvOut = retVal.strTipoEnvOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            dKmsManOut = retVal.dKmsManOut
            boTecleDesOut = retVal.boTecleDesOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProDesOut = retVal.strCodProDesOut
            dPorteDebOut = retVal.dPorteDebOut
            strCodPaisOut = retVal.strCodPaisOut
            boRetornoOut = retVal.boRetornoOut
            strGuidOut = retVal.strGuidOut
            Return retVal.strAlbaranOut
        End Function
        
        ''' <summary>
        ''' GrabaEnvio5Request carries the same members as GrabaEnvio4Request plus strFranjaHoraria,
        ''' dtHoraEnvIni and dtHoraEnvFin. A request built for GrabaEnvio4 cannot be reused directly
        ''' because it is a different type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaEnvio5(ByVal request As Envialia.srWebService.GrabaEnvio5Request) As Envialia.srWebService.GrabaEnvio5Response Implements Envialia.srWebService.WebServService.GrabaEnvio5
            Return MyBase.Channel.GrabaEnvio5(request)
        End Function
        
        ''' <summary>
        ''' This is GrabaEnvio4 plus strFranjaHoraria, dtHoraEnvIni and dtHoraEnvFin, inserted
        ''' before boInsert. Date is a value type, so leaving either time unset sends Date.MinValue
        ''' rather than an absent value.
        ''' </summary>
        Public Function GrabaEnvio5(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String, ByVal dtFecha As Date, ByVal strCodAgeDes As String, _
                    ByVal strCodTipoServ As String, ByVal strCodCli As String, ByVal strCodCliDep As String, _
                    ByVal strNomOri As String, ByVal strTipoViaOri As String, ByVal strDirOri As String, _
                    ByVal strNumOri As String, ByVal strPisoOri As String, ByVal strPobOri As String, _
                    ByVal strCPOri As String, ByVal strCodProOri As String, ByVal strTlfOri As String, _
                    ByVal strNomDes As String, ByVal strTipoViaDes As String, ByVal strDirDes As String, _
                    ByVal strNumDes As String, ByVal strPisoDes As String, ByVal strPobDes As String, _
                    ByVal strCPDes As String, ByVal strCodProDes As String, ByVal strTlfDes As String, _
                    ByVal intDoc As Integer, ByVal intPaq As Integer, ByVal dPesoOri As Double, _
                    ByVal dAltoOri As Double, ByVal dAnchoOri As Double, ByVal dLargoOri As Double, _
                    ByVal dReembolso As Double, ByVal dValor As Double, ByVal dAnticipo As Double, _
                    ByVal dCobCli As Double, ByVal strObs As String, ByVal boSabado As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, _
                    ByVal boAnulado As Boolean, ByVal boAcuse As Boolean, ByVal strCodRep As String, _
                    ByVal strRef As String, ByVal strCodSalRuta As String, ByVal dBaseImp As Double, _
                    ByVal dImpuesto As Double, ByVal boPorteDebCli As Boolean, ByVal strPersContacto As String, _
                    ByVal strCodPais As String, ByVal strDesMoviles As String, ByVal strDesDirEmails As String, _
                    ByVal strFranjaHoraria As String, ByVal dtHoraEnvIni As Date, ByVal dtHoraEnvFin As Date, _
                    ByVal boInsert As Boolean, ByRef strCodTipoServOut As String, ByRef dPesoVolpesOut As Double, _
                    ByRef dAltoVolpesOut As Double, ByRef dAnchoVolpesOut As Double, ByRef dLargoVolpesOut As Double, _
                    ByRef dtFecEntrOut As Date, ByRef strTipoEnvOut As String, ByRef dtFecHoraAltaOut As Date, _
                    ByRef dKmsManOut As Double, ByRef boTecleDesOut As Boolean, ByRef strCodAgeDesOut As String, _
                    ByRef strCodProDesOut As String, ByRef dPorteDebOut As Double, ByRef strCodPaisOut As String, _
                    ByRef boRetornoOut As Boolean, ByRef strGuidOut As String) As String
            Dim inValue As Envialia.srWebService.GrabaEnvio5Request = New Envialia.srWebService.GrabaEnvio5Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            inValue.dtFecha = dtFecha
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strCodProOri = strCodProOri
            inValue.strTlfOri = strTlfOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strCodProDes = strCodProDes
            inValue.strTlfDes = strTlfDes
            inValue.intDoc = intDoc
            inValue.intPaq = intPaq
            inValue.dPesoOri = dPesoOri
            inValue.dAltoOri = dAltoOri
            inValue.dAnchoOri = dAnchoOri
            inValue.dLargoOri = dLargoOri
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.dCobCli = dCobCli
            inValue.strObs = strObs
            inValue.boSabado = boSabado
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.boAnulado = boAnulado
            inValue.boAcuse = boAcuse
            inValue.strCodRep = strCodRep
            inValue.strRef = strRef
            inValue.strCodSalRuta = strCodSalRuta
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            inValue.boPorteDebCli = boPorteDebCli
            inValue.strPersContacto = strPersContacto
            inValue.strCodPais = strCodPais
            inValue.strDesMoviles = strDesMoviles
            inValue.strDesDirEmails = strDesDirEmails
            ' strFranjaHoraria and the two Date limits are sent side by side. Nothing checks that
            ' they agree or that dtHoraEnvIni comes before dtHoraEnvFin: a start of 14:00 and an
            ' end of 09:00 on the same day both reach the service as given. Each Date also carries
            ' a date part, which is sent with it.
            inValue.strFranjaHoraria = strFranjaHoraria
            ' Each Date goes into the request with the Kind (Local, Utc or Unspecified) the caller
            ' gave it. No conversion happens here, so two values with the same clock time but
            ' different Kind may be written differently by the serializer.
            inValue.dtHoraEnvIni = dtHoraEnvIni
            inValue.dtHoraEnvFin = dtHoraEnvFin
            inValue.boInsert = boInsert
            Dim retVal As Envialia.srWebService.GrabaEnvio5Response = CType(Me,Envialia.srWebService.WebServService).GrabaEnvio5(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strCodTipoServOut = retVal.strCodTipoServOut
            dPesoVolpesOut = retVal.dPesoVolpesOut
            dAltoVolpesOut = retVal.dAltoVolpesOut
            dAnchoVolpesOut = retVal.dAnchoVolpesOut
            dLargoVolpesOut = retVal.dLargoVolpesOut
            dtFecEntrOut = retVal.dtFecEntrOut
            strTipoEnvOut = retVal.strTipoEnvOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            dKmsManOut = retVal.dKmsManOut
            boTecleDesOut = retVal.boTecleDesOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProDesOut = retVal.strCodProDesOut
            dPorteDebOut = retVal.dPorteDebOut
            strCodPaisOut = retVal.strCodPaisOut
            boRetornoOut = retVal.boRetornoOut
            strGuidOut = retVal.strGuidOut
            Return retVal.strAlbaranOut
        End Function
        
        ''' <summary>
        ''' GrabaEnvio6Request has the same inputs as GrabaEnvio5Request, so moving between the two
        ''' request-object members changes only the response type and the extra origin outputs it
        ''' carries.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaEnvio6(ByVal request As Envialia.srWebService.GrabaEnvio6Request) As Envialia.srWebService.GrabaEnvio6Response Implements Envialia.srWebService.WebServService.GrabaEnvio6
            Return MyBase.Channel.GrabaEnvio6(request)
        End Function
        
        ''' <summary>
        ''' The inputs are the same as GrabaEnvio5. The outputs add strCodAgeOriOut and
        ''' strCodProOriOut, interleaved as AgeOri, AgeDes, ProOri, ProDes rather than grouped. All
        ''' four are String, so a positional ByRef list in the wrong order compiles and receives the
        ''' wrong codes.
        ''' </summary>
        Public Function GrabaEnvio6(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String, ByVal dtFecha As Date, ByVal strCodAgeDes As String, _
                    ByVal strCodTipoServ As String, ByVal strCodCli As String, ByVal strCodCliDep As String, _
                    ByVal strNomOri As String, ByVal strTipoviaOri As String, ByVal strDirOri As String, _
                    ByVal strNumOri As String, ByVal strPisoOri As String, ByVal strPobOri As String, _
                    ByVal strCPOri As String, ByVal strCodProOri As String, ByVal strTlfOri As String, _
                    ByVal strNomDes As String, ByVal strTipoViaDes As String, ByVal strDirDes As String, _
                    ByVal strNumDes As String, ByVal strPisoDes As String, ByVal strPobDes As String, _
                    ByVal strCPDes As String, ByVal strCodProDes As String, ByVal strTlfDes As String, _
                    ByVal intDoc As Integer, ByVal intPaq As Integer, ByVal dPesoOri As Double, _
                    ByVal dAltoOri As Double, ByVal dAnchoOri As Double, ByVal dLargoOri As Double, _
                    ByVal dReembolso As Double, ByVal dValor As Double, ByVal dAnticipo As Double, _
                    ByVal dCobCli As Double, ByVal strObs As String, ByVal boSabado As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, _
                    ByVal boAnulado As Boolean, ByVal boAcuse As Boolean, ByVal strCodRep As String, _
                    ByVal strRef As String, ByVal strCodSalRuta As String, ByVal dBaseImp As Double, _
                    ByVal dImpuesto As Double, ByVal boPorteDebCli As Boolean, ByVal strPersContacto As String, _
                    ByVal strCodPais As String, ByVal strDesMoviles As String, ByVal strDesDirEmails As String, _
                    ByVal strFranjaHoraria As String, ByVal dtHoraEnvIni As Date, ByVal dtHoraEnvFin As Date, _
                    ByVal boInsert As Boolean, ByRef strCodTipoServOut As String, ByRef dPesoVolpesOut As Double, _
                    ByRef dAltoVolpesOut As Double, ByRef dAnchoVolpesOut As Double, ByRef dLargoVolpesOut As Double, _
                    ByRef dtFecEntrOut As Date, ByRef strTipoEnvOut As String, ByRef dtFecHoraAltaOut As Date, _
                    ByRef dKmsManOut As Double, ByRef boTecleDesOut As Boolean, ByRef strCodAgeOriOut As String, _
                    ByRef strCodAgeDesOut As String, ByRef strCodProOriOut As String, ByRef strCodProDesOut As String, _
                    ByRef dPorteDebOut As Double, ByRef strCodPaisOut As String, ByRef boRetornoOut As Boolean, _
                    ByRef strGuidOut As String) As String
            ' Only GrabaEnvio6 spells this parameter strTipoviaOri. Because VB names ignore case,
            ' a named argument written as strTipoViaOri:= still binds to it, and named calls
            ' written for the other variants keep working.
            Dim inValue As Envialia.srWebService.GrabaEnvio6Request = New Envialia.srWebService.GrabaEnvio6Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            inValue.dtFecha = dtFecha
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strNomOri = strNomOri
            ' The lower-case v in strTipoviaOri makes no difference to the compiler. VB
            ' identifiers are case-insensitive, so this is the same name as strTipoViaOri.
            inValue.strTipoviaOri = strTipoviaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strCodProOri = strCodProOri
            inValue.strTlfOri = strTlfOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strCodProDes = strCodProDes
            inValue.strTlfDes = strTlfDes
            inValue.intDoc = intDoc
            inValue.intPaq = intPaq
            inValue.dPesoOri = dPesoOri
            inValue.dAltoOri = dAltoOri
            inValue.dAnchoOri = dAnchoOri
            inValue.dLargoOri = dLargoOri
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.dCobCli = dCobCli
            inValue.strObs = strObs
            inValue.boSabado = boSabado
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.boAnulado = boAnulado
            inValue.boAcuse = boAcuse
            inValue.strCodRep = strCodRep
            inValue.strRef = strRef
            inValue.strCodSalRuta = strCodSalRuta
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            inValue.boPorteDebCli = boPorteDebCli
            inValue.strPersContacto = strPersContacto
            inValue.strCodPais = strCodPais
            inValue.strDesMoviles = strDesMoviles
            inValue.strDesDirEmails = strDesDirEmails
            inValue.strFranjaHoraria = strFranjaHoraria
            inValue.dtHoraEnvIni = dtHoraEnvIni
            inValue.dtHoraEnvFin = dtHoraEnvFin
            inValue.boInsert = boInsert
            Dim retVal As Envialia.srWebService.GrabaEnvio6Response = CType(Me,Envialia.srWebService.WebServService).GrabaEnvio6(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strCodTipoServOut = retVal.strCodTipoServOut
            dPesoVolpesOut = retVal.dPesoVolpesOut
            dAltoVolpesOut = retVal.dAltoVolpesOut
            dAnchoVolpesOut = retVal.dAnchoVolpesOut
            dLargoVolpesOut = retVal.dLargoVolpesOut
            dtFecEntrOut = retVal.dtFecEntrOut
            strTipoEnvOut = retVal.strTipoEnvOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            dKmsManOut = retVal.dKmsManOut
            boTecleDesOut = retVal.boTecleDesOut
            ' Among the GrabaEnvio variants, strCodAgeOriOut and strCodProOriOut exist only in
            ' GrabaEnvio6 and GrabaEnvio7. Earlier variants return just the destination-side pair,
            ' so the origin-side values have no counterpart there.
            strCodAgeOriOut = retVal.strCodAgeOriOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProOriOut = retVal.strCodProOriOut
            strCodProDesOut = retVal.strCodProDesOut
            dPorteDebOut = retVal.dPorteDebOut
            strCodPaisOut = retVal.strCodPaisOut
            boRetornoOut = retVal.boRetornoOut
            strGuidOut = retVal.strGuidOut
            Return retVal.strAlbaranOut
        End Function
        
        ''' <summary>
        ''' GrabaEnvio7Request has no strCodRep member, so a value held for it has nowhere to go in
        ''' this operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaEnvio7(ByVal request As Envialia.srWebService.GrabaEnvio7Request) As Envialia.srWebService.GrabaEnvio7Response Implements Envialia.srWebService.WebServService.GrabaEnvio7
            Return MyBase.Channel.GrabaEnvio7(request)
        End Function
        
        ''' <summary>
        ''' Compared with GrabaEnvio6, strCodRep is dropped, and strCampo1 to strCampo4 and boCampo5
        ''' are added after boInsert. The outputs are unchanged from GrabaEnvio6.
        ''' </summary>
        Public Function GrabaEnvio7(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String, ByVal dtFecha As Date, ByVal strCodAgeDes As String, _
                    ByVal strCodTipoServ As String, ByVal strCodCli As String, ByVal strCodCliDep As String, _
                    ByVal strNomOri As String, ByVal strTipoViaOri As String, ByVal strDirOri As String, _
                    ByVal strNumOri As String, ByVal strPisoOri As String, ByVal strPobOri As String, _
                    ByVal strCPOri As String, ByVal strCodProOri As String, ByVal strTlfOri As String, _
                    ByVal strNomDes As String, ByVal strTipoViaDes As String, ByVal strDirDes As String, _
                    ByVal strNumDes As String, ByVal strPisoDes As String, ByVal strPobDes As String, _
                    ByVal strCPDes As String, ByVal strCodProDes As String, ByVal strTlfDes As String, _
                    ByVal intDoc As Integer, ByVal intPaq As Integer, ByVal dPesoOri As Double, _
                    ByVal dAltoOri As Double, ByVal dAnchoOri As Double, ByVal dLargoOri As Double, _
                    ByVal dReembolso As Double, ByVal dValor As Double, ByVal dAnticipo As Double, _
                    ByVal dCobCli As Double, ByVal strObs As String, ByVal boSabado As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, _
                    ByVal boAnulado As Boolean, ByVal boAcuse As Boolean, ByVal strRef As String, _
                    ByVal strCodSalRuta As String, ByVal dBaseImp As Double, ByVal dImpuesto As Double, _
                    ByVal boPorteDebCli As Boolean, ByVal strPersContacto As String, ByVal strCodPais As String, _
                    ByVal strDesMoviles As String, ByVal strDesDirEmails As String, ByVal strFranjaHoraria As String, _
                    ByVal dtHoraEnvIni As Date, ByVal dtHoraEnvFin As Date, ByVal boInsert As Boolean, _
                    ByVal strCampo1 As String, ByVal strCampo2 As String, ByVal strCampo3 As String, _
                    ByVal strCampo4 As String, ByVal boCampo5 As Boolean, ByRef strCodTipoServOut As String, _
                    ByRef dPesoVolpesOut As Double, ByRef dAltoVolpesOut As Double, ByRef dAnchoVolpesOut As Double, _
                    ByRef dLargoVolpesOut As Double, ByRef dtFecEntrOut As Date, ByRef strTipoEnvOut As String, _
                    ByRef dtFecHoraAltaOut As Date, ByRef dKmsManOut As Double, ByRef boTecleDesOut As Boolean, _
                    ByRef strCodAgeOriOut As String, ByRef strCodAgeDesOut As String, ByRef strCodProOriOut As String, _
                    ByRef strCodProDesOut As String, ByRef dPorteDebOut As Double, ByRef strCodPaisOut As String, _
                    ByRef boRetornoOut As Boolean, ByRef strGuidOut As String) As String
            Dim inValue As Envialia.srWebService.GrabaEnvio7Request = New Envialia.srWebService.GrabaEnvio7Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            inValue.dtFecha = dtFecha
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strCodProOri = strCodProOri
            inValue.strTlfOri = strTlfOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strCodProDes = strCodProDes
            inValue.strTlfDes = strTlfDes
            inValue.intDoc = intDoc
            inValue.intPaq = intPaq
            inValue.dPesoOri = dPesoOri
            inValue.dAltoOri = dAltoOri
            inValue.dAnchoOri = dAnchoOri
            inValue.dLargoOri = dLargoOri
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.dCobCli = dCobCli
            inValue.strObs = strObs
            inValue.boSabado = boSabado
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.boAnulado = boAnulado
            inValue.boAcuse = boAcuse
            ' strRef follows boAcuse directly in this method. A positional call carried over from
            ' GrabaEnvio6 with strCodRep still in place would put strCodRep's value into strRef
            ' and strRef's value into strCodSalRuta, before the next parameter's type stops lining
            ' up.
            inValue.strRef = strRef
            inValue.strCodSalRuta = strCodSalRuta
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            inValue.boPorteDebCli = boPorteDebCli
            inValue.strPersContacto = strPersContacto
            inValue.strCodPais = strCodPais
            inValue.strDesMoviles = strDesMoviles
            inValue.strDesDirEmails = strDesDirEmails
            inValue.strFranjaHoraria = strFranjaHoraria
            inValue.dtHoraEnvIni = dtHoraEnvIni
            inValue.dtHoraEnvFin = dtHoraEnvFin
            inValue.boInsert = boInsert
            ' strCampo1 to strCampo4 and boCampo5 are passed through with no meaning attached by
            ' this class. GrabaRecogida2, GrabaRecDestino3 and GrabaRecogeme carry members with
            ' the same names, each on its own request type.
            inValue.strCampo1 = strCampo1
            inValue.strCampo2 = strCampo2
            inValue.strCampo3 = strCampo3
            inValue.strCampo4 = strCampo4
            inValue.boCampo5 = boCampo5
            Dim retVal As Envialia.srWebService.GrabaEnvio7Response = CType(Me,Envialia.srWebService.WebServService).GrabaEnvio7(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strCodTipoServOut = retVal.strCodTipoServOut
            dPesoVolpesOut = retVal.dPesoVolpesOut
            dAltoVolpesOut = retVal.dAltoVolpesOut
            dAnchoVolpesOut = retVal.dAnchoVolpesOut
            dLargoVolpesOut = retVal.dLargoVolpesOut
            dtFecEntrOut = retVal.dtFecEntrOut
            strTipoEnvOut = retVal.strTipoEnvOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            dKmsManOut = retVal.dKmsManOut
            boTecleDesOut = retVal.boTecleDesOut
            strCodAgeOriOut = retVal.strCodAgeOriOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProOriOut = retVal.strCodProOriOut
            strCodProDesOut = retVal.strCodProDesOut
            dPorteDebOut = retVal.dPorteDebOut
            strCodPaisOut = retVal.strCodPaisOut
            boRetornoOut = retVal.boRetornoOut
            strGuidOut = retVal.strGuidOut
            Return retVal.strAlbaranOut
        End Function
        
        ''' <summary>
        ''' GrabaRecogida is the only pickup-writing operation here with both strCodAgeSol and the
        ''' full destination address, strNomDes through strCodProDes, on one request type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaRecogida(ByVal request As Envialia.srWebService.GrabaRecogidaRequest) As Envialia.srWebService.GrabaRecogidaResponse Implements Envialia.srWebService.WebServService.GrabaRecogida
            Return MyBase.Channel.GrabaRecogida(request)
        End Function
        
        ''' <summary>
        ''' This is the only pickup operation that takes strCodAgeSol. The result is
        ''' retVal.strCodOut, which need not equal the strCod passed in. The charge output is named
        ''' fPorteDebOut and holds a Double.
        ''' </summary>
        Public Function GrabaRecogida(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCod As String, ByVal strCodAgeOri As String, _
                    ByVal strCodAgeSol As String, ByVal strCodAgeDes As String, ByVal strCodAgeCargo As String, _
                    ByVal dtFecRec As Date, ByVal dtHoraRecIni As Date, ByVal dtHoraRecIniTarde As Date, _
                    ByVal dtHoraRecFin As Date, ByVal dtHoraRecFinTarde As Date, ByVal intBul As Integer, _
                    ByVal dPeso As Double, ByVal dValor As Double, ByVal dAnticipo As Double, _
                    ByVal strCodVeh As String, ByVal strNomOri As String, ByVal strTipoViaOri As String, _
                    ByVal strDirOri As String, ByVal strNumOri As String, ByVal strPisoOri As String, _
                    ByVal strPobOri As String, ByVal strCPOri As String, ByVal strTlfOri As String, _
                    ByVal strCodProOri As String, ByVal strNomDes As String, ByVal strTipoViaDes As String, _
                    ByVal strDirDes As String, ByVal strNumDes As String, ByVal strPisoDes As String, _
                    ByVal strPobDes As String, ByVal strCPDes As String, ByVal strTlfDes As String, _
                    ByVal strCodProDes As String, ByVal strObs As String, ByVal strCodCli As String, _
                    ByVal strCodCliDep As String, ByVal strPersContacto As String, ByVal boAutKM As Boolean, _
                    ByVal strCodTipoServ As String, ByVal boSabado As Boolean, ByVal strCodRep As String, _
                    ByVal strCodEnv As String, ByVal strRef As String, ByVal strTipoRecOld As String, _
                    ByVal strObsDes As String, ByVal dReembolso As Double, ByVal dCobCli As Double, _
                    ByVal dImpuesto As Double, ByVal dBaseImp As Double, ByVal boAcuse As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, _
                    ByVal strCodPais As String, ByRef strTipoRecOut As String, ByRef dtFecHoraAltaOut As Date, _
                    ByRef strCodAgeOriOut As String, ByRef strCodProOriOut As String, _
                    ByRef strCodAgeDesOut As String, ByRef strCodProDesOut As String, _
                    ByRef fPorteDebOut As Double) As String
            ' strCod is an ordinary ByVal input. Whatever the service decides comes back
            ' separately as strCodOut, and the caller's strCod variable is never changed.
            Dim inValue As Envialia.srWebService.GrabaRecogidaRequest = New Envialia.srWebService.GrabaRecogidaRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCod = strCod
            inValue.strCodAgeOri = strCodAgeOri
            ' strCodAgeOri, strCodAgeSol, strCodAgeDes and strCodAgeCargo are four String
            ' parameters in a row. Putting their arguments in the wrong order compiles and sends
            ' each code in another's member, and nothing here catches it.
            inValue.strCodAgeSol = strCodAgeSol
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.dtFecRec = dtFecRec
            ' The four window times are assigned by name, so each request member gets the argument
            ' from the parameter of the same name. The morning and afternoon pairs are not checked
            ' for order or overlap, and their date parts are sent as well.
            inValue.dtHoraRecIni = dtHoraRecIni
            inValue.dtHoraRecIniTarde = dtHoraRecIniTarde
            inValue.dtHoraRecFin = dtHoraRecFin
            inValue.dtHoraRecFinTarde = dtHoraRecFinTarde
            ' intBul, dPeso, dValor and dAnticipo are not checked. Zero, negative or very large
            ' figures reach the service exactly as given.
            inValue.intBul = intBul
            inValue.dPeso = dPeso
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.strCodVeh = strCodVeh
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strTlfOri = strTlfOri
            inValue.strCodProOri = strCodProOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strTlfDes = strTlfDes
            inValue.strCodProDes = strCodProDes
            inValue.strObs = strObs
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strPersContacto = strPersContacto
            inValue.boAutKM = boAutKM
            inValue.strCodTipoServ = strCodTipoServ
            inValue.boSabado = boSabado
            inValue.strCodRep = strCodRep
            inValue.strCodEnv = strCodEnv
            inValue.strRef = strRef
            ' strTipoRecOld is input only. The service's current value comes back as
            ' strTipoRecOut, and the two are never linked in this method.
            inValue.strTipoRecOld = strTipoRecOld
            inValue.strObsDes = strObsDes
            inValue.dReembolso = dReembolso
            inValue.dCobCli = dCobCli
            inValue.dImpuesto = dImpuesto
            inValue.dBaseImp = dBaseImp
            inValue.boAcuse = boAcuse
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.strCodPais = strCodPais
            Dim retVal As Envialia.srWebService.GrabaRecogidaResponse = CType(Me,Envialia.srWebService.WebServService).GrabaRecogida(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strTipoRecOut = retVal.strTipoRecOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            strCodAgeOriOut = retVal.strCodAgeOriOut
            strCodProOriOut = retVal.strCodProOriOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProDesOut = retVal.strCodProDesOut
            ' The Double held in fPorteDebOut is copied straight from the response, with no
            ' rounding. Its name differs from dPorteDebOut in GrabaRecogeme, so code written for
            ' one needs the other name for a named argument.
            fPorteDebOut = retVal.fPorteDebOut
            Return retVal.strCodOut
        End Function
        
        ''' <summary>
        ''' GrabaRecogida2 has its own request and response types. It is a separate operation, not
        ''' an overload of GrabaRecogida, and a GrabaRecogidaRequest cannot be passed to it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaRecogida2(ByVal request As Envialia.srWebService.GrabaRecogida2Request) As Envialia.srWebService.GrabaRecogida2Response Implements Envialia.srWebService.WebServService.GrabaRecogida2
            Return MyBase.Channel.GrabaRecogida2(request)
        End Function
        
        ''' <summary>
        ''' This is GrabaRecogida without strCodAgeSol, extended after strCodPais with the Rem and
        ''' Des groups and the Campo members. The outputs and the strCodOut return value are the
        ''' same as GrabaRecogida's. Because strCodAgeSol is missing, strCodAgeDes and
        ''' strCodAgeCargo sit one place earlier than in GrabaRecogida, so positional calls must not
        ''' be copied across unchanged.
        ''' </summary>
        Public Function GrabaRecogida2(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCod As String, ByVal strCodAgeOri As String, _
                    ByVal strCodAgeDes As String, ByVal strCodAgeCargo As String, ByVal dtFecRec As Date, _
                    ByVal dtHoraRecIni As Date, ByVal dtHoraRecIniTarde As Date, ByVal dtHoraRecFin As Date, _
                    ByVal dtHoraRecFinTarde As Date, ByVal intBul As Integer, ByVal dPeso As Double, _
                    ByVal dValor As Double, ByVal dAnticipo As Double, ByVal strCodVeh As String, _
                    ByVal strNomOri As String, ByVal strTipoViaOri As String, ByVal strDirOri As String, _
                    ByVal strNumOri As String, ByVal strPisoOri As String, ByVal strPobOri As String, _
                    ByVal strCPOri As String, ByVal strTlfOri As String, ByVal strCodProOri As String, _
                    ByVal strNomDes As String, ByVal strTipoViaDes As String, ByVal strDirDes As String, _
                    ByVal strNumDes As String, ByVal strPisoDes As String, ByVal strPobDes As String, _
                    ByVal strCPDes As String, ByVal strTlfDes As String, ByVal strCodProDes As String, _
                    ByVal strObs As String, ByVal strCodCli As String, ByVal strCodCliDep As String, _
                    ByVal strPersContacto As String, ByVal boAutKM As Boolean, ByVal strCodTipoServ As String, _
                    ByVal boSabado As Boolean, ByVal strCodRep As String, ByVal strCodEnv As String, _
                    ByVal strRef As String, ByVal strTipoRecOld As String, ByVal strObsDes As String, _
                    ByVal dReembolso As Double, ByVal dCobCli As Double, ByVal dImpuesto As Double, _
                    ByVal dBaseImp As Double, ByVal boAcuse As Boolean, ByVal boRetorno As Boolean, _
                    ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, ByVal strCodPais As String, _
                    ByVal boRemSMS As Boolean, ByVal boRemEmail As Boolean, ByVal strRemMoviles As String, _
                    ByVal strRemDirEmails As String, ByVal boRemAlta As Boolean, ByVal boRemInci As Boolean, _
                    ByVal boRemResInci As Boolean, ByVal boRemRep As Boolean, ByVal boDesSMS As Boolean, _
                    ByVal boDesEmail As Boolean, ByVal strDesMoviles As String, ByVal strDesDirEmails As String, _
                    ByVal boDesAlta As Boolean, ByVal boDesFin As Boolean, ByVal boDesInci As Boolean, _
                    ByVal boDesResInci As Boolean, ByVal boDesRep As Boolean, ByVal strCampo1 As String, _
                    ByVal strCampo2 As String, ByVal strCampo3 As String, ByVal strCampo4 As String, _
                    ByVal boCampo5 As Boolean, ByRef strTipoRecOut As String, ByRef dtFecHoraAltaOut As Date, _
                    ByRef strCodAgeOriOut As String, ByRef strCodProOriOut As String, _
                    ByRef strCodAgeDesOut As String, ByRef strCodProDesOut As String, _
                    ByRef fPorteDebOut As Double) As String
            Dim inValue As Envialia.srWebService.GrabaRecogida2Request = New Envialia.srWebService.GrabaRecogida2Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCod = strCod
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strCodAgeDes = strCodAgeDes
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.dtFecRec = dtFecRec
            inValue.dtHoraRecIni = dtHoraRecIni
            inValue.dtHoraRecIniTarde = dtHoraRecIniTarde
            inValue.dtHoraRecFin = dtHoraRecFin
            inValue.dtHoraRecFinTarde = dtHoraRecFinTarde
            inValue.intBul = intBul
            inValue.dPeso = dPeso
            inValue.dValor = dValor
            inValue.dAnticipo = dAnticipo
            inValue.strCodVeh = strCodVeh
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strTlfOri = strTlfOri
            inValue.strCodProOri = strCodProOri
            inValue.strNomDes = strNomDes
            inValue.strTipoViaDes = strTipoViaDes
            inValue.strDirDes = strDirDes
            inValue.strNumDes = strNumDes
            inValue.strPisoDes = strPisoDes
            inValue.strPobDes = strPobDes
            inValue.strCPDes = strCPDes
            inValue.strTlfDes = strTlfDes
            inValue.strCodProDes = strCodProDes
            inValue.strObs = strObs
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strPersContacto = strPersContacto
            inValue.boAutKM = boAutKM
            inValue.strCodTipoServ = strCodTipoServ
            inValue.boSabado = boSabado
            inValue.strCodRep = strCodRep
            inValue.strCodEnv = strCodEnv
            inValue.strRef = strRef
            inValue.strTipoRecOld = strTipoRecOld
            inValue.strObsDes = strObsDes
            inValue.dReembolso = dReembolso
            inValue.dCobCli = dCobCli
            inValue.dImpuesto = dImpuesto
            inValue.dBaseImp = dBaseImp
            inValue.boAcuse = boAcuse
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.strCodPais = strCodPais
            ' The Rem and Des members form two parallel groups of the same shape. Each has SMS and
            ' Email flags, Moviles and DirEmails strings, and Alta, Inci, ResInci and Rep flags;
            ' Des also has Fin. The groups are assigned independently, so boRemSMS True with
            ' strRemMoviles Nothing is sent as is.
            inValue.boRemSMS = boRemSMS
            inValue.boRemEmail = boRemEmail
            inValue.strRemMoviles = strRemMoviles
            inValue.strRemDirEmails = strRemDirEmails
            inValue.boRemAlta = boRemAlta
            inValue.boRemInci = boRemInci
            inValue.boRemResInci = boRemResInci
            inValue.boRemRep = boRemRep
            inValue.boDesSMS = boDesSMS
            inValue.boDesEmail = boDesEmail
            inValue.strDesMoviles = strDesMoviles
            inValue.strDesDirEmails = strDesDirEmails
            inValue.boDesAlta = boDesAlta
            inValue.boDesFin = boDesFin
            inValue.boDesInci = boDesInci
            inValue.boDesResInci = boDesResInci
            inValue.boDesRep = boDesRep
            ' The Campo members are assigned last here and follow boDesRep in the parameter list,
            ' so they are the final inputs before the ByRef outputs.
            inValue.strCampo1 = strCampo1
            inValue.strCampo2 = strCampo2
            inValue.strCampo3 = strCampo3
            inValue.strCampo4 = strCampo4
            inValue.boCampo5 = boCampo5
            Dim retVal As Envialia.srWebService.GrabaRecogida2Response = CType(Me,Envialia.srWebService.WebServService).GrabaRecogida2(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strTipoRecOut = retVal.strTipoRecOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            strCodAgeOriOut = retVal.strCodAgeOriOut
            strCodProOriOut = retVal.strCodProOriOut
            strCodAgeDesOut = retVal.strCodAgeDesOut
            strCodProDesOut = retVal.strCodProDesOut
            fPorteDebOut = retVal.fPorteDebOut
            Return retVal.strCodOut
        End Function
        
        ''' <summary>
        ''' InfEnvios and InfEnvEstPOD are the only operations here whose whole input, apart from
        ''' the header, is a single Date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function InfEnvios(ByVal request As Envialia.srWebService.InfEnviosRequest) As Envialia.srWebService.InfEnviosResponse Implements Envialia.srWebService.WebServService.InfEnvios
            Return MyBase.Channel.InfEnvios(request)
        End Function
        
        ''' <summary>
        ''' dtFecha is sent with whatever time part it holds. An unset Date goes out as
        ''' Date.MinValue, because a Date cannot be Nothing.
        ''' </summary>
        Public Function InfEnvios(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal dtFecha As Date) As String
            Dim inValue As Envialia.srWebService.InfEnviosRequest = New Envialia.srWebService.InfEnviosRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' dtFecha goes into the request with its Kind (Local, Utc or Unspecified) as the
            ' caller set it. This method converts nothing, so two values with the same clock time
            ' but different Kind can be written differently on the wire, depending on the
            ' serializer.
            inValue.dtFecha = dtFecha
            Dim retVal As Envialia.srWebService.InfEnviosResponse = CType(Me,Envialia.srWebService.WebServService).InfEnvios(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strInfEnvios
        End Function
        
        ''' <summary>
        ''' All five ConsEtiquetaEnvio operations and ConsEtiquetaEnvioMasiva return their result in
        ''' a member named strEtiqueta, each on its own response type; only the inputs differ.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEtiquetaEnvio(ByVal request As Envialia.srWebService.ConsEtiquetaEnvioRequest) As Envialia.srWebService.ConsEtiquetaEnvioResponse Implements Envialia.srWebService.WebServService.ConsEtiquetaEnvio
            Return MyBase.Channel.ConsEtiquetaEnvio(request)
        End Function
        
        ''' <summary>
        ''' The shipment is identified by strAlbaran alone. ConsEtiquetaEnvio2 onwards also take
        ''' strCodAgeOri.
        ''' </summary>
        Public Function ConsEtiquetaEnvio(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strAlbaran As String) As String
            Dim inValue As Envialia.srWebService.ConsEtiquetaEnvioRequest = New Envialia.srWebService.ConsEtiquetaEnvioRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' strAlbaran is the only key sent. Without strCodAgeOri the request carries less to
            ' tell records apart than the later variants do.
            inValue.strAlbaran = strAlbaran
            Dim retVal As Envialia.srWebService.ConsEtiquetaEnvioResponse = CType(Me,Envialia.srWebService.WebServService).ConsEtiquetaEnvio(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEtiqueta
        End Function
        
        ''' <summary>
        ''' ConsEtiquetaEnvio2Request and ConsEtiquetaEnvio3Request have the same members but are
        ''' distinct types, so a request built for one cannot be passed to the other's member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEtiquetaEnvio2(ByVal request As Envialia.srWebService.ConsEtiquetaEnvio2Request) As Envialia.srWebService.ConsEtiquetaEnvio2Response Implements Envialia.srWebService.WebServService.ConsEtiquetaEnvio2
            Return MyBase.Channel.ConsEtiquetaEnvio2(request)
        End Function
        
        ''' <summary>
        ''' This has the same parameter list as ConsEtiquetaEnvio3, but each method sends its own
        ''' request type to a separate service operation. Switching between them changes which
        ''' operation runs, not the arguments.
        ''' </summary>
        Public Function ConsEtiquetaEnvio2(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeOri As String, ByVal strAlbaran As String) As String
            Dim inValue As Envialia.srWebService.ConsEtiquetaEnvio2Request = New Envialia.srWebService.ConsEtiquetaEnvio2Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            Dim retVal As Envialia.srWebService.ConsEtiquetaEnvio2Response = CType(Me,Envialia.srWebService.WebServService).ConsEtiquetaEnvio2(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEtiqueta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEtiquetaEnvio3(ByVal request As Envialia.srWebService.ConsEtiquetaEnvio3Request) As Envialia.srWebService.ConsEtiquetaEnvio3Response Implements Envialia.srWebService.WebServService.ConsEtiquetaEnvio3
            Return MyBase.Channel.ConsEtiquetaEnvio3(request)
        End Function
        
        ''' <summary>
        ''' The body differs from ConsEtiquetaEnvio2 only in the request and response types it uses,
        ''' and those types select the ConsEtiquetaEnvio3 operation on the channel. The header is
        ''' updated and strEtiqueta returned in the same way. Whatever separates the two results is
        ''' decided by the service.
        ''' </summary>
        Public Function ConsEtiquetaEnvio3(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeOri As String, ByVal strAlbaran As String) As String
            Dim inValue As Envialia.srWebService.ConsEtiquetaEnvio3Request = New Envialia.srWebService.ConsEtiquetaEnvio3Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            Dim retVal As Envialia.srWebService.ConsEtiquetaEnvio3Response = CType(Me,Envialia.srWebService.WebServService).ConsEtiquetaEnvio3(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEtiqueta
        End Function
        
        ''' <summary>
        ''' ConsEtiquetaEnvio4 is the first label variant whose request carries boPaginaA4 and
        ''' intNumEtiqImpresasA4. ConsEtiquetaEnvio5 and ConsEtiquetaEnvioMasiva carry them as well.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEtiquetaEnvio4(ByVal request As Envialia.srWebService.ConsEtiquetaEnvio4Request) As Envialia.srWebService.ConsEtiquetaEnvio4Response Implements Envialia.srWebService.WebServService.ConsEtiquetaEnvio4
            Return MyBase.Channel.ConsEtiquetaEnvio4(request)
        End Function
        
        ''' <summary>
        ''' Compared with ConsEtiquetaEnvio3, boPaginaA4 and intNumEtiqImpresasA4 are added and
        ''' passed as given. No check on the integer is made here.
        ''' </summary>
        Public Function ConsEtiquetaEnvio4(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeOri As String, ByVal strAlbaran As String, _
                    ByVal boPaginaA4 As Boolean, ByVal intNumEtiqImpresasA4 As Integer) As String
            Dim inValue As Envialia.srWebService.ConsEtiquetaEnvio4Request = New Envialia.srWebService.ConsEtiquetaEnvio4Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            inValue.boPaginaA4 = boPaginaA4
            ' intNumEtiqImpresasA4 is an Integer sent as is, so zero, negative or very large
            ' values reach the service unchanged. No rule here ties it to boPaginaA4, so a count
            ' passed with boPaginaA4 False is still sent.
            inValue.intNumEtiqImpresasA4 = intNumEtiqImpresasA4
            Dim retVal As Envialia.srWebService.ConsEtiquetaEnvio4Response = CType(Me,Envialia.srWebService.WebServService).ConsEtiquetaEnvio4(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEtiqueta
        End Function
        
        ''' <summary>
        ''' ConsEtiquetaEnvio5Request adds strBulto to the ConsEtiquetaEnvio4 members, so the
        ''' request-object form lets strBulto be set by name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEtiquetaEnvio5(ByVal request As Envialia.srWebService.ConsEtiquetaEnvio5Request) As Envialia.srWebService.ConsEtiquetaEnvio5Response Implements Envialia.srWebService.WebServService.ConsEtiquetaEnvio5
            Return MyBase.Channel.ConsEtiquetaEnvio5(request)
        End Function
        
        ''' <summary>
        ''' This is ConsEtiquetaEnvio4 with strBulto inserted between strAlbaran and boPaginaA4.
        ''' Positional calls carried over from ConsEtiquetaEnvio4 shift boPaginaA4 into the String
        ''' slot.
        ''' </summary>
        Public Function ConsEtiquetaEnvio5(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeOri As String, ByVal strAlbaran As String, _
                    ByVal strBulto As String, ByVal boPaginaA4 As Boolean, ByVal intNumEtiqImpresasA4 As Integer) As String
            Dim inValue As Envialia.srWebService.ConsEtiquetaEnvio5Request = New Envialia.srWebService.ConsEtiquetaEnvio5Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            ' strBulto is sent unchanged. This method does not check whether it belongs to the
            ' strAlbaran sent with it.
            inValue.strBulto = strBulto
            inValue.boPaginaA4 = boPaginaA4
            inValue.intNumEtiqImpresasA4 = intNumEtiqImpresasA4
            Dim retVal As Envialia.srWebService.ConsEtiquetaEnvio5Response = CType(Me,Envialia.srWebService.WebServService).ConsEtiquetaEnvio5(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEtiqueta
        End Function
        
        ''' <summary>
        ''' The request-object form lets a caller keep the whole ConsEnvIncidenciasResponse, where
        ''' the ByRef wrapper reduces it to strEnvIncidencias.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvIncidencias(ByVal request As Envialia.srWebService.ConsEnvIncidenciasRequest) As Envialia.srWebService.ConsEnvIncidenciasResponse Implements Envialia.srWebService.WebServService.ConsEnvIncidencias
            Return MyBase.Channel.ConsEnvIncidencias(request)
        End Function
        
        ''' <summary>
        ''' This uses the same three-part shipment key as ConsEnvio and returns
        ''' retVal.strEnvIncidencias unparsed.
        ''' </summary>
        Public Function ConsEnvIncidencias(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String) As String
            Dim inValue As Envialia.srWebService.ConsEnvIncidenciasRequest = New Envialia.srWebService.ConsEnvIncidenciasRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' The three key members are the same ones sent by ConsEnvio and ConsEnvEstados. A
            ' caller can pass the same three variables to all three operations in the same order.
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            Dim retVal As Envialia.srWebService.ConsEnvIncidenciasResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvIncidencias(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEnvIncidencias
        End Function
        
        ''' <summary>
        ''' ConsEnvIncidenciasRef follows the same Ref pattern as ConsEnviosRef: one strRef goes in,
        ''' and one string comes out of the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvIncidenciasRef(ByVal request As Envialia.srWebService.ConsEnvIncidenciasRefRequest) As Envialia.srWebService.ConsEnvIncidenciasRefResponse Implements Envialia.srWebService.WebServService.ConsEnvIncidenciasRef
            Return MyBase.Channel.ConsEnvIncidenciasRef(request)
        End Function
        
        ''' <summary>
        ''' This looks shipments up by strRef and returns retVal.strEnvIncidenciasRef unparsed.
        ''' </summary>
        Public Function ConsEnvIncidenciasRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            Dim inValue As Envialia.srWebService.ConsEnvIncidenciasRefRequest = New Envialia.srWebService.ConsEnvIncidenciasRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsEnvIncidenciasRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvIncidenciasRef(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEnvIncidenciasRef
        End Function
        
        ''' <summary>
        ''' ConsRecIncidencias takes its key as strCodRec, the same member name used by
        ''' ConsRecEstados.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecIncidencias(ByVal request As Envialia.srWebService.ConsRecIncidenciasRequest) As Envialia.srWebService.ConsRecIncidenciasResponse Implements Envialia.srWebService.WebServService.ConsRecIncidencias
            Return MyBase.Channel.ConsRecIncidencias(request)
        End Function
        
        ''' <summary>
        ''' The pickup is identified by strCodRec. The result is retVal.strRecIncidencias, returned
        ''' unparsed.
        ''' </summary>
        Public Function ConsRecIncidencias(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodRec As String) As String
            Dim inValue As Envialia.srWebService.ConsRecIncidenciasRequest = New Envialia.srWebService.ConsRecIncidenciasRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' The key is sent unchanged. A Nothing argument reaches the service as Nothing.
            inValue.strCodRec = strCodRec
            Dim retVal As Envialia.srWebService.ConsRecIncidenciasResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecIncidencias(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strRecIncidencias
        End Function
        
        ''' <summary>
        ''' Like the other Ref lookups, this member's request has only the header and strRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecIncidenciasRef(ByVal request As Envialia.srWebService.ConsRecIncidenciasRefRequest) As Envialia.srWebService.ConsRecIncidenciasRefResponse Implements Envialia.srWebService.WebServService.ConsRecIncidenciasRef
            Return MyBase.Channel.ConsRecIncidenciasRef(request)
        End Function
        
        ''' <summary>
        ''' This looks pickups up by strRef and returns retVal.strRecIncidenciasRef unparsed.
        ''' </summary>
        Public Function ConsRecIncidenciasRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            Dim inValue As Envialia.srWebService.ConsRecIncidenciasRefRequest = New Envialia.srWebService.ConsRecIncidenciasRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsRecIncidenciasRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecIncidenciasRef(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strRecIncidenciasRef
        End Function
        
        ''' <summary>
        ''' ConsEnvPODDig and ConsEnvPODDig2 take the same three-part key and both return
        ''' strURLEnvPODDig. They differ only in ConsEnvPODDig2's extra boDigitalizado output.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvPODDig(ByVal request As Envialia.srWebService.ConsEnvPODDigRequest) As Envialia.srWebService.ConsEnvPODDigResponse Implements Envialia.srWebService.WebServService.ConsEnvPODDig
            Return MyBase.Channel.ConsEnvPODDig(request)
        End Function
        
        ''' <summary>
        ''' The result is the string retVal.strURLEnvPODDig. Use ConsEnvPODDig2 when the
        ''' boDigitalizado flag is also needed.
        ''' </summary>
        Public Function ConsEnvPODDig(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String) As String
            Dim inValue As Envialia.srWebService.ConsEnvPODDigRequest = New Envialia.srWebService.ConsEnvPODDigRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            Dim retVal As Envialia.srWebService.ConsEnvPODDigResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvPODDig(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            ' strURLEnvPODDig is returned as a plain String. It is not turned into a Uri, so no
            ' format check happens here.
            Return retVal.strURLEnvPODDig
        End Function
        
        ''' <summary>
        ''' ConsEnvPODDig2Request has no boDigitalizado member. The flag exists only on the response
        ''' type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvPODDig2(ByVal request As Envialia.srWebService.ConsEnvPODDig2Request) As Envialia.srWebService.ConsEnvPODDig2Response Implements Envialia.srWebService.WebServService.ConsEnvPODDig2
            Return MyBase.Channel.ConsEnvPODDig2(request)
        End Function
        
        ''' <summary>
        ''' boDigitalizado is output only. The value the caller passes is never put into the
        ''' request, and it is replaced by retVal.boDigitalizado once the call returns.
        ''' </summary>
        Public Function ConsEnvPODDig2(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String, ByRef boDigitalizado As Boolean) As String
            Dim inValue As Envialia.srWebService.ConsEnvPODDig2Request = New Envialia.srWebService.ConsEnvPODDig2Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            Dim retVal As Envialia.srWebService.ConsEnvPODDig2Response = CType(Me,Envialia.srWebService.WebServService).ConsEnvPODDig2(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            ' boDigitalizado is written after the header and before the return, and it comes from
            ' the same response as strURLEnvPODDig, so the flag and the returned string always
            ' belong to the same reply.
            boDigitalizado = retVal.boDigitalizado
            Return retVal.strURLEnvPODDig
        End Function
        
        ''' <summary>
        ''' ConsEnvPODDigRef returns its string in strURLEnvPODDigRef, a member name that differs
        ''' from the one read by the three-part key variants.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvPODDigRef(ByVal request As Envialia.srWebService.ConsEnvPODDigRefRequest) As Envialia.srWebService.ConsEnvPODDigRefResponse Implements Envialia.srWebService.WebServService.ConsEnvPODDigRef
            Return MyBase.Channel.ConsEnvPODDigRef(request)
        End Function
        
        ''' <summary>
        ''' This looks shipments up by strRef and returns retVal.strURLEnvPODDigRef. There is no
        ''' boDigitalizado output in this form.
        ''' </summary>
        Public Function ConsEnvPODDigRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            Dim inValue As Envialia.srWebService.ConsEnvPODDigRefRequest = New Envialia.srWebService.ConsEnvPODDigRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsEnvPODDigRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvPODDigRef(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            ' The returned string is passed through as a plain String, with no Uri parsing and no
            ' check.
            Return retVal.strURLEnvPODDigRef
        End Function
        
        ''' <summary>
        ''' BorraEnvio is the only operation here whose main result is an Integer rather than a
        ''' String or nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BorraEnvio(ByVal request As Envialia.srWebService.BorraEnvioRequest) As Envialia.srWebService.BorraEnvioResponse Implements Envialia.srWebService.WebServService.BorraEnvio
            Return MyBase.Channel.BorraEnvio(request)
        End Function
        
        ''' <summary>
        ''' intCodError is returned exactly as received, and this wrapper never examines it. The
        ''' caller has to test it, because returning without an exception is not shown here to mean
        ''' the shipment was removed.
        ''' </summary>
        Public Function BorraEnvio(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String) As Integer
            Dim inValue As Envialia.srWebService.BorraEnvioRequest = New Envialia.srWebService.BorraEnvioRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            ' There are two separate failure paths here: an exception thrown by this call, or a
            ' value returned normally in intCodError. A caller must handle both.
            Dim retVal As Envialia.srWebService.BorraEnvioResponse = CType(Me,Envialia.srWebService.WebServService).BorraEnvio(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            ' A normal return always yields a number, and the header has already been updated by
            ' the time it arrives. This method attaches no meaning to any particular value.
            Return retVal.intCodError
        End Function
        
        ''' <summary>
        ''' ConsEtiquetaEnvioMasiva has no strCodAgeOri or strAlbaran member, so any per-record key
        ''' has to travel inside strEnvios.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEtiquetaEnvioMasiva(ByVal request As Envialia.srWebService.ConsEtiquetaEnvioMasivaRequest) As Envialia.srWebService.ConsEtiquetaEnvioMasivaResponse Implements Envialia.srWebService.WebServService.ConsEtiquetaEnvioMasiva
            Return MyBase.Channel.ConsEtiquetaEnvioMasiva(request)
        End Function
        
        ''' <summary>
        ''' All shipments travel in the single strEnvios string, which is sent unchanged. Its layout
        ''' is whatever the service expects, and nothing here splits or checks it. boPaginaA4 and
        ''' intNumEtiqImpresasA4 are likewise not range-checked.
        ''' </summary>
        Public Function ConsEtiquetaEnvioMasiva(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strEnvios As String, ByVal boPaginaA4 As Boolean, _
                    ByVal intNumEtiqImpresasA4 As Integer) As String
            Dim inValue As Envialia.srWebService.ConsEtiquetaEnvioMasivaRequest = New Envialia.srWebService.ConsEtiquetaEnvioMasivaRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' strEnvios is the only input that names records. Unlike ConsEtiquetaEnvio4, no
            ' separate key members are sent, so everything that identifies the records must be
            ' inside this one string.
            inValue.strEnvios = strEnvios
            inValue.boPaginaA4 = boPaginaA4
            inValue.intNumEtiqImpresasA4 = intNumEtiqImpresasA4
            Dim retVal As Envialia.srWebService.ConsEtiquetaEnvioMasivaResponse = CType(Me,Envialia.srWebService.WebServService).ConsEtiquetaEnvioMasiva(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEtiqueta
        End Function
        
        ''' <summary>
        ''' InfEnvEstPOD has the same request shape as InfEnvios, but it is a separate operation
        ''' with its own result member, strInfEnvEstPOD.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function InfEnvEstPOD(ByVal request As Envialia.srWebService.InfEnvEstPODRequest) As Envialia.srWebService.InfEnvEstPODResponse Implements Envialia.srWebService.WebServService.InfEnvEstPOD
            Return MyBase.Channel.InfEnvEstPOD(request)
        End Function
        
        ''' <summary>
        ''' This follows the same rule as InfEnvios: dtFecha is sent unchanged, time part included.
        ''' </summary>
        Public Function InfEnvEstPOD(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal dtFecha As Date) As String
            Dim inValue As Envialia.srWebService.InfEnvEstPODRequest = New Envialia.srWebService.InfEnvEstPODRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' The Date is placed in the request unchanged, with its Kind and time part exactly as
            ' the caller set them.
            inValue.dtFecha = dtFecha
            Dim retVal As Envialia.srWebService.InfEnvEstPODResponse = CType(Me,Envialia.srWebService.WebServService).InfEnvEstPOD(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strInfEnvEstPOD
        End Function
        
        ''' <summary>
        ''' Every GrabaRecDestino operation is a Sub in the wrapper form. Its response carries
        ''' nothing but ROClientIDHeader, so no result value exists to return.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaRecDestino(ByVal request As Envialia.srWebService.GrabaRecDestinoRequest) As Envialia.srWebService.GrabaRecDestinoResponse Implements Envialia.srWebService.WebServService.GrabaRecDestino
            Return MyBase.Channel.GrabaRecDestino(request)
        End Function
        
        ''' <summary>
        ''' The response carries only the header back, so returning without an exception is the only
        ''' outcome this wrapper reports.
        ''' </summary>
        Public Sub GrabaRecDestino(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodRec As String, ByVal strNom As String, _
                    ByVal strTipoVia As String, ByVal strDir As String, ByVal strNum As String, _
                    ByVal strPiso As String, ByVal strPob As String, ByVal strCP As String, _
                    ByVal strTlf As String, ByVal strCodPro As String, ByVal strCodAge As String, _
                    ByVal strObs As String, ByVal strCodTipoServ As String, ByVal strRef As String, _
                    ByVal intBul As Integer, ByVal dPeso As Double, ByVal dReembolso As Double, _
                    ByVal dValor As Double, ByVal dCobCli As Double, ByVal boAcuse As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestDes As Boolean, ByVal boSabado As Boolean, _
                    ByVal strCodPais As String, ByVal boDesSMS As Boolean, ByVal boDesEmail As Boolean, _
                    ByVal strDesMoviles As String, ByVal strDesDirEmails As String, ByVal boDesAlta As Boolean, _
                    ByVal boDesFin As Boolean, ByVal boDesInci As Boolean, ByVal boDesResInci As Boolean, _
                    ByVal boDesRep As Boolean)
            ' Unlike GrabaRecogida, the address members here have no Ori or Des suffix. This
            ' request carries one address set, strNom to strCodPro, plus one agency code,
            ' strCodAge, and it is tied to strCodRec.
            Dim inValue As Envialia.srWebService.GrabaRecDestinoRequest = New Envialia.srWebService.GrabaRecDestinoRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodRec = strCodRec
            inValue.strNom = strNom
            inValue.strTipoVia = strTipoVia
            inValue.strDir = strDir
            inValue.strNum = strNum
            inValue.strPiso = strPiso
            inValue.strPob = strPob
            inValue.strCP = strCP
            inValue.strTlf = strTlf
            inValue.strCodPro = strCodPro
            inValue.strCodAge = strCodAge
            inValue.strObs = strObs
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strRef = strRef
            inValue.intBul = intBul
            inValue.dPeso = dPeso
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dCobCli = dCobCli
            inValue.boAcuse = boAcuse
            inValue.boRetorno = boRetorno
            inValue.boGestDes = boGestDes
            inValue.boSabado = boSabado
            inValue.strCodPais = strCodPais
            inValue.boDesSMS = boDesSMS
            inValue.boDesEmail = boDesEmail
            inValue.strDesMoviles = strDesMoviles
            inValue.strDesDirEmails = strDesDirEmails
            inValue.boDesAlta = boDesAlta
            inValue.boDesFin = boDesFin
            inValue.boDesInci = boDesInci
            inValue.boDesResInci = boDesResInci
            inValue.boDesRep = boDesRep
            Dim retVal As Envialia.srWebService.GrabaRecDestinoResponse = CType(Me,Envialia.srWebService.WebServService).GrabaRecDestino(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
        End Sub
        
        ''' <summary>
        ''' GrabaRecDestino2Request has the GrabaRecDestino members plus dBaseImp and dImpuesto.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaRecDestino2(ByVal request As Envialia.srWebService.GrabaRecDestino2Request) As Envialia.srWebService.GrabaRecDestino2Response Implements Envialia.srWebService.WebServService.GrabaRecDestino2
            Return MyBase.Channel.GrabaRecDestino2(request)
        End Function
        
        ''' <summary>
        ''' This is GrabaRecDestino with dBaseImp and dImpuesto appended last. Like GrabaRecDestino,
        ''' only the header comes back.
        ''' </summary>
        Public Sub GrabaRecDestino2(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodRec As String, ByVal strNom As String, _
                    ByVal strTipoVia As String, ByVal strDir As String, ByVal strNum As String, _
                    ByVal strPiso As String, ByVal strPob As String, ByVal strCP As String, _
                    ByVal strTlf As String, ByVal strCodPro As String, ByVal strCodAge As String, _
                    ByVal strObs As String, ByVal strCodTipoServ As String, ByVal strRef As String, _
                    ByVal intBul As Integer, ByVal dPeso As Double, ByVal dReembolso As Double, _
                    ByVal dValor As Double, ByVal dCobCli As Double, ByVal boAcuse As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestDes As Boolean, ByVal boSabado As Boolean, _
                    ByVal strCodPais As String, ByVal boDesSMS As Boolean, ByVal boDesEmail As Boolean, _
                    ByVal strDesMoviles As String, ByVal strDesDirEmails As String, ByVal boDesAlta As Boolean, _
                    ByVal boDesFin As Boolean, ByVal boDesInci As Boolean, ByVal boDesResInci As Boolean, _
                    ByVal boDesRep As Boolean, ByVal dBaseImp As Double, ByVal dImpuesto As Double)
            Dim inValue As Envialia.srWebService.GrabaRecDestino2Request = New Envialia.srWebService.GrabaRecDestino2Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodRec = strCodRec
            inValue.strNom = strNom
            inValue.strTipoVia = strTipoVia
            inValue.strDir = strDir
            inValue.strNum = strNum
            inValue.strPiso = strPiso
            inValue.strPob = strPob
            inValue.strCP = strCP
            inValue.strTlf = strTlf
            inValue.strCodPro = strCodPro
            inValue.strCodAge = strCodAge
            inValue.strObs = strObs
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strRef = strRef
            inValue.intBul = intBul
            inValue.dPeso = dPeso
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dCobCli = dCobCli
            inValue.boAcuse = boAcuse
            inValue.boRetorno = boRetorno
            inValue.boGestDes = boGestDes
            inValue.boSabado = boSabado
            inValue.strCodPais = strCodPais
            inValue.boDesSMS = boDesSMS
            inValue.boDesEmail = boDesEmail
            inValue.strDesMoviles = strDesMoviles
            inValue.strDesDirEmails = strDesDirEmails
            inValue.boDesAlta = boDesAlta
            inValue.boDesFin = boDesFin
            inValue.boDesInci = boDesInci
            inValue.boDesResInci = boDesResInci
            inValue.boDesRep = boDesRep
            ' dBaseImp and dImpuesto are sent as separate Doubles, and the wrapper computes
            ' neither one from the other. dBaseImp 100 with dImpuesto 21 goes out as those two
            ' figures, and no total of 121 is formed anywhere here.
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            Dim retVal As Envialia.srWebService.GrabaRecDestino2Response = CType(Me,Envialia.srWebService.WebServService).GrabaRecDestino2(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
        End Sub
        
        ''' <summary>
        ''' GrabaRecDestino3Request has the GrabaRecDestino2 members plus the Campo members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaRecDestino3(ByVal request As Envialia.srWebService.GrabaRecDestino3Request) As Envialia.srWebService.GrabaRecDestino3Response Implements Envialia.srWebService.WebServService.GrabaRecDestino3
            Return MyBase.Channel.GrabaRecDestino3(request)
        End Function
        
        ''' <summary>
        ''' This is GrabaRecDestino2 with strCampo1 to strCampo4 and boCampo5 appended last. Again
        ''' only the header comes back.
        ''' </summary>
        Public Sub GrabaRecDestino3(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodRec As String, ByVal strNom As String, _
                    ByVal strTipoVia As String, ByVal strDir As String, ByVal strNum As String, _
                    ByVal strPiso As String, ByVal strPob As String, ByVal strCP As String, _
                    ByVal strTlf As String, ByVal strCodPro As String, ByVal strCodAge As String, _
                    ByVal strObs As String, ByVal strCodTipoServ As String, ByVal strRef As String, _
                    ByVal intBul As Integer, ByVal dPeso As Double, ByVal dReembolso As Double, _
                    ByVal dValor As Double, ByVal dCobCli As Double, ByVal boAcuse As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestDes As Boolean, ByVal boSabado As Boolean, _
                    ByVal strCodPais As String, ByVal boDesSMS As Boolean, ByVal boDesEmail As Boolean, _
                    ByVal strDesMoviles As String, ByVal strDesDirEmails As String, ByVal boDesAlta As Boolean, _
                    ByVal boDesFin As Boolean, ByVal boDesInci As Boolean, ByVal boDesResInci As Boolean, _
                    ByVal boDesRep As Boolean, ByVal dBaseImp As Double, ByVal dImpuesto As Double, _
                    ByVal strCampo1 As String, ByVal strCampo2 As String, ByVal strCampo3 As String, _
                    ByVal strCampo4 As String, ByVal boCampo5 As Boolean)
            Dim inValue As Envialia.srWebService.GrabaRecDestino3Request = New Envialia.srWebService.GrabaRecDestino3Request()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodRec = strCodRec
            inValue.strNom = strNom
            inValue.strTipoVia = strTipoVia
            inValue.strDir = strDir
            inValue.strNum = strNum
            inValue.strPiso = strPiso
            inValue.strPob = strPob
            inValue.strCP = strCP
            inValue.strTlf = strTlf
            inValue.strCodPro = strCodPro
            inValue.strCodAge = strCodAge
            inValue.strObs = strObs
            inValue.strCodTipoServ = strCodTipoServ
            inValue.strRef = strRef
            inValue.intBul = intBul
            inValue.dPeso = dPeso
            inValue.dReembolso = dReembolso
            inValue.dValor = dValor
            inValue.dCobCli = dCobCli
            inValue.boAcuse = boAcuse
            inValue.boRetorno = boRetorno
            inValue.boGestDes = boGestDes
            inValue.boSabado = boSabado
            inValue.strCodPais = strCodPais
            inValue.boDesSMS = boDesSMS
            inValue.boDesEmail = boDesEmail
            inValue.strDesMoviles = strDesMoviles
            inValue.strDesDirEmails = strDesDirEmails
            inValue.boDesAlta = boDesAlta
            inValue.boDesFin = boDesFin
            inValue.boDesInci = boDesInci
            inValue.boDesResInci = boDesResInci
            inValue.boDesRep = boDesRep
            inValue.dBaseImp = dBaseImp
            inValue.dImpuesto = dImpuesto
            ' The Campo members come after dImpuesto, so every argument that GrabaRecDestino2
            ' takes keeps its position. A call written for GrabaRecDestino2 needs only the five
            ' extra arguments added at the end.
            inValue.strCampo1 = strCampo1
            inValue.strCampo2 = strCampo2
            inValue.strCampo3 = strCampo3
            inValue.strCampo4 = strCampo4
            inValue.boCampo5 = boCampo5
            Dim retVal As Envialia.srWebService.GrabaRecDestino3Response = CType(Me,Envialia.srWebService.WebServService).GrabaRecDestino3(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
        End Sub
        
        ''' <summary>
        ''' GrabaRecogeme's request has origin-side address members only. Its response, like its
        ''' wrapper's outputs, has no destination fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GrabaRecogeme(ByVal request As Envialia.srWebService.GrabaRecogemeRequest) As Envialia.srWebService.GrabaRecogemeResponse Implements Envialia.srWebService.WebServService.GrabaRecogeme
            Return MyBase.Channel.GrabaRecogeme(request)
        End Function
        
        ''' <summary>
        ''' The four window times come in the order dtHoraRecIni, dtHoraRecFin, dtHoraRecIniTarde,
        ''' dtHoraRecFinTarde. GrabaRecogida and GrabaRecogida2 use a different order: dtHoraRecIni,
        ''' dtHoraRecIniTarde, dtHoraRecFin, dtHoraRecFinTarde. All four are Date, so a positional
        ''' call copied from those operations still compiles and silently swaps two of the times.
        ''' Named arguments prevent this. The outputs are origin-side only: there is no
        ''' strCodAgeDesOut or strCodProDesOut. The charge comes back as dPorteDebOut, not
        ''' fPorteDebOut.
        ''' </summary>
        Public Function GrabaRecogeme(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCod As String, ByVal strCodAgeCargo As String, _
                    ByVal strCodCli As String, ByVal strCodCliDep As String, ByVal strCodAgeOri As String, _
                    ByVal dtFecRec As Date, ByVal dtHoraRecIni As Date, ByVal dtHoraRecFin As Date, _
                    ByVal dtHoraRecIniTarde As Date, ByVal dtHoraRecFinTarde As Date, ByVal strNomOri As String, _
                    ByVal strTipoViaOri As String, ByVal strDirOri As String, ByVal strNumOri As String, _
                    ByVal strPisoOri As String, ByVal strPobOri As String, ByVal strCPOri As String, _
                    ByVal strTlfOri As String, ByVal strCodProOri As String, ByVal intBul As Integer, _
                    ByVal dPeso As Double, ByVal intEnvios As Integer, ByVal strObs As String, _
                    ByVal strRef As String, ByVal strPersContacto As String, ByVal strCodVeh As String, _
                    ByVal dAnticipo As Double, ByVal dValor As Double, ByVal dReembolso As Double, _
                    ByVal dCobCli As Double, ByVal dImpuesto As Double, ByVal dBaseImp As Double, _
                    ByVal boAutKm As Boolean, ByVal boSabado As Boolean, ByVal boAcuse As Boolean, _
                    ByVal boRetorno As Boolean, ByVal boGestOri As Boolean, ByVal boGestDes As Boolean, _
                    ByVal strCampo1 As String, ByVal strCampo2 As String, ByVal strCampo3 As String, _
                    ByVal strCampo4 As String, ByVal boCampo5 As Boolean, ByVal boRemSMS As Boolean, _
                    ByVal boRemEmail As Boolean, ByVal strRemMoviles As String, ByVal strRemDirEmails As String, _
                    ByVal boRemAlta As Boolean, ByVal boRemInci As Boolean, ByVal boRemResInci As Boolean, _
                    ByVal boRemRep As Boolean, ByRef strTipoRecOut As String, ByRef dtFecHoraAltaOut As Date, _
                    ByRef strCodAgeOriOut As String, ByRef strCodProOriOut As String, ByRef dPorteDebOut As Double) As String
            Dim inValue As Envialia.srWebService.GrabaRecogemeRequest = New Envialia.srWebService.GrabaRecogemeRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCod = strCod
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodCli = strCodCli
            inValue.strCodCliDep = strCodCliDep
            inValue.strCodAgeOri = strCodAgeOri
            inValue.dtFecRec = dtFecRec
            ' These assignments follow this method's own parameter order of Ini, Fin, IniTarde,
            ' FinTarde, and each value goes into the request member of the same name. The mapping
            ' from parameter to member is always correct here; the only risk is how the caller
            ' lines up the arguments.
            inValue.dtHoraRecIni = dtHoraRecIni
            inValue.dtHoraRecFin = dtHoraRecFin
            inValue.dtHoraRecIniTarde = dtHoraRecIniTarde
            inValue.dtHoraRecFinTarde = dtHoraRecFinTarde
            inValue.strNomOri = strNomOri
            inValue.strTipoViaOri = strTipoViaOri
            inValue.strDirOri = strDirOri
            inValue.strNumOri = strNumOri
            inValue.strPisoOri = strPisoOri
            inValue.strPobOri = strPobOri
            inValue.strCPOri = strCPOri
            inValue.strTlfOri = strTlfOri
            inValue.strCodProOri = strCodProOri
            inValue.intBul = intBul
            inValue.dPeso = dPeso
            ' Only GrabaRecogeme's request has intEnvios. It is an Integer sent unchecked next to
            ' intBul and dPeso, so zero or negative counts reach the service as given.
            inValue.intEnvios = intEnvios
            inValue.strObs = strObs
            inValue.strRef = strRef
            inValue.strPersContacto = strPersContacto
            inValue.strCodVeh = strCodVeh
            inValue.dAnticipo = dAnticipo
            inValue.dValor = dValor
            inValue.dReembolso = dReembolso
            inValue.dCobCli = dCobCli
            inValue.dImpuesto = dImpuesto
            inValue.dBaseImp = dBaseImp
            ' This method spells the name boAutKm with a lower-case m, while GrabaRecogida and
            ' GrabaRecogida2 spell it boAutKM. VB ignores the difference, so a named argument
            ' written either way binds to this parameter.
            inValue.boAutKm = boAutKm
            inValue.boSabado = boSabado
            inValue.boAcuse = boAcuse
            inValue.boRetorno = boRetorno
            inValue.boGestOri = boGestOri
            inValue.boGestDes = boGestDes
            inValue.strCampo1 = strCampo1
            inValue.strCampo2 = strCampo2
            inValue.strCampo3 = strCampo3
            inValue.strCampo4 = strCampo4
            inValue.boCampo5 = boCampo5
            inValue.boRemSMS = boRemSMS
            inValue.boRemEmail = boRemEmail
            inValue.strRemMoviles = strRemMoviles
            inValue.strRemDirEmails = strRemDirEmails
            inValue.boRemAlta = boRemAlta
            inValue.boRemInci = boRemInci
            inValue.boRemResInci = boRemResInci
            inValue.boRemRep = boRemRep
            Dim retVal As Envialia.srWebService.GrabaRecogemeResponse = CType(Me,Envialia.srWebService.WebServService).GrabaRecogeme(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strTipoRecOut = retVal.strTipoRecOut
            dtFecHoraAltaOut = retVal.dtFecHoraAltaOut
            strCodAgeOriOut = retVal.strCodAgeOriOut
            strCodProOriOut = retVal.strCodProOriOut
            dPorteDebOut = retVal.dPorteDebOut
            Return retVal.strCodOut
        End Function
        
        ''' <summary>
        ''' ConsEnvEstIncRef pairs with ConsEnvEstInc in the same way as the other Ref lookups: one
        ''' strRef goes in place of the three-part key.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvEstIncRef(ByVal request As Envialia.srWebService.ConsEnvEstIncRefRequest) As Envialia.srWebService.ConsEnvEstIncRefResponse Implements Envialia.srWebService.WebServService.ConsEnvEstIncRef
            Return MyBase.Channel.ConsEnvEstIncRef(request)
        End Function
        
        ''' <summary>
        ''' This looks shipments up by strRef and returns retVal.strEnvEstIncRef unparsed.
        ''' </summary>
        Public Function ConsEnvEstIncRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            Dim inValue As Envialia.srWebService.ConsEnvEstIncRefRequest = New Envialia.srWebService.ConsEnvEstIncRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsEnvEstIncRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvEstIncRef(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEnvEstIncRef
        End Function
        
        ''' <summary>
        ''' ConsRecEstIncRef takes strRef, while ConsRecEstInc takes strRecogida. The two members
        ''' are not interchangeable by name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecEstIncRef(ByVal request As Envialia.srWebService.ConsRecEstIncRefRequest) As Envialia.srWebService.ConsRecEstIncRefResponse Implements Envialia.srWebService.WebServService.ConsRecEstIncRef
            Return MyBase.Channel.ConsRecEstIncRef(request)
        End Function
        
        ''' <summary>
        ''' This looks pickups up by strRef and returns retVal.strRecEstIncRef unparsed.
        ''' </summary>
        Public Function ConsRecEstIncRef(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRef As String) As String
            Dim inValue As Envialia.srWebService.ConsRecEstIncRefRequest = New Envialia.srWebService.ConsRecEstIncRefRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRef = strRef
            Dim retVal As Envialia.srWebService.ConsRecEstIncRefResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecEstIncRef(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strRecEstIncRef
        End Function
        
        ''' <summary>
        ''' ConsEnvEstInc shares its three-part key with ConsEnvio, but its result comes back in a
        ''' member of its own, strEnvEstInc.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvEstInc(ByVal request As Envialia.srWebService.ConsEnvEstIncRequest) As Envialia.srWebService.ConsEnvEstIncResponse Implements Envialia.srWebService.WebServService.ConsEnvEstInc
            Return MyBase.Channel.ConsEnvEstInc(request)
        End Function
        
        ''' <summary>
        ''' This uses the same three-part shipment key as ConsEnvio and returns retVal.strEnvEstInc
        ''' unparsed.
        ''' </summary>
        Public Function ConsEnvEstInc(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strCodAgeCargo As String, ByVal strCodAgeOri As String, _
                    ByVal strAlbaran As String) As String
            Dim inValue As Envialia.srWebService.ConsEnvEstIncRequest = New Envialia.srWebService.ConsEnvEstIncRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAgeCargo = strCodAgeCargo
            inValue.strCodAgeOri = strCodAgeOri
            inValue.strAlbaran = strAlbaran
            Dim retVal As Envialia.srWebService.ConsEnvEstIncResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvEstInc(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEnvEstInc
        End Function
        
        ''' <summary>
        ''' ConsRecEstInc's request has a single key member, strRecogida, besides the header.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecEstInc(ByVal request As Envialia.srWebService.ConsRecEstIncRequest) As Envialia.srWebService.ConsRecEstIncResponse Implements Envialia.srWebService.WebServService.ConsRecEstInc
            Return MyBase.Channel.ConsRecEstInc(request)
        End Function
        
        ''' <summary>
        ''' The pickup key is passed as strRecogida here, whereas ConsRecEstados and
        ''' ConsRecIncidencias use strCodRec and ConsRecogida uses strCod.
        ''' </summary>
        Public Function ConsRecEstInc(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal strRecogida As String) As String
            Dim inValue As Envialia.srWebService.ConsRecEstIncRequest = New Envialia.srWebService.ConsRecEstIncRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strRecogida = strRecogida
            Dim retVal As Envialia.srWebService.ConsRecEstIncResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecEstInc(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strRecEstInc
        End Function
        
        ''' <summary>
        ''' The two CambioEstado operations are the only ones here chosen by a time window rather
        ''' than by a key or a single date. Their request types carry just the two Date limits
        ''' besides the header.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsEnvEstIncCambioEstado(ByVal request As Envialia.srWebService.ConsEnvEstIncCambioEstadoRequest) As Envialia.srWebService.ConsEnvEstIncCambioEstadoResponse Implements Envialia.srWebService.WebServService.ConsEnvEstIncCambioEstado
            Return MyBase.Channel.ConsEnvEstIncCambioEstado(request)
        End Function
        
        ''' <summary>
        ''' Both limits are sent exactly as given, including their time part. The wrapper does not
        ''' check that the start comes before the end. Unset Date values go out as Date.MinValue.
        ''' </summary>
        Public Function ConsEnvEstIncCambioEstado(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal dtFecHoraEstadoInicio As Date, ByVal dtFecHoraEstadoFin As Date) As String
            Dim inValue As Envialia.srWebService.ConsEnvEstIncCambioEstadoRequest = New Envialia.srWebService.ConsEnvEstIncCambioEstadoRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            ' The start and end are assigned by name, so swapping the two arguments by mistake
            ' compiles and sends a window whose end comes before its start. An end of 09:00 with a
            ' start of 14:00 on the same day goes out just as given.
            inValue.dtFecHoraEstadoInicio = dtFecHoraEstadoInicio
            inValue.dtFecHoraEstadoFin = dtFecHoraEstadoFin
            Dim retVal As Envialia.srWebService.ConsEnvEstIncCambioEstadoResponse = CType(Me,Envialia.srWebService.WebServService).ConsEnvEstIncCambioEstado(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            Return retVal.strEnvEstIncCambioEstado
        End Function
        
        ''' <summary>
        ''' ConsRecEstIncCambioEstado has the same request shape as the shipment-side form, but it
        ''' is a separate operation with its own response type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ConsRecEstIncCambioEstado(ByVal request As Envialia.srWebService.ConsRecEstIncCambioEstadoRequest) As Envialia.srWebService.ConsRecEstIncCambioEstadoResponse Implements Envialia.srWebService.WebServService.ConsRecEstIncCambioEstado
            Return MyBase.Channel.ConsRecEstIncCambioEstado(request)
        End Function
        
        ''' <summary>
        ''' This follows the same rules as ConsEnvEstIncCambioEstado: the limits are sent unchecked,
        ''' and unset values go out as Date.MinValue.
        ''' </summary>
        Public Function ConsRecEstIncCambioEstado(ByRef ROClientIDHeader As Envialia.srWebService.ROClientIDHeader, ByVal dtFecHoraEstadoInicio As Date, ByVal dtFecHoraEstadoFin As Date) As String
            Dim inValue As Envialia.srWebService.ConsRecEstIncCambioEstadoRequest = New Envialia.srWebService.ConsRecEstIncCambioEstadoRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.dtFecHoraEstadoInicio = dtFecHoraEstadoInicio
            inValue.dtFecHoraEstadoFin = dtFecHoraEstadoFin
            Dim retVal As Envialia.srWebService.ConsRecEstIncCambioEstadoResponse = CType(Me,Envialia.srWebService.WebServService).ConsRecEstIncCambioEstado(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            ' Whatever the service returns for the window comes back through this one string.
            ' Nothing here tells the caller how many records it covers.
            Return retVal.strRecEstIncCambioEstado
        End Function
    End Class
    
End Namespace
