' Defines client-side WCF message contracts and a typed client for a login service with three
' operations, Login, LoginCli and LoginDep, plus two request contracts for a second service. Each
' request puts its strings inside one wrapper element, in a fixed element order, and carries a
' ROClientIDHeader as a SOAP header. Each login reply returns that header, a Boolean Result and
' several strings. LoginWSServiceClient offers every operation twice: a contract method that sends
' a ready-made request over the channel, and an overload that builds the request from arguments,
' calls the contract method and copies the reply back into ByRef arguments. Because that overload
' overwrites the header argument with the reply's header, a caller that reuses the variable sends
' the returned header on its next call.
Option Strict On
Option Explicit On


Namespace srLogin
    
    ''' <summary>
    ''' Serialized by XmlSerializer as an anonymous type in the service namespace, so its element
    ''' name comes from the member that holds it rather than from this class name. Every assignment
    ''' to ID raises PropertyChanged, even when the value is unchanged.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class ROClientIDHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for ID. It stays Nothing until assigned, and XmlSerializer then writes no
        ''' ID element.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Order 0 makes ID the first child element when the header is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                ' The field is updated before the event fires, so handlers that read ID see the
                ' new value.
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Part of INotifyPropertyChanged. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise notifications for their own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped request for Login. IsWrapped places strCod and strPass inside a single element named
    ''' by WrapperName, in the order set by each member's Order. ROClientIDHeader travels in the
    ''' SOAP header instead of the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginWSService___Login", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginRequest
        
        ''' <summary>
        ''' Sent as a SOAP header, not as part of the wrapped body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        
        ''' <summary>
        ''' The Order values fix the element sequence inside the wrapper; changing them changes the
        ''' message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCod As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strPass As String
        
        ''' <summary>
        ''' Parameterless constructor, used by the client overloads that fill the fields one at a
        ''' time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns every member from its matching argument; none of the arguments is checked.
        ''' </summary>
        Public Sub New(ROClientIDHeader As ROClientIDHeader, strCod As String, strPass As String)
            MyBase.New
            Me.ROClientIDHeader = ROClientIDHeader
            Me.strCod = strCod
            Me.strPass = strPass
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Login, with Result followed by eight strings in the Order shown. Of the three
    ''' login replies, only this one includes strCodAge.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginWSService___LoginResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginResponse
        
        ''' <summary>
        ''' The client's Login overload copies this header back into the caller's ByRef argument.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        
        ''' <summary>
        ''' Result is what the client overload returns. The string members are copied out whether it
        ''' is True or False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Result As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strNom As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodAge As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strCodCR As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strTipo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strVersion As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strSesion As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public strURLDetSegEnv As String
        
        ''' <summary>
        ''' Parameterless constructor, so an instance can be created before its members are filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets every member from the argument of the same name, in declaration order.
        ''' </summary>
        Public Sub New(ROClientIDHeader As ROClientIDHeader, Result As Boolean, strNom As String, strCodAge As String, strCodCR As String, strTipo As String, strVersion As String, strError As String, strSesion As String, strURLDetSegEnv As String)
            MyBase.New
            Me.ROClientIDHeader = ROClientIDHeader
            Me.Result = Result
            Me.strNom = strNom
            Me.strCodAge = strCodAge
            Me.strCodCR = strCodCR
            Me.strTipo = strTipo
            Me.strVersion = strVersion
            Me.strError = strError
            Me.strSesion = strSesion
            Me.strURLDetSegEnv = strURLDetSegEnv
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for LoginCli. It resembles LoginRequest but sends strCodAge first, at Order 0, ahead
    ''' of strCod and strPass.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginWSService___LoginCli", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginCliRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAge As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCod As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strPass As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies all four values in as given, header included.
        ''' </summary>
        Public Sub New(ROClientIDHeader As ROClientIDHeader, strCodAge As String, strCod As String, strPass As String)
            MyBase.New
            Me.ROClientIDHeader = ROClientIDHeader
            Me.strCodAge = strCodAge
            Me.strCod = strCod
            Me.strPass = strPass
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same members as LoginResponse minus strCodAge, so every member after strNom moves
    ''' down one Order. For example, strCodCR is Order 2 here but Order 3 in LoginResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginWSService___LoginCliResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginCliResponse
        
        ''' <summary>
        ''' Returned header, which the LoginCli overload writes back into the caller's variable.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Result As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strNom As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodCR As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strTipo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strVersion As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strSesion As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strURLDetSegEnv As String
        
        ''' <summary>
        ''' Parameterless constructor, so an instance can be created before its members are filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ROClientIDHeader As ROClientIDHeader, Result As Boolean, strNom As String, strCodCR As String, strTipo As String, strVersion As String, strError As String, strSesion As String, strURLDetSegEnv As String)
            MyBase.New
            Me.ROClientIDHeader = ROClientIDHeader
            Me.Result = Result
            Me.strNom = strNom
            Me.strCodCR = strCodCR
            Me.strTipo = strTipo
            Me.strVersion = strVersion
            Me.strError = strError
            Me.strSesion = strSesion
            Me.strURLDetSegEnv = strURLDetSegEnv
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for LoginDep. It inserts strCodCli between strCodAge and strCod, giving four body
    ''' elements at Order 0 to 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginWSService___LoginDep", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginDepRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAge As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodCli As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCod As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strPass As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies all five values in as given, header included.
        ''' </summary>
        Public Sub New(ROClientIDHeader As ROClientIDHeader, strCodAge As String, strCodCli As String, strCod As String, strPass As String)
            MyBase.New
            Me.ROClientIDHeader = ROClientIDHeader
            Me.strCodAge = strCodAge
            Me.strCodCli = strCodCli
            Me.strCod = strCod
            Me.strPass = strPass
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members and Order as LoginCliResponse. Only the wrapper name differs, and that name
    ''' ties this reply to LoginDep.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginWSService___LoginDepResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginDepResponse
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Result As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strNom As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strCodCR As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public strTipo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public strVersion As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public strError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public strSesion As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public strURLDetSegEnv As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets every member from the argument of the same name.
        ''' </summary>
        Public Sub New(ROClientIDHeader As ROClientIDHeader, Result As Boolean, strNom As String, strCodCR As String, strTipo As String, strVersion As String, strError As String, strSesion As String, strURLDetSegEnv As String)
            MyBase.New
            Me.ROClientIDHeader = ROClientIDHeader
            Me.Result = Result
            Me.strNom = strNom
            Me.strCodCR = strCodCR
            Me.strTipo = strTipo
            Me.strVersion = strVersion
            Me.strError = strError
            Me.strSesion = strSesion
            Me.strURLDetSegEnv = strURLDetSegEnv
        End Sub
    End Class
    
    ''' <summary>
    ''' Service contract that configuration finds by its ConfigurationName. An endpoint for the
    ''' config-based client constructors must name that contract string. Every operation serializes
    ''' with XmlSerializer rather than DataContractSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="srLogin.LoginWSService")>  _
    Public Interface LoginWSService
        
        ''' <summary>
        ''' Requests carry the Action string given here, and replies are expected with the matching
        ''' ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:LoginWSService#Login", ReplyAction:="urn:LoginWSService#LoginResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Login(ByVal request As Envialia.srLogin.LoginRequest) As Envialia.srLogin.LoginResponse
        
        ''' <summary>
        ''' Same pattern as Login, with its own Action and ReplyAction pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:LoginWSService#LoginCli", ReplyAction:="urn:LoginWSService#LoginCliResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoginCli(ByVal request As Envialia.srLogin.LoginCliRequest) As Envialia.srLogin.LoginCliResponse
        
        ''' <summary>
        ''' Same pattern again, with the Action and ReplyAction for LoginDep.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:LoginWSService#LoginDep", ReplyAction:="urn:LoginWSService#LoginDepResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoginDep(ByVal request As Envialia.srLogin.LoginDepRequest) As Envialia.srLogin.LoginDepResponse
    End Interface
    
    ''' <summary>
    ''' Typed proxy built on ClientBase. Its constructors choose the endpoint either from
    ''' configuration or from an explicit binding and address. Every call goes through the channel
    ''' that ClientBase creates for the contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoginWSServiceClient
        Inherits System.ServiceModel.ClientBase(Of Envialia.srLogin.LoginWSService)
        Implements Envialia.srLogin.LoginWSService
        
        ''' <summary>
        ''' Reads the endpoint for this contract from configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element with the given name from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint but replaces its address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Login(ByVal request As Envialia.srLogin.LoginRequest) As Envialia.srLogin.LoginResponse Implements Envialia.srLogin.LoginWSService.Login
            ' Sends the prepared request unchanged and returns the reply object as received.
            Return MyBase.Channel.Login(request)
        End Function
        
        ''' <summary>
        ''' Builds a LoginRequest from the inputs and sends it. It then writes the reply's header
        ''' and each reply string into the ByRef arguments and returns Result. For example, a reply
        ''' with Result False still fills strError, strSesion and the other outputs.
        ''' </summary>
        Public Function Login(ByRef ROClientIDHeader As Envialia.srLogin.ROClientIDHeader, ByVal strCod As String, ByVal strPass As String, ByRef strNom As String, ByRef strCodAge As String, ByRef strCodCR As String, ByRef strTipo As String, ByRef strVersion As String, ByRef strError As String, ByRef strSesion As String, ByRef strURLDetSegEnv As String) As Boolean
            Dim inValue As Envialia.srLogin.LoginRequest = New Envialia.srLogin.LoginRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCod = strCod
            inValue.strPass = strPass
            ' Casting Me to the interface calls the contract method above rather than this
            ' overload.
            Dim retVal As Envialia.srLogin.LoginResponse = CType(Me,Envialia.srLogin.LoginWSService).Login(inValue)
            ' Replaces the caller's header reference with the object that came back in the reply.
            ROClientIDHeader = retVal.ROClientIDHeader
            strNom = retVal.strNom
            strCodAge = retVal.strCodAge
            strCodCR = retVal.strCodCR
            strTipo = retVal.strTipo
            strVersion = retVal.strVersion
            strError = retVal.strError
            strSesion = retVal.strSesion
            strURLDetSegEnv = retVal.strURLDetSegEnv
            ' Result is returned only after every output has been copied, so the ByRef values are
            ' set whatever Result is.
            Return retVal.Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoginCli(ByVal request As Envialia.srLogin.LoginCliRequest) As Envialia.srLogin.LoginCliResponse Implements Envialia.srLogin.LoginWSService.LoginCli
            ' Sends the prepared request unchanged over the channel.
            Return MyBase.Channel.LoginCli(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as the Login overload, but strCodAge is an input rather than an
        ''' output because LoginCliResponse does not return it.
        ''' </summary>
        Public Function LoginCli(ByRef ROClientIDHeader As Envialia.srLogin.ROClientIDHeader, ByVal strCodAge As String, ByVal strCod As String, ByVal strPass As String, ByRef strNom As String, ByRef strCodCR As String, ByRef strTipo As String, ByRef strVersion As String, ByRef strError As String, ByRef strSesion As String, ByRef strURLDetSegEnv As String) As Boolean
            Dim inValue As Envialia.srLogin.LoginCliRequest = New Envialia.srLogin.LoginCliRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAge = strCodAge
            inValue.strCod = strCod
            inValue.strPass = strPass
            ' Goes through the interface to reach the contract method, not this overload.
            Dim retVal As Envialia.srLogin.LoginCliResponse = CType(Me,Envialia.srLogin.LoginWSService).LoginCli(inValue)
            ROClientIDHeader = retVal.ROClientIDHeader
            strNom = retVal.strNom
            strCodCR = retVal.strCodCR
            strTipo = retVal.strTipo
            strVersion = retVal.strVersion
            strError = retVal.strError
            strSesion = retVal.strSesion
            strURLDetSegEnv = retVal.strURLDetSegEnv
            ' Returned last, after all outputs are written.
            Return retVal.Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoginDep(ByVal request As Envialia.srLogin.LoginDepRequest) As Envialia.srLogin.LoginDepResponse Implements Envialia.srLogin.LoginWSService.LoginDep
            ' Sends the prepared request unchanged over the channel.
            Return MyBase.Channel.LoginDep(request)
        End Function
        
        ''' <summary>
        ''' Takes strCodAge and strCodCli as inputs and fills the same outputs as LoginCli.
        ''' </summary>
        Public Function LoginDep(ByRef ROClientIDHeader As Envialia.srLogin.ROClientIDHeader, ByVal strCodAge As String, ByVal strCodCli As String, ByVal strCod As String, ByVal strPass As String, ByRef strNom As String, ByRef strCodCR As String, ByRef strTipo As String, ByRef strVersion As String, ByRef strError As String, ByRef strSesion As String, ByRef strURLDetSegEnv As String) As Boolean
            Dim inValue As Envialia.srLogin.LoginDepRequest = New Envialia.srLogin.LoginDepRequest()
            inValue.ROClientIDHeader = ROClientIDHeader
            inValue.strCodAge = strCodAge
            inValue.strCodCli = strCodCli
            inValue.strCod = strCod
            inValue.strPass = strPass
            ' The interface cast selects the contract method, not this overload.
            Dim retVal As Envialia.srLogin.LoginDepResponse = CType(Me,Envialia.srLogin.LoginWSService).LoginDep(inValue)
            ' The caller's header variable is replaced by the reply's header, as in the other two
            ' overloads.
            ROClientIDHeader = retVal.ROClientIDHeader
            strNom = retVal.strNom
            strCodCR = retVal.strCodCR
            strTipo = retVal.strTipo
            strVersion = retVal.strVersion
            strError = retVal.strError
            strSesion = retVal.strSesion
            strURLDetSegEnv = retVal.strURLDetSegEnv
            Return retVal.Result
        End Function
    End Class
End Namespace


Namespace srWebService
    
    ''' <summary>
    ''' A separate header type for this namespace. A srLogin.ROClientIDHeader object cannot be
    ''' assigned to members of this type; only its ID value can be carried over.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class ROClientIDHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds ID; it is Nothing until assigned.
        ''' </summary>
        Private idField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                ' The field is updated before the event fires, so handlers read the new value.
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Part of INotifyPropertyChanged. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped request for ConsEnvio: the header plus three strings at body Order 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvioRequest
        
        ''' <summary>
        ''' Sent in the SOAP header, not inside the wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        
        ''' <summary>
        ''' Order 0 to 2 fix the sequence strCodAgeCargo, strCodAgeOri, strAlbaran within the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
        
        ''' <summary>
        ''' Parameterless constructor, so the fields can be set one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the header and the three strings in as given.
        ''' </summary>
        Public Sub New(ROClientIDHeader As ROClientIDHeader, strCodAgeCargo As String, strCodAgeOri As String, strAlbaran As String)
            MyBase.New
            Me.ROClientIDHeader = ROClientIDHeader
            Me.strCodAgeCargo = strCodAgeCargo
            Me.strCodAgeOri = strCodAgeOri
            Me.strAlbaran = strAlbaran
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members and Order as ConsEnvioRequest; only the wrapper element name differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WebServService___ConsEnvEstados", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConsEnvEstadosRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public ROClientIDHeader As ROClientIDHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public strCodAgeCargo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public strCodAgeOri As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public strAlbaran As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the header and the three strings in as given.
        ''' </summary>
        Public Sub New(ROClientIDHeader As ROClientIDHeader, strCodAgeCargo As String, strCodAgeOri As String, strAlbaran As String)
            MyBase.New
            Me.ROClientIDHeader = ROClientIDHeader
            Me.strCodAgeCargo = strCodAgeCargo
            Me.strCodAgeOri = strCodAgeOri
            Me.strAlbaran = strAlbaran
        End Sub
    End Class   

End Namespace
