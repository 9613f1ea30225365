' Declares SOAP-encoded data classes in the "ApiOrders" XML namespace for order data: product
' lines, dispatch, auction details, order sources, prepayments and currency totals. Each property
' reads and writes one private field with no checks or conversion, so a value set by a caller or
' by XmlSerializer comes back unchanged. The classes nest by reference: productResultType holds an
' orderAdditionalListType, which holds one orderAdditionalType, and orderSourceResultsType holds
' an orderSourceDetailsType and an array of preorderSourceDetailType. Every Integer, Single and
' Boolean property except basketPosition, and the orderSalesMode and paymentType properties, has a
' Boolean ...Specified partner marked SoapIgnore. XmlSerializer writes the value only when that
' flag is True and sets the flag when it reads the element, so callers must set both the value and
' the flag.
Option Strict Off
Option Explicit On


Namespace IAI_get_Koszyk
    
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class orderAdditionalType
        
        ''' <summary>
        ''' The name half of a name/value pair. Strings have no Specified partner because Nothing
        ''' already tells an unset value apart from an empty string "". SoapType names no TypeName,
        ''' so this class's name is used as the XML type name, and renaming the class changes the
        ''' wire format.
        ''' </summary>
        Private orderAdditionalNameField As String
        
        ''' <summary>
        ''' The value is kept as text even when it holds a number. Because Option Strict is Off,
        ''' assigning the Integer 5 compiles and stores "5", and callers must parse it back
        ''' themselves.
        ''' </summary>
        Private orderAdditionalValueField As String
        
        '''<remarks/>
        Public Property orderAdditionalName() As String
            Get
                Return Me.orderAdditionalNameField
            End Get
            Set
                ' The setter stores the string exactly as given, with no trimming or validation,
                ' so " A " keeps its spaces. DebuggerStepThrough makes the debugger step over
                ' these one-line accessors instead of stopping in them.
                Me.orderAdditionalNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderAdditionalValue() As String
            Get
                Return Me.orderAdditionalValueField
            End Get
            Set
                Me.orderAdditionalValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class orderAdditionalListType
        
        ''' <summary>
        ''' Holds a single orderAdditionalType, not an array, so this "list" can carry only one
        ''' name/value pair at a time. The reference is shared with whoever assigned it, so later
        ''' edits to that object show through here.
        ''' </summary>
        Private orderAdditionalField As orderAdditionalType
        
        '''<remarks/>
        Public Property orderAdditional() As orderAdditionalType
            Get
                Return Me.orderAdditionalField
            End Get
            Set
                ' Assigning a new orderAdditionalType replaces the previous one entirely. Nothing
                ' is appended or merged, so two successive sets leave only the second pair.
                Me.orderAdditionalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class productResultType
        
        ''' <summary>
        ''' Defaults to 0. While productIdSpecified is False, that 0 is not serialized, so a reader
        ''' cannot tell an unset id from a real id of 0 without checking the flag.
        ''' </summary>
        Private productIdField As Integer
        
        ''' <summary>
        ''' The productId setter does not touch this flag. After productId = 42 the flag stays False
        ''' and 42 is left out of the output until productIdSpecified = True is also set. Because
        ''' SerializableAttribute makes runtime serialization copy private fields by name, renaming
        ''' this field or any other breaks data stored by that formatter.
        ''' </summary>
        Private productIdFieldSpecified As Boolean
        
        Private productNameField As String
        
        Private productCodeField As String
        
        Private versionNameField As String
        
        ''' <summary>
        ''' sizeId is text while productId is an Integer, so sizes compare as strings: "01" and "1"
        ''' are different values here and are never normalised.
        ''' </summary>
        Private sizeIdField As String
        
        Private sizePanelNameField As String
        
        Private productSizeCodeExternalField As String
        
        ''' <summary>
        ''' stockId is an Integer with its own Specified flag. An omitted stock and stock 0 look the
        ''' same in this field and differ only through stockIdSpecified.
        ''' </summary>
        Private stockIdField As Integer
        
        Private stockIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' productSerialNumber and productSerialNumbers are two unrelated string fields. Setting
        ''' one never fills or clears the other.
        ''' </summary>
        Private productSerialNumberField As String
        
        ''' <summary>
        ''' Single keeps about 7 significant decimal digits, so a fractional quantity like 2.5 is
        ''' exact but 0.1 is stored as 0.100000001490116. Compare quantities with a tolerance rather
        ''' than with =.
        ''' </summary>
        Private productQuantityField As Single
        
        Private productQuantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' productWeight is a Single, unlike dispatchType.deliveryWeight, which is an Integer. A
        ''' product weight of 0.35 fits here, but the same value would not survive in the dispatch
        ''' field.
        ''' </summary>
        Private productWeightField As Single
        
        Private productWeightFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds whole numbers only. Under Option Strict Off, assigning 8.5 compiles and rounds to
        ''' the nearest even value, storing 8, while 23.5 becomes 24.
        ''' </summary>
        Private productVatField As Integer
        
        Private productVatFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as a string beside the Integer productVat. The class does nothing to keep the two
        ''' consistent, so both can be set to contradictory values.
        ''' </summary>
        Private productVatFreeField As String
        
        ''' <summary>
        ''' Each of the four price fields below is independent of the others. Setting
        ''' productPanelPrice to 123 with productVat 23 leaves productPanelPriceNet at 0 until it is
        ''' assigned, because no price is derived from another.
        ''' </summary>
        Private productPanelPriceField As Single
        
        ''' <summary>
        ''' As with every Single here, larger prices lose cents precision. 123456.78 is stored as
        ''' 123456.78125 because Singles near that size are spaced 0.0078125 apart.
        ''' </summary>
        Private productPanelPriceFieldSpecified As Boolean
        
        Private productPanelPriceNetField As Single
        
        Private productPanelPriceNetFieldSpecified As Boolean
        
        ''' <summary>
        ''' productOrderPrice is stored apart from productPanelPrice. Nothing copies one into the
        ''' other or checks that they match, so the two can differ freely.
        ''' </summary>
        Private productOrderPriceField As Single
        
        Private productOrderPriceFieldSpecified As Boolean
        
        Private productOrderPriceNetField As Single
        
        ''' <summary>
        ''' Each net price has its own flag. Sending both gross and net values needs
        ''' productOrderPriceSpecified and productOrderPriceNetSpecified both set to True.
        ''' </summary>
        Private productOrderPriceNetFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing until assigned, so code reading orderAdditionalList.orderAdditional must check
        ''' this for Nothing first or get a NullReferenceException.
        ''' </summary>
        Private orderAdditionalListField As orderAdditionalListType
        
        Private remarksToProductField As String
        
        ''' <summary>
        ''' Starts at the default value of orderSalesModeType and is written only when
        ''' orderSalesModeSpecified is True. Because a flag exists, "not set" is kept apart from
        ''' that default.
        ''' </summary>
        Private orderSalesModeField As orderSalesModeType
        
        Private orderSalesModeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to 0 like the other Integer ids. A product that belongs to no bundle and one in
        ''' bundle 0 differ only by bundleIdSpecified.
        ''' </summary>
        Private bundleIdField As Integer
        
        Private bundleIdFieldSpecified As Boolean
        
        Private productSerialNumbersField As String
        
        ''' <summary>
        ''' This free-text field is stored separately from the structured orderAdditionalList. The
        ''' class copies nothing between the two representations.
        ''' </summary>
        Private productOrderAdditionalField As String
        
        ''' <summary>
        ''' basketPosition is the one numeric member in this class with no Specified partner, so it
        ''' is always serialized and comes out as 0 when never set. It cannot be left out of the
        ''' output.
        ''' </summary>
        Private basketPositionField As Integer
        
        '''<remarks/>
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productIdSpecified() As Boolean
            Get
                ' After deserialization this is True only when the productId element was present
                ' in the input. Check it before trusting a productId of 0.
                Return Me.productIdFieldSpecified
            End Get
            Set
                Me.productIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property versionName() As String
            Get
                Return Me.versionNameField
            End Get
            Set
                Me.versionNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sizeId() As String
            Get
                Return Me.sizeIdField
            End Get
            Set
                Me.sizeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sizePanelName() As String
            Get
                Return Me.sizePanelNameField
            End Get
            Set
                Me.sizePanelNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productSizeCodeExternal() As String
            Get
                Return Me.productSizeCodeExternalField
            End Get
            Set
                Me.productSizeCodeExternalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stockId() As Integer
            Get
                Return Me.stockIdField
            End Get
            Set
                Me.stockIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property stockIdSpecified() As Boolean
            Get
                Return Me.stockIdFieldSpecified
            End Get
            Set
                Me.stockIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productSerialNumber() As String
            Get
                Return Me.productSerialNumberField
            End Get
            Set
                Me.productSerialNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productQuantity() As Single
            Get
                Return Me.productQuantityField
            End Get
            Set
                ' The setter accepts any Single, including negative values and NaN. No range is
                ' enforced here.
                Me.productQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productQuantitySpecified() As Boolean
            Get
                Return Me.productQuantityFieldSpecified
            End Get
            Set
                ' Setting this flag to False drops productQuantity from the output even when a
                ' non-zero quantity such as 3 is stored. The stored number itself is kept.
                Me.productQuantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productWeight() As Single
            Get
                Return Me.productWeightField
            End Get
            Set
                Me.productWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productWeightSpecified() As Boolean
            Get
                Return Me.productWeightFieldSpecified
            End Get
            Set
                Me.productWeightFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productVat() As Integer
            Get
                Return Me.productVatField
            End Get
            Set
                ' As with every Integer setter here, assigning a Long beyond 2,147,483,647 under
                ' Option Strict Off compiles but throws OverflowException at run time.
                Me.productVatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productVatSpecified() As Boolean
            Get
                Return Me.productVatFieldSpecified
            End Get
            Set
                Me.productVatFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productVatFree() As String
            Get
                Return Me.productVatFreeField
            End Get
            Set
                Me.productVatFreeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productPanelPrice() As Single
            Get
                Return Me.productPanelPriceField
            End Get
            Set
                Me.productPanelPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productPanelPriceSpecified() As Boolean
            Get
                Return Me.productPanelPriceFieldSpecified
            End Get
            Set
                Me.productPanelPriceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productPanelPriceNet() As Single
            Get
                Return Me.productPanelPriceNetField
            End Get
            Set
                Me.productPanelPriceNetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productPanelPriceNetSpecified() As Boolean
            Get
                Return Me.productPanelPriceNetFieldSpecified
            End Get
            Set
                Me.productPanelPriceNetFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productOrderPrice() As Single
            Get
                Return Me.productOrderPriceField
            End Get
            Set
                Me.productOrderPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productOrderPriceSpecified() As Boolean
            Get
                Return Me.productOrderPriceFieldSpecified
            End Get
            Set
                Me.productOrderPriceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productOrderPriceNet() As Single
            Get
                Return Me.productOrderPriceNetField
            End Get
            Set
                Me.productOrderPriceNetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property productOrderPriceNetSpecified() As Boolean
            Get
                Return Me.productOrderPriceNetFieldSpecified
            End Get
            Set
                Me.productOrderPriceNetFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderAdditionalList() As orderAdditionalListType
            Get
                Return Me.orderAdditionalListField
            End Get
            Set
                ' The setter stores the caller's reference rather than a copy, so one
                ' orderAdditionalListType assigned to two products is shared, and editing it
                ' changes both.
                Me.orderAdditionalListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property remarksToProduct() As String
            Get
                Return Me.remarksToProductField
            End Get
            Set
                Me.remarksToProductField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderSalesMode() As orderSalesModeType
            Get
                Return Me.orderSalesModeField
            End Get
            Set
                Me.orderSalesModeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderSalesModeSpecified() As Boolean
            Get
                Return Me.orderSalesModeFieldSpecified
            End Get
            Set
                Me.orderSalesModeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bundleId() As Integer
            Get
                Return Me.bundleIdField
            End Get
            Set
                Me.bundleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property bundleIdSpecified() As Boolean
            Get
                Return Me.bundleIdFieldSpecified
            End Get
            Set
                Me.bundleIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productSerialNumbers() As String
            Get
                Return Me.productSerialNumbersField
            End Get
            Set
                Me.productSerialNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productOrderAdditional() As String
            Get
                Return Me.productOrderAdditionalField
            End Get
            Set
                Me.productOrderAdditionalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property basketPosition() As Integer
            Get
                Return Me.basketPositionField
            End Get
            Set
                ' Because basketPosition has no flag, a caller cannot suppress it. Even a value of
                ' 0 that was never assigned goes into the output.
                Me.basketPositionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class dispatchType
        
        ''' <summary>
        ''' courierId is an Integer while courierName is free text. The class does not look up or
        ''' check one against the other.
        ''' </summary>
        Private courierIdField As Integer
        
        Private courierIdFieldSpecified As Boolean
        
        Private courierNameField As String
        
        ''' <summary>
        ''' Together with its Specified flag, this Boolean has three states: flag False means the
        ''' element is omitted, and flag True sends an explicit False or True.
        ''' </summary>
        Private courierWebserviceOnlyField As Boolean
        
        ''' <summary>
        ''' A default-constructed dispatchType sends neither False nor True for
        ''' courierWebserviceOnly, because this flag starts False.
        ''' </summary>
        Private courierWebserviceOnlyFieldSpecified As Boolean
        
        Private deliveryPackageIdField As String
        
        ''' <summary>
        ''' deliveryDate is plain text with no parsing or format check. Comparing two dates through
        ''' these fields is an ordinal string comparison unless the caller parses them first.
        ''' </summary>
        Private deliveryDateField As String
        
        ''' <summary>
        ''' deliveryDateAdditional and estimatedDeliveryDate are further independent strings.
        ''' Setting deliveryDate does not fill either of them.
        ''' </summary>
        Private deliveryDateAdditionalField As String
        
        ''' <summary>
        ''' estimatedDeliveryDate is not computed from deliveryDate. It holds whatever text was
        ''' assigned or read.
        ''' </summary>
        Private estimatedDeliveryDateField As String
        
        ''' <summary>
        ''' Whole numbers only. Under Option Strict Off, assigning 0.35 stores 0 and assigning 2.5
        ''' stores 2, because rounding goes to the nearest even integer.
        ''' </summary>
        Private deliveryWeightField As Integer
        
        ''' <summary>
        ''' With this flag False, deliveryWeight is omitted even when it is non-zero. After reading,
        ''' it shows whether the weight element was present at all.
        ''' </summary>
        Private deliveryWeightFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property courierId() As Integer
            Get
                Return Me.courierIdField
            End Get
            Set
                Me.courierIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property courierIdSpecified() As Boolean
            Get
                Return Me.courierIdFieldSpecified
            End Get
            Set
                Me.courierIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property courierName() As String
            Get
                Return Me.courierNameField
            End Get
            Set
                Me.courierNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property courierWebserviceOnly() As Boolean
            Get
                Return Me.courierWebserviceOnlyField
            End Get
            Set
                Me.courierWebserviceOnlyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property courierWebserviceOnlySpecified() As Boolean
            Get
                Return Me.courierWebserviceOnlyFieldSpecified
            End Get
            Set
                Me.courierWebserviceOnlyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property deliveryPackageId() As String
            Get
                Return Me.deliveryPackageIdField
            End Get
            Set
                Me.deliveryPackageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property deliveryDate() As String
            Get
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property deliveryDateAdditional() As String
            Get
                Return Me.deliveryDateAdditionalField
            End Get
            Set
                Me.deliveryDateAdditionalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property estimatedDeliveryDate() As String
            Get
                Return Me.estimatedDeliveryDateField
            End Get
            Set
                Me.estimatedDeliveryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property deliveryWeight() As Integer
            Get
                Return Me.deliveryWeightField
            End Get
            Set
                Me.deliveryWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property deliveryWeightSpecified() As Boolean
            Get
                Return Me.deliveryWeightFieldSpecified
            End Get
            Set
                Me.deliveryWeightFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class auctionInfoType
        
        ''' <summary>
        ''' auctionClientId is a string while auctionItemId is an Integer. An auction item number
        ''' above 2,147,483,647 cannot be held, even though an id of any length fits in the client
        ''' field.
        ''' </summary>
        Private auctionClientIdField As String
        
        Private auctionClientLoginField As String
        
        ''' <summary>
        ''' Paired with auctionItemIdSpecified. The default 0 is omitted from output unless that
        ''' flag is set.
        ''' </summary>
        Private auctionItemIdField As Integer
        
        Private auctionItemIdFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property auctionClientId() As String
            Get
                Return Me.auctionClientIdField
            End Get
            Set
                Me.auctionClientIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property auctionClientLogin() As String
            Get
                Return Me.auctionClientLoginField
            End Get
            Set
                Me.auctionClientLoginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property auctionItemId() As Integer
            Get
                Return Me.auctionItemIdField
            End Get
            Set
                Me.auctionItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property auctionItemIdSpecified() As Boolean
            Get
                Return Me.auctionItemIdFieldSpecified
            End Get
            Set
                Me.auctionItemIdFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class preorderSourceDetailType
        
        ''' <summary>
        ''' preorderSourceDetailType has the same first five members, with the same names and types,
        ''' as orderSourceDetailsType, but the two are separate classes with no shared base.
        ''' Converting one to the other needs member-by-member assignment.
        ''' </summary>
        Private orderSourceTypeField As String
        
        Private orderSourceNameField As String
        
        ''' <summary>
        ''' orderSourceTypeId and orderSourceId are the only Integers in this class, and each has
        ''' its own Specified flag. Setting one flag does not affect the other.
        ''' </summary>
        Private orderSourceTypeIdField As Integer
        
        Private orderSourceTypeIdFieldSpecified As Boolean
        
        Private orderSourceIdField As Integer
        
        Private orderSourceIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' entryDate is a string with no format enforced. A preorder source and the main order
        ''' source can carry differently formatted date text.
        ''' </summary>
        Private entryDateField As String
        
        '''<remarks/>
        Public Property orderSourceType() As String
            Get
                Return Me.orderSourceTypeField
            End Get
            Set
                Me.orderSourceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderSourceName() As String
            Get
                Return Me.orderSourceNameField
            End Get
            Set
                Me.orderSourceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderSourceTypeId() As Integer
            Get
                Return Me.orderSourceTypeIdField
            End Get
            Set
                Me.orderSourceTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderSourceTypeIdSpecified() As Boolean
            Get
                Return Me.orderSourceTypeIdFieldSpecified
            End Get
            Set
                Me.orderSourceTypeIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderSourceId() As Integer
            Get
                Return Me.orderSourceIdField
            End Get
            Set
                Me.orderSourceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderSourceIdSpecified() As Boolean
            Get
                Return Me.orderSourceIdFieldSpecified
            End Get
            Set
                Me.orderSourceIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property entryDate() As String
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class orderSourceDetailsType
        
        Private orderSourceTypeField As String
        
        Private orderSourceNameField As String
        
        Private orderSourceTypeIdField As Integer
        
        Private orderSourceTypeIdFieldSpecified As Boolean
        
        Private orderSourceIdField As Integer
        
        Private orderSourceIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Only orderSourceDetailsType has this member and sourcePageUrl. They are absent from
        ''' preorderSourceDetailType, so a copy between the two classes drops them.
        ''' </summary>
        Private entryProductIdBeforeOrderField As Integer
        
        Private entryProductIdBeforeOrderFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a plain string. It is not checked as a URI here, so any text, including an empty
        ''' string, is accepted.
        ''' </summary>
        Private sourcePageUrlField As String
        
        '''<remarks/>
        Public Property orderSourceType() As String
            Get
                Return Me.orderSourceTypeField
            End Get
            Set
                Me.orderSourceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderSourceName() As String
            Get
                Return Me.orderSourceNameField
            End Get
            Set
                Me.orderSourceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderSourceTypeId() As Integer
            Get
                Return Me.orderSourceTypeIdField
            End Get
            Set
                Me.orderSourceTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderSourceTypeIdSpecified() As Boolean
            Get
                Return Me.orderSourceTypeIdFieldSpecified
            End Get
            Set
                Me.orderSourceTypeIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderSourceId() As Integer
            Get
                Return Me.orderSourceIdField
            End Get
            Set
                Me.orderSourceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderSourceIdSpecified() As Boolean
            Get
                Return Me.orderSourceIdFieldSpecified
            End Get
            Set
                Me.orderSourceIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property entryProductIdBeforeOrder() As Integer
            Get
                Return Me.entryProductIdBeforeOrderField
            End Get
            Set
                Me.entryProductIdBeforeOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property entryProductIdBeforeOrderSpecified() As Boolean
            Get
                Return Me.entryProductIdBeforeOrderFieldSpecified
            End Get
            Set
                Me.entryProductIdBeforeOrderFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sourcePageUrl() As String
            Get
                Return Me.sourcePageUrlField
            End Get
            Set
                Me.sourcePageUrlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class orderSourceResultsType
        
        ''' <summary>
        ''' orderSourceType also exists in orderSourceDetailsType. The two copies are independent,
        ''' and nothing here keeps orderSourceType equal to orderSourceDetails.orderSourceType.
        ''' </summary>
        Private orderSourceTypeField As String
        
        ''' <summary>
        ''' shopId is Integer-typed with a Specified flag. A result with no shop element reads as 0
        ''' with shopIdSpecified False.
        ''' </summary>
        Private shopIdField As Integer
        
        Private shopIdFieldSpecified As Boolean
        
        Private auctionsServiceNameField As String
        
        ''' <summary>
        ''' Nothing by default. Code that reaches into orderSourceDetails must check for Nothing
        ''' first.
        ''' </summary>
        Private orderSourceDetailsField As orderSourceDetailsType
        
        ''' <summary>
        ''' The array is stored and returned by reference, not copied. Editing an element through
        ''' the getter changes the array this object holds. When the array is Nothing, For Each over
        ''' preorderSourcesDetails throws NullReferenceException, while an empty array simply runs
        ''' zero times.
        ''' </summary>
        Private preorderSourcesDetailsField() As preorderSourceDetailType
        
        '''<remarks/>
        Public Property orderSourceType() As String
            Get
                Return Me.orderSourceTypeField
            End Get
            Set
                Me.orderSourceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopId() As Integer
            Get
                Return Me.shopIdField
            End Get
            Set
                Me.shopIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property shopIdSpecified() As Boolean
            Get
                Return Me.shopIdFieldSpecified
            End Get
            Set
                Me.shopIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property auctionsServiceName() As String
            Get
                Return Me.auctionsServiceNameField
            End Get
            Set
                Me.auctionsServiceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderSourceDetails() As orderSourceDetailsType
            Get
                Return Me.orderSourceDetailsField
            End Get
            Set
                Me.orderSourceDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property preorderSourcesDetails() As preorderSourceDetailType()
            Get
                Return Me.preorderSourcesDetailsField
            End Get
            Set
                Me.preorderSourcesDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class prepaidType
        
        ''' <summary>
        ''' prepaidId and paymentOrdinalNumber are separate Integers with separate flags. Setting
        ''' one leaves the other at 0 and unspecified.
        ''' </summary>
        Private prepaidIdField As Integer
        
        Private prepaidIdFieldSpecified As Boolean
        
        Private paymentOrdinalNumberField As Integer
        
        Private paymentOrdinalNumberFieldSpecified As Boolean
        
        ''' <summary>
        ''' paymentNumber is text while paymentOrdinalNumber is an Integer. Nothing links the two
        ''' values.
        ''' </summary>
        Private paymentNumberField As String
        
        ''' <summary>
        ''' The three date fields are free strings. paymentModifiedDateByClient and
        ''' paymentModifiedDateByShop are each set independently and never derived from
        ''' paymentAddDate.
        ''' </summary>
        Private paymentAddDateField As String
        
        Private paymentModifiedDateByClientField As String
        
        Private paymentModifiedDateByShopField As String
        
        ''' <summary>
        ''' paymentStatus is unrestricted text. Any string, including one the receiving side does
        ''' not recognise, is stored and sent unchanged.
        ''' </summary>
        Private paymentStatusField As String
        
        ''' <summary>
        ''' Serialized only when paymentTypeSpecified is True. Otherwise the default value of
        ''' paymentTypeType is never sent.
        ''' </summary>
        Private paymentTypeField As paymentTypeType
        
        Private paymentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' payformId and payformName are stored separately. Changing the id does not update the
        ''' name.
        ''' </summary>
        Private payformIdField As Integer
        
        Private payformIdFieldSpecified As Boolean
        
        Private payformNameField As String
        
        Private payformAccountField As String
        
        ''' <summary>
        ''' A Single with about 7 significant digits: 1234.56 is stored as 1234.56005859375.
        ''' Rounding to cents is left to the code that consumes the value.
        ''' </summary>
        Private paymentValueField As Single
        
        Private paymentValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' The currency code is a plain string kept apart from paymentValue. The amount carries no
        ''' currency of its own, so the two must be set together.
        ''' </summary>
        Private currencyIdField As String
        
        ''' <summary>
        ''' voucherNumber and giftCardNumber are strings, so a value such as "0012" keeps its
        ''' leading zeros, which an Integer field would drop.
        ''' </summary>
        Private voucherNumberField As String
        
        Private giftCardNumberField As String
        
        '''<remarks/>
        Public Property prepaidId() As Integer
            Get
                Return Me.prepaidIdField
            End Get
            Set
                Me.prepaidIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property prepaidIdSpecified() As Boolean
            Get
                Return Me.prepaidIdFieldSpecified
            End Get
            Set
                Me.prepaidIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paymentOrdinalNumber() As Integer
            Get
                Return Me.paymentOrdinalNumberField
            End Get
            Set
                Me.paymentOrdinalNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property paymentOrdinalNumberSpecified() As Boolean
            Get
                Return Me.paymentOrdinalNumberFieldSpecified
            End Get
            Set
                Me.paymentOrdinalNumberFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paymentNumber() As String
            Get
                Return Me.paymentNumberField
            End Get
            Set
                Me.paymentNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paymentAddDate() As String
            Get
                Return Me.paymentAddDateField
            End Get
            Set
                Me.paymentAddDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paymentModifiedDateByClient() As String
            Get
                Return Me.paymentModifiedDateByClientField
            End Get
            Set
                Me.paymentModifiedDateByClientField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paymentModifiedDateByShop() As String
            Get
                Return Me.paymentModifiedDateByShopField
            End Get
            Set
                Me.paymentModifiedDateByShopField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paymentStatus() As String
            Get
                Return Me.paymentStatusField
            End Get
            Set
                Me.paymentStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paymentType() As paymentTypeType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property paymentTypeSpecified() As Boolean
            Get
                Return Me.paymentTypeFieldSpecified
            End Get
            Set
                Me.paymentTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payformId() As Integer
            Get
                Return Me.payformIdField
            End Get
            Set
                Me.payformIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property payformIdSpecified() As Boolean
            Get
                Return Me.payformIdFieldSpecified
            End Get
            Set
                Me.payformIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payformName() As String
            Get
                Return Me.payformNameField
            End Get
            Set
                Me.payformNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payformAccount() As String
            Get
                Return Me.payformAccountField
            End Get
            Set
                Me.payformAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paymentValue() As Single
            Get
                Return Me.paymentValueField
            End Get
            Set
                Me.paymentValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property paymentValueSpecified() As Boolean
            Get
                Return Me.paymentValueFieldSpecified
            End Get
            Set
                Me.paymentValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currencyId() As String
            Get
                Return Me.currencyIdField
            End Get
            Set
                Me.currencyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property voucherNumber() As String
            Get
                Return Me.voucherNumberField
            End Get
            Set
                Me.voucherNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property giftCardNumber() As String
            Get
                Return Me.giftCardNumberField
            End Get
            Set
                Me.giftCardNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class orderBaseCurrencyType
        
        ''' <summary>
        ''' Each cost below has a matching VAT field, and the class stores no total. A caller that
        ''' needs one adds the parts itself: products 100, delivery 15 and payform 5 give 120, and
        ''' this class keeps only the three separate values.
        ''' </summary>
        Private currencyIdField As String
        
        Private orderProductsCostField As Single
        
        Private orderProductsCostFieldSpecified As Boolean
        
        Private orderDeliveryCostField As Single
        
        Private orderDeliveryCostFieldSpecified As Boolean
        
        ''' <summary>
        ''' These VAT fields are Singles, while productResultType.productVat is an Integer. A rate
        ''' of 23.5 fits here but would round to 24 there.
        ''' </summary>
        Private orderDeliveryVatField As Single
        
        Private orderDeliveryVatFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each cost and each VAT value has its own Specified flag. Sending a delivery cost and its
        ''' VAT needs both orderDeliveryCostSpecified and orderDeliveryVatSpecified set to True.
        ''' </summary>
        Private orderPayformCostField As Single
        
        Private orderPayformCostFieldSpecified As Boolean
        
        Private orderPayformVatField As Single
        
        Private orderPayformVatFieldSpecified As Boolean
        
        ''' <summary>
        ''' Insurance cost and VAT follow the same pattern as delivery and payform. An insurance
        ''' cost of 0 with its flag False is left out rather than sent as zero.
        ''' </summary>
        Private orderInsuranceCostField As Single
        
        Private orderInsuranceCostFieldSpecified As Boolean
        
        Private orderInsuranceVatField As Single
        
        Private orderInsuranceVatFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property currencyId() As String
            Get
                Return Me.currencyIdField
            End Get
            Set
                Me.currencyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderProductsCost() As Single
            Get
                Return Me.orderProductsCostField
            End Get
            Set
                Me.orderProductsCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderProductsCostSpecified() As Boolean
            Get
                Return Me.orderProductsCostFieldSpecified
            End Get
            Set
                Me.orderProductsCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderDeliveryCost() As Single
            Get
                Return Me.orderDeliveryCostField
            End Get
            Set
                Me.orderDeliveryCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderDeliveryCostSpecified() As Boolean
            Get
                Return Me.orderDeliveryCostFieldSpecified
            End Get
            Set
                Me.orderDeliveryCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderDeliveryVat() As Single
            Get
                Return Me.orderDeliveryVatField
            End Get
            Set
                Me.orderDeliveryVatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderDeliveryVatSpecified() As Boolean
            Get
                Return Me.orderDeliveryVatFieldSpecified
            End Get
            Set
                Me.orderDeliveryVatFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderPayformCost() As Single
            Get
                Return Me.orderPayformCostField
            End Get
            Set
                Me.orderPayformCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderPayformCostSpecified() As Boolean
            Get
                Return Me.orderPayformCostFieldSpecified
            End Get
            Set
                Me.orderPayformCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderPayformVat() As Single
            Get
                Return Me.orderPayformVatField
            End Get
            Set
                Me.orderPayformVatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderPayformVatSpecified() As Boolean
            Get
                Return Me.orderPayformVatFieldSpecified
            End Get
            Set
                Me.orderPayformVatFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderInsuranceCost() As Single
            Get
                Return Me.orderInsuranceCostField
            End Get
            Set
                Me.orderInsuranceCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderInsuranceCostSpecified() As Boolean
            Get
                Return Me.orderInsuranceCostFieldSpecified
            End Get
            Set
                Me.orderInsuranceCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderInsuranceVat() As Single
            Get
                Return Me.orderInsuranceVatField
            End Get
            Set
                Me.orderInsuranceVatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderInsuranceVatSpecified() As Boolean
            Get
                Return Me.orderInsuranceVatFieldSpecified
            End Get
            Set
                Me.orderInsuranceVatFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.SoapTypeAttribute(Namespace:="ApiOrders"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Partial Class orderCurrencyType
        
        ''' <summary>
        ''' orderCurrencyType has the same currencyId and the same four cost members as
        ''' orderBaseCurrencyType, but no VAT members. Copying from the base currency view drops all
        ''' VAT values.
        ''' </summary>
        Private currencyIdField As String
        
        ''' <summary>
        ''' orderCurrencyValue, orderCurrencyScale and orderCurrencyPanelRate are stored as given.
        ''' This class performs no arithmetic with them, and its cost fields are not computed from
        ''' orderBaseCurrencyType.
        ''' </summary>
        Private orderCurrencyValueField As Single
        
        Private orderCurrencyValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer, unlike the two Single rates around it, so a fractional scale cannot be
        ''' stored. Under Option Strict Off, assigning 2.5 stores 2.
        ''' </summary>
        Private orderCurrencyScaleField As Integer
        
        Private orderCurrencyScaleFieldSpecified As Boolean
        
        Private orderCurrencyPanelRateField As Single
        
        Private orderCurrencyPanelRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' orderProductsCost here and in orderBaseCurrencyType are two separate objects' fields.
        ''' Setting one does not update the other.
        ''' </summary>
        Private orderProductsCostField As Single
        
        Private orderProductsCostFieldSpecified As Boolean
        
        Private orderDeliveryCostField As Single
        
        Private orderDeliveryCostFieldSpecified As Boolean
        
        Private orderPayformCostField As Single
        
        Private orderPayformCostFieldSpecified As Boolean
        
        Private orderInsuranceCostField As Single
        
        ''' <summary>
        ''' As in every class here, the payform and insurance costs go out only when their flags are
        ''' True. A zero cost with its flag False is omitted rather than written as 0.
        ''' </summary>
        Private orderInsuranceCostFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property currencyId() As String
            Get
                Return Me.currencyIdField
            End Get
            Set
                Me.currencyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderCurrencyValue() As Single
            Get
                Return Me.orderCurrencyValueField
            End Get
            Set
                Me.orderCurrencyValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderCurrencyValueSpecified() As Boolean
            Get
                Return Me.orderCurrencyValueFieldSpecified
            End Get
            Set
                Me.orderCurrencyValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderCurrencyScale() As Integer
            Get
                Return Me.orderCurrencyScaleField
            End Get
            Set
                Me.orderCurrencyScaleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderCurrencyScaleSpecified() As Boolean
            Get
                Return Me.orderCurrencyScaleFieldSpecified
            End Get
            Set
                Me.orderCurrencyScaleFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderCurrencyPanelRate() As Single
            Get
                Return Me.orderCurrencyPanelRateField
            End Get
            Set
                Me.orderCurrencyPanelRateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderCurrencyPanelRateSpecified() As Boolean
            Get
                Return Me.orderCurrencyPanelRateFieldSpecified
            End Get
            Set
                Me.orderCurrencyPanelRateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderProductsCost() As Single
            Get
                Return Me.orderProductsCostField
            End Get
            Set
                Me.orderProductsCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderProductsCostSpecified() As Boolean
            Get
                Return Me.orderProductsCostFieldSpecified
            End Get
            Set
                Me.orderProductsCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderDeliveryCost() As Single
            Get
                Return Me.orderDeliveryCostField
            End Get
            Set
                Me.orderDeliveryCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderDeliveryCostSpecified() As Boolean
            Get
                Return Me.orderDeliveryCostFieldSpecified
            End Get
            Set
                Me.orderDeliveryCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderPayformCost() As Single
            Get
                Return Me.orderPayformCostField
            End Get
            Set
                Me.orderPayformCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderPayformCostSpecified() As Boolean
            Get
                Return Me.orderPayformCostFieldSpecified
            End Get
            Set
                Me.orderPayformCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderInsuranceCost() As Single
            Get
                Return Me.orderInsuranceCostField
            End Get
            Set
                Me.orderInsuranceCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property orderInsuranceCostSpecified() As Boolean
            Get
                Return Me.orderInsuranceCostFieldSpecified
            End Get
            Set
                Me.orderInsuranceCostFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
