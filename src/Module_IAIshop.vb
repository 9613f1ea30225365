' Handles orders and categories through a shop's SOAP API. Every call joins the stored "Adres
' sklepu" with a gate path, takes a login and password from the comma-separated "Konto IAIshop"
' setting, and sends a key built by HashPassword and then GenerateKey. IAI_Pobierz_Koszyki fetches
' orders using filters from stored settings. IAI_Aktualizuj_Koszyk sets one order's status from
' the shared Status_Koszyka_Update field, so that field must be assigned before the call.
Imports System.Windows
Imports JK_Bibliotekax_3_5
Imports JK_Bibliotekax_3_5.Module_JK_Funkcje

Module Module_IAIshop

    ''' <summary>
    ''' Read only by IAI_Aktualizuj_Koszyk. If it is never assigned, the order status is sent as
    ''' Nothing.
    ''' </summary>
    Public Status_Koszyka_Update As String

    ''' <summary>
    ''' Expects the hex output of HashPassword. The current local date is placed in front of it
    ''' before hashing again, so the key changes every day.
    ''' </summary>
    Public Function GenerateKey(ByVal hashedPassword As String) As String
        Dim Hash As System.Security.Cryptography.HashAlgorithm = System.Security.Cryptography.SHA1.Create()
        ' DateTime.Now uses the local clock, so near midnight the key depends on this machine's
        ' date.
        Dim today As String = String.Format("{0:yyyyMMdd}", DateTime.Now)
        Dim passwordInBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(today & hashedPassword)
        Dim key As Byte() = Hash.ComputeHash(passwordInBytes)
        Dim result As String = String.Empty
        For Each b As Byte In key
            ' "x2" writes each byte as two padded lowercase hex digits, so byte 10 becomes "0a".
            ' The 20-byte SHA-1 digest gives 40 characters.
            result &= String.Format("{0:x2}", b)
        Next b
        Return result
    End Function

    ''' <summary>
    ''' Returns the 40-character lowercase hex SHA-1 of the UTF-8 password, which is the input
    ''' GenerateKey expects.
    ''' </summary>
    Public Function HashPassword(ByVal password As String) As String
        Dim Hash As System.Security.Cryptography.HashAlgorithm = System.Security.Cryptography.SHA1.Create()
        Dim passwordInBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(password)
        Dim key As Byte() = Hash.ComputeHash(passwordInBytes)
        Dim result As String = String.Empty
        For Each b As Byte In key
            result &= String.Format("{0:x2}", b)
        Next b
        Return result
    End Function

    Public Sub GetCategories()
        Try
            Dim service As New JK_IAIshop2OPT.IAI_get_Kategorie.ProductsCategoriesIdoSellService()
            ' The gate path has no leading slash, so the address part must end in "/" for the URL
            ' to be valid.
            service.Url = JK_LastChar(JK_Rejestry.Rejestr_Odczytaj("Adres sklepu", False).ToString.Trim, "/") & "api/?gate=productscategoriesidosell/get/68/soap"
            ' Element 0 is the login and element 1 is the password. If there is no comma, index 1
            ' throws and the Catch handles it. A password containing a comma is cut at that comma.
            Dim Konto_IAIshop() As String = JK_Rejestry.Rejestr_Odczytaj("Konto IAIshop", False).ToString.Split(",")
            Dim request As New JK_IAIshop2OPT.IAI_get_Kategorie.requestType()
            request.authenticate = New JK_IAIshop2OPT.IAI_get_Kategorie.authenticateType()
            request.authenticate.userLogin = Konto_IAIshop(0)
            request.authenticate.authenticateKey = GenerateKey(HashPassword(Konto_IAIshop(1)))

            request.params = New JK_IAIshop2OPT.IAI_get_Kategorie.paramsType
            ' Asks only for Polish-language category data.
            request.params.languagesIds = {IAI_get_Kategorie.languageIdType.pol}
            ' No id, name or path filter is set, so every category comes back.

            Dim response As JK_IAIshop2OPT.IAI_get_Kategorie.responseType = service.get(request)
            oo()
        Catch ex As Exception
            oo()
        End Try
    End Sub

    Public Function IAI_Pobierz_Koszyki()
        Try
            Dim service As New IAI_get_Koszyk.ApiOrdersService()
            service.Url = JK_LastChar(JK_Rejestry.Rejestr_Odczytaj("Adres sklepu", False).ToString.Trim, "/") & "api/?gate=orders/get/78/soap"
            Dim Konto_IAIshop() As String = JK_Rejestry.Rejestr_Odczytaj("Konto IAIshop", False).ToString.Split(",")
            Dim request As New IAI_get_Koszyk.requestType()
            request.authenticate = New IAI_get_Koszyk.authenticateType()
            request.authenticate.userLogin = Konto_IAIshop(0)
            request.authenticate.authenticateKey = GenerateKey(HashPassword(Konto_IAIshop(1)))

            request.params = New IAI_get_Koszyk.paramsType
            request.params.orderPrepaidStatus = JK_Rejestry.Rejestr_Odczytaj("Status przedpłaty", False).ToString
            ' The setting is split on commas, so one stored value can hold several statuses to
            ' match.
            request.params.ordersStatuses = JK_Rejestry.Rejestr_Odczytaj("Status zamówienia", False).ToString.Split(",")
            request.params.orderPaymentType = JK_Rejestry.Rejestr_Odczytaj("Sposób zapłaty", False).ToString
            request.params.clientRequestInvoice = JK_Rejestry.Rejestr_Odczytaj("Czy klient prosił o fakturę", False).ToString

            Dim response As IAI_get_Koszyk.responseType = service.get(request)
            ' The function has no declared type, so it returns Object and callers must cast it to
            ' responseType.
            Return response

        Catch ex As Exception
            oo()
            ' Any failure, including a bad setting, comes back as Nothing, so callers must check
            ' for it.
            Return Nothing

        End Try
    End Function


    Public Function IAI_Aktualizuj_Koszyk(ByVal orderId As Integer)
        Try

            Dim service As New IAI_update_Koszyk.ApiOrdersService()
            service.Url = JK_LastChar(JK_Rejestry.Rejestr_Odczytaj("Adres sklepu", False).ToString.Trim, "/") & "api/?gate=orders/update/78/soap"
            Dim Konto_IAIshop() As String = JK_Rejestry.Rejestr_Odczytaj("Konto IAIshop", False).ToString.Split(",")
            Dim request As New IAI_update_Koszyk.requestType()
            request.authenticate = New IAI_update_Koszyk.authenticateType()
            request.authenticate.userLogin = Konto_IAIshop(0)
            request.authenticate.authenticateKey = GenerateKey(HashPassword(Konto_IAIshop(1)))

            request.params = New IAI_update_Koszyk.paramsType
            ' The array holds exactly one order, so each call updates a single order.
            request.params.orders = {New IAI_update_Koszyk.orderType}
            request.params.orders(0).orderSerialNumber = orderId
            ' Without the Specified flag, XmlSerializer leaves orderSerialNumber out of the
            ' request.
            request.params.orders(0).orderSerialNumberSpecified = True
            request.params.orders(0).orderStatus = Status_Koszyka_Update

            Dim updateResponse As IAI_update_Koszyk.responseType = service.update(request)
            Return updateResponse

        Catch ex As Exception
            ' Errors here return Nothing without calling oo.
            Return Nothing
        End Try
    End Function


End Module
