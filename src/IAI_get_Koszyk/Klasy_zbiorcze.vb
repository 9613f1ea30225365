' Defines plain data classes whose public properties XmlSerializer's SOAP-encoded mapping ties to
' types in the ApiOrders namespace, so replies can be read into objects and objects written back
' out as XML. responseType sits at the top, holding errors, paging counters and an array of
' ResultType entries. Each ResultType links a clientResultType (billing, delivery and payer
' addresses plus account) with an orderDetailsType (payments, dispatch, products and more). No
' class does any work beyond storing values: each property reads and writes one private field.
' Every Integer and Single member, and several others, travels with a Specified flag that must be
' True for the value to be written, and that reading sets True only when the element was present.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace IAI_get_Koszyk


    ''' <summary>
    ''' Pairs a campaign number with an array of discount code strings. Because campaignId is an
    ''' Integer and can never be Nothing, the serializer decides whether to write it from
    ''' campaignIdSpecified, not from the value. Serializable lets runtime serialization copy the
    ''' private fields too, and DebuggerStepThroughAttribute makes the debugger step over these
    ''' one-line accessors.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class campaignType
        ''' <summary>
        ''' Starts at 0 on a new instance, and that default cannot be told apart from a real 0
        ''' without the flag below.
        ''' </summary>
        Private campaignIdField As Integer

        ''' <summary>
        ''' Follows XmlSerializer's "&lt;member&gt;Specified" convention. False, the default, keeps
        ''' campaignId out of the output, and when reading, the serializer sets it True only if the
        ''' element was present. Example: campaignId = 7 with this still False writes no campaign
        ''' number at all.
        ''' </summary>
        Private campaignIdFieldSpecified As Boolean

        ''' <summary>
        ''' Held by reference. The property hands out and takes this same array without copying it,
        ''' so changes a caller makes to the array's items show up here.
        ''' </summary>
        Private discountCodesField() As String

        '''<remarks/>
        Public Property campaignId() As Integer
            Get
                Return Me.campaignIdField
            End Get
            Set(value As Integer)
                Me.campaignIdField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property campaignIdSpecified() As Boolean
            Get
                Return Me.campaignIdFieldSpecified
            End Get
            Set(value As Boolean)
                ' Code that builds a request with a campaign number must set this True as well.
                ' Assigning campaignId alone changes nothing in the output.
                Me.campaignIdFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property discountCodes() As String()
            Get
                Return Me.discountCodesField
            End Get
            Set(value As String())
                Me.discountCodesField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Describes one client account: a numeric id guarded by clientIdSpecified and five free-text
    ''' fields (login, e-mail, two phones, external code). These are stored exactly as given, with
    ''' no format check on the e-mail or phone values.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class clientAccountType
        Private clientIdField As Integer

        ''' <summary>
        ''' After reading, this tells "no clientId element" apart from an id of 0. A reply without
        ''' the element leaves clientId = 0 and this False.
        ''' </summary>
        Private clientIdFieldSpecified As Boolean

        Private clientLoginField As String

        Private clientEmailField As String

        Private clientPhone1Field As String

        Private clientPhone2Field As String

        ''' <summary>
        ''' Text value kept beside the numeric clientId. Nothing in this class links the two or
        ''' checks them against each other.
        ''' </summary>
        Private clientCodeExternalField As String

        '''<remarks/>
        Public Property clientId() As Integer
            Get
                Return Me.clientIdField
            End Get
            Set(value As Integer)
                Me.clientIdField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property clientIdSpecified() As Boolean
            Get
                Return Me.clientIdFieldSpecified
            End Get
            Set(value As Boolean)
                ' The two setters are independent and neither updates the other, so writing code
                ' sets clientId and this flag separately.
                Me.clientIdFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientLogin() As String
            Get
                Return Me.clientLoginField
            End Get
            Set(value As String)
                Me.clientLoginField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientEmail() As String
            Get
                Return Me.clientEmailField
            End Get
            Set(value As String)
                Me.clientEmailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientPhone1() As String
            Get
                Return Me.clientPhone1Field
            End Get
            Set(value As String)
                Me.clientPhone1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientPhone2() As String
            Get
                Return Me.clientPhone2Field
            End Get
            Set(value As String)
                Me.clientPhone2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientCodeExternal() As String
            Get
                Return Me.clientCodeExternalField
            End Get
            Set(value As String)
                Me.clientCodeExternalField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Billing address of a client, held as fourteen string fields that start as Nothing and are
    ''' copied in and out unchanged. Since every member is a reference type, none has a Specified
    ''' flag, and nothing besides the value itself shows whether a field was supplied.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class clientBillingAddressType
        Private clientFirstNameField As String

        Private clientLastNameField As String

        Private clientNipField As String

        Private clientFirmField As String

        Private clientAdditionalField As String

        Private clientStreetField As String

        Private clientZipCodeField As String

        Private clientCityField As String

        Private clientCountryNameField As String

        ''' <summary>
        ''' Country and province ids are strings, not numbers, so leading zeros or letters in them
        ''' survive a read and write unchanged.
        ''' </summary>
        Private clientCountryIdField As String

        ''' <summary>
        ''' These phone fields are separate from clientAccountType's clientPhone1 and clientPhone2.
        ''' Filling one pair does not fill the other.
        ''' </summary>
        Private clientPhone1Field As String

        Private clientPhone2Field As String

        Private clientProvinceIdField As String

        Private clientProvinceField As String

        '''<remarks/>
        Public Property clientFirstName() As String
            Get
                Return Me.clientFirstNameField
            End Get
            Set(value As String)
                Me.clientFirstNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientLastName() As String
            Get
                Return Me.clientLastNameField
            End Get
            Set(value As String)
                Me.clientLastNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientNip() As String
            Get
                Return Me.clientNipField
            End Get
            Set(value As String)
                Me.clientNipField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientFirm() As String
            Get
                Return Me.clientFirmField
            End Get
            Set(value As String)
                Me.clientFirmField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientAdditional() As String
            Get
                Return Me.clientAdditionalField
            End Get
            Set(value As String)
                Me.clientAdditionalField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientStreet() As String
            Get
                Return Me.clientStreetField
            End Get
            Set(value As String)
                Me.clientStreetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientZipCode() As String
            Get
                Return Me.clientZipCodeField
            End Get
            Set(value As String)
                Me.clientZipCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientCity() As String
            Get
                Return Me.clientCityField
            End Get
            Set(value As String)
                Me.clientCityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientCountryName() As String
            Get
                Return Me.clientCountryNameField
            End Get
            Set(value As String)
                Me.clientCountryNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientCountryId() As String
            Get
                Return Me.clientCountryIdField
            End Get
            Set(value As String)
                Me.clientCountryIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientPhone1() As String
            Get
                Return Me.clientPhone1Field
            End Get
            Set(value As String)
                Me.clientPhone1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientPhone2() As String
            Get
                Return Me.clientPhone2Field
            End Get
            Set(value As String)
                Me.clientPhone2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientProvinceId() As String
            Get
                Return Me.clientProvinceIdField
            End Get
            Set(value As String)
                Me.clientProvinceIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientProvince() As String
            Get
                Return Me.clientProvinceField
            End Get
            Set(value As String)
                Me.clientProvinceField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Delivery address with its own id, names, firm, street, zip code, city, country, phones and
    ''' province, all as strings. It also has two optional members, an address kind of type
    ''' clientDeliveryAddressTypeType and an Integer pickup point id, each guarded by its own
    ''' Specified flag.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class clientDeliveryAddressType
        ''' <summary>
        ''' This id is text, while orderDetailsType.clientDeliveryAddressId holds an Integer. Code
        ''' that matches the two has to convert between them, and as text "07" and "7" differ.
        ''' </summary>
        Private clientDeliveryAddressIdField As String

        Private clientDeliveryAddressFirstNameField As String

        Private clientDeliveryAddressLastNameField As String

        Private clientDeliveryAddressFirmField As String

        Private clientDeliveryAddressStreetField As String

        Private clientDeliveryAddressZipCodeField As String

        Private clientDeliveryAddressCityField As String

        Private clientDeliveryAddressCountryField As String

        Private clientDeliveryAddressCountryIdField As String

        Private clientDeliveryAddressPhone1Field As String

        Private clientDeliveryAddressPhone2Field As String

        Private clientDeliveryAddressProvinceIdField As String

        Private clientDeliveryAddressProvinceField As String

        ''' <summary>
        ''' The SoapElementAttribute on clientDeliveryAddressType1 maps this to the XML element
        ''' clientDeliveryAddressType, the same name as this class. The "1" suffix exists only on
        ''' the VB member, so renaming the property keeps the XML name only while that attribute
        ''' stays.
        ''' </summary>
        Private clientDeliveryAddressType1Field As clientDeliveryAddressTypeType

        ''' <summary>
        ''' Unless this is True, the address kind is not written, even after
        ''' clientDeliveryAddressType1 has been assigned.
        ''' </summary>
        Private clientDeliveryAddressType1FieldSpecified As Boolean

        ''' <summary>
        ''' Integer id of a pickup point. It reads back as 0 when the element is absent, so check
        ''' clientDeliveryAddressPickupPointInternalIdSpecified before treating 0 as a real id.
        ''' </summary>
        Private clientDeliveryAddressPickupPointInternalIdField As Integer

        Private clientDeliveryAddressPickupPointInternalIdFieldSpecified As Boolean

        '''<remarks/>
        Public Property clientDeliveryAddressId() As String
            Get
                Return Me.clientDeliveryAddressIdField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressFirstName() As String
            Get
                Return Me.clientDeliveryAddressFirstNameField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressFirstNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressLastName() As String
            Get
                Return Me.clientDeliveryAddressLastNameField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressLastNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressFirm() As String
            Get
                Return Me.clientDeliveryAddressFirmField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressFirmField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressStreet() As String
            Get
                Return Me.clientDeliveryAddressStreetField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressStreetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressZipCode() As String
            Get
                Return Me.clientDeliveryAddressZipCodeField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressZipCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressCity() As String
            Get
                Return Me.clientDeliveryAddressCityField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressCityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressCountry() As String
            Get
                Return Me.clientDeliveryAddressCountryField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressCountryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressCountryId() As String
            Get
                Return Me.clientDeliveryAddressCountryIdField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressCountryIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressPhone1() As String
            Get
                Return Me.clientDeliveryAddressPhone1Field
            End Get
            Set(value As String)
                Me.clientDeliveryAddressPhone1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressPhone2() As String
            Get
                Return Me.clientDeliveryAddressPhone2Field
            End Get
            Set(value As String)
                Me.clientDeliveryAddressPhone2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressProvinceId() As String
            Get
                Return Me.clientDeliveryAddressProvinceIdField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressProvinceIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressProvince() As String
            Get
                Return Me.clientDeliveryAddressProvinceField
            End Get
            Set(value As String)
                Me.clientDeliveryAddressProvinceField = value
            End Set
        End Property

        '''<remarks/>
        <SoapElementAttribute("clientDeliveryAddressType")> _
        Public Property clientDeliveryAddressType1() As clientDeliveryAddressTypeType
            Get
                Return Me.clientDeliveryAddressType1Field
            End Get
            Set(value As clientDeliveryAddressTypeType)
                ' Assigning here leaves clientDeliveryAddressType1Specified untouched, so callers
                ' set both.
                Me.clientDeliveryAddressType1Field = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property clientDeliveryAddressType1Specified() As Boolean
            Get
                Return Me.clientDeliveryAddressType1FieldSpecified
            End Get
            Set(value As Boolean)
                Me.clientDeliveryAddressType1FieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressPickupPointInternalId() As Integer
            Get
                Return Me.clientDeliveryAddressPickupPointInternalIdField
            End Get
            Set(value As Integer)
                Me.clientDeliveryAddressPickupPointInternalIdField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property clientDeliveryAddressPickupPointInternalIdSpecified() As Boolean
            Get
                Return Me.clientDeliveryAddressPickupPointInternalIdFieldSpecified
            End Get
            Set(value As Boolean)
                ' Example: clientDeliveryAddressPickupPointInternalId = 42 followed by this set
                ' True writes the pickup point. Leaving this False drops it silently.
                Me.clientDeliveryAddressPickupPointInternalIdFieldSpecified = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Address of the payer as eleven strings, kept apart from the billing and delivery addresses
    ''' in clientResultType. It has a single phone field where the other two address classes have
    ''' two, so code copying between them has to pick one phone.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class payerAddressType
        ''' <summary>
        ''' Like the delivery address id, this id is a string, so it compares as text and is passed
        ''' through without conversion.
        ''' </summary>
        Private payerAddressIdField As String

        Private payerAddressFirstNameField As String

        Private payerAddressLastNameField As String

        Private payerAddressFirmField As String

        Private payerAddressNipField As String

        Private payerAddressStreetField As String

        Private payerAddressZipCodeField As String

        Private payerAddressCityField As String

        Private payerAddressCountryField As String

        Private payerAddressCountryIdField As String

        Private payerAddressPhoneField As String

        '''<remarks/>
        Public Property payerAddressId() As String
            Get
                Return Me.payerAddressIdField
            End Get
            Set(value As String)
                Me.payerAddressIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressFirstName() As String
            Get
                Return Me.payerAddressFirstNameField
            End Get
            Set(value As String)
                Me.payerAddressFirstNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressLastName() As String
            Get
                Return Me.payerAddressLastNameField
            End Get
            Set(value As String)
                Me.payerAddressLastNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressFirm() As String
            Get
                Return Me.payerAddressFirmField
            End Get
            Set(value As String)
                Me.payerAddressFirmField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressNip() As String
            Get
                Return Me.payerAddressNipField
            End Get
            Set(value As String)
                Me.payerAddressNipField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressStreet() As String
            Get
                Return Me.payerAddressStreetField
            End Get
            Set(value As String)
                Me.payerAddressStreetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressZipCode() As String
            Get
                Return Me.payerAddressZipCodeField
            End Get
            Set(value As String)
                Me.payerAddressZipCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressCity() As String
            Get
                Return Me.payerAddressCityField
            End Get
            Set(value As String)
                Me.payerAddressCityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressCountry() As String
            Get
                Return Me.payerAddressCountryField
            End Get
            Set(value As String)
                Me.payerAddressCountryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressCountryId() As String
            Get
                Return Me.payerAddressCountryIdField
            End Get
            Set(value As String)
                Me.payerAddressCountryIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddressPhone() As String
            Get
                Return Me.payerAddressPhoneField
            End Get
            Set(value As String)
                Me.payerAddressPhoneField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Gathers the details of one order: status strings, dates and notes as text, nested payments,
    ''' order source, auction, dispatch and discount members, and arrays of prepaids and product
    ''' results. Four members (apiFlag, productRemovedInStock, stockId, clientDeliveryAddressId)
    ''' each carry a Specified flag. payments and both arrays start as Nothing on a new instance, so
    ''' a reader checks each before going deeper.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class orderDetailsType
        ''' <summary>
        ''' Paired with apiFlagFieldSpecified, so apiFlag's default is never written unless the flag
        ''' is raised.
        ''' </summary>
        Private apiFlagField As apiFlagType

        Private apiFlagFieldSpecified As Boolean

        ''' <summary>
        ''' Status and confirmation are free text. Nothing here limits them to a fixed set, so
        ''' callers compare the exact strings the XML carried.
        ''' </summary>
        Private orderStatusField As String

        Private dropshippingOrderStatusField As String

        Private orderConfirmationField As String

        ''' <summary>
        ''' Dates and times are held as raw text. No parsing or time zone handling happens here, so
        ''' their format is whatever the XML carried, and callers parse them themselves.
        ''' </summary>
        Private orderAddDateField As String

        Private orderDispatchDateField As String

        Private orderPrepareTimeField As String

        Private clientNoteToOrderField As String

        Private clientNoteToCourierField As String

        ''' <summary>
        ''' Reading orderDetails.payments.orderCurrency throws NullReferenceException when no
        ''' payments block was filled in, because this field then stays Nothing.
        ''' </summary>
        Private paymentsField As paymentsType

        ''' <summary>
        ''' Array of prepayments. Nothing and an empty array are different states, and code looping
        ''' over it has to allow for both.
        ''' </summary>
        Private prepaidsField() As prepaidType

        Private orderSourceResultsField As orderSourceResultsType

        Private auctionInfoField As auctionInfoType

        Private dispatchField As dispatchType

        ''' <summary>
        ''' Per-product results for the order. Their count comes from the array length alone, since
        ''' no separate counter is kept.
        ''' </summary>
        Private productsResultsField() As productResultType

        Private productRemovedInStockField As productRemovedInStockType

        Private productRemovedInStockFieldSpecified As Boolean

        ''' <summary>
        ''' Example: a reply carrying stockId 3 gives stockId = 3 and stockIdSpecified = True.
        ''' Without that element, both stay at 0 and False.
        ''' </summary>
        Private stockIdField As Integer

        Private stockIdFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a string, not a Boolean, so whatever token the XML used passes through unchanged
        ''' and callers compare text.
        ''' </summary>
        Private clientRequestInvoiceField As String

        Private clientDeliveryAddressIdField As Integer

        ''' <summary>
        ''' Same convention as the other flags. clientDeliveryAddressId reads 0 both for a missing
        ''' element and for a real 0, and only this flag separates them.
        ''' </summary>
        Private clientDeliveryAddressIdFieldSpecified As Boolean

        Private orderNoteField As String

        Private discountCodeField As discountCodeType

        Private discountCardField As discountCardType

        Private orderOperatorLoginField As String

        Private orderPackingPersonLoginField As String

        '''<remarks/>
        Public Property apiFlag() As apiFlagType
            Get
                Return Me.apiFlagField
            End Get
            Set(value As apiFlagType)
                Me.apiFlagField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property apiFlagSpecified() As Boolean
            Get
                Return Me.apiFlagFieldSpecified
            End Get
            Set(value As Boolean)
                Me.apiFlagFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderStatus() As String
            Get
                Return Me.orderStatusField
            End Get
            Set(value As String)
                Me.orderStatusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dropshippingOrderStatus() As String
            Get
                Return Me.dropshippingOrderStatusField
            End Get
            Set(value As String)
                Me.dropshippingOrderStatusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderConfirmation() As String
            Get
                Return Me.orderConfirmationField
            End Get
            Set(value As String)
                Me.orderConfirmationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderAddDate() As String
            Get
                Return Me.orderAddDateField
            End Get
            Set(value As String)
                Me.orderAddDateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderDispatchDate() As String
            Get
                Return Me.orderDispatchDateField
            End Get
            Set(value As String)
                Me.orderDispatchDateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderPrepareTime() As String
            Get
                Return Me.orderPrepareTimeField
            End Get
            Set(value As String)
                Me.orderPrepareTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientNoteToOrder() As String
            Get
                Return Me.clientNoteToOrderField
            End Get
            Set(value As String)
                Me.clientNoteToOrderField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientNoteToCourier() As String
            Get
                Return Me.clientNoteToCourierField
            End Get
            Set(value As String)
                Me.clientNoteToCourierField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payments() As paymentsType
            Get
                Return Me.paymentsField
            End Get
            Set(value As paymentsType)
                Me.paymentsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property prepaids() As prepaidType()
            Get
                Return Me.prepaidsField
            End Get
            Set(value As prepaidType())
                Me.prepaidsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderSourceResults() As orderSourceResultsType
            Get
                Return Me.orderSourceResultsField
            End Get
            Set(value As orderSourceResultsType)
                Me.orderSourceResultsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property auctionInfo() As auctionInfoType
            Get
                Return Me.auctionInfoField
            End Get
            Set(value As auctionInfoType)
                Me.auctionInfoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dispatch() As dispatchType
            Get
                Return Me.dispatchField
            End Get
            Set(value As dispatchType)
                Me.dispatchField = value
            End Set
        End Property

        '''<remarks/>
        Public Property productsResults() As productResultType()
            Get
                Return Me.productsResultsField
            End Get
            Set(value As productResultType())
                Me.productsResultsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property productRemovedInStock() As productRemovedInStockType
            Get
                Return Me.productRemovedInStockField
            End Get
            Set(value As productRemovedInStockType)
                Me.productRemovedInStockField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property productRemovedInStockSpecified() As Boolean
            Get
                Return Me.productRemovedInStockFieldSpecified
            End Get
            Set(value As Boolean)
                Me.productRemovedInStockFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property stockId() As Integer
            Get
                Return Me.stockIdField
            End Get
            Set(value As Integer)
                Me.stockIdField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property stockIdSpecified() As Boolean
            Get
                Return Me.stockIdFieldSpecified
            End Get
            Set(value As Boolean)
                ' Raise this together with stockId when building an order for output. The order of
                ' the two assignments does not matter, because serialization reads both only when
                ' it runs.
                Me.stockIdFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientRequestInvoice() As String
            Get
                Return Me.clientRequestInvoiceField
            End Get
            Set(value As String)
                Me.clientRequestInvoiceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddressId() As Integer
            Get
                Return Me.clientDeliveryAddressIdField
            End Get
            Set(value As Integer)
                Me.clientDeliveryAddressIdField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property clientDeliveryAddressIdSpecified() As Boolean
            Get
                Return Me.clientDeliveryAddressIdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.clientDeliveryAddressIdFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderNote() As String
            Get
                Return Me.orderNoteField
            End Get
            Set(value As String)
                Me.orderNoteField = value
            End Set
        End Property

        '''<remarks/>
        Public Property discountCode() As discountCodeType
            Get
                Return Me.discountCodeField
            End Get
            Set(value As discountCodeType)
                Me.discountCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property discountCard() As discountCardType
            Get
                Return Me.discountCardField
            End Get
            Set(value As discountCardType)
                Me.discountCardField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderOperatorLogin() As String
            Get
                Return Me.orderOperatorLoginField
            End Get
            Set(value As String)
                Me.orderOperatorLoginField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderPackingPersonLogin() As String
            Get
                Return Me.orderPackingPersonLoginField
            End Get
            Set(value As String)
                Me.orderPackingPersonLoginField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Names one element to sort by and a direction, both as free text. Nothing restricts
    ''' sortDirection to a fixed set of values, so any string, including a misspelled one, is passed
    ''' on unchanged.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class orderByType
        Private elementNameField As String

        Private sortDirectionField As String

        '''<remarks/>
        Public Property elementName() As String
            Get
                Return Me.elementNameField
            End Get
            Set(value As String)
                Me.elementNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property sortDirection() As String
            Get
                Return Me.sortDirectionField
            End Get
            Set(value As String)
                Me.sortDirectionField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Bundles the client side of one result: billing, delivery and payer addresses plus account
    ''' data. Each is a separate object that stays Nothing until it is assigned or filled from XML,
    ''' so reading a nested field needs a check at each level.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class clientResultType
        ''' <summary>
        ''' Billing and payer addresses live in separate objects. Filling one never fills the other,
        ''' even when they describe the same person.
        ''' </summary>
        Private clientBillingAddressField As clientBillingAddressType

        Private clientDeliveryAddressField As clientDeliveryAddressType

        Private payerAddressField As payerAddressType

        Private clientAccountField As clientAccountType

        '''<remarks/>
        Public Property clientBillingAddress() As clientBillingAddressType
            Get
                Return Me.clientBillingAddressField
            End Get
            Set(value As clientBillingAddressType)
                Me.clientBillingAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientDeliveryAddress() As clientDeliveryAddressType
            Get
                Return Me.clientDeliveryAddressField
            End Get
            Set(value As clientDeliveryAddressType)
                Me.clientDeliveryAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payerAddress() As payerAddressType
            Get
                Return Me.payerAddressField
            End Get
            Set(value As payerAddressType)
                Me.payerAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientAccount() As clientAccountType
            Get
                Return Me.clientAccountField
            End Get
            Set(value As clientAccountType)
                Me.clientAccountField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' One entry of responseType.Results. It holds a string order id, a bridge note, an Integer
    ''' serial number and a responseOrderType kind (the last two with Specified flags), plus the
    ''' client data, the order details, and its own errorsType beside the response-level one.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class ResultType
        ''' <summary>
        ''' orderId is text while orderSerialNumber is an Integer. They are stored independently,
        ''' and nothing here derives one from the other.
        ''' </summary>
        Private orderIdField As String

        Private orderBridgeNoteField As String

        Private orderSerialNumberField As Integer

        ''' <summary>
        ''' Example: an entry read with orderSerialNumber 1024 ends with orderSerialNumber = 1024
        ''' and this True. If the element is absent, the number reads 0 and this stays False.
        ''' </summary>
        Private orderSerialNumberFieldSpecified As Boolean

        Private orderTypeField As responseOrderType

        ''' <summary>
        ''' Guards orderType the same way, so the default orderType value is written only when this
        ''' is set True.
        ''' </summary>
        Private orderTypeFieldSpecified As Boolean

        Private clientResultField As clientResultType

        Private orderDetailsField As orderDetailsType

        ''' <summary>
        ''' Errors for this entry alone. Code walking Results has to look here for each entry as
        ''' well as at responseType.errors.
        ''' </summary>
        Private errorsField As errorsType

        '''<remarks/>
        Public Property orderId() As String
            Get
                Return Me.orderIdField
            End Get
            Set(value As String)
                Me.orderIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderBridgeNote() As String
            Get
                Return Me.orderBridgeNoteField
            End Get
            Set(value As String)
                Me.orderBridgeNoteField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderSerialNumber() As Integer
            Get
                Return Me.orderSerialNumberField
            End Get
            Set(value As Integer)
                Me.orderSerialNumberField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property orderSerialNumberSpecified() As Boolean
            Get
                Return Me.orderSerialNumberFieldSpecified
            End Get
            Set(value As Boolean)
                Me.orderSerialNumberFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderType() As responseOrderType
            Get
                Return Me.orderTypeField
            End Get
            Set(value As responseOrderType)
                Me.orderTypeField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property orderTypeSpecified() As Boolean
            Get
                Return Me.orderTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.orderTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property clientResult() As clientResultType
            Get
                Return Me.clientResultField
            End Get
            Set(value As clientResultType)
                Me.clientResultField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderDetails() As orderDetailsType
            Get
                Return Me.orderDetailsField
            End Get
            Set(value As orderDetailsType)
                Me.orderDetailsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property errors() As errorsType
            Get
                Return Me.errorsField
            End Get
            Set(value As errorsType)
                Me.errorsField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Payment data for an order: payment type and VAT marker as text, currency and base currency
    ''' as separate members, and two optional members behind Specified flags, the rebate percent as
    ''' a Single and the worth calculation type.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class paymentsType
        Private orderPaymentTypeField As String

        ''' <summary>
        ''' Single keeps about seven significant digits. 12.5 is stored exactly, while 0.1 is held
        ''' as the nearest binary value, about 0.100000001, so comparing rebates with = can fail
        ''' where a tolerance works.
        ''' </summary>
        Private orderRebatePercentField As Single

        Private orderRebatePercentFieldSpecified As Boolean

        ''' <summary>
        ''' No Specified flag accompanies either currency member, unlike the rebate and calculation
        ''' type.
        ''' </summary>
        Private orderCurrencyField As orderCurrencyType

        Private orderBaseCurrencyField As orderBaseCurrencyType

        Private orderWorthCalculateTypeField As orderWorthCalculateTypeType

        Private orderWorthCalculateTypeFieldSpecified As Boolean

        Private orderVatExistsField As String

        '''<remarks/>
        Public Property orderPaymentType() As String
            Get
                Return Me.orderPaymentTypeField
            End Get
            Set(value As String)
                Me.orderPaymentTypeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderRebatePercent() As Single
            Get
                Return Me.orderRebatePercentField
            End Get
            Set(value As Single)
                Me.orderRebatePercentField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property orderRebatePercentSpecified() As Boolean
            Get
                Return Me.orderRebatePercentFieldSpecified
            End Get
            Set(value As Boolean)
                ' Example: orderRebatePercent = 5 with this left False sends no rebate element at
                ' all. Setting it True writes the 5.
                Me.orderRebatePercentFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderCurrency() As orderCurrencyType
            Get
                Return Me.orderCurrencyField
            End Get
            Set(value As orderCurrencyType)
                Me.orderCurrencyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderBaseCurrency() As orderBaseCurrencyType
            Get
                Return Me.orderBaseCurrencyField
            End Get
            Set(value As orderBaseCurrencyType)
                Me.orderBaseCurrencyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderWorthCalculateType() As orderWorthCalculateTypeType
            Get
                Return Me.orderWorthCalculateTypeField
            End Get
            Set(value As orderWorthCalculateTypeType)
                Me.orderWorthCalculateTypeField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property orderWorthCalculateTypeSpecified() As Boolean
            Get
                Return Me.orderWorthCalculateTypeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.orderWorthCalculateTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderVatExists() As String
            Get
                Return Me.orderVatExistsField
            End Get
            Set(value As String)
                Me.orderVatExistsField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Identifies one product by an Integer id, guarded by productIdSpecified, and its name, plus a
    ''' size id and size panel name as strings. sizeId is text, so any size code is kept exactly as
    ''' given.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class productType
        Private productIdField As Integer

        ''' <summary>
        ''' A product with productId 0 and this False had no id in the XML. With this True, 0 was
        ''' sent as the actual id.
        ''' </summary>
        Private productIdFieldSpecified As Boolean

        Private productNameField As String

        Private sizeIdField As String

        Private sizePanelNameField As String

        '''<remarks/>
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set(value As Integer)
                Me.productIdField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property productIdSpecified() As Boolean
            Get
                Return Me.productIdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.productIdFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property productName() As String
            Get
                Return Me.productNameField
            End Get
            Set(value As String)
                Me.productNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property sizeId() As String
            Get
                Return Me.sizeIdField
            End Get
            Set(value As String)
                Me.sizeIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property sizePanelName() As String
            Get
                Return Me.sizePanelNameField
            End Get
            Set(value As String)
                Me.sizePanelNameField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Wraps a single optional Integer stock id. An instance with stockIdSpecified False carries no
    ''' id at all once serialized, even though stockId reads 0.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class stockType
        Private stockIdField As Integer

        Private stockIdFieldSpecified As Boolean

        '''<remarks/>
        Public Property stockId() As Integer
            Get
                Return Me.stockIdField
            End Get
            Set(value As Integer)
                Me.stockIdField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property stockIdSpecified() As Boolean
            Get
                Return Me.stockIdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.stockIdFieldSpecified = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Holds an array of package number strings next to orderHasPackageNumbers, a text flag. The
    ''' two are set separately, so the flag can disagree with whether the array has entries.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class packagesType
        ''' <summary>
        ''' Shared by reference like the other arrays. It is Nothing until assigned or read, and the
        ''' property returns the stored array, not a copy.
        ''' </summary>
        Private packagesNumbersField() As String

        Private orderHasPackageNumbersField As String

        '''<remarks/>
        Public Property packagesNumbers() As String()
            Get
                Return Me.packagesNumbersField
            End Get
            Set(value As String())
                Me.packagesNumbersField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderHasPackageNumbers() As String
            Get
                Return Me.orderHasPackageNumbersField
            End Get
            Set(value As String)
                Me.orderHasPackageNumbersField = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Top of the structure: response-level errors, the Results array of ResultType entries, and
    ''' four Integer paging counters. Each counter has a Specified flag, so a counter the XML left
    ''' out can be told from a real 0.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class responseType
        Private errorsField As errorsType

        ''' <summary>
        ''' Exposed as Results with a capital R. The serialized element name follows the property
        ''' name unless an attribute says otherwise, and none does here.
        ''' </summary>
        Private resultsField() As ResultType

        ''' <summary>
        ''' Example: a reply carrying resultsNumberAll 120 and resultsLimit 50 yields those values
        ''' with both flags True. A counter the reply omits stays 0 with its flag False.
        ''' </summary>
        Private resultsNumberAllField As Integer

        Private resultsNumberAllFieldSpecified As Boolean

        Private resultsNumberPageField As Integer

        Private resultsNumberPageFieldSpecified As Boolean

        Private resultsPageField As Integer

        Private resultsPageFieldSpecified As Boolean

        Private resultsLimitField As Integer

        Private resultsLimitFieldSpecified As Boolean

        '''<remarks/>
        Public Property errors() As errorsType
            Get
                Return Me.errorsField
            End Get
            Set(value As errorsType)
                Me.errorsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Results() As ResultType()
            Get
                Return Me.resultsField
            End Get
            Set(value As ResultType())
                Me.resultsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property resultsNumberAll() As Integer
            Get
                Return Me.resultsNumberAllField
            End Get
            Set(value As Integer)
                Me.resultsNumberAllField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property resultsNumberAllSpecified() As Boolean
            Get
                Return Me.resultsNumberAllFieldSpecified
            End Get
            Set(value As Boolean)
                Me.resultsNumberAllFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property resultsNumberPage() As Integer
            Get
                Return Me.resultsNumberPageField
            End Get
            Set(value As Integer)
                Me.resultsNumberPageField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property resultsNumberPageSpecified() As Boolean
            Get
                Return Me.resultsNumberPageFieldSpecified
            End Get
            Set(value As Boolean)
                Me.resultsNumberPageFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property resultsPage() As Integer
            Get
                Return Me.resultsPageField
            End Get
            Set(value As Integer)
                Me.resultsPageField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property resultsPageSpecified() As Boolean
            Get
                Return Me.resultsPageFieldSpecified
            End Get
            Set(value As Boolean)
                Me.resultsPageFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property resultsLimit() As Integer
            Get
                Return Me.resultsLimitField
            End Get
            Set(value As Integer)
                Me.resultsLimitField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property resultsLimitSpecified() As Boolean
            Get
                Return Me.resultsLimitFieldSpecified
            End Get
            Set(value As Boolean)
                ' Like the other paging flags, this is set only by the serializer on reading or by
                ' the caller on writing. Changing resultsLimit does not change it.
                Me.resultsLimitFieldSpecified = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Fault code and message, used both by responseType and by each ResultType. faultCode is an
    ''' Integer guarded by faultCodeSpecified, so an absent code and code 0 differ only in that
    ''' flag.
    ''' </summary>
    <Serializable(), _
     GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class errorsType
        Private faultCodeField As Integer

        Private faultCodeFieldSpecified As Boolean

        ''' <summary>
        ''' Message text, stored as given. It can be set while faultCodeSpecified is False, so code
        ''' and message are independent of each other.
        ''' </summary>
        Private faultStringField As String

        '''<remarks/>
        Public Property faultCode() As Integer
            Get
                Return Me.faultCodeField
            End Get
            Set(value As Integer)
                Me.faultCodeField = value
            End Set
        End Property

        '''<remarks/>
        <SoapIgnoreAttribute()> _
        Public Property faultCodeSpecified() As Boolean
            Get
                Return Me.faultCodeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.faultCodeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property faultString() As String
            Get
                Return Me.faultStringField
            End Get
            Set(value As String)
                Me.faultStringField = value
            End Set
        End Property
    End Class

End Namespace
