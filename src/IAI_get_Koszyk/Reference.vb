' Wraps the get operation of the ApiOrders binding as a SOAP client, following the same pattern as
' the category client but with its own namespace-scoped types. A caller fills a requestType with
' an authenticateType and a paramsType, then calls [get] for a blocking reply or getAsync to
' receive the result through getCompleted. Url and UseDefaultCredentials share the
' useDefaultCredentialsSetExplicitly flag, so default credentials turned on for a localhost
' endpoint are dropped when the address moves to another host, unless the caller set them.
' discountCardType and discountCodeType hold string values describing a discount card and a
' discount code.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IAI_get_Koszyk
    
    ''' <summary>
    ''' SoapInclude lists extra types the SOAP serializer must recognize, so they can appear in
    ''' encoded messages of this binding beyond those named in the signature of [get].
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ApiOrdersBinding", [Namespace]:="ApiOrders"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(productResultType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(productType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(auctionClientType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ResultType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(preorderSourceDetailType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(auctionAccountType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(clientType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(stockType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(orderByType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(prepaidType))>  _
    Public Class ApiOrdersService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private getOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Takes the endpoint from the application settings. For a local address, default
        ''' credentials are turned on and the explicit flag is reset afterwards; otherwise the
        ''' UseDefaultCredentials setter would leave the flag True and block the later switch-off in
        ''' Url.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.JK_IAIshop2OPT.My.MySettings.Default.JK_IAIshop2OPT_IAI_get_Koszyk_ApiOrdersService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when the address moves from a local one,
                ' such as localhost port 8080, to a non-local one while the caller never set them.
                ' Moving between two local ports keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment by a caller marks the credential choice as explicit, so the Url setter
        ''' leaves it alone from then on.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event getCompleted As getCompletedEventHandler
        
        ''' <summary>
        ''' The request goes out as a get element, and the reply is read from an element named
        ''' getResponse, both in the ApiOrders namespace. Faults and transport errors are thrown by
        ''' Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("#get", RequestNamespace:="ApiOrders", ResponseNamespace:="ApiOrders")>  _
        Public Function [get](<System.Xml.Serialization.SoapElementAttribute("get")> ByVal get1 As requestType) As <System.Xml.Serialization.SoapElementAttribute("getResponse")> responseType
            Dim results() As Object = Me.Invoke("get", New Object() {get1})
            Return CType(results(0),responseType)
        End Function
        
        Public Overloads Sub getAsync(ByVal get1 As requestType)
            Me.getAsync(get1, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created once and reused. userState is handed back in
        ''' getCompletedEventArgs and is the key that CancelAsync matches.
        ''' </summary>
        Public Overloads Sub getAsync(ByVal get1 As requestType, ByVal userState As Object)
            If (Me.getOperationCompleted Is Nothing) Then
                Me.getOperationCompleted = AddressOf Me.OngetOperationCompleted
            End If
            Me.InvokeAsync("get", New Object() {get1}, Me.getOperationCompleted, userState)
        End Sub
        
        Private Sub OngetOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is discarded without notice.
            If (Not (Me.getCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompleted(Me, New getCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' True only for the host localhost, in any letter case, with port 1024 or above. Nothing
        ''' or an empty string gives False, and text that is not an absolute URI makes the Uri
        ''' constructor throw.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' The argument of [get] in the ApiOrders namespace: credentials plus query parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class requestType
        
        Private authenticateField As authenticateType
        
        Private paramsField As paramsType
        
        Public Property authenticate() As authenticateType
            Get
                Return Me.authenticateField
            End Get
            Set
                Me.authenticateField = value
            End Set
        End Property
        
        Public Property params() As paramsType
            Get
                Return Me.paramsField
            End Get
            Set
                Me.paramsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the login and key strings sent with each request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class authenticateType
        
        Private userLoginField As String
        
        Private authenticateKeyField As String
        
        Public Property userLogin() As String
            Get
                Return Me.userLoginField
            End Get
            Set
                Me.userLoginField = value
            End Set
        End Property
        
        Public Property authenticateKey() As String
            Get
                Return Me.authenticateKeyField
            End Get
            Set
                Me.authenticateKeyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds only the name of a discount card.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class discountCardType
        
        Private discountCardNameField As String
        
        Public Property discountCardName() As String
            Get
                Return Me.discountCardNameField
            End Get
            Set
                Me.discountCardNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A discount code with its campaign id, name and value. All three are typed as strings, so a
    ''' caller needing a numeric value must parse it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class discountCodeType
        
        Private campaignIdField As String
        
        Private discountCodeNameField As String
        
        Private discountCodeValueField As String
        
        Public Property campaignId() As String
            Get
                Return Me.campaignIdField
            End Get
            Set
                Me.campaignIdField = value
            End Set
        End Property
        
        Public Property discountCodeName() As String
            Get
                Return Me.discountCodeNameField
            End Get
            Set
                Me.discountCodeNameField = value
            End Set
        End Property
        
        Public Property discountCodeValue() As String
            Get
                Return Me.discountCodeValueField
            End Get
            Set
                Me.discountCodeValueField = value
            End Set
        End Property
    End Class
    
End Namespace
