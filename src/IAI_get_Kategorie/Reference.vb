' Wraps one SOAP RPC operation, get, of the ProductsCategoriesIdoSell binding as a client class,
' together with the serializable types that form its request and response. A caller builds a
' requestType holding an authenticateType and a paramsType, then passes it to [get] for a blocking
' reply or to getAsync for an event-based one. The reply is a responseType whose categoriesIdoSell
' array holds categoryIdoSellType entries, each carrying per-language categoryIdoSellLangDataType
' records. On the asynchronous path, OngetOperationCompleted wraps the reply in
' getCompletedEventArgs and raises getCompleted. Url and UseDefaultCredentials share the
' useDefaultCredentialsSetExplicitly flag, so default credentials turned on for a localhost
' endpoint are dropped when the address moves to another host, unless the caller set them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IAI_get_Kategorie
    
    ''' <summary>
    ''' Client for the get operation. SoapInclude registers the two category types with the SOAP
    ''' serializer, so they can appear in encoded messages even though the signature of [get] names
    ''' only requestType and responseType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ProductsCategoriesIdoSellBinding", [Namespace]:="ProductsCategoriesIdoSell"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(categoryIdoSellType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(categoryIdoSellLangDataType))>  _
    Public Class ProductsCategoriesIdoSellService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Built on the first getAsync call and reused by every later call, so each InvokeAsync
        ''' reports back to OngetOperationCompleted.
        ''' </summary>
        Private getOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the constructor's
        ''' address is not local. While it is False, the Url setter may switch default credentials
        ''' off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigned through the shadowing Url property, so its credential check runs against
            ' the settings value.
            Me.Url = Global.JK_IAIshop2OPT.My.MySettings.Default.JK_IAIshop2OPT_IAI_get_Kategorie_ProductsCategoriesIdoSellService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This reset must follow the assignment above, because the UseDefaultCredentials
                ' setter raises the flag. If the flag stayed raised, a later move to a remote Url
                ' would keep the default credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any non-local starting address counts as an explicit choice, so later Url
                ' changes never alter credentials by themselves.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the address can undo the default credentials the
        ''' constructor enabled for a local endpoint.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old address is local, the caller never chose
                ' credentials, and the new address is not local. Example: with the flag False,
                ' moving from localhost port 8080 to another host turns default credentials off,
                ' while moving to localhost port 9090 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base address is replaced only after the check, because the check reads the
                ' old value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that every assignment by a caller marks the choice as
        ''' explicit, which stops the Url setter from overriding it.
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
        
        ''' <summary>
        ''' Raised once for each finished getAsync call, through the callback passed to InvokeAsync,
        ''' and only when a handler is attached.
        ''' </summary>
        Public Event getCompleted As getCompletedEventHandler
        
        ''' <summary>
        ''' Sends the request synchronously as an RPC-style SOAP call, with the get element in the
        ''' ProductsCategoriesIdoSell namespace. Invoke returns the deserialized reply values, and
        ''' the first of them is the response. SOAP faults and transport failures come out as
        ''' exceptions thrown by Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("#get", RequestNamespace:="ProductsCategoriesIdoSell", ResponseNamespace:="ProductsCategoriesIdoSell")>  _
        Public Function [get](<System.Xml.Serialization.SoapElementAttribute("get")> ByVal get1 As requestType) As <System.Xml.Serialization.SoapElementAttribute("get")> responseType
            Dim results() As Object = Me.Invoke("get", New Object() {get1})
            Return CType(results(0),responseType)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state. A caller that needs to cancel this call or match its
        ''' result should use the overload that takes userState.
        ''' </summary>
        Public Overloads Sub getAsync(ByVal get1 As requestType)
            Me.getAsync(get1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the reply arrives later through getCompleted. userState travels
        ''' unchanged into the event args and is the key that CancelAsync matches.
        ''' </summary>
        Public Overloads Sub getAsync(ByVal get1 As requestType, ByVal userState As Object)
            If (Me.getOperationCompleted Is Nothing) Then
                Me.getOperationCompleted = AddressOf Me.OngetOperationCompleted
            End If
            Me.InvokeAsync("get", New Object() {get1}, Me.getOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Casts the Object the base class passes back to InvokeCompletedEventArgs, then re-raises
        ''' it as getCompletedEventArgs, keeping the results, error, cancel flag and user state.
        ''' </summary>
        Private Sub OngetOperationCompleted(ByVal arg As Object)
            ' getCompletedEvent is the hidden delegate field Visual Basic creates for the
            ' getCompleted event. When no handler is attached, the completion is dropped.
            If (Not (Me.getCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompleted(Me, New getCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending getAsync call that was started with the same userState. A cancelled
        ''' call still reports through getCompleted, with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address points to this machine on a port of 1024 or above. Nothing or
        ''' an empty string gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The text must be an absolute URI; anything else makes the Uri constructor throw,
            ' both here and in the constructor and Url setter that call this method.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' The single argument of [get]: credentials in authenticate and filters in params, both
    ''' serialized in SOAP encoding under the ProductsCategoriesIdoSell namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ProductsCategoriesIdoSell")>  _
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
    ''' Holds the login and key, which are sent as plain string elements with the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ProductsCategoriesIdoSell")>  _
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
    ''' One language version of a category: its name and path text for the given languageId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ProductsCategoriesIdoSell")>  _
    Public Class categoryIdoSellLangDataType
        
        Private languageIdField As String
        
        Private categoryIdoSellNameField As String
        
        Private categoryIdoSellPathField As String
        
        Public Property languageId() As String
            Get
                Return Me.languageIdField
            End Get
            Set
                Me.languageIdField = value
            End Set
        End Property
        
        Public Property categoryIdoSellName() As String
            Get
                Return Me.categoryIdoSellNameField
            End Get
            Set
                Me.categoryIdoSellNameField = value
            End Set
        End Property
        
        Public Property categoryIdoSellPath() As String
            Get
                Return Me.categoryIdoSellPathField
            End Get
            Set
                Me.categoryIdoSellPathField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One category in the response, with its id, parent id, product count and an array of
    ''' per-language data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ProductsCategoriesIdoSell")>  _
    Public Class categoryIdoSellType
        
        Private categoryIdoSellIdField As Integer
        
        Private categoryIdoSellParentIdField As Integer
        
        ''' <summary>
        ''' Stays False unless a parent id was set or received, so that a parent id of 0 can be told
        ''' apart from a missing one.
        ''' </summary>
        Private categoryIdoSellParentIdFieldSpecified As Boolean
        
        Private productsCountField As Integer
        
        ''' <summary>
        ''' The same pairing applies to productsCount: a productsCount of 0 with this flag False
        ''' means the count was absent, not zero.
        ''' </summary>
        Private productsCountFieldSpecified As Boolean
        
        Private categoryIdoSellLangsDataField() As categoryIdoSellLangDataType
        
        Public Property categoryIdoSellId() As Integer
            Get
                Return Me.categoryIdoSellIdField
            End Get
            Set
                Me.categoryIdoSellIdField = value
            End Set
        End Property
        
        Public Property categoryIdoSellParentId() As Integer
            Get
                Return Me.categoryIdoSellParentIdField
            End Get
            Set
                Me.categoryIdoSellParentIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps the flag itself out of the message. The flag only steers whether
        ''' categoryIdoSellParentId is written, and reports whether it was read.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property categoryIdoSellParentIdSpecified() As Boolean
            Get
                Return Me.categoryIdoSellParentIdFieldSpecified
            End Get
            Set
                Me.categoryIdoSellParentIdFieldSpecified = value
            End Set
        End Property
        
        Public Property productsCount() As Integer
            Get
                Return Me.productsCountField
            End Get
            Set
                Me.productsCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productsCountSpecified() As Boolean
            Get
                Return Me.productsCountFieldSpecified
            End Get
            Set
                Me.productsCountFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing unless it was set or filled from the message, so check it before looping over
        ''' the entries.
        ''' </summary>
        Public Property categoryIdoSellLangsData() As categoryIdoSellLangDataType()
            Get
                Return Me.categoryIdoSellLangsDataField
            End Get
            Set
                Me.categoryIdoSellLangsDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Error part of a response: a numeric faultCode and its faultString text. It arrives as
    ''' ordinary response data, separate from the SOAP faults that Invoke throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ProductsCategoriesIdoSell")>  _
    Public Class errorsType
        
        Private faultCodeField As Integer
        
        Private faultStringField As String
        
        Public Property faultCode() As Integer
            Get
                Return Me.faultCodeField
            End Get
            Set
                Me.faultCodeField = value
            End Set
        End Property
        
        Public Property faultString() As String
            Get
                Return Me.faultStringField
            End Get
            Set
                Me.faultStringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply from [get]: an errors block, paging counters and the categoriesIdoSell array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ProductsCategoriesIdoSell")>  _
    Public Class responseType
        
        Private errorsField As errorsType
        
        Private resultsNumberAllField As Integer
        
        ''' <summary>
        ''' Each Integer counter in this class has a companion Specified flag, which is False when
        ''' the reply left that counter out.
        ''' </summary>
        Private resultsNumberAllFieldSpecified As Boolean
        
        Private resultsNumberPageField As Integer
        
        Private resultsNumberPageFieldSpecified As Boolean
        
        Private resultsPageField As Integer
        
        Private resultsPageFieldSpecified As Boolean
        
        Private resultsLimitField As Integer
        
        Private resultsLimitFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing when no categories came back; otherwise it holds one categoryIdoSellType per
        ''' returned category.
        ''' </summary>
        Private categoriesIdoSellField() As categoryIdoSellType
        
        Public Property errors() As errorsType
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        Public Property resultsNumberAll() As Integer
            Get
                Return Me.resultsNumberAllField
            End Get
            Set
                Me.resultsNumberAllField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property resultsNumberAllSpecified() As Boolean
            Get
                Return Me.resultsNumberAllFieldSpecified
            End Get
            Set
                Me.resultsNumberAllFieldSpecified = value
            End Set
        End Property
        
        Public Property resultsNumberPage() As Integer
            Get
                Return Me.resultsNumberPageField
            End Get
            Set
                Me.resultsNumberPageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property resultsNumberPageSpecified() As Boolean
            Get
                Return Me.resultsNumberPageFieldSpecified
            End Get
            Set
                Me.resultsNumberPageFieldSpecified = value
            End Set
        End Property
        
        Public Property resultsPage() As Integer
            Get
                Return Me.resultsPageField
            End Get
            Set
                Me.resultsPageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property resultsPageSpecified() As Boolean
            Get
                Return Me.resultsPageFieldSpecified
            End Get
            Set
                Me.resultsPageFieldSpecified = value
            End Set
        End Property
        
        Public Property resultsLimit() As Integer
            Get
                Return Me.resultsLimitField
            End Get
            Set
                Me.resultsLimitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property resultsLimitSpecified() As Boolean
            Get
                Return Me.resultsLimitFieldSpecified
            End Get
            Set
                Me.resultsLimitFieldSpecified = value
            End Set
        End Property
        
        Public Property categoriesIdoSell() As categoryIdoSellType()
            Get
                Return Me.categoriesIdoSellField
            End Get
            Set
                Me.categoriesIdoSellField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filters by language, category ids, names and paths, plus paging. Ids are sent as strings
    ''' here, even though categoryIdoSellId in the response is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ProductsCategoriesIdoSell")>  _
    Public Class paramsType
        
        Private languagesIdsField() As languageIdType
        
        Private categoriesIdoSellIdsField() As String
        
        Private categoriesIdoSellNamesField() As String
        
        Private categoriesIdoSellPathsField() As String
        
        Private resultsPageField As Integer
        
        ''' <summary>
        ''' resultsPage and resultsLimit are written only when their Specified flag is True. For
        ''' example, setting resultsPage to 2 while leaving this flag False sends no page number at
        ''' all.
        ''' </summary>
        Private resultsPageFieldSpecified As Boolean
        
        Private resultsLimitField As Integer
        
        Private resultsLimitFieldSpecified As Boolean
        
        Public Property languagesIds() As languageIdType()
            Get
                Return Me.languagesIdsField
            End Get
            Set
                Me.languagesIdsField = value
            End Set
        End Property
        
        Public Property categoriesIdoSellIds() As String()
            Get
                Return Me.categoriesIdoSellIdsField
            End Get
            Set
                Me.categoriesIdoSellIdsField = value
            End Set
        End Property
        
        Public Property categoriesIdoSellNames() As String()
            Get
                Return Me.categoriesIdoSellNamesField
            End Get
            Set
                Me.categoriesIdoSellNamesField = value
            End Set
        End Property
        
        Public Property categoriesIdoSellPaths() As String()
            Get
                Return Me.categoriesIdoSellPathsField
            End Get
            Set
                Me.categoriesIdoSellPathsField = value
            End Set
        End Property
        
        Public Property resultsPage() As Integer
            Get
                Return Me.resultsPageField
            End Get
            Set
                Me.resultsPageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property resultsPageSpecified() As Boolean
            Get
                Return Me.resultsPageFieldSpecified
            End Get
            Set
                Me.resultsPageFieldSpecified = value
            End Set
        End Property
        
        Public Property resultsLimit() As Integer
            Get
                Return Me.resultsLimitField
            End Get
            Set
                Me.resultsLimitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property resultsLimitSpecified() As Boolean
            Get
                Return Me.resultsLimitFieldSpecified
            End Get
            Set
                Me.resultsLimitFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a finished getAsync call to getCompleted handlers, keeping the results array exactly
    ''' as InvokeCompletedEventArgs supplied it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws instead of returning when the call failed or was cancelled, so handlers should
        ''' check Error and Cancelled first. Otherwise it returns the first result as a
        ''' responseType.
        ''' </summary>
        Public ReadOnly Property Result() As responseType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),responseType)
            End Get
        End Property
    End Class
    
End Namespace
