' Defines the request payload for the orders update SOAP call and the event arguments that carry
' its asynchronous result. A paramsType holds an array of orderType, each orderType holds an array
' of productType, and each product may list bundle items, so serialization walks that tree from
' the outer parameters down to single product entries. Each value-type member is paired with a
' SoapIgnore Specified flag, and the serializer writes the value only when its flag is True.
' Callers must therefore set both. updateCompletedEventArgs later hands back the first element of
' the result array as a responseType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IAI_update_Koszyk
    
    ''' <summary>
    ''' One product entry inside an order of the update request. It carries identity fields, basket
    ''' position and stock, a quantity with an operation type, a retail price, remarks and optional
    ''' bundle items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class productType
        
        ''' <summary>
        ''' A new instance holds 0 here, but because productIdFieldSpecified starts False, no
        ''' productId is written until the flag is also set.
        ''' </summary>
        Private productIdField As Integer
        
        ''' <summary>
        ''' Backing flag read through productIdSpecified; it is never serialized itself.
        ''' </summary>
        Private productIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified companion, so unlike productId their presence is not
        ''' gated by a flag.
        ''' </summary>
        Private sizeIdField As String
        
        Private productSizeCodeExternalField As String
        
        Private basketPositionField As Integer
        
        ''' <summary>
        ''' Must be set True alongside basketPosition, otherwise a position of 0 or any other number
        ''' is left out of the message.
        ''' </summary>
        Private basketPositionFieldSpecified As Boolean
        
        Private stockIdField As Integer
        
        Private stockIdFieldSpecified As Boolean
        
        Private productFreeField As Boolean
        
        Private productFreeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Single keeps only about seven significant digits; for example 1234567.89 is stored as
        ''' 1234567.875, and 0.1 is held only approximately.
        ''' </summary>
        Private productQuantityField As Single
        
        Private productQuantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to add, value 0, but is written only when
        ''' productQuantityOperationTypeFieldSpecified is True.
        ''' </summary>
        Private productQuantityOperationTypeField As productQuantityOperationTypeType
        
        Private productQuantityOperationTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Single, so a price such as 19.99 is stored as the nearest representable value, about
        ''' 19.9899998, and that is what gets serialized.
        ''' </summary>
        Private productRetailPriceField As Single
        
        Private productRetailPriceFieldSpecified As Boolean
        
        Private remarksToProductField As String
        
        ''' <summary>
        ''' Stays Nothing until assigned. The property stores and returns the same array reference,
        ''' so changing the array after assignment changes what is serialized.
        ''' </summary>
        Private productBundleItemsField() As productBundleItemType
        
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps the flag out of the message; the serializer pairs it with productId by
        ''' the Specified name suffix, so renaming either property breaks the pairing.
        ''' </summary>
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
        
        ''' <summary>
        ''' A False value is still sent when productFreeSpecified is True, so the flag, not the
        ''' Boolean, decides whether the element appears.
        ''' </summary>
        Public Property productFree() As Boolean
            Get
                Return Me.productFreeField
            End Get
            Set
                Me.productFreeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productFreeSpecified() As Boolean
            Get
                Return Me.productFreeFieldSpecified
            End Get
            Set
                Me.productFreeFieldSpecified = value
            End Set
        End Property
        
        Public Property productQuantity() As Single
            Get
                Return Me.productQuantityField
            End Get
            Set
                Me.productQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productQuantitySpecified() As Boolean
            Get
                Return Me.productQuantityFieldSpecified
            End Get
            Set
                Me.productQuantityFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the enum at the end of this namespace; its default, add, is only sent when
        ''' productQuantityOperationTypeSpecified is True.
        ''' </summary>
        Public Property productQuantityOperationType() As productQuantityOperationTypeType
            Get
                Return Me.productQuantityOperationTypeField
            End Get
            Set
                Me.productQuantityOperationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productQuantityOperationTypeSpecified() As Boolean
            Get
                Return Me.productQuantityOperationTypeFieldSpecified
            End Get
            Set
                Me.productQuantityOperationTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property productRetailPrice() As Single
            Get
                Return Me.productRetailPriceField
            End Get
            Set
                Me.productRetailPriceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productRetailPriceSpecified() As Boolean
            Get
                Return Me.productRetailPriceFieldSpecified
            End Get
            Set
                Me.productRetailPriceFieldSpecified = value
            End Set
        End Property
        
        Public Property remarksToProduct() As String
            Get
                Return Me.remarksToProductField
            End Get
            Set
                Me.remarksToProductField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array reference as is, with no copy and no Nothing check; callers
        ''' reading it must handle Nothing.
        ''' </summary>
        Public Property productBundleItems() As productBundleItemType()
            Get
                Return Me.productBundleItemsField
            End Get
            Set
                Me.productBundleItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One order in the update request. It has both a string orderId and an integer
    ''' orderSerialNumber, notes, an API flag, a payment type, currency rate, invoice request text
    ''' and the product entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class orderType
        
        Private orderIdField As String
        
        ''' <summary>
        ''' Only this Integer and the flagged members below depend on a Specified flag; orderId,
        ''' being a String, is never gated.
        ''' </summary>
        Private orderSerialNumberField As Integer
        
        Private orderSerialNumberFieldSpecified As Boolean
        
        Private orderStatusField As String
        
        ''' <summary>
        ''' Uses the apiFlagType declared in this namespace, which is a separate type from the
        ''' identically named enum in IAI_get_Koszyk. A value read there must be converted, for
        ''' example by integer cast, which works because both declare the six members in the same
        ''' order.
        ''' </summary>
        Private apiFlagField As apiFlagType
        
        Private apiFlagFieldSpecified As Boolean
        
        Private apiNoteToOrderField As String
        
        Private clientNoteToOrderField As String
        
        Private clientNoteToCourierField As String
        
        Private orderNoteField As String
        
        ''' <summary>
        ''' Array of product entries sent for this order; the same reference is returned by
        ''' products, and Nothing means no entries are set.
        ''' </summary>
        Private productsField() As productType
        
        ''' <summary>
        ''' Defaults to cash_on_delivery, value 0. That is what gets written if only
        ''' orderPaymentTypeSpecified is set True without assigning a type.
        ''' </summary>
        Private orderPaymentTypeField As orderPaymentTypeType
        
        Private orderPaymentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' As with productFree, False is sent only if ignoreBridgeSpecified is True; otherwise the
        ''' element is absent and not the same as False.
        ''' </summary>
        Private ignoreBridgeField As Boolean
        
        Private ignoreBridgeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Single, so a rate such as 4.3215 is held only to about seven significant digits.
        ''' </summary>
        Private orderCurrencyPanelRateField As Single
        
        Private orderCurrencyPanelRateFieldSpecified As Boolean
        
        Private clientRequestInvoiceField As String
        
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
        
        ''' <summary>
        ''' The serializer consults this by name; setting orderSerialNumber alone leaves the number
        ''' out of the request.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderSerialNumberSpecified() As Boolean
            Get
                Return Me.orderSerialNumberFieldSpecified
            End Get
            Set
                Me.orderSerialNumberFieldSpecified = value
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
        
        Public Property apiFlag() As apiFlagType
            Get
                Return Me.apiFlagField
            End Get
            Set
                Me.apiFlagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property apiFlagSpecified() As Boolean
            Get
                Return Me.apiFlagFieldSpecified
            End Get
            Set
                Me.apiFlagFieldSpecified = value
            End Set
        End Property
        
        Public Property apiNoteToOrder() As String
            Get
                Return Me.apiNoteToOrderField
            End Get
            Set
                Me.apiNoteToOrderField = value
            End Set
        End Property
        
        Public Property clientNoteToOrder() As String
            Get
                Return Me.clientNoteToOrderField
            End Get
            Set
                Me.clientNoteToOrderField = value
            End Set
        End Property
        
        Public Property clientNoteToCourier() As String
            Get
                Return Me.clientNoteToCourierField
            End Get
            Set
                Me.clientNoteToCourierField = value
            End Set
        End Property
        
        Public Property orderNote() As String
            Get
                Return Me.orderNoteField
            End Get
            Set
                Me.orderNoteField = value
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
        
        Public Property orderPaymentType() As orderPaymentTypeType
            Get
                Return Me.orderPaymentTypeField
            End Get
            Set
                Me.orderPaymentTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderPaymentTypeSpecified() As Boolean
            Get
                Return Me.orderPaymentTypeFieldSpecified
            End Get
            Set
                Me.orderPaymentTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ignoreBridge() As Boolean
            Get
                Return Me.ignoreBridgeField
            End Get
            Set
                Me.ignoreBridgeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ignoreBridgeSpecified() As Boolean
            Get
                Return Me.ignoreBridgeFieldSpecified
            End Get
            Set
                Me.ignoreBridgeFieldSpecified = value
            End Set
        End Property
        
        Public Property orderCurrencyPanelRate() As Single
            Get
                Return Me.orderCurrencyPanelRateField
            End Get
            Set
                Me.orderCurrencyPanelRateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderCurrencyPanelRateSpecified() As Boolean
            Get
                Return Me.orderCurrencyPanelRateFieldSpecified
            End Get
            Set
                Me.orderCurrencyPanelRateFieldSpecified = value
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
    End Class
    
    ''' <summary>
    ''' Top-level parameter object of the update call; its only content is the orders array, so an
    ''' empty or Nothing array carries no orders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Class paramsType
        
        Private ordersField() As orderType
        
        Public Property orders() As orderType()
            Get
                Return Me.ordersField
            End Get
            Set
                Me.ordersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Handlers for the asynchronous update completion must match this signature and receive an
    ''' updateCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0")>  _
    Public Delegate Sub updateCompletedEventHandler(ByVal sender As Object, ByVal e As updateCompletedEventArgs)
    
    ''' <summary>
    ''' Completion arguments for the asynchronous update call, adding a typed Result over the base
    ''' class's error, cancel and user-state data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0")>  _
    Public Class updateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results array passed in at construction; only element 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args. The base constructor stores
        ''' the error, cancel flag and user state that RaiseExceptionIfNecessary later checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As responseType
            Get
                ' Throws before the cast if the call failed or was cancelled:
                ' AsyncCompletedEventArgs wraps a stored error in a TargetInvocationException and
                ' throws InvalidOperationException on cancellation. Result therefore never returns
                ' data from a failed call.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must exist and hold a responseType or Nothing; any other object makes
                ' CType throw an InvalidCastException.
                Return CType(Me.results(0),responseType)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum apiFlagType
        
        none
        
        registered
        
        realized
        
        registered_pos
        
        realized_pos
        
        registration_fault
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum orderPaymentTypeType
        
        cash_on_delivery
        
        prepaid
        
        tradecredit
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum productQuantityOperationTypeType
        
        add
        
        substract
    End Enum
End Namespace
