' Small working replacement for the IAI shop's SOAP server, which can't be had here: the gates
' api/?gate=orders/get/78/soap and api/?gate=orders/update/78/soap, SOAP 1.1 RPC/encoded in
' namespace ApiOrders, with the program's own proxy types. Orders and the shop's account come
' from IAIshop_dane.xml; status changes last while the server runs.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml

''' <summary>The contents of IAIshop_dane.xml.</summary>
<XmlRoot("Sklep")>
Public Class Dane_Sklepu
    <XmlAttribute> Public Login As String
    <XmlAttribute> Public Haslo As String
    Public Zamowienia As IAI_get_Koszyk.ResultType()
End Class

Public Class Serwer_IAIshop

    Private Const SoapEnv As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const SoapEnc As String = "http://schemas.xmlsoap.org/soap/encoding/"

    Public ReadOnly Port As Integer
    Private ReadOnly Nasluch As New HttpListener
    Private ReadOnly Dane As Dane_Sklepu

    ''' <summary>Port 0 takes a free one.</summary>
    Public Sub New(ByVal port As Integer)
        If port = 0 Then
            Dim wolny As New TcpListener(IPAddress.Loopback, 0)
            wolny.Start()
            port = CType(wolny.LocalEndpoint, IPEndPoint).Port
            wolny.Stop()
        End If
        Me.Port = port
        Using plik As New StreamReader(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IAIshop_dane.xml"))
            Dane = CType(New XmlSerializer(GetType(Dane_Sklepu)).Deserialize(plik), Dane_Sklepu)
        End Using
        Nasluch.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        Nasluch.Start()
        Dim watek As New Threading.Thread(AddressOf Obsluguj) With {.IsBackground = True}
        watek.Start()
    End Sub

    Public Sub [Stop]()
        Nasluch.Close()
    End Sub

    Private Sub Obsluguj()
        While Nasluch.IsListening
            Dim kontekst As HttpListenerContext
            Try
                kontekst = Nasluch.GetContext()
            Catch ex As HttpListenerException
                Return
            Catch ex As ObjectDisposedException
                Return
            End Try
            Try
                Dim brama = kontekst.Request.QueryString("gate")
                If brama = "orders/get/78/soap" Then
                    Odpowiedz(kontekst, "get", "get", GetType(IAI_get_Koszyk.requestType), GetType(IAI_get_Koszyk.responseType), AddressOf Pobierz)
                ElseIf brama = "orders/update/78/soap" Then
                    Odpowiedz(kontekst, "update", "updateRequest", GetType(IAI_update_Koszyk.requestType), GetType(IAI_update_Koszyk.responseType), AddressOf Aktualizuj)
                Else
                    kontekst.Response.StatusCode = 404
                End If
            Catch ex As Exception
                ' Any failure while reading the call or running it, such as a malformed envelope,
                ' a missing part or a missing params element, gives a bare HTTP 500 with an empty
                ' body, while a SOAP 1.1 server answers such errors with a soap:Fault element in
                ' the body of its 500 response.
                kontekst.Response.StatusCode = 500
            End Try
            kontekst.Response.Close()
        End While
    End Sub

    ''' <summary>
    ''' Reads the RPC call (the element named by the operation, holding one part), runs the
    ''' operation and writes its answer as the one part, named operation & "Response", of the
    ''' element of the same name.
    ''' </summary>
    Private Sub Odpowiedz(ByVal kontekst As HttpListenerContext, ByVal nazwa As String, ByVal czesc As String, ByVal typZapytania As Type,
                          ByVal typOdpowiedzi As Type, ByVal operacja As Func(Of Object, Object))
        Dim zapytanie = Mapowanie(nazwa, czesc, typZapytania)
        Dim wynik = Mapowanie(nazwa & "Response", nazwa & "Response", typOdpowiedzi)

        Dim czesci As Object()
        Using czytaj = XmlReader.Create(New StreamReader(kontekst.Request.InputStream, Encoding.UTF8))
            czytaj.ReadToFollowing("Body", SoapEnv)
            czytaj.ReadStartElement("Body", SoapEnv)
            czytaj.MoveToContent()
            czesci = CType(zapytanie.Deserialize(czytaj, SoapEnc), Object())
        End Using

        kontekst.Response.ContentType = "text/xml; charset=utf-8"
        Using pisz = XmlWriter.Create(kontekst.Response.OutputStream, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            pisz.WriteStartElement("soap", "Envelope", SoapEnv)
            pisz.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
            pisz.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            pisz.WriteAttributeString("xmlns", "soapenc", Nothing, SoapEnc)
            pisz.WriteStartElement("soap", "Body", SoapEnv)
            pisz.WriteAttributeString("soap", "encodingStyle", SoapEnv, SoapEnc)
            wynik.Serialize(pisz, New Object() {operacja(czesci(0))}, New XmlSerializerNamespaces, SoapEnc)
            pisz.WriteEndElement()
            pisz.WriteEndElement()
        End Using
    End Sub

    Private Shared Function Mapowanie(ByVal element As String, ByVal czesc As String, ByVal typ As Type) As XmlSerializer
        Dim czlonek As New XmlReflectionMember With {.MemberName = czesc, .MemberType = typ}
        Dim mapa = New SoapReflectionImporter().ImportMembersMapping(element, "ApiOrders", {czlonek}, True, True)
        Return XmlSerializer.FromMappings({mapa})(0)
    End Function

    ''' <summary>
    ''' The key is the SHA-1 hex of today's date (yyyyMMdd) followed by the SHA-1 hex of the
    ''' account's password.
    ''' </summary>
    Private Function Zalogowany(ByVal login As String, ByVal klucz As String) As Boolean
        Return login = Dane.Login AndAlso klucz = Sha1(Date.Now.ToString("yyyyMMdd") & Sha1(Dane.Haslo))
    End Function

    Private Shared Function Sha1(ByVal tekst As String) As String
        Using skrot = SHA1Managed.Create()
            Return String.Concat(skrot.ComputeHash(Encoding.UTF8.GetBytes(tekst)).Select(Function(b) b.ToString("x2")))
        End Using
    End Function

    ''' <summary>A filter passes a value that is in it; an empty or missing filter passes all.</summary>
    Private Shared Function Pasuje(ByVal wartosc As String, ByVal filtr As IEnumerable(Of String)) As Boolean
        Dim lista = If(filtr, {}).Select(Function(f) f.Trim).Where(Function(f) f <> "").ToList
        Return lista.Count = 0 OrElse lista.Contains(wartosc)
    End Function

    Private Function Pobierz(ByVal zapytanie As Object) As Object
        Dim z = CType(zapytanie, IAI_get_Koszyk.requestType)
        If Not Zalogowany(z.authenticate?.userLogin, z.authenticate?.authenticateKey) Then
            Return New IAI_get_Koszyk.responseType With {.errors = BladPobrania(2, "Błędny login lub klucz."), .Results = {}}
        End If
        Dim p = If(z.params, New IAI_get_Koszyk.paramsType)
        Dim wyniki = Dane.Zamowienia.Where(Function(o) Pasuje(o.orderDetails.orderStatus, p.ordersStatuses) AndAlso
                                               Pasuje(o.orderDetails.payments.orderPaymentType, p.orderPaymentType?.Split(","c)) AndAlso
                                               Pasuje(o.orderDetails.prepaids?(0)?.paymentStatus, p.orderPrepaidStatus?.Split(","c)) AndAlso
                                               Pasuje(o.orderDetails.clientRequestInvoice, p.clientRequestInvoice?.Split(","c))).ToArray
        Return New IAI_get_Koszyk.responseType With {.errors = BladPobrania(0, ""), .Results = wyniki,
                                                     .resultsNumberAll = wyniki.Length, .resultsNumberAllSpecified = True}
    End Function

    Private Shared Function BladPobrania(ByVal kod As Integer, ByVal opis As String) As IAI_get_Koszyk.errorsType
        Return New IAI_get_Koszyk.errorsType With {.faultCode = kod, .faultCodeSpecified = True, .faultString = opis}
    End Function

    Private Function Aktualizuj(ByVal zapytanie As Object) As Object
        Dim z = CType(zapytanie, IAI_update_Koszyk.requestType)
        If Not Zalogowany(z.authenticate?.userLogin, z.authenticate?.authenticateKey) Then
            Return BladAktualizacji(2, "Błędny login lub klucz.")
        End If
        For Each zmiana In z.params.orders
            Dim zamowienie = Dane.Zamowienia.FirstOrDefault(Function(o) o.orderSerialNumber = zmiana.orderSerialNumber)
            If zamowienie Is Nothing Then
                Return BladAktualizacji(1, "Nie ma zamówienia " & zmiana.orderSerialNumber)
            End If
            zamowienie.orderDetails.orderStatus = zmiana.orderStatus
        Next
        Return BladAktualizacji(0, "")
    End Function

    Private Shared Function BladAktualizacji(ByVal kod As Integer, ByVal opis As String) As IAI_update_Koszyk.responseType
        Return New IAI_update_Koszyk.responseType With {.errors = New IAI_update_Koszyk.errorsType With {.faultCode = kod, .faultString = opis}}
    End Function

End Class
