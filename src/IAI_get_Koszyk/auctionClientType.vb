' Holds an auction client's id and login as two strings that XmlSerializer's SOAP-encoded mapping
' reads and writes in the ApiOrders namespace, copying them in and out without checks.
Namespace IAI_get_Koszyk
    <Serializable(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ApiOrders")> _
    Public Class auctionClientType
        ''' <summary>
        ''' The id is text, so ids compare as strings and keep leading zeros.
        ''' </summary>
        Private auctionClientIdField As String

        Private auctionClientLoginField As String

        '''<remarks/>
        Public Property auctionClientId() As String
            Get
                Return Me.auctionClientIdField
            End Get
            Set(value As String)
                Me.auctionClientIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property auctionClientLogin() As String
            Get
                Return Me.auctionClientLoginField
            End Get
            Set(value As String)
                Me.auctionClientLoginField = value
            End Set
        End Property
    End Class
End Namespace
