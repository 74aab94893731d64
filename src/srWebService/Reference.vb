Namespace srWebService

    ''' <summary>
    ''' Client contract for the remote SOAP service. Each of its 43 operations sends one request
    ''' message class and returns one reply message class defined below. ConfigurationName must
    ''' equal the contract named on the client endpoint in configuration, or WCF finds no endpoint
    ''' for this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="srWebService.WebServService")>  _
    Public Interface WebServService

        ''' <summary>
        ''' As on every operation here, the client stamps Action on the request and ReplyAction
        ''' names the reply; XmlSerializerFormat makes XmlSerializer build both messages, and
        ''' SupportFaults has fault details read with it too. The reply body is the single string
        ''' strEnvio.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvio", ReplyAction:="urn:WebServService#ConsEnvioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvio(ByVal request As Envialia.srWebService.ConsEnvioRequest) As Envialia.srWebService.ConsEnvioResponse

        ''' <summary>
        ''' Takes only strRef and returns the single string strEnviosRef; several Ref operations
        ''' below have this same one-string-in, one-string-out shape and differ only in wrapper and
        ''' element names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnviosRef", ReplyAction:="urn:WebServService#ConsEnviosRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnviosRef(ByVal request As Envialia.srWebService.ConsEnviosRefRequest) As Envialia.srWebService.ConsEnviosRefResponse

        ''' <summary>
        ''' Reply is one String, strEnvEstados; this contract defines no typed list of states, so
        ''' any structure inside it is the caller's to parse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvEstados", ReplyAction:="urn:WebServService#ConsEnvEstadosResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvEstados(ByVal request As Envialia.srWebService.ConsEnvEstadosRequest) As Envialia.srWebService.ConsEnvEstadosResponse

        ''' <summary>
        ''' Same reference-only input as ConsEnviosRef, but the result comes back in
        ''' strEnvEstadosRef inside its own reply wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvEstadosRef", ReplyAction:="urn:WebServService#ConsEnvEstadosRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvEstadosRef(ByVal request As Envialia.srWebService.ConsEnvEstadosRefRequest) As Envialia.srWebService.ConsEnvEstadosRefResponse

        ''' <summary>
        ''' Keyed by one string, strCod, with the result returned as strRecogida.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecogida", ReplyAction:="urn:WebServService#ConsRecogidaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecogida(ByVal request As Envialia.srWebService.ConsRecogidaRequest) As Envialia.srWebService.ConsRecogidaResponse

        ''' <summary>
        ''' Reference lookup on the same pattern as ConsEnviosRef, returning strRecogidasRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecogidasRef", ReplyAction:="urn:WebServService#ConsRecogidasRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecogidasRef(ByVal request As Envialia.srWebService.ConsRecogidasRefRequest) As Envialia.srWebService.ConsRecogidasRefResponse

        ''' <summary>
        ''' The key element is strCodRec here, whereas ConsRecogida names its key strCod and
        ''' ConsRecEstInc names it strRecogida, so a value reused across these calls goes into a
        ''' differently named field each time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecEstados", ReplyAction:="urn:WebServService#ConsRecEstadosResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecEstados(ByVal request As Envialia.srWebService.ConsRecEstadosRequest) As Envialia.srWebService.ConsRecEstadosResponse

        ''' <summary>
        ''' strRef in, strRecEstadosRef out, matching the other Ref operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecEstadosRef", ReplyAction:="urn:WebServService#ConsRecEstadosRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecEstadosRef(ByVal request As Envialia.srWebService.ConsRecEstadosRefRequest) As Envialia.srWebService.ConsRecEstadosRefResponse

        ''' <summary>
        ''' The widest shipment request, 68 body members, paired with a 14-member reply that lacks
        ''' strCodTipoServOut, strCodPaisOut and boRetornoOut, which every later GrabaEnvio reply
        ''' includes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaEnvio", ReplyAction:="urn:WebServService#GrabaEnvioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaEnvio(ByVal request As Envialia.srWebService.GrabaEnvioRequest) As Envialia.srWebService.GrabaEnvioResponse

        ''' <summary>
        ''' Its request has no strAlbaran member, unlike GrabaEnvio and GrabaEnvio3 to 7; in this
        ''' exchange the only albaran element is strAlbaranOut in the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaEnvio2", ReplyAction:="urn:WebServService#GrabaEnvio2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaEnvio2(ByVal request As Envialia.srWebService.GrabaEnvio2Request) As Envialia.srWebService.GrabaEnvio2Response

        ''' <summary>
        ''' Request is GrabaEnvio2's plus strAlbaran at Order 2 and boInsert at Order 53, 54 members
        ''' in all; the reply layout is identical to GrabaEnvio2's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaEnvio3", ReplyAction:="urn:WebServService#GrabaEnvio3Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaEnvio3(ByVal request As Envialia.srWebService.GrabaEnvio3Request) As Envialia.srWebService.GrabaEnvio3Response

        ''' <summary>
        ''' Still 54 request members, but a different list from GrabaEnvio3: boDesSMS is gone,
        ''' strCodPais moves ahead of strDesMoviles and strDesDirEmails is added.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaEnvio4", ReplyAction:="urn:WebServService#GrabaEnvio4Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaEnvio4(ByVal request As Envialia.srWebService.GrabaEnvio4Request) As Envialia.srWebService.GrabaEnvio4Response

        ''' <summary>
        ''' Adds strFranjaHoraria, dtHoraEnvIni and dtHoraEnvFin ahead of boInsert, giving 57
        ''' request members; the reply keeps the 17-member layout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaEnvio5", ReplyAction:="urn:WebServService#GrabaEnvio5Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaEnvio5(ByVal request As Envialia.srWebService.GrabaEnvio5Request) As Envialia.srWebService.GrabaEnvio5Response

        ''' <summary>
        ''' Request matches GrabaEnvio5 in members and Order apart from the spelling strTipoviaOri;
        ''' the reply grows to 19 members with strCodAgeOriOut and strCodProOriOut.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaEnvio6", ReplyAction:="urn:WebServService#GrabaEnvio6Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaEnvio6(ByVal request As Envialia.srWebService.GrabaEnvio6Request) As Envialia.srWebService.GrabaEnvio6Response

        ''' <summary>
        ''' Drops strCodRep, appends strCampo1 to strCampo4 and boCampo5, 61 request members; the
        ''' reply layout is GrabaEnvio6's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaEnvio7", ReplyAction:="urn:WebServService#GrabaEnvio7Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaEnvio7(ByVal request As Envialia.srWebService.GrabaEnvio7Request) As Envialia.srWebService.GrabaEnvio7Response

        ''' <summary>
        ''' 54-member request and 8-member reply ending in strCodOut; its reply layout is shared
        ''' with GrabaRecogida2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaRecogida", ReplyAction:="urn:WebServService#GrabaRecogidaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaRecogida(ByVal request As Envialia.srWebService.GrabaRecogidaRequest) As Envialia.srWebService.GrabaRecogidaResponse

        ''' <summary>
        ''' Largest request in the contract, 75 members: no strCodAgeSol, but adds the boRem and
        ''' strRem group, the boDes and strDes group and the Campo fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaRecogida2", ReplyAction:="urn:WebServService#GrabaRecogida2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaRecogida2(ByVal request As Envialia.srWebService.GrabaRecogida2Request) As Envialia.srWebService.GrabaRecogida2Response

        ''' <summary>
        ''' Takes only the Date dtFecha and returns the single string strInfEnvios.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#InfEnvios", ReplyAction:="urn:WebServService#InfEnviosResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InfEnvios(ByVal request As Envialia.srWebService.InfEnviosRequest) As Envialia.srWebService.InfEnviosResponse

        ''' <summary>
        ''' Sends strAlbaran alone; every later label operation puts strCodAgeOri before it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEtiquetaEnvio", ReplyAction:="urn:WebServService#ConsEtiquetaEnvioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEtiquetaEnvio(ByVal request As Envialia.srWebService.ConsEtiquetaEnvioRequest) As Envialia.srWebService.ConsEtiquetaEnvioResponse

        ''' <summary>
        ''' strCodAgeOri and strAlbaran in, strEtiqueta out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEtiquetaEnvio2", ReplyAction:="urn:WebServService#ConsEtiquetaEnvio2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEtiquetaEnvio2(ByVal request As Envialia.srWebService.ConsEtiquetaEnvio2Request) As Envialia.srWebService.ConsEtiquetaEnvio2Response

        ''' <summary>
        ''' Same request members and Orders as ConsEtiquetaEnvio2; only the wrapper and action names
        ''' differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEtiquetaEnvio3", ReplyAction:="urn:WebServService#ConsEtiquetaEnvio3Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEtiquetaEnvio3(ByVal request As Envialia.srWebService.ConsEtiquetaEnvio3Request) As Envialia.srWebService.ConsEtiquetaEnvio3Response

        ''' <summary>
        ''' Adds boPaginaA4 and intNumEtiqImpresasA4 after the key strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEtiquetaEnvio4", ReplyAction:="urn:WebServService#ConsEtiquetaEnvio4Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEtiquetaEnvio4(ByVal request As Envialia.srWebService.ConsEtiquetaEnvio4Request) As Envialia.srWebService.ConsEtiquetaEnvio4Response

        ''' <summary>
        ''' Inserts strBulto after strAlbaran, ahead of the two page options.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEtiquetaEnvio5", ReplyAction:="urn:WebServService#ConsEtiquetaEnvio5Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEtiquetaEnvio5(ByVal request As Envialia.srWebService.ConsEtiquetaEnvio5Request) As Envialia.srWebService.ConsEtiquetaEnvio5Response

        ''' <summary>
        ''' Keyed by strCodAgeCargo, strCodAgeOri and strAlbaran, the same three strings in the same
        ''' Order as the ConsEnvPODDig, ConsEnvPODDig2, BorraEnvio and ConsEnvEstInc requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvIncidencias", ReplyAction:="urn:WebServService#ConsEnvIncidenciasResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvIncidencias(ByVal request As Envialia.srWebService.ConsEnvIncidenciasRequest) As Envialia.srWebService.ConsEnvIncidenciasResponse

        ''' <summary>
        ''' Reference-only input returning strEnvIncidenciasRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvIncidenciasRef", ReplyAction:="urn:WebServService#ConsEnvIncidenciasRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvIncidenciasRef(ByVal request As Envialia.srWebService.ConsEnvIncidenciasRefRequest) As Envialia.srWebService.ConsEnvIncidenciasRefResponse

        ''' <summary>
        ''' Keyed by strCodRec, like ConsRecEstados.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecIncidencias", ReplyAction:="urn:WebServService#ConsRecIncidenciasResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecIncidencias(ByVal request As Envialia.srWebService.ConsRecIncidenciasRequest) As Envialia.srWebService.ConsRecIncidenciasResponse

        ''' <summary>
        ''' strRef in, strRecIncidenciasRef out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecIncidenciasRef", ReplyAction:="urn:WebServService#ConsRecIncidenciasRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecIncidenciasRef(ByVal request As Envialia.srWebService.ConsRecIncidenciasRefRequest) As Envialia.srWebService.ConsRecIncidenciasRefResponse

        ''' <summary>
        ''' Three-string key in; the reply is the String strURLEnvPODDig.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvPODDig", ReplyAction:="urn:WebServService#ConsEnvPODDigResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvPODDig(ByVal request As Envialia.srWebService.ConsEnvPODDigRequest) As Envialia.srWebService.ConsEnvPODDigResponse

        ''' <summary>
        ''' Same input as ConsEnvPODDig, but the reply puts a Boolean boDigitalizado ahead of the
        ''' URL string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvPODDig2", ReplyAction:="urn:WebServService#ConsEnvPODDig2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvPODDig2(ByVal request As Envialia.srWebService.ConsEnvPODDig2Request) As Envialia.srWebService.ConsEnvPODDig2Response

        ''' <summary>
        ''' strRef in, strURLEnvPODDigRef out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvPODDigRef", ReplyAction:="urn:WebServService#ConsEnvPODDigRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvPODDigRef(ByVal request As Envialia.srWebService.ConsEnvPODDigRefRequest) As Envialia.srWebService.ConsEnvPODDigRefResponse

        ''' <summary>
        ''' The only operation whose reply body is a single Integer, intCodError; this contract
        ''' defines no meaning for its values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#BorraEnvio", ReplyAction:="urn:WebServService#BorraEnvioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BorraEnvio(ByVal request As Envialia.srWebService.BorraEnvioRequest) As Envialia.srWebService.BorraEnvioResponse

        ''' <summary>
        ''' Takes strEnvios with the two page options and returns strEtiqueta; unlike the single
        ''' label operations it has no strCodAgeOri.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEtiquetaEnvioMasiva", ReplyAction:="urn:WebServService#ConsEtiquetaEnvioMasivaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEtiquetaEnvioMasiva(ByVal request As Envialia.srWebService.ConsEtiquetaEnvioMasivaRequest) As Envialia.srWebService.ConsEtiquetaEnvioMasivaResponse

        ''' <summary>
        ''' Date in, single string strInfEnvEstPOD out, the same shape as InfEnvios.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#InfEnvEstPOD", ReplyAction:="urn:WebServService#InfEnvEstPODResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InfEnvEstPOD(ByVal request As Envialia.srWebService.InfEnvEstPODRequest) As Envialia.srWebService.InfEnvEstPODResponse

        ''' <summary>
        ''' Its reply has only the header and no body members, so a caller learns only whether the
        ''' call returned or threw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaRecDestino", ReplyAction:="urn:WebServService#GrabaRecDestinoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaRecDestino(ByVal request As Envialia.srWebService.GrabaRecDestinoRequest) As Envialia.srWebService.GrabaRecDestinoResponse

        ''' <summary>
        ''' Adds dBaseImp and dImpuesto to the GrabaRecDestino request; the reply again has no body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaRecDestino2", ReplyAction:="urn:WebServService#GrabaRecDestino2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaRecDestino2(ByVal request As Envialia.srWebService.GrabaRecDestino2Request) As Envialia.srWebService.GrabaRecDestino2Response

        ''' <summary>
        ''' Adds the Campo fields after GrabaRecDestino2's members; the reply still has no body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaRecDestino3", ReplyAction:="urn:WebServService#GrabaRecDestino3Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaRecDestino3(ByVal request As Envialia.srWebService.GrabaRecDestino3Request) As Envialia.srWebService.GrabaRecDestino3Response

        ''' <summary>
        ''' Request with origin fields only; its 6-member reply names the Double dPorteDebOut where
        ''' GrabaRecogida's reply has fPorteDebOut.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#GrabaRecogeme", ReplyAction:="urn:WebServService#GrabaRecogemeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GrabaRecogeme(ByVal request As Envialia.srWebService.GrabaRecogemeRequest) As Envialia.srWebService.GrabaRecogemeResponse

        ''' <summary>
        ''' Reference-only lookup returning strEnvEstIncRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvEstIncRef", ReplyAction:="urn:WebServService#ConsEnvEstIncRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvEstIncRef(ByVal request As Envialia.srWebService.ConsEnvEstIncRefRequest) As Envialia.srWebService.ConsEnvEstIncRefResponse

        ''' <summary>
        ''' Reference-only lookup returning strRecEstIncRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecEstIncRef", ReplyAction:="urn:WebServService#ConsRecEstIncRefResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecEstIncRef(ByVal request As Envialia.srWebService.ConsRecEstIncRefRequest) As Envialia.srWebService.ConsRecEstIncRefResponse

        ''' <summary>
        ''' Three-string key in, strEnvEstInc out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvEstInc", ReplyAction:="urn:WebServService#ConsEnvEstIncResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvEstInc(ByVal request As Envialia.srWebService.ConsEnvEstIncRequest) As Envialia.srWebService.ConsEnvEstIncResponse

        ''' <summary>
        ''' Key element named strRecogida, returning strRecEstInc.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecEstInc", ReplyAction:="urn:WebServService#ConsRecEstIncResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecEstInc(ByVal request As Envialia.srWebService.ConsRecEstIncRequest) As Envialia.srWebService.ConsRecEstIncResponse

        ''' <summary>
        ''' Takes two Dates and no shipment key; the result is the single string
        ''' strEnvEstIncCambioEstado.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsEnvEstIncCambioEstado", ReplyAction:="urn:WebServService#ConsEnvEstIncCambioEstadoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsEnvEstIncCambioEstado(ByVal request As Envialia.srWebService.ConsEnvEstIncCambioEstadoRequest) As Envialia.srWebService.ConsEnvEstIncCambioEstadoResponse

        ''' <summary>
        ''' Same two-Date input as ConsEnvEstIncCambioEstado, returning strRecEstIncCambioEstado.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:WebServService#ConsRecEstIncCambioEstado", ReplyAction:="urn:WebServService#ConsRecEstIncCambioEstadoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ConsRecEstIncCambioEstado(ByVal request As Envialia.srWebService.ConsRecEstIncCambioEstadoRequest) As Envialia.srWebService.ConsRecEstIncCambioEstadoResponse

    End Interface

    ''' <summary>
    ''' Reply of ConsEnvio. With IsWrapped set, WCF expects one body element named by WrapperName in
    ''' the shared namespace and reads the body members as its children in Order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvioResponse
        ''' <summary>
        ''' Carried in the SOAP header block, outside the wrapper, so it has no body Order; every
        ''' message class in this file declares the same header field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0 and the only body member; a String, so it stays Nothing when the reply lacks the
        ''' element, and callers should test for that before parsing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvio As String
    End Class

    ''' <summary>
    ''' Request of ConsEnviosRef. Request wrappers lack the Response suffix of reply wrappers; the
    ''' body is one strRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnviosRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnviosRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' XmlSerializer takes the element name from the field name, so renaming this field changes
        ''' the element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnviosRef, read from the wrapper whose name ends in ConsEnviosRefResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnviosRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnviosRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' The whole result arrives in this one String; the contract gives it no inner structure.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnviosRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvEstados; like the other query replies, its body is a single String at Order
    ''' 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstadosResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstadosResponse
        ''' <summary>
        ''' Header members are read from the reply's SOAP header independently of the wrapper
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Nothing when the element is missing, so an empty result and an absent one must be told
        ''' apart by the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvEstados As String
    End Class

    ''' <summary>
    ''' Same single strRef body as ConsEnviosRefRequest; only the wrapper name differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstadosRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstadosRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0, the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvEstadosRef.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstadosRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstadosRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result, Nothing when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvEstadosRef As String
    End Class

    ''' <summary>
    ''' Request of ConsRecogida, keyed by one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecogida", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecogidaRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Element name strCod; ConsRecEstados calls its key strCodRec and ConsRecEstInc calls it
        ''' strRecogida.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCod As String
    End Class

    ''' <summary>
    ''' Reply of ConsRecogida.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecogidaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecogidaResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Shares its name with the key element of ConsRecEstIncRequest, but here it is a reply
        ''' member inside a different wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecogida As String
    End Class

    ''' <summary>
    ''' Request of ConsRecogidasRef with one strRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecogidasRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecogidasRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0, the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsRecogidasRef.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecogidasRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecogidasRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecogidasRef As String
    End Class

    ''' <summary>
    ''' Request of ConsRecEstados.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstados", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstadosRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Named strCodRec; ConsRecIncidenciasRequest uses the same element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodRec As String
    End Class

    ''' <summary>
    ''' Reply of ConsRecEstados.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstadosResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstadosResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' The single result string; Nothing if the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecEstados As String
    End Class

    ''' <summary>
    ''' Request of ConsRecEstadosRef with one strRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstadosRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstadosRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0, the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsRecEstadosRef.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstadosRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstadosRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecEstadosRef As String
    End Class

    ''' <summary>
    ''' Request of GrabaEnvio with 68 body members at Orders 0 to 67 without gaps. XmlSerializer
    ''' writes them in that order, and every Double, Integer, Boolean and Date member is always
    ''' written, so a field left unset still sends 0, False or Date.MinValue instead of being
    ''' omitted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvioRequest
        ''' <summary>
        ''' The only member outside the body; it travels in the SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0, first child of the wrapper; strCodAgeCargo, strCodAgeOri and strAlbaran open
        ''' this request in the same Order as the three-string lookup requests such as
        ''' BorraEnvioRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2; GrabaEnvio2Request has no such member, so values copied from that class need
        ''' this one filled separately.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
        ''' <summary>
        ''' A Date, so it is always sent; left unset it goes out as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dtFecha As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodTipoServ As String
        ''' <summary>
        ''' Order 6, followed by strCodCliDep at 7, the last member before the origin group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCodCliDep As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strNomOri As String
        ''' <summary>
        ''' The origin group runs from strNomOri at 8 to strTlfOri at 16; here strCodProOri (15)
        ''' comes before strTlfOri (16), while the pickup requests put the phone first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strCPOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strCodProOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strTlfOri As String
        ''' <summary>
        ''' Order 17 opens the destination group, which mirrors the nine origin members field for
        ''' field at Orders 17 to 25.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strNomDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCPDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strCodProDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strTlfDes As String
        ''' <summary>
        ''' Integer, always sent, 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public intDoc As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public intPaq As Integer
        ''' <summary>
        ''' A Double; a Decimal weight such as Pacote.Peso has to be converted to reach it, and 2.5D
        ''' converts exactly, though not every Decimal has an exact Double.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public dPesoOri As Double
        ''' <summary>
        ''' Orders 28 to 31 hold four Doubles, and dPesoVolpes to dLargoVolpes at 32 to 35 repeat
        ''' the same stems with a Volpes suffix; only this request sends that Volpes group, while
        ''' every GrabaEnvio reply returns the Out versions.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public dAltoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public dAnchoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public dLargoOri As Double
        ''' <summary>
        ''' Order 32; the Volpes inputs end at dLargoVolpes, Order 35.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public dPesoVolpes As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dAltoVolpes As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dAnchoVolpes As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public dLargoVolpes As Double
        ''' <summary>
        ''' Order 36, followed by dReembolsoAnterior at 37; the Anterior members appear only in this
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public dReembolsoAnterior As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public dAnticipo As Double
        ''' <summary>
        ''' Order 41; dCobCliAnterior follows at 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public dAnticipoAnterior As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public dCobCli As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public dCobCliAnterior As Double
        ''' <summary>
        ''' Order 43; the replies carry dPorteDebOut and have no Anterior counterpart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public dPorteDebAnterior As Double
        ''' <summary>
        ''' Order 44, the first String after the money group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public strObs As String
        ''' <summary>
        ''' Only this request sends dtFecEntr, while every GrabaEnvio reply has dtFecEntrOut; unset
        ''' it goes out as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public dtFecEntr As Date
        ''' <summary>
        ''' Orders 46 to 52 are Booleans, each always sent and False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public boGestDes As Boolean
        ''' <summary>
        ''' Order 50; boAnulado is also in GrabaEnvio2 to 7.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public boAnulado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public boAcuse As Boolean
        ''' <summary>
        ''' Only GrabaEnvio sends boTecleDes, yet all seven GrabaEnvio replies return boTecleDesOut.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public boTecleDes As Boolean
        ''' <summary>
        ''' Order 53; GrabaEnvio7Request drops this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53)>  _
        Public strCodRep As String
        ''' <summary>
        ''' Order 54; the Ref query operations such as ConsEnviosRef take a single element with this
        ''' same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=54)>  _
        Public strRef As String
        ''' <summary>
        ''' Order 55; strAsociadoRet and strTipoAsoc appear only in this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=55)>  _
        Public strAsociadoRet As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=56)>  _
        Public strTipoAsoc As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=57)>  _
        Public strCodSalRuta As String
        ''' <summary>
        ''' Order 58, before dImpuesto at 59; the pickup requests put dImpuesto first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=58)>  _
        Public dBaseImp As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=59)>  _
        Public dImpuesto As Double
        ''' <summary>
        ''' Orders 60 and 61, boValidado and boCliente, exist only in this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=60)>  _
        Public boValidado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=61)>  _
        Public boCliente As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=62)>  _
        Public boPorteDebCli As Boolean
        ''' <summary>
        ''' Order 63, followed by four more members here, whereas GrabaEnvio3 to 7 place boInsert at
        ''' or near the end.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=63)>  _
        Public boInsert As Boolean
        ''' <summary>
        ''' Sent here; the reply returns strTipoEnvOut as a separate element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=64)>  _
        Public strTipoEnvOld As String
        ''' <summary>
        ''' Order 65; strPersContacto is in every GrabaEnvio request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=65)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Order 66; GrabaEnvio2 and 3 also send boDesSMS, and GrabaEnvio4 onward drop it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=66)>  _
        Public boDesSMS As Boolean
        ''' <summary>
        ''' Last member, Order 67.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=67)>  _
        Public strDesMoviles As String
    End Class

    ''' <summary>
    ''' Reply of GrabaEnvio with 14 body members at Orders 0 to 13. Unlike the later GrabaEnvio
    ''' replies it starts with the four VolpesOut Doubles and has no strCodTipoServOut,
    ''' strCodPaisOut or boRetornoOut.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvioResponse
        ''' <summary>
        ''' Read from the reply's SOAP header, not from the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0 here but Order 1 in the GrabaEnvio2 to 7 replies, where strCodTipoServOut comes
        ''' first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dPesoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dAltoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public dAnchoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dLargoVolpesOut As Double
        ''' <summary>
        ''' A Date, so a reply without this element leaves Date.MinValue; a Date has no Nothing
        ''' state.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dtFecEntrOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strTipoEnvOut As String
        ''' <summary>
        ''' Order 6, a Date like dtFecEntrOut.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public dtFecHoraAltaOut As Date
        ''' <summary>
        ''' Order 7, a Double; 0 if the reply omits it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dKmsManOut As Double
        ''' <summary>
        ''' Boolean, False when absent, indistinguishable from a sent False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public boTecleDesOut As Boolean
        ''' <summary>
        ''' Returned as its own element, distinct from the strCodAgeDes sent in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strCodAgeDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodProDesOut As String
        ''' <summary>
        ''' Order 11, a Double named dPorteDebOut in every GrabaEnvio reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public dPorteDebOut As Double
        ''' <summary>
        ''' Order 12; each GrabaEnvio reply has a strGuidOut just before strAlbaranOut.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strGuidOut As String
        ''' <summary>
        ''' Order 13, the last member; in every GrabaEnvio reply the albaran element comes last.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strAlbaranOut As String
    End Class

    ''' <summary>
    ''' Request of GrabaEnvio2 with 52 body members at Orders 0 to 51. It has no strAlbaran, so
    ''' dtFecha sits at Order 2 and every later shared field has a different Order than in
    ''' GrabaEnvioRequest; it also lacks the Volpes, Anterior, dtFecEntr, boTecleDes and boInsert
    ''' members among others, and ends with strCodPais.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio2Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0, as in every GrabaEnvio request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2 here versus 3 in GrabaEnvio and GrabaEnvio3 to 7, because strAlbaran is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public dtFecha As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strCodAgeDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strCodCliDep As String
        ''' <summary>
        ''' Order 7 starts the origin group here, one earlier than in GrabaEnvioRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strNomOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strCPOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strCodProOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strTlfOri As String
        ''' <summary>
        ''' Order 16 starts the destination group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strNomDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strCPDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCodProDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strTlfDes As String
        ''' <summary>
        ''' Order 25 here, 26 in GrabaEnvioRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public intDoc As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public intPaq As Integer
        ''' <summary>
        ''' Order 27, a Double; a Decimal weight must be converted to fill it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public dPesoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public dAltoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public dAnchoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public dLargoOri As Double
        ''' <summary>
        ''' Order 31, directly after dLargoOri, since this request has no Volpes members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dAnticipo As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dCobCli As Double
        ''' <summary>
        ''' Order 35, the last money Double before strObs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public strObs As String
        ''' <summary>
        ''' Booleans from 36 to 41, each always sent, False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public boAnulado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public boAcuse As Boolean
        ''' <summary>
        ''' Order 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public strCodRep As String
        ''' <summary>
        ''' Order 43, the same element name the Ref queries use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public strRef As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public strCodSalRuta As String
        ''' <summary>
        ''' Order 45, before dImpuesto at 46.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public dBaseImp As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public dImpuesto As Double
        ''' <summary>
        ''' Order 47, always sent as a Boolean.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public boPorteDebCli As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Order 49; GrabaEnvio3 still sends boDesSMS, GrabaEnvio4 onward do not.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public boDesSMS As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public strDesMoviles As String
        ''' <summary>
        ''' Last member, Order 51; GrabaEnvio has no strCodPais, and GrabaEnvio4 to 7 move it ahead
        ''' of strDesMoviles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public strCodPais As String
    End Class

    ''' <summary>
    ''' Reply of GrabaEnvio2 with 17 body members at Orders 0 to 16; the GrabaEnvio3, 4 and 5
    ''' replies share this exact layout. It extends GrabaEnvioResponse with strCodTipoServOut at the
    ''' front and strCodPaisOut and boRetornoOut before strGuidOut.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio2Response
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0; it shifts every member that GrabaEnvioResponse also has one Order later, e.g.
        ''' dPesoVolpesOut from 0 to 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodTipoServOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dPesoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public dAltoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dAnchoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dLargoVolpesOut As Double
        ''' <summary>
        ''' Order 5, a Date, Date.MinValue when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtFecEntrOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strTipoEnvOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtFecHoraAltaOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dKmsManOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public boTecleDesOut As Boolean
        ''' <summary>
        ''' Order 10; returned apart from the strCodAgeDes sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAgeDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strCodProDesOut As String
        ''' <summary>
        ''' Order 12, a Double.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public dPorteDebOut As Double
        ''' <summary>
        ''' Order 13, not present in GrabaEnvioResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strCodPaisOut As String
        ''' <summary>
        ''' Boolean; a reply that omits it reads as False, the same as an explicit False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public boRetornoOut As Boolean
        ''' <summary>
        ''' Order 15.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strGuidOut As String
        ''' <summary>
        ''' Order 16, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strAlbaranOut As String
    End Class

    ''' <summary>
    ''' Request of GrabaEnvio3 with 54 body members. It is GrabaEnvio2Request with strAlbaran put
    ''' back at Order 2 and boInsert appended at 53, so each shared field sits one Order later than
    ''' there, e.g. strCodPais at 52 instead of 51.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio3", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio3Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2, restored after its absence from GrabaEnvio2Request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
        ''' <summary>
        ''' Order 3, as in GrabaEnvioRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dtFecha As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCodCliDep As String
        ''' <summary>
        ''' Origin group from Order 8 to 16, the same positions as in GrabaEnvioRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strNomOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strCPOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strCodProOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strTlfOri As String
        ''' <summary>
        ''' Destination group from Order 17 to 25.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strNomDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCPDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strCodProDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strTlfDes As String
        ''' <summary>
        ''' Order 26 here, 25 in GrabaEnvio2Request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public intDoc As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public intPaq As Integer
        ''' <summary>
        ''' A Double at Order 28; the four Ori Doubles run from 28 to 31.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public dPesoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public dAltoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public dAnchoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public dLargoOri As Double
        ''' <summary>
        ''' Order 32, directly after the Ori Doubles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dAnticipo As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public dCobCli As Double
        ''' <summary>
        ''' Order 36.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public strObs As String
        ''' <summary>
        ''' Booleans from 37 to 42, each always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public boAnulado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public boAcuse As Boolean
        ''' <summary>
        ''' Order 43.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public strCodRep As String
        ''' <summary>
        ''' Order 44.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public strRef As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public strCodSalRuta As String
        ''' <summary>
        ''' Order 46, before dImpuesto at 47.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public dBaseImp As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public dImpuesto As Double
        ''' <summary>
        ''' Order 48.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public boPorteDebCli As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Order 50; GrabaEnvio3 is the last variant that sends boDesSMS.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public boDesSMS As Boolean
        ''' <summary>
        ''' Order 51.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public strDesMoviles As String
        ''' <summary>
        ''' Order 52, after strDesMoviles; GrabaEnvio4 onward place it before.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public strCodPais As String
        ''' <summary>
        ''' Last member, Order 53; a Boolean, so it is always sent, False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53)>  _
        Public boInsert As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaEnvio3, with the same 17 members in the same Order as GrabaEnvio2Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio3Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio3Response
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodTipoServOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dPesoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public dAltoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dAnchoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dLargoVolpesOut As Double
        ''' <summary>
        ''' Order 5, a Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtFecEntrOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strTipoEnvOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtFecHoraAltaOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dKmsManOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public boTecleDesOut As Boolean
        ''' <summary>
        ''' Order 10.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAgeDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strCodProDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public dPorteDebOut As Double
        ''' <summary>
        ''' Order 13.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strCodPaisOut As String
        ''' <summary>
        ''' Order 14; False when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public boRetornoOut As Boolean
        ''' <summary>
        ''' Order 15.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strGuidOut As String
        ''' <summary>
        ''' Order 16, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strAlbaranOut As String
    End Class

    ''' <summary>
    ''' Request of GrabaEnvio4 with 54 body members, the same count as GrabaEnvio3Request but not
    ''' the same list: boDesSMS is gone, strCodPais moves up to Order 50 ahead of strDesMoviles at
    ''' 51, and strDesDirEmails takes 52 before boInsert at 53.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio4", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio4Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dtFecha As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCodCliDep As String
        ''' <summary>
        ''' Origin group from 8 to 16, as in GrabaEnvio3Request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strNomOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strCPOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strCodProOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strTlfOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strNomDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCPDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strCodProDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strTlfDes As String
        ''' <summary>
        ''' Order 26.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public intDoc As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public intPaq As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public dPesoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public dAltoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public dAnchoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public dLargoOri As Double
        ''' <summary>
        ''' Order 32.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dAnticipo As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public dCobCli As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public strObs As String
        ''' <summary>
        ''' Booleans from 37 to 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public boAnulado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public boAcuse As Boolean
        ''' <summary>
        ''' Order 43.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public strCodRep As String
        ''' <summary>
        ''' Order 44.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public strRef As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public strCodSalRuta As String
        ''' <summary>
        ''' Order 46.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public dBaseImp As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public dImpuesto As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public boPorteDebCli As Boolean
        ''' <summary>
        ''' Order 49, the last member that matches GrabaEnvio3Request's position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Order 50, one position earlier than strDesMoviles, the reverse of GrabaEnvio2 and 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public strCodPais As String
        ''' <summary>
        ''' Order 51.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public strDesMoviles As String
        ''' <summary>
        ''' Order 52, first sent in this variant and kept in GrabaEnvio5 to 7.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public strDesDirEmails As String
        ''' <summary>
        ''' Last member, Order 53.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53)>  _
        Public boInsert As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaEnvio4, with the 17-member layout of GrabaEnvio2Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio4Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio4Response
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodTipoServOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dPesoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public dAltoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dAnchoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dLargoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtFecEntrOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strTipoEnvOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtFecHoraAltaOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dKmsManOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public boTecleDesOut As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAgeDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strCodProDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public dPorteDebOut As Double
        ''' <summary>
        ''' Order 13.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strCodPaisOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public boRetornoOut As Boolean
        ''' <summary>
        ''' Order 15.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strGuidOut As String
        ''' <summary>
        ''' Order 16, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strAlbaranOut As String
    End Class

    ''' <summary>
    ''' Request of GrabaEnvio5 with 57 body members: GrabaEnvio4Request plus strFranjaHoraria,
    ''' dtHoraEnvIni and dtHoraEnvFin at Orders 53 to 55, which pushes boInsert to 56.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio5", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio5Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dtFecha As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCodCliDep As String
        ''' <summary>
        ''' Origin group from 8 to 16.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strNomOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strCPOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strCodProOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strTlfOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strNomDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCPDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strCodProDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strTlfDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public intDoc As Integer
        ''' <summary>
        ''' Order 27.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public intPaq As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public dPesoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public dAltoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public dAnchoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public dLargoOri As Double
        ''' <summary>
        ''' Order 32.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dAnticipo As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public dCobCli As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public strObs As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public boAnulado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public boAcuse As Boolean
        ''' <summary>
        ''' Order 43.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public strCodRep As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public strRef As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public strCodSalRuta As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public dBaseImp As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public dImpuesto As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public boPorteDebCli As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Order 50.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public strCodPais As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public strDesMoviles As String
        ''' <summary>
        ''' Order 52.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public strDesDirEmails As String
        ''' <summary>
        ''' Order 53, a String that GrabaEnvio4Request does not have.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53)>  _
        Public strFranjaHoraria As String
        ''' <summary>
        ''' Date at Order 54, always sent; Date.MinValue when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=54)>  _
        Public dtHoraEnvIni As Date
        ''' <summary>
        ''' Date at Order 55; nothing in this class requires it to follow dtHoraEnvIni.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=55)>  _
        Public dtHoraEnvFin As Date
        ''' <summary>
        ''' Last member, Order 56.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=56)>  _
        Public boInsert As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaEnvio5, the last variant with the 17-member reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio5Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio5Response
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodTipoServOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dPesoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public dAltoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dAnchoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dLargoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtFecEntrOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strTipoEnvOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtFecHoraAltaOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dKmsManOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public boTecleDesOut As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAgeDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strCodProDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public dPorteDebOut As Double
        ''' <summary>
        ''' Order 13.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strCodPaisOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public boRetornoOut As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strGuidOut As String
        ''' <summary>
        ''' Order 16, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strAlbaranOut As String
    End Class

    ''' <summary>
    ''' Request of GrabaEnvio6 with 57 body members in the same Order as GrabaEnvio5Request; the one
    ''' difference is that Order 9 is spelled strTipoviaOri, with a lowercase v.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio6", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio6Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dtFecha As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCodCliDep As String
        ''' <summary>
        ''' Order 8, the start of the origin group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strNomOri As String
        ''' <summary>
        ''' XmlSerializer uses the field name as the element name and XML names are case-sensitive,
        ''' so this sends strTipoviaOri, not strTipoViaOri as the other variants do; changing its
        ''' case changes the element on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strTipoviaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strCPOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strCodProOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strTlfOri As String
        ''' <summary>
        ''' Order 17, the start of the destination group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strNomDes As String
        ''' <summary>
        ''' Spelled with a capital V, unlike strTipoviaOri in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCPDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strCodProDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strTlfDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public intDoc As Integer
        ''' <summary>
        ''' Order 27.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public intPaq As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public dPesoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public dAltoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public dAnchoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public dLargoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dAnticipo As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public dCobCli As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public strObs As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public boAnulado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public boAcuse As Boolean
        ''' <summary>
        ''' Order 43; GrabaEnvio6 still sends strCodRep.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public strCodRep As String
        ''' <summary>
        ''' Order 44.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public strRef As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public strCodSalRuta As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public dBaseImp As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public dImpuesto As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public boPorteDebCli As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Order 50.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public strCodPais As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public strDesMoviles As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public strDesDirEmails As String
        ''' <summary>
        ''' Order 53.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53)>  _
        Public strFranjaHoraria As String
        ''' <summary>
        ''' Order 54, a Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=54)>  _
        Public dtHoraEnvIni As Date
        ''' <summary>
        ''' Order 55, a Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=55)>  _
        Public dtHoraEnvFin As Date
        ''' <summary>
        ''' Last member, Order 56.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=56)>  _
        Public boInsert As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaEnvio6 with 19 body members at Orders 0 to 18. It inserts strCodAgeOriOut at
    ''' 10 and strCodProOriOut at 12, so every member from strCodAgeDesOut onward moves later, e.g.
    ''' strAlbaranOut from 16 to 18.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio6Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio6Response
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodTipoServOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dPesoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public dAltoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dAnchoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dLargoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtFecEntrOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strTipoEnvOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtFecHoraAltaOut As Date
        ''' <summary>
        ''' Order 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dKmsManOut As Double
        ''' <summary>
        ''' Order 9.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public boTecleDesOut As Boolean
        ''' <summary>
        ''' Order 10, not present in the 17-member replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAgeOriOut As String
        ''' <summary>
        ''' Order 11 here, 10 in the GrabaEnvio2 to 5 replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strCodAgeDesOut As String
        ''' <summary>
        ''' Order 12, also new in this reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strCodProOriOut As String
        ''' <summary>
        ''' Order 13.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strCodProDesOut As String
        ''' <summary>
        ''' Order 14.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public dPorteDebOut As Double
        ''' <summary>
        ''' Order 15.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strCodPaisOut As String
        ''' <summary>
        ''' Order 16; False when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public boRetornoOut As Boolean
        ''' <summary>
        ''' Order 17.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strGuidOut As String
        ''' <summary>
        ''' Order 18, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strAlbaranOut As String
    End Class

    ''' <summary>
    ''' Request of GrabaEnvio7 with 61 body members at Orders 0 to 60. It drops strCodRep, so strRef
    ''' moves to 43 and everything after it sits one Order earlier than in GrabaEnvio6Request; it
    ''' then appends strCampo1 to strCampo4 and boCampo5 after boInsert.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio7", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio7Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dtFecha As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCodCliDep As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strNomOri As String
        ''' <summary>
        ''' Capital V again, unlike the strTipoviaOri of GrabaEnvio6Request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strCPOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strCodProOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strTlfOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strNomDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCPDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strCodProDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strTlfDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public intDoc As Integer
        ''' <summary>
        ''' Order 27.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public intPaq As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public dPesoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public dAltoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public dAnchoOri As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public dLargoOri As Double
        ''' <summary>
        ''' Order 32.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dAnticipo As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public dCobCli As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public strObs As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public boAnulado As Boolean
        ''' <summary>
        ''' Order 42, the last Boolean before strRef.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public boAcuse As Boolean
        ''' <summary>
        ''' Order 43; with no strCodRep in this class, strRef follows boAcuse directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public strRef As String
        ''' <summary>
        ''' Order 44.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public strCodSalRuta As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public dBaseImp As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public dImpuesto As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public boPorteDebCli As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Order 49.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public strCodPais As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public strDesMoviles As String
        ''' <summary>
        ''' Order 51.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public strDesDirEmails As String
        ''' <summary>
        ''' Order 52.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public strFranjaHoraria As String
        ''' <summary>
        ''' Order 53, a Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53)>  _
        Public dtHoraEnvIni As Date
        ''' <summary>
        ''' Order 54, a Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=54)>  _
        Public dtHoraEnvFin As Date
        ''' <summary>
        ''' Order 55; not the last member here, since the Campo fields follow.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=55)>  _
        Public boInsert As Boolean
        ''' <summary>
        ''' Order 56, the first of the Campo members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=56)>  _
        Public strCampo1 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=57)>  _
        Public strCampo2 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=58)>  _
        Public strCampo3 As String
        ''' <summary>
        ''' Order 59.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=59)>  _
        Public strCampo4 As String
        ''' <summary>
        ''' Last member, Order 60; a Boolean, always sent, False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=60)>  _
        Public boCampo5 As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaEnvio7, with the 19-member layout of GrabaEnvio6Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaEnvio7Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaEnvio7Response
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodTipoServOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dPesoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public dAltoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public dAnchoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dLargoVolpesOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtFecEntrOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strTipoEnvOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtFecHoraAltaOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dKmsManOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public boTecleDesOut As Boolean
        ''' <summary>
        ''' Order 10.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAgeOriOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strCodAgeDesOut As String
        ''' <summary>
        ''' Order 12.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strCodProOriOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strCodProDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public dPorteDebOut As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strCodPaisOut As String
        ''' <summary>
        ''' Order 16.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public boRetornoOut As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strGuidOut As String
        ''' <summary>
        ''' Order 18, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strAlbaranOut As String
    End Class

    ''' <summary>
    ''' Request of GrabaRecogida with 54 body members at Orders 0 to 53. It opens with strCod and
    ''' four strCodAge members, then five Dates, then origin and destination groups in which strTlf
    ''' comes before strCodPro, the reverse of the GrabaEnvio requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecogida", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecogidaRequest
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0; the GrabaEnvio requests start with strCodAgeCargo instead.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCod As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2; only this request has strCodAgeSol, and GrabaRecogida2Request drops it, moving
        ''' its later members one Order earlier.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodAgeSol As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strCodAgeDes As String
        ''' <summary>
        ''' Order 4 here, 3 in GrabaRecogida2Request and 0 in the GrabaEnvio requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeCargo As String
        ''' <summary>
        ''' Orders 5 to 9 are Dates, all always sent; any left unset goes out as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtFecRec As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public dtHoraRecIni As Date
        ''' <summary>
        ''' Order 7, between dtHoraRecIni and dtHoraRecFin; GrabaRecogemeRequest puts dtHoraRecFin
        ''' before dtHoraRecIniTarde instead.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtHoraRecIniTarde As Date
        ''' <summary>
        ''' Order 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dtHoraRecFin As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public dtHoraRecFinTarde As Date
        ''' <summary>
        ''' Order 10, an Integer; 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public intBul As Integer
        ''' <summary>
        ''' Order 11, a Double.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public dPeso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public dAnticipo As Double
        ''' <summary>
        ''' Order 14, just before the origin group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strCodVeh As String
        ''' <summary>
        ''' Order 15 starts the origin group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strNomOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strCPOri As String
        ''' <summary>
        ''' Order 22, before strCodProOri at 23, reversed relative to the GrabaEnvio requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strTlfOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCodProOri As String
        ''' <summary>
        ''' Order 24 starts the destination group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strNomDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public strCPDes As String
        ''' <summary>
        ''' Order 31, before strCodProDes at 32.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public strTlfDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public strCodProDes As String
        ''' <summary>
        ''' Order 33.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public strObs As String
        ''' <summary>
        ''' Order 34; in the GrabaEnvio requests strCodCli comes before the addresses, here after
        ''' them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public strCodCliDep As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Capital M here; GrabaRecogemeRequest spells it boAutKm, a different element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public boAutKM As Boolean
        ''' <summary>
        ''' Order 38.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public strCodRep As String
        ''' <summary>
        ''' Order 41.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public strCodEnv As String
        ''' <summary>
        ''' Order 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public strRef As String
        ''' <summary>
        ''' Sent here; the reply returns strTipoRecOut as a separate element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public strTipoRecOld As String
        ''' <summary>
        ''' Order 44.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public strObsDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public dCobCli As Double
        ''' <summary>
        ''' Order 47, before dBaseImp at 48, the reverse of the GrabaEnvio requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public dImpuesto As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public dBaseImp As Double
        ''' <summary>
        ''' Booleans from 49 to 52.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public boAcuse As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public boGestDes As Boolean
        ''' <summary>
        ''' Last member, Order 53.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53)>  _
        Public strCodPais As String
    End Class

    ''' <summary>
    ''' Reply of GrabaRecogida with 8 body members at Orders 0 to 7, a layout shared exactly by
    ''' GrabaRecogida2Response; strCodOut comes last.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecogidaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecogidaResponse
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strTipoRecOut As String
        ''' <summary>
        ''' Order 1, a Date; Date.MinValue if absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dtFecHoraAltaOut As Date
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodAgeOriOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strCodProOriOut As String
        ''' <summary>
        ''' Order 4; GrabaRecogemeResponse has no destination outputs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodProDesOut As String
        ''' <summary>
        ''' Named with an f prefix but declared Double; GrabaRecogemeResponse uses dPorteDebOut for
        ''' its counterpart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public fPorteDebOut As Double
        ''' <summary>
        ''' Order 7, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCodOut As String
    End Class

    ''' <summary>
    ''' Request of GrabaRecogida2 with 75 body members at Orders 0 to 74, the largest request here.
    ''' Without strCodAgeSol, each member it shares with GrabaRecogidaRequest sits one Order
    ''' earlier, up to strCodPais at 52; then come the boRem and strRem group at 53 to 60, the boDes
    ''' and strDes group at 61 to 69 and the Campo members at 70 to 74.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecogida2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecogida2Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCod As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2, since strCodAgeSol is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodAgeDes As String
        ''' <summary>
        ''' Order 3 here, 4 in GrabaRecogidaRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strCodAgeCargo As String
        ''' <summary>
        ''' Dates from Order 4 to 8, all always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dtFecRec As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtHoraRecIni As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public dtHoraRecIniTarde As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtHoraRecFin As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dtHoraRecFinTarde As Date
        ''' <summary>
        ''' Order 9.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public intBul As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public dPeso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public dAnticipo As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strCodVeh As String
        ''' <summary>
        ''' Order 14 starts the origin group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strNomOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public strCPOri As String
        ''' <summary>
        ''' Order 21, before strCodProOri at 22.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public strTlfOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strCodProOri As String
        ''' <summary>
        ''' Order 23 starts the destination group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strNomDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strTipoViaDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strDirDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public strNumDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public strPisoDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public strPobDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public strCPDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public strTlfDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public strCodProDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public strObs As String
        ''' <summary>
        ''' Order 33.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public strCodCliDep As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public strPersContacto As String
        ''' <summary>
        ''' Order 36; spelled boAutKM as in GrabaRecogidaRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public boAutKM As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public strCodRep As String
        ''' <summary>
        ''' Order 40.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public strCodEnv As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public strRef As String
        ''' <summary>
        ''' Order 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public strTipoRecOld As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public strObsDes As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public dCobCli As Double
        ''' <summary>
        ''' Order 46, before dBaseImp at 47.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public dImpuesto As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public dBaseImp As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public boAcuse As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51)>  _
        Public boGestDes As Boolean
        ''' <summary>
        ''' Order 52, where GrabaRecogidaRequest ends.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public strCodPais As String
        ''' <summary>
        ''' Order 53, first of the boRem and strRem group, which ends with boRemRep at 60.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53)>  _
        Public boRemSMS As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=54)>  _
        Public boRemEmail As Boolean
        ''' <summary>
        ''' Order 55, a String among the Booleans of its group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=55)>  _
        Public strRemMoviles As String
        ''' <summary>
        ''' Order 56.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=56)>  _
        Public strRemDirEmails As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=57)>  _
        Public boRemAlta As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=58)>  _
        Public boRemInci As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=59)>  _
        Public boRemResInci As Boolean
        ''' <summary>
        ''' Order 60, the last of the Rem group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=60)>  _
        Public boRemRep As Boolean
        ''' <summary>
        ''' Order 61, first of the boDes and strDes group, which ends with boDesRep at 69.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=61)>  _
        Public boDesSMS As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=62)>  _
        Public boDesEmail As Boolean
        ''' <summary>
        ''' Order 63.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=63)>  _
        Public strDesMoviles As String
        ''' <summary>
        ''' Order 64.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=64)>  _
        Public strDesDirEmails As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=65)>  _
        Public boDesAlta As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=66)>  _
        Public boDesFin As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=67)>  _
        Public boDesInci As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=68)>  _
        Public boDesResInci As Boolean
        ''' <summary>
        ''' Order 69.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=69)>  _
        Public boDesRep As Boolean
        ''' <summary>
        ''' Order 70, the first of the Campo members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=70)>  _
        Public strCampo1 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=71)>  _
        Public strCampo2 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=72)>  _
        Public strCampo3 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=73)>  _
        Public strCampo4 As String
        ''' <summary>
        ''' Last member, Order 74.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=74)>  _
        Public boCampo5 As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaRecogida2, with the same 8 members and Orders as GrabaRecogidaResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecogida2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecogida2Response
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strTipoRecOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dtFecHoraAltaOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodAgeOriOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strCodProOriOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeDesOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodProDesOut As String
        ''' <summary>
        ''' Order 6; a Double despite the f prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public fPorteDebOut As Double
        ''' <summary>
        ''' Order 7, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCodOut As String
    End Class

    ''' <summary>
    ''' Request of InfEnvios, whose body is one Date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___InfEnvios", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InfEnviosRequest
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Always sent; an unset value goes out as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dtFecha As Date
    End Class

    ''' <summary>
    ''' Reply of InfEnvios.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___InfEnviosResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InfEnviosResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result; Nothing if the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strInfEnvios As String
    End Class

    ''' <summary>
    ''' Request of ConsEtiquetaEnvio with strAlbaran as its only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvioRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0 here; in the later label requests strAlbaran moves to Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strAlbaran As String
    End Class

    ''' <summary>
    ''' Reply of ConsEtiquetaEnvio.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvioResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Every label reply here, from ConsEtiquetaEnvio to ConsEtiquetaEnvioMasiva, returns a
        ''' String with this same element name, each inside its own wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEtiqueta As String
    End Class

    ''' <summary>
    ''' Request of ConsEtiquetaEnvio2: strCodAgeOri at Order 0, then strAlbaran at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvio2Request
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strAlbaran As String
    End Class

    ''' <summary>
    ''' Reply of ConsEtiquetaEnvio2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvio2Response
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEtiqueta As String
    End Class

    ''' <summary>
    ''' Request of ConsEtiquetaEnvio3, identical in members and Orders to ConsEtiquetaEnvio2Request;
    ''' only the wrapper differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio3", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvio3Request
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strAlbaran As String
    End Class

    ''' <summary>
    ''' Reply of ConsEtiquetaEnvio3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio3Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvio3Response
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEtiqueta As String
    End Class

    ''' <summary>
    ''' Request of ConsEtiquetaEnvio4: the two key strings plus boPaginaA4 and intNumEtiqImpresasA4,
    ''' both value types, so they are sent as False and 0 when left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio4", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvio4Request
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strAlbaran As String
        ''' <summary>
        ''' Order 2 here, 3 in ConsEtiquetaEnvio5Request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public boPaginaA4 As Boolean
        ''' <summary>
        ''' Order 3 here, 4 in ConsEtiquetaEnvio5Request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public intNumEtiqImpresasA4 As Integer
    End Class

    ''' <summary>
    ''' Reply of ConsEtiquetaEnvio4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio4Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvio4Response
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEtiqueta As String
    End Class

    ''' <summary>
    ''' Request of ConsEtiquetaEnvio5, which inserts strBulto at Order 2 and so moves boPaginaA4 and
    ''' intNumEtiqImpresasA4 to 3 and 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio5", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvio5Request
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strAlbaran As String
        ''' <summary>
        ''' Order 2, a String that only this label request has.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strBulto As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public boPaginaA4 As Boolean
        ''' <summary>
        ''' Order 4, an Integer, always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public intNumEtiqImpresasA4 As Integer
    End Class

    ''' <summary>
    ''' Reply of ConsEtiquetaEnvio5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvio5Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvio5Response
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEtiqueta As String
    End Class

    ''' <summary>
    ''' Request of ConsEnvIncidencias: strCodAgeCargo, strCodAgeOri and strAlbaran at Orders 0 to 2,
    ''' the same three names in the same Order as the ConsEnvPODDig, ConsEnvPODDig2, BorraEnvio and
    ''' ConsEnvEstInc requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvIncidencias", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvIncidenciasRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        ''' <summary>
        ''' Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvIncidencias.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvIncidenciasResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvIncidenciasResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvIncidencias As String
    End Class

    ''' <summary>
    ''' Request of ConsEnvIncidenciasRef with one strRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvIncidenciasRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvIncidenciasRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0, the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvIncidenciasRef.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvIncidenciasRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvIncidenciasRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvIncidenciasRef As String
    End Class

    ''' <summary>
    ''' Request of ConsRecIncidencias, keyed by strCodRec like ConsRecEstadosRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecIncidencias", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecIncidenciasRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0, the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodRec As String
    End Class

    ''' <summary>
    ''' Reply of ConsRecIncidencias.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecIncidenciasResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecIncidenciasResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecIncidencias As String
    End Class

    ''' <summary>
    ''' Request of ConsRecIncidenciasRef with one strRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecIncidenciasRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecIncidenciasRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsRecIncidenciasRef.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecIncidenciasRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecIncidenciasRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecIncidenciasRef As String
    End Class

    ''' <summary>
    ''' Request of ConsEnvPODDig with the three-string key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvPODDig", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvPODDigRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvPODDig.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvPODDigResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvPODDigResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Declared String, not Uri, so any parsing of it is left to the caller; Nothing if absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strURLEnvPODDig As String
    End Class

    ''' <summary>
    ''' Request of ConsEnvPODDig2, with the same three members and Orders as ConsEnvPODDigRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvPODDig2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvPODDig2Request
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvPODDig2: a Boolean at Order 0, then the URL string at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvPODDig2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvPODDig2Response
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' False when the element is absent, which cannot be told apart from a sent False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public boDigitalizado As Boolean
        ''' <summary>
        ''' Order 1 here, 0 in ConsEnvPODDigResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strURLEnvPODDig As String
    End Class

    ''' <summary>
    ''' Request of ConsEnvPODDigRef with one strRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvPODDigRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvPODDigRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvPODDigRef.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvPODDigRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvPODDigRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strURLEnvPODDigRef As String
    End Class

    ''' <summary>
    ''' Request of BorraEnvio with the three-string key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___BorraEnvio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class BorraEnvioRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
    End Class

    ''' <summary>
    ''' Reply of BorraEnvio, whose body is one Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___BorraEnvioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class BorraEnvioResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' An Integer, so a reply without this element leaves 0; the contract does not say which
        ''' values mean what.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public intCodError As Integer
    End Class

    ''' <summary>
    ''' Request of ConsEtiquetaEnvioMasiva: strEnvios and the two page options, with no
    ''' strCodAgeOri.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvioMasiva", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvioMasivaRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' One String element at Order 0; its internal format is not defined by this contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvios As String
        ''' <summary>
        ''' Order 1, a Boolean.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public boPaginaA4 As Boolean
        ''' <summary>
        ''' Order 2, an Integer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public intNumEtiqImpresasA4 As Integer
    End Class

    ''' <summary>
    ''' Reply of ConsEtiquetaEnvioMasiva.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEtiquetaEnvioMasivaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEtiquetaEnvioMasivaResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEtiqueta As String
    End Class

    ''' <summary>
    ''' Request of InfEnvEstPOD, with one Date like InfEnviosRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___InfEnvEstPOD", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InfEnvEstPODRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Always sent; Date.MinValue when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dtFecha As Date
    End Class

    ''' <summary>
    ''' Reply of InfEnvEstPOD.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___InfEnvEstPODResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InfEnvEstPODResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strInfEnvEstPOD As String
    End Class

    ''' <summary>
    ''' Request of GrabaRecDestino with 33 body members at Orders 0 to 32: one address group without
    ''' Ori or Des suffixes from strNom to strCodPro, then strCodAge, strObs, strCodTipoServ and
    ''' strRef, the shipment values, and the boDes and strDes group. There is no strCodCli.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecDestino", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecDestinoRequest
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0; the same element name as the key of ConsRecEstadosRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodRec As String
        ''' <summary>
        ''' Order 1 starts the address group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strNom As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strTipoVia As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strDir As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strNum As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strPiso As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strPob As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCP As String
        ''' <summary>
        ''' Order 8, before strCodPro at 9, the same sequence as the pickup requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strTlf As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strCodPro As String
        ''' <summary>
        ''' Order 10.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAge As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strObs As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strRef As String
        ''' <summary>
        ''' Order 14, an Integer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public intBul As Integer
        ''' <summary>
        ''' Order 15, a Double.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public dPeso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public dCobCli As Double
        ''' <summary>
        ''' Booleans from 19 to 22.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public boAcuse As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public boSabado As Boolean
        ''' <summary>
        ''' Order 23.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCodPais As String
        ''' <summary>
        ''' Order 24 starts the boDes and strDes group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public boDesSMS As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public boDesEmail As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public strDesMoviles As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public strDesDirEmails As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public boDesAlta As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public boDesFin As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public boDesInci As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public boDesResInci As Boolean
        ''' <summary>
        ''' Last member, Order 32.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public boDesRep As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaRecDestino with no body members, only the header, so the call returns no data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecDestinoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecDestinoResponse
        ''' <summary>
        ''' The only member of this reply.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
    End Class

    ''' <summary>
    ''' Request of GrabaRecDestino2: the 33 members of GrabaRecDestinoRequest in the same Order,
    ''' then dBaseImp at 33 and dImpuesto at 34, 35 members in all.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecDestino2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecDestino2Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodRec As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strNom As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strTipoVia As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strDir As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strNum As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strPiso As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strPob As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCP As String
        ''' <summary>
        ''' Order 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strTlf As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strCodPro As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAge As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strObs As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strRef As String
        ''' <summary>
        ''' Order 14.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public intBul As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public dPeso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public dCobCli As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public boAcuse As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public boSabado As Boolean
        ''' <summary>
        ''' Order 23.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCodPais As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public boDesSMS As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public boDesEmail As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public strDesMoviles As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public strDesDirEmails As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public boDesAlta As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public boDesFin As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public boDesInci As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public boDesResInci As Boolean
        ''' <summary>
        ''' Order 32, the last member in GrabaRecDestinoRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public boDesRep As Boolean
        ''' <summary>
        ''' Order 33; here dBaseImp precedes dImpuesto, unlike the pickup requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dBaseImp As Double
        ''' <summary>
        ''' Last member, Order 34.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dImpuesto As Double
    End Class

    ''' <summary>
    ''' Reply of GrabaRecDestino2, header only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecDestino2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecDestino2Response
        ''' <summary>
        ''' The only member of this reply.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
    End Class

    ''' <summary>
    ''' Request of GrabaRecDestino3 with 40 body members: those of GrabaRecDestino2Request, then
    ''' strCampo1 to strCampo4 and boCampo5 at Orders 35 to 39.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecDestino3", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecDestino3Request
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodRec As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strNom As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strTipoVia As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strDir As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strNum As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strPiso As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strPob As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strCP As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strTlf As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public strCodPro As String
        ''' <summary>
        ''' Order 10.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strCodAge As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strObs As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strCodTipoServ As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strRef As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public intBul As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public dPeso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public dCobCli As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public boAcuse As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public boGestDes As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public boSabado As Boolean
        ''' <summary>
        ''' Order 23.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strCodPais As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public boDesSMS As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public boDesEmail As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public strDesMoviles As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public strDesDirEmails As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public boDesAlta As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public boDesFin As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public boDesInci As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public boDesResInci As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public boDesRep As Boolean
        ''' <summary>
        ''' Order 33.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public dBaseImp As Double
        ''' <summary>
        ''' Order 34.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public dImpuesto As Double
        ''' <summary>
        ''' Order 35, the first of the Campo members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public strCampo1 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public strCampo2 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public strCampo3 As String
        ''' <summary>
        ''' Order 38.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public strCampo4 As String
        ''' <summary>
        ''' Last member, Order 39; always sent, False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public boCampo5 As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaRecDestino3, header only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecDestino3Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecDestino3Response
        ''' <summary>
        ''' The only member of this reply.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
    End Class

    ''' <summary>
    ''' Request of GrabaRecogeme with 51 body members at Orders 0 to 50. It has the origin group
    ''' only and no destination members, an intEnvios count at 21, and the Campo members at 38 to 42
    ''' ahead of the boRem and strRem group at 43 to 50.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecogeme", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecogemeRequest
        ''' <summary>
        ''' The only member outside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCod As String
        ''' <summary>
        ''' Order 1 here; GrabaRecogida puts strCodAgeCargo at 4 and GrabaRecogida2 at 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodCli As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strCodCliDep As String
        ''' <summary>
        ''' Order 4, after the client codes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Dates from Order 5 to 9, all always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtFecRec As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public dtHoraRecIni As Date
        ''' <summary>
        ''' Order 7, before dtHoraRecIniTarde at 8; GrabaRecogidaRequest orders these two the other
        ''' way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public dtHoraRecFin As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public dtHoraRecIniTarde As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public dtHoraRecFinTarde As Date
        ''' <summary>
        ''' Order 10 starts the origin group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public strNomOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public strTipoViaOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public strDirOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public strNumOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public strPisoOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public strPobOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public strCPOri As String
        ''' <summary>
        ''' Order 17, before strCodProOri at 18.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public strTlfOri As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public strCodProOri As String
        ''' <summary>
        ''' Order 19.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public intBul As Integer
        ''' <summary>
        ''' Order 20.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public dPeso As Double
        ''' <summary>
        ''' Order 21; only this request has intEnvios, an Integer sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public intEnvios As Integer
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public strObs As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public strRef As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public strPersContacto As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public strCodVeh As String
        ''' <summary>
        ''' Order 26.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public dAnticipo As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public dValor As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public dReembolso As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public dCobCli As Double
        ''' <summary>
        ''' Order 30, before dBaseImp at 31.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public dImpuesto As Double
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public dBaseImp As Double
        ''' <summary>
        ''' Lowercase m, unlike boAutKM in the GrabaRecogida requests, so the element name differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public boAutKm As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public boSabado As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public boAcuse As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public boRetorno As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public boGestOri As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public boGestDes As Boolean
        ''' <summary>
        ''' Order 38, the first of the Campo members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public strCampo1 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public strCampo2 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public strCampo3 As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public strCampo4 As String
        ''' <summary>
        ''' Order 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public boCampo5 As Boolean
        ''' <summary>
        ''' Order 43 starts the boRem and strRem group.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public boRemSMS As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public boRemEmail As Boolean
        ''' <summary>
        ''' Order 45.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public strRemMoviles As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public strRemDirEmails As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public boRemAlta As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48)>  _
        Public boRemInci As Boolean
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public boRemResInci As Boolean
        ''' <summary>
        ''' Last member, Order 50.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50)>  _
        Public boRemRep As Boolean
    End Class

    ''' <summary>
    ''' Reply of GrabaRecogeme with 6 body members. Compared with GrabaRecogidaResponse it lacks
    ''' strCodAgeDesOut and strCodProDesOut and names its Double dPorteDebOut, so strCodOut sits at
    ''' Order 5 instead of 7.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___GrabaRecogemeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GrabaRecogemeResponse
        ''' <summary>
        ''' Read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strTipoRecOut As String
        ''' <summary>
        ''' Order 1, a Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dtFecHoraAltaOut As Date
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodAgeOriOut As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strCodProOriOut As String
        ''' <summary>
        ''' Order 4, a Double; fPorteDebOut in the GrabaRecogida replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public dPorteDebOut As Double
        ''' <summary>
        ''' Order 5, the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strCodOut As String
    End Class

    ''' <summary>
    ''' Request of ConsEnvEstIncRef with one strRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstIncRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstIncRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvEstIncRef.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstIncRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstIncRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvEstIncRef As String
    End Class

    ''' <summary>
    ''' Request of ConsRecEstIncRef with one strRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstIncRef", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstIncRefRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRef As String
    End Class

    ''' <summary>
    ''' Reply of ConsRecEstIncRef.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstIncRefResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstIncRefResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecEstIncRef As String
    End Class

    ''' <summary>
    ''' Request of ConsEnvEstInc with the three-string key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstInc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstIncRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
    End Class

    ''' <summary>
    ''' Reply of ConsEnvEstInc.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstIncResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstIncResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvEstInc As String
    End Class

    ''' <summary>
    ''' Request of ConsRecEstInc, keyed by an element named strRecogida.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstInc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstIncRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0; ConsRecogidaResponse returns a reply member of this same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecogida As String
    End Class

    ''' <summary>
    ''' Reply of ConsRecEstInc.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstIncResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstIncResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecEstInc As String
    End Class

    ''' <summary>
    ''' Request of ConsEnvEstIncCambioEstado: two Dates and no shipment key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstIncCambioEstado", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstIncCambioEstadoRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Always sent; nothing in this class requires it to come before dtFecHoraEstadoFin.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dtFecHoraEstadoInicio As Date
        ''' <summary>
        ''' Order 1, a Date; Date.MinValue when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dtFecHoraEstadoFin As Date
    End Class

    ''' <summary>
    ''' Reply of ConsEnvEstIncCambioEstado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstIncCambioEstadoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstIncCambioEstadoResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strEnvEstIncCambioEstado As String
    End Class

    ''' <summary>
    ''' Request of ConsRecEstIncCambioEstado, with the same two-Date layout as
    ''' ConsEnvEstIncCambioEstadoRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstIncCambioEstado", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstIncCambioEstadoRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Order 0, always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dtFecHoraEstadoInicio As Date
        ''' <summary>
        ''' Order 1, always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dtFecHoraEstadoFin As Date
    End Class

    ''' <summary>
    ''' Reply of ConsRecEstIncCambioEstado, the last message class here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsRecEstIncCambioEstadoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsRecEstIncCambioEstadoResponse
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        ''' <summary>
        ''' Single String result; Nothing if the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strRecEstIncCambioEstado As String
    End Class

End Namespace
