' Holds the enumerations that the orders SOAP service exchanges, plus the callback signature for
' an asynchronous get call. Each enum is mapped by SoapType to the same XML namespace.
' XmlSerializer writes an enum value as its member name, so the spelling, underscores and case of
' every member form the wire contract, while the numeric values matter only inside .NET code.
' Option Strict Off permits implicit narrowing conversions here, so an Integer can be assigned to
' one of these enums without an explicit cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Xml.Serialization

Namespace IAI_get_Koszyk
    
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
    Public Enum clientDeliveryAddressTypeType
        
        client
        
        pickupPoint
        
        warehouse
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum dropshippingOrderStatusType
        
        all
        
        finished
        
        canceled
        
        notCanceled
    End Enum
    
    ''' <summary>
    ''' Handlers attached for the asynchronous get completion must match this exact signature: the
    ''' sender plus the completion arguments object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0")>  _
    Public Delegate Sub getCompletedEventHandler(ByVal sender As Object, ByVal e As getCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum loyaltyPointsModeType
        
        all
        
        given
        
        taken
        
        given_or_taken
        
        given_and_taken
        
        not_given_nor_taken
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum operatorTypeMatch
        
        no_assignment
        
        no_empty
        
        empty
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum orderSalesModeType
        
        money
        
        gift
        
        points
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum orderTypeType
        
        wholesale
        
        retail
        
        dropshipping
        
        deliverer
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum orderWorthCalculateTypeType
        
        gross
        
        net
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum ordersDateTypeType
        
        add
        
        modified
        
        dispatch
        
        payment
        
        last_payments_operation
        
        declared_payments
    End Enum
    
    ''' <summary>
    ''' Has the same six members in the same order as ordersDateTypeType, so a value converts
    ''' between the two by integer cast; for example payment is 3 in both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum ordersDatesTypeType
        
        add
        
        modified
        
        dispatch
        
        payment
        
        last_payments_operation
        
        declared_payments
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum ordersDelayedType
        
        y
        
        n
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum paymentTypeType
        
        payment
        
        advance
        
        repayment
        
        fee
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum productRemovedInStockType
        
        y
        
        n
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")>  _
    Public Enum responseOrderType
        
        p
        
        t
        
        n
        
        r
    End Enum
End Namespace
