' Defines the request-side data shapes for an orders search call to the "ApiOrders" SOAP service,
' plus the event arguments that carry the call's asynchronous result. paramsType is the root
' filter object, and the other classes hang beneath it. ordersRange holds a date range and a
' serial-number range, orderSource holds shop selection and auction parameters down to individual
' auction accounts, and clients holds the client filters. Each optional value-type member is
' paired with a SoapIgnore'd "Specified" Boolean that decides whether the serializer writes it, so
' a caller must set both. getCompletedEventArgs is filled when an asynchronous call finishes, and
' it surfaces that call's error or cancellation only when Result is read.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IAI_get_Koszyk
    
    ''' <summary>
    ''' One auction account used as a filter entry. It is identified by a numeric id, a login, or
    ''' both, and it appears only inside auctionsParamsType.auctionsAccounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class auctionAccountType
        
        ''' <summary>
        ''' Because an Integer can never be Nothing, this defaults to 0. The serializer cannot tell
        ''' "unset" from "account 0" on its own, which is why the companion flag below exists.
        ''' </summary>
        Private auctionsAccountIdField As Integer
        
        ''' <summary>
        ''' The serializer writes auctionsAccountId only while this flag is True. Setting the id
        ''' without setting this flag leaves the id out of the message entirely.
        ''' </summary>
        Private auctionsAccountIdFieldSpecified As Boolean
        
        Private auctionsAccountLoginField As String
        
        Public Property auctionsAccountId() As Integer
            Get
                Return Me.auctionsAccountIdField
            End Get
            Set
                Me.auctionsAccountIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps the flag itself out of the SOAP message. The serializer still reads the
        ''' flag by the XxxSpecified naming convention to decide whether auctionsAccountId is
        ''' emitted.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property auctionsAccountIdSpecified() As Boolean
            Get
                Return Me.auctionsAccountIdFieldSpecified
            End Get
            Set
                Me.auctionsAccountIdFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' This needs no companion flag, because as a String it is Nothing until assigned. Any text
        ''' set here is passed through as-is, with no trimming or validation in this class.
        ''' </summary>
        Public Property auctionsAccountLogin() As String
            Get
                Return Me.auctionsAccountLoginField
            End Get
            Set
                Me.auctionsAccountLoginField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the auction-related filters that orderSource carries. All four members are arrays,
    ''' and each stays Nothing until the caller assigns it. The class does not check that the lists
    ''' agree with each other or that they hold no duplicates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class auctionsParamsType
        
        ''' <summary>
        ''' These are plain arrays, so the getter returns the stored array itself. Changing an
        ''' element through the getter changes what will be serialized.
        ''' </summary>
        Private auctionsServicesNamesField() As String
        
        Private auctionsItemsIdsField() As Integer
        
        Private auctionsAccountsField() As auctionAccountType
        
        ''' <summary>
        ''' Each element is an auctionClientType, which is a separate type from the top-level
        ''' clientType used by paramsType.clients.
        ''' </summary>
        Private auctionsClientsField() As auctionClientType
        
        Public Property auctionsServicesNames() As String()
            Get
                Return Me.auctionsServicesNamesField
            End Get
            Set
                Me.auctionsServicesNamesField = value
            End Set
        End Property
        
        Public Property auctionsItemsIds() As Integer()
            Get
                Return Me.auctionsItemsIdsField
            End Get
            Set
                Me.auctionsItemsIdsField = value
            End Set
        End Property
        
        Public Property auctionsAccounts() As auctionAccountType()
            Get
                Return Me.auctionsAccountsField
            End Get
            Set
                Me.auctionsAccountsField = value
            End Set
        End Property
        
        Public Property auctionsClients() As auctionClientType()
            Get
                Return Me.auctionsClientsField
            End Get
            Set
                Me.auctionsClientsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes where orders come from. A shop selection is given either as a single Integer mask
    ''' or as an explicit id list, optionally narrowed by auctionsParams. Nothing here enforces that
    ''' only one shop form is used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class orderSourceType
        
        ''' <summary>
        ''' Like every value-type option in these classes, this Integer is written only when
        ''' shopsMaskSpecified is True. A mask of 0 with the flag True is sent as 0, while 0 with
        ''' the flag False is omitted.
        ''' </summary>
        Private shopsMaskField As Integer
        
        Private shopsMaskFieldSpecified As Boolean
        
        ''' <summary>
        ''' This sits independently of shopsMask. Setting both sends both, and the class does not
        ''' reconcile them.
        ''' </summary>
        Private shopsIdsField() As Integer
        
        Private auctionsParamsField As auctionsParamsType
        
        Public Property shopsMask() As Integer
            Get
                Return Me.shopsMaskField
            End Get
            Set
                Me.shopsMaskField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property shopsMaskSpecified() As Boolean
            Get
                Return Me.shopsMaskFieldSpecified
            End Get
            Set
                Me.shopsMaskFieldSpecified = value
            End Set
        End Property
        
        Public Property shopsIds() As Integer()
            Get
                Return Me.shopsIdsField
            End Get
            Set
                Me.shopsIdsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only path to the auction filters. Leaving it as Nothing means none of the
        ''' auctionAccountType or auctionClientType entries reach the request.
        ''' </summary>
        Public Property auctionsParams() As auctionsParamsType
            Get
                Return Me.auctionsParamsField
            End Get
            Set
                Me.auctionsParamsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A pair of serial-number bounds with no Specified flags. Both Integers are therefore written
    ''' whenever a range object is attached, and an unassigned bound goes out as 0. For example,
    ''' setting only ordersSerialNumberBegin = 500 still sends an end of 0. The class does not check
    ''' that Begin is not greater than End.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class ordersSerialNumberRangeType
        
        Private ordersSerialNumberBeginField As Integer
        
        Private ordersSerialNumberEndField As Integer
        
        Public Property ordersSerialNumberBegin() As Integer
            Get
                Return Me.ordersSerialNumberBeginField
            End Get
            Set
                Me.ordersSerialNumberBeginField = value
            End Set
        End Property
        
        Public Property ordersSerialNumberEnd() As Integer
            Get
                Return Me.ordersSerialNumberEndField
            End Get
            Set
                Me.ordersSerialNumberEndField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A date window for the orders search. It pairs a single date-kind selector (ordersDateType,
    ''' guarded by its Specified flag) or a list of kinds (ordersDatesTypes) with begin and end
    ''' bounds held as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class ordersDateRangeType
        
        ''' <summary>
        ''' This is an enum, so it has a default value even when never assigned.
        ''' ordersDateTypeSpecified must be True for the chosen kind to be sent at all.
        ''' </summary>
        Private ordersDateTypeField As ordersDateTypeType
        
        Private ordersDateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The array form is separate from the single-value form above. Both can be set at once,
        ''' and the class does not choose between them.
        ''' </summary>
        Private ordersDatesTypesField() As ordersDatesTypeType
        
        ''' <summary>
        ''' Both dates are Strings, so no parsing or format check happens here. Whatever text the
        ''' caller assigns is sent verbatim, and it must already be in the form the service expects.
        ''' </summary>
        Private ordersDateBeginField As String
        
        Private ordersDateEndField As String
        
        Public Property ordersDateType() As ordersDateTypeType
            Get
                Return Me.ordersDateTypeField
            End Get
            Set
                Me.ordersDateTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ordersDateTypeSpecified() As Boolean
            Get
                Return Me.ordersDateTypeFieldSpecified
            End Get
            Set
                Me.ordersDateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ordersDatesTypes() As ordersDatesTypeType()
            Get
                Return Me.ordersDatesTypesField
            End Get
            Set
                Me.ordersDatesTypesField = value
            End Set
        End Property
        
        Public Property ordersDateBegin() As String
            Get
                Return Me.ordersDateBeginField
            End Get
            Set
                Me.ordersDateBeginField = value
            End Set
        End Property
        
        Public Property ordersDateEnd() As String
            Get
                Return Me.ordersDateEndField
            End Get
            Set
                Me.ordersDateEndField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Bundles the two range filters under paramsType.ordersRange. Either child may be left as
    ''' Nothing, and the class does not require at least one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class ordersRangeType
        
        Private ordersDateRangeField As ordersDateRangeType
        
        ''' <summary>
        ''' If this is attached, both serial bounds go out, even when one was left at 0. A missing
        ''' range should therefore be expressed by leaving this Nothing rather than attaching an
        ''' empty object.
        ''' </summary>
        Private ordersSerialNumberRangeField As ordersSerialNumberRangeType
        
        Public Property ordersDateRange() As ordersDateRangeType
            Get
                Return Me.ordersDateRangeField
            End Get
            Set
                Me.ordersDateRangeField = value
            End Set
        End Property
        
        Public Property ordersSerialNumberRange() As ordersSerialNumberRangeType
            Get
                Return Me.ordersSerialNumberRangeField
            End Get
            Set
                Me.ordersSerialNumberRangeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Client-matching criteria for the search. Every member is a String, so each one is Nothing
    ''' when unset and is sent exactly as given, with no case folding or validation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class clientType
        
        Private clientLoginField As String
        
        Private clientFirstNameField As String
        
        Private clientLastNameField As String
        
        Private clientCityField As String
        
        Private clientEmailField As String
        
        ''' <summary>
        ''' This is held as text, not as a Boolean. The caller must supply the exact token the
        ''' service accepts, and an unset value is Nothing rather than False.
        ''' </summary>
        Private clientHasTaxNumberField As String
        
        ''' <summary>
        ''' This is free text chosen by the caller. This class attaches no meaning to it and does
        ''' not restrict its values.
        ''' </summary>
        Private clientSearchingModeField As String
        
        Private clientFirmField As String
        
        ''' <summary>
        ''' The country is carried both as an id string and as a name. Both may be sent together,
        ''' and the class does not check that they match.
        ''' </summary>
        Private clientCountryIdField As String
        
        Private clientCountryNameField As String
        
        Public Property clientLogin() As String
            Get
                Return Me.clientLoginField
            End Get
            Set
                Me.clientLoginField = value
            End Set
        End Property
        
        Public Property clientFirstName() As String
            Get
                Return Me.clientFirstNameField
            End Get
            Set
                Me.clientFirstNameField = value
            End Set
        End Property
        
        Public Property clientLastName() As String
            Get
                Return Me.clientLastNameField
            End Get
            Set
                Me.clientLastNameField = value
            End Set
        End Property
        
        Public Property clientCity() As String
            Get
                Return Me.clientCityField
            End Get
            Set
                Me.clientCityField = value
            End Set
        End Property
        
        Public Property clientEmail() As String
            Get
                Return Me.clientEmailField
            End Get
            Set
                Me.clientEmailField = value
            End Set
        End Property
        
        Public Property clientHasTaxNumber() As String
            Get
                Return Me.clientHasTaxNumberField
            End Get
            Set
                Me.clientHasTaxNumberField = value
            End Set
        End Property
        
        Public Property clientSearchingMode() As String
            Get
                Return Me.clientSearchingModeField
            End Get
            Set
                Me.clientSearchingModeField = value
            End Set
        End Property
        
        Public Property clientFirm() As String
            Get
                Return Me.clientFirmField
            End Get
            Set
                Me.clientFirmField = value
            End Set
        End Property
        
        Public Property clientCountryId() As String
            Get
                Return Me.clientCountryIdField
            End Get
            Set
                Me.clientCountryIdField = value
            End Set
        End Property
        
        Public Property clientCountryName() As String
            Get
                Return Me.clientCountryNameField
            End Get
            Set
                Me.clientCountryNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The root filter object for the orders call. Text and array filters are active when
    ''' non-Nothing, and enum and Integer filters are active only when their matching Specified flag
    ''' is True. Nested objects (ordersRange, orderSource, packages, campaign) carry their own
    ''' rules. An instance with nothing set sends no filters at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class paramsType
        
        ''' <summary>
        ''' These are single text filters and text lists. Each is Nothing until assigned, and the
        ''' values are not validated here.
        ''' </summary>
        Private orderPrepaidStatusField As String
        
        Private ordersStatusesField() As String
        
        Private couriersNameField() As String
        
        Private orderPaymentTypeField As String
        
        ''' <summary>
        ''' The enum defaults to its first member. Without orderTypeSpecified = True, that default
        ''' is never sent, so a caller who sets only orderType gets no order-type filter.
        ''' </summary>
        Private orderTypeField As orderTypeType
        
        Private orderTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This follows the same rule as orderType: the value is written only while
        ''' dropshippingOrderStatusFieldSpecified is True.
        ''' </summary>
        Private dropshippingOrderStatusField As dropshippingOrderStatusType
        
        Private dropshippingOrderStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders can be picked by string ids or by integer serial numbers. The two lists are
        ''' independent, and both are sent if both are set.
        ''' </summary>
        Private ordersIdsField() As String
        
        Private ordersSerialNumbersField() As Integer
        
        ''' <summary>
        ''' These are full clientType criteria objects, one per array element. The rules that
        ''' clientType keeps apply to each element.
        ''' </summary>
        Private clientsField() As clientType
        
        Private ordersRangeField As ordersRangeType
        
        Private orderSourceField As orderSourceType
        
        Private productsField() As productType
        
        ''' <summary>
        ''' These are paging controls, and each takes effect only when its Specified flag is True.
        ''' For example, to ask for the third page of 50, set resultsPage = 2 or 3 (whichever base
        ''' the service uses), resultsLimit = 50, and both flags True. Leaving either flag False
        ''' omits that value, so the service falls back to its own paging.
        ''' </summary>
        Private resultsPageField As Integer
        
        Private resultsPageFieldSpecified As Boolean
        
        ''' <summary>
        ''' resultsLimit keeps the same Integer-plus-flag rule as resultsPage. A limit of 0 with the
        ''' flag True is sent as 0 and is not treated as "no limit" by this class.
        ''' </summary>
        Private resultsLimitField As Integer
        
        Private resultsLimitFieldSpecified As Boolean
        
        Private clientRequestInvoiceField As String
        
        Private packagesField As packagesType
        
        ''' <summary>
        ''' These are the stock and packaging filters, whose rules live in their own types. Each is
        ''' Nothing until assigned and is left out of the filter then.
        ''' </summary>
        Private stocksField() As stockType
        
        Private campaignField As campaignType
        
        ''' <summary>
        ''' loyaltyPointsMode is an enum and so always has a value. Only loyaltyPointsModeSpecified
        ''' decides whether that value reaches the request.
        ''' </summary>
        Private loyaltyPointsModeField As loyaltyPointsModeType
        
        Private loyaltyPointsModeFieldSpecified As Boolean
        
        Private orderOperatorLoginField As String
        
        Private orderPackingPersonLoginField As String
        
        ''' <summary>
        ''' This is an array of orderByType entries, so several sort keys can be sent together.
        ''' Array order is kept as given when serialized.
        ''' </summary>
        Private ordersByField() As orderByType
        
        ''' <summary>
        ''' This enum applies to the search as a whole. As with the other enums, it is written only
        ''' while searchingOperatorTypeMatchSpecified is True.
        ''' </summary>
        Private searchingOperatorTypeMatchField As operatorTypeMatch
        
        Private searchingOperatorTypeMatchFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the last optional enum filter. Forgetting ordersDelayedSpecified silently drops
        ''' it from the request.
        ''' </summary>
        Private ordersDelayedField As ordersDelayedType
        
        Private ordersDelayedFieldSpecified As Boolean
        
        Public Property orderPrepaidStatus() As String
            Get
                Return Me.orderPrepaidStatusField
            End Get
            Set
                Me.orderPrepaidStatusField = value
            End Set
        End Property
        
        Public Property ordersStatuses() As String()
            Get
                Return Me.ordersStatusesField
            End Get
            Set
                Me.ordersStatusesField = value
            End Set
        End Property
        
        Public Property couriersName() As String()
            Get
                Return Me.couriersNameField
            End Get
            Set
                Me.couriersNameField = value
            End Set
        End Property
        
        Public Property orderPaymentType() As String
            Get
                Return Me.orderPaymentTypeField
            End Get
            Set
                Me.orderPaymentTypeField = value
            End Set
        End Property
        
        Public Property orderType() As orderTypeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderTypeSpecified() As Boolean
            Get
                Return Me.orderTypeFieldSpecified
            End Get
            Set
                Me.orderTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property dropshippingOrderStatus() As dropshippingOrderStatusType
            Get
                Return Me.dropshippingOrderStatusField
            End Get
            Set
                Me.dropshippingOrderStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property dropshippingOrderStatusSpecified() As Boolean
            Get
                Return Me.dropshippingOrderStatusFieldSpecified
            End Get
            Set
                Me.dropshippingOrderStatusFieldSpecified = value
            End Set
        End Property
        
        Public Property ordersIds() As String()
            Get
                Return Me.ordersIdsField
            End Get
            Set
                Me.ordersIdsField = value
            End Set
        End Property
        
        Public Property ordersSerialNumbers() As Integer()
            Get
                Return Me.ordersSerialNumbersField
            End Get
            Set
                Me.ordersSerialNumbersField = value
            End Set
        End Property
        
        Public Property clients() As clientType()
            Get
                Return Me.clientsField
            End Get
            Set
                Me.clientsField = value
            End Set
        End Property
        
        Public Property ordersRange() As ordersRangeType
            Get
                Return Me.ordersRangeField
            End Get
            Set
                Me.ordersRangeField = value
            End Set
        End Property
        
        Public Property orderSource() As orderSourceType
            Get
                Return Me.orderSourceField
            End Get
            Set
                Me.orderSourceField = value
            End Set
        End Property
        
        Public Property products() As productType()
            Get
                Return Me.productsField
            End Get
            Set
                Me.productsField = value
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
        
        Public Property clientRequestInvoice() As String
            Get
                Return Me.clientRequestInvoiceField
            End Get
            Set
                Me.clientRequestInvoiceField = value
            End Set
        End Property
        
        Public Property packages() As packagesType
            Get
                Return Me.packagesField
            End Get
            Set
                Me.packagesField = value
            End Set
        End Property
        
        Public Property stocks() As stockType()
            Get
                Return Me.stocksField
            End Get
            Set
                Me.stocksField = value
            End Set
        End Property
        
        Public Property campaign() As campaignType
            Get
                Return Me.campaignField
            End Get
            Set
                Me.campaignField = value
            End Set
        End Property
        
        Public Property loyaltyPointsMode() As loyaltyPointsModeType
            Get
                Return Me.loyaltyPointsModeField
            End Get
            Set
                Me.loyaltyPointsModeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property loyaltyPointsModeSpecified() As Boolean
            Get
                Return Me.loyaltyPointsModeFieldSpecified
            End Get
            Set
                Me.loyaltyPointsModeFieldSpecified = value
            End Set
        End Property
        
        Public Property orderOperatorLogin() As String
            Get
                Return Me.orderOperatorLoginField
            End Get
            Set
                Me.orderOperatorLoginField = value
            End Set
        End Property
        
        Public Property orderPackingPersonLogin() As String
            Get
                Return Me.orderPackingPersonLoginField
            End Get
            Set
                Me.orderPackingPersonLoginField = value
            End Set
        End Property
        
        Public Property ordersBy() As orderByType()
            Get
                Return Me.ordersByField
            End Get
            Set
                Me.ordersByField = value
            End Set
        End Property
        
        Public Property searchingOperatorTypeMatch() As operatorTypeMatch
            Get
                Return Me.searchingOperatorTypeMatchField
            End Get
            Set
                Me.searchingOperatorTypeMatchField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property searchingOperatorTypeMatchSpecified() As Boolean
            Get
                Return Me.searchingOperatorTypeMatchFieldSpecified
            End Get
            Set
                Me.searchingOperatorTypeMatchFieldSpecified = value
            End Set
        End Property
        
        Public Property ordersDelayed() As ordersDelayedType
            Get
                Return Me.ordersDelayedField
            End Get
            Set
                Me.ordersDelayedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ordersDelayedSpecified() As Boolean
            Get
                Return Me.ordersDelayedFieldSpecified
            End Get
            Set
                Me.ordersDelayedFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for a completed asynchronous orders call. They hold the raw result array
    ''' together with the error, cancellation state and caller token supplied at completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The untyped result array from the completed invocation. Only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This is Friend, so only code in the same assembly can create these arguments. The
        ''' exception, cancelled and userState values go to the base class, which uses them to
        ''' decide whether Result may be read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As responseType
            Get
                ' This throws when the call failed or was cancelled, so reading Result after a
                ' failure raises instead of returning a half-filled object. Check Error and
                ' Cancelled first to avoid the exception.
                Me.RaiseExceptionIfNecessary
                ' The first result element is cast to responseType. If the array is empty or holds
                ' another type, the indexing or the cast fails here.
                Return CType(Me.results(0),responseType)
            End Get
        End Property
    End Class
    
End Namespace
