' Acts as a SOAP client for the "update" operation of the ApiOrders service, together with the
' data classes its request and response use. ApiOrdersService sends a requestType, which pairs
' authentication data with parameters, either synchronously through update or asynchronously
' through updateAsync, which later raises updateCompleted. The reply is a responseType, nested as
' responseType, then resultsType, then orderResultType, then productResultType. Errors can appear
' at the response, order and product levels. The service class also tracks whether default
' credentials were chosen explicitly, so that moving off a local endpoint does not keep
' credentials that were set only for localhost.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IAI_update_Koszyk
    
    ''' <summary>
    ''' The SoapInclude attributes tell the serializer about these five types even though update's
    ''' signature does not name them directly. Without them, instances of those types met during
    ''' serialization or deserialization would not be recognised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ApiOrdersBinding", [Namespace]:="ApiOrders"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(productType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(orderType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(productBundleItemType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(orderResultType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(productResultType))>  _
    Public Class ApiOrdersService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This callback is created once, on the first asynchronous call, and then reused for every
        ''' later updateAsync on this instance.
        ''' </summary>
        Private updateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This records whether UseDefaultCredentials was chosen by a caller (or by the constructor
        ''' for a non-local URL) or was turned on only because the URL pointed at localhost. The Url
        ''' setter relies on it to decide whether to undo that automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The constructor reads the endpoint from application settings and then decides the
        ''' credential mode based on that URL.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter. At this point the base URL is
            ' still unset, so IsLocalFileSystemWebService returns False and the credential reset
            ' there cannot fire.
            Me.Url = Global.JK_IAIshop2OPT.My.MySettings.Default.JK_IAIshop2OPT_IAI_update_Koszyk_ApiOrdersService
            ' The order matters. Setting UseDefaultCredentials through the shadowed property marks
            ' it as explicit, so the next line must clear the flag back to False to record that
            ' the choice was automatic.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, the current credential setting is treated as explicit.
                ' A later Url change then never alters it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This shadows the base Url so that changing endpoints can undo credentials that were
        ''' turned on automatically for a local address.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly so that the explicit flag stays False. Going
                    ' through the shadowed property would mark the reset itself as a caller
                    ' choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored only after the check, because the condition above must inspect
                ' the old URL.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This shadows the base property so that every outside assignment is recorded as an
        ''' explicit choice.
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
        ''' This is raised only from OnupdateOperationCompleted. When no handlers are attached, the
        ''' asynchronous result is discarded.
        ''' </summary>
        Public Event updateCompleted As updateCompletedEventHandler
        
        ''' <summary>
        ''' This is a blocking call. The request is serialized as a SOAP RPC call in the "ApiOrders"
        ''' namespace, and the method returns when the reply has been deserialized or the base
        ''' Invoke throws.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("#update", RequestNamespace:="ApiOrders", ResponseNamespace:="ApiOrders")>  _
        Public Function update(ByVal updateRequest As requestType) As <System.Xml.Serialization.SoapElementAttribute("updateResponse")> responseType
            Dim results() As Object = Me.Invoke("update", New Object() {updateRequest})
            ' Invoke returns an Object array, and only its first element is cast to responseType
            ' and returned.
            Return CType(results(0),responseType)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state, so a caller cannot tell overlapping
        ''' calls apart by their token.
        ''' </summary>
        Public Overloads Sub updateAsync(ByVal updateRequest As requestType)
            Me.updateAsync(updateRequest, Nothing)
        End Sub
        
        Public Overloads Sub updateAsync(ByVal updateRequest As requestType, ByVal userState As Object)
            ' The delegate is built lazily and cached. Repeated asynchronous calls share one
            ' callback instance.
            If (Me.updateOperationCompleted Is Nothing) Then
                Me.updateOperationCompleted = AddressOf Me.OnupdateOperationCompleted
            End If
            ' This returns right away. The base class later calls updateOperationCompleted with an
            ' InvokeCompletedEventArgs, whose UserState is the userState passed in here.
            Me.InvokeAsync("update", New Object() {updateRequest}, Me.updateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This adapts the base class's completion arguments into the typed
        ''' updateCompletedEventArgs before raising updateCompleted.
        ''' </summary>
        Private Sub OnupdateOperationCompleted(ByVal arg As Object)
            ' This checks the compiler-backed event field, so the arguments are created only when
            ' at least one handler is attached.
            If (Not (Me.updateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed over unchanged. Any error
                ' stays hidden until a handler reads it from the event arguments.
                RaiseEvent updateCompleted(Me, New updateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This only forwards to the base class. The userState must be the same object that was
        ''' given to updateAsync for the matching call to be cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL is treated as non-local. This is what makes the constructor's first
            ' Url assignment a no-op for credentials.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' This throws if the text is not an absolute URI, so a malformed setting fails here
            ' before any request is made.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' The single argument to update. It pairs the caller's authentication data with the operation
    ''' parameters, and either part is Nothing until assigned.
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
    ''' A login and key pair carried with each request. Both values are Strings sent exactly as set,
    ''' with no checks in this class.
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
    ''' The outcome for one product line within an order result. The basket position, stock and
    ''' product ids let the caller match this result back to the line it sent. Each optional Integer
    ''' here has a Specified flag, which tells "not returned" apart from a returned 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class productResultType
        
        Private productIdField As Integer
        
        Private productIdFieldSpecified As Boolean
        
        Private sizeIdField As String
        
        Private productSizeCodeExternalField As String
        
        Private basketPositionField As Integer
        
        Private basketPositionFieldSpecified As Boolean
        
        Private stockIdField As Integer
        
        Private stockIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' After deserialization, check faultCodeSpecified before trusting faultCode. When the
        ''' element was absent, faultCode reads as 0 with the flag False.
        ''' </summary>
        Private faultCodeField As Integer
        
        Private faultCodeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is Nothing when the service returned no fault text for this product.
        ''' </summary>
        Private faultStringField As String
        
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productIdSpecified() As Boolean
            Get
                Return Me.productIdFieldSpecified
            End Get
            Set
                Me.productIdFieldSpecified = value
            End Set
        End Property
        
        Public Property sizeId() As String
            Get
                Return Me.sizeIdField
            End Get
            Set
                Me.sizeIdField = value
            End Set
        End Property
        
        Public Property productSizeCodeExternal() As String
            Get
                Return Me.productSizeCodeExternalField
            End Get
            Set
                Me.productSizeCodeExternalField = value
            End Set
        End Property
        
        Public Property basketPosition() As Integer
            Get
                Return Me.basketPositionField
            End Get
            Set
                Me.basketPositionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property basketPositionSpecified() As Boolean
            Get
                Return Me.basketPositionFieldSpecified
            End Get
            Set
                Me.basketPositionFieldSpecified = value
            End Set
        End Property
        
        Public Property stockId() As Integer
            Get
                Return Me.stockIdField
            End Get
            Set
                Me.stockIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property stockIdSpecified() As Boolean
            Get
                Return Me.stockIdFieldSpecified
            End Get
            Set
                Me.stockIdFieldSpecified = value
            End Set
        End Property
        
        Public Property faultCode() As Integer
            Get
                Return Me.faultCodeField
            End Get
            Set
                Me.faultCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property faultCodeSpecified() As Boolean
            Get
                Return Me.faultCodeFieldSpecified
            End Get
            Set
                Me.faultCodeFieldSpecified = value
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
    ''' The outcome for one order. It holds the order's identifiers, its status text, per-product
    ''' results and a fault pair. Unlike productResultType, its Integers carry no Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class orderResultType
        
        Private orderIdField As String
        
        ''' <summary>
        ''' With no Specified flag, an absent serial number and a returned 0 both read as 0.
        ''' </summary>
        Private orderSerialNumberField As Integer
        
        Private orderStatusField As String
        
        ''' <summary>
        ''' This is Nothing when the reply carried no product results for the order.
        ''' </summary>
        Private productsResultsField() As productResultType
        
        ''' <summary>
        ''' Here too, a missing fault code reads as 0, just like an explicit 0 from the service.
        ''' </summary>
        Private faultCodeField As Integer
        
        Private faultStringField As String
        
        Public Property orderId() As String
            Get
                Return Me.orderIdField
            End Get
            Set
                Me.orderIdField = value
            End Set
        End Property
        
        Public Property orderSerialNumber() As Integer
            Get
                Return Me.orderSerialNumberField
            End Get
            Set
                Me.orderSerialNumberField = value
            End Set
        End Property
        
        Public Property orderStatus() As String
            Get
                Return Me.orderStatusField
            End Get
            Set
                Me.orderStatusField = value
            End Set
        End Property
        
        Public Property productsResults() As productResultType()
            Get
                Return Me.productsResultsField
            End Get
            Set
                Me.productsResultsField = value
            End Set
        End Property
        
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
    ''' Wraps the list of per-order results. The array is Nothing when the reply held none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class resultsType
        
        Private ordersResultsField() As orderResultType
        
        Public Property ordersResults() As orderResultType()
            Get
                Return Me.ordersResultsField
            End Get
            Set
                Me.ordersResultsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The request-level error pair. It is separate from the per-order and per-product faults, so
    ''' all three levels need checking to see every failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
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
    ''' The deserialized reply of update. It holds errors and results side by side, and either one
    ''' may be Nothing depending on what the service sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class responseType
        
        Private errorsField As errorsType
        
        Private resultsField As resultsType
        
        Public Property errors() As errorsType
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        Public Property results() As resultsType
            Get
                Return Me.resultsField
            End Get
            Set
                Me.resultsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies one item inside a product bundle by product id, size and index fields. The
    ''' SoapInclude on ApiOrdersService lets the serializer recognise it, and productId is written
    ''' or read only together with productIdSpecified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class productBundleItemType
        
        Private productIdField As Integer
        
        Private productIdFieldSpecified As Boolean
        
        Private sizeIdField As String
        
        Private sizePanelNameField As String
        
        Private productIndexField As String
        
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productIdSpecified() As Boolean
            Get
                Return Me.productIdFieldSpecified
            End Get
            Set
                Me.productIdFieldSpecified = value
            End Set
        End Property
        
        Public Property sizeId() As String
            Get
                Return Me.sizeIdField
            End Get
            Set
                Me.sizeIdField = value
            End Set
        End Property
        
        Public Property sizePanelName() As String
            Get
                Return Me.sizePanelNameField
            End Get
            Set
                Me.sizePanelNameField = value
            End Set
        End Property
        
        Public Property productIndex() As String
            Get
                Return Me.productIndexField
            End Get
            Set
                Me.productIndexField = value
            End Set
        End Property
    End Class
End Namespace
