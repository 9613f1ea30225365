' Imports orders from an online shop into the ERP system through its CDN COM objects.
' Button_Wczytaj_Allegro_Click fetches the orders and fills DGV_Aukcje, storing each order object
' in its row's Tag. SelectionChanged reads that Tag to list the order's items, and Importuj_RO
' reads it again to build one sale document per checked row. Settings are read from the registry
' under the parameter names registered in the constructor. Timer1 runs the same load, check-all
' and import path unattended, while Timer2 counts down to the next run.
Imports JK_Bibliotekax_3_5.Form_Komunikat_Module
Imports JK_Bibliotekax_3_5.JK_Rejestry
Imports JK_Bibliotekax_3_5.Module_Form_Status
Imports JK_Bibliotekax_3_5.Module_JK_Funkcje
Imports JK_Bibliotekax_3_5.Module_JK_Licencja
Imports JK_Bibliotekax_3_5.module_jk_progres
Imports JK_Bibliotekax_3_5.Module_JK_Tabele
Imports JK_Bibliotekax_3_5.JK_Module1
Imports System.Windows.Forms.DataGridView

Imports CDNHlmn
Imports System.Runtime.InteropServices
Imports CDNBase
Imports CDNTwrb1
Imports OP_KASBOLib


Public Class Form1

    Private _Load As Boolean = True      'true, gdy podczas operacji wczytywania
    'formularza - wyłącza niektóre funkcje wywoływane przez zdarzenia

    Private __Wczytywanie As Boolean = False

    ''' <summary>
    ''' Progress indicator shown during grid loads, selection refreshes and imports, and hidden
    ''' again at the end of each.
    ''' </summary>
    Public JK_Progres As New JK_Bibliotekax_3_5.JK_Progres()

    ''' <summary>
    ''' Seconds left until the next automatic import; Timer2 displays it and lowers it by one per
    ''' tick, and it is reset from Timer1.Interval.
    ''' </summary>
    Public __czas As Long = 0
    ''' <summary>
    ''' True while Timer1_Tick runs an unattended import, so that user clicks on the grid are
    ''' ignored.
    ''' </summary>
    Public dzialanie_automatyczne As Boolean = False

    Public Atrybut_All_Forma_Platnosci As CDNTwrb1.DefAtrybut

    Public Sub New()
        MyBase.New()

        ' To wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Parametry dodatkowe - programowane
        JK_Bibliotekax_3_5.JK_Module1.DGV_Par_Dodatkowe = New ArrayList
        ' Each entry is a name and default value pair. Importuj_RO and Button_doRO_Click read
        ' settings by these same names through Rejestr_Odczytaj, so a name changed here must also
        ' be changed there.
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Wymagane moduły Optimy <KB;KB+;HA;HA+;KP;KH;KH+>", "KB;HA"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Adres sklepu", "http://_domena_sklepu_.iai-shop.com"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Konto IAIshop", "login,haslo"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Status zamówienia", "new,on_order,packed,packed_fulfillment,packed_ready,ready,payment_waiting,delivery_waiting,wait_for_dispatch,suspended"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Sposób zapłaty", "cash_on_delivery,prepaid,tradecredit"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Status przedpłaty", "unpaid,restored,waiting"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Czy klient prosił o fakturę", "invoice,e_invoice,n"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Status koszyka po imporcie", "finished_ext"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Symbol importowanego dokumentu <FA/PA lub RO>", "FA/PA"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Domyślny Kontrahent dla sprzedaży", "!NIEOKREŚLONY!"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Domyślny Płatnik dla sprzedaży", "!NIEOKREŚLONY!"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Import do bufora <Tak/Nie>", "Tak"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Domyślny magazyn dla sprzedaży", "MAGAZYN"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Wszystkie dokumenty z płatnością gotówka", "Tak"})
        JK_Module1.DGV_Par_Dodatkowe.Add(New String() {"Kod dostawy (usługa)", "Dostawa"})

        JK_Bibliotekax_3_5.Module_JK_Tabele._Wspolpraca_Z_Optima = True

        Module_JK_Tabele._Sprawdzac_Wersje = False

        _Bledy_Do_Logu = True

        _Bledy_Do_Statusu = True
        TSL_Status.Visible = False

        ' The form ends the whole application when its Tag is False once the connection setup has
        ' run.
        Module_JK_Tabele.Ustal_Connection(Me, True)
        If Me.Tag = False Then End

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        _Czy_Wersja_Demo = _Czy_Wersja_Demo

        Timer1.Enabled = False
        Timer2.Enabled = False

        Rejestr_Zapisz("Parametry2", JK_Kr(JK_Kr(Now.ToString & 12345, True, ""), True, ""), False)

        ' The title carries the licence version from the library and the assembly version of this
        ' program.
        Me.Text = "IAI shop 2 Opt" & " [" & _Licencja_Wersja & " ver." & My.Application.Info.Version.ToString & "]"

        Me.Refresh()

        ' On the first run, a missing interval entry defaults to 20 seconds before it is read
        ' back.
        If Rejestr_Czy_jest("Interwal", False) = False Then Rejestr_Zapisz("Interwal", "20", False)

        Me.NumericUpDown_Interwal.Value = Rejestr_Odczytaj("Interwal", False)
        ' The stored value is in seconds and Timer1 needs milliseconds, so 20 becomes 20000;
        ' __czas keeps the seconds for the countdown.
        Timer1.Interval = NumericUpDown_Interwal.Value * 1000
        __czas = Timer1.Interval / 1000


        If Rejestr_Czy_jest("Czy automat", False) = False Then Rejestr_Zapisz("Czy automat", "0", False)

        ' The registry holds "1" or "0". Only 1 turns on the checkbox and both timers.
        CheckBox_SprawdzajAutomatycznie.Checked = IIf(Rejestr_Odczytaj("Czy automat", False) = 1, True, False)

        Timer1.Enabled = IIf(Rejestr_Odczytaj("Czy automat", False) = 1, True, False)
        Timer2.Enabled = Timer1.Enabled

        Me.Label_kolejne.Text = ""

        ' Event handlers that skip their work while _Load is True start reacting from here on.
        _Load = False
    End Sub

    Private Sub Button_Wczytaj_Allegro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Wczytaj_Allegro.Click

        ' The orders are fetched before the progress indicator is shown and before the grids are
        ' cleared.
        Dim wyniki As IAI_get_Koszyk.responseType = Module_IAIshop.IAI_Pobierz_Koszyki()

        If Not Me.WindowState = FormWindowState.Minimized Then JK_Progres_Pokaz_Center_Form(Me, JK_Progres)

        ' Adding rows raises SelectionChanged. This flag makes that handler return at once, so it
        ' does not read a row whose Tag is not set yet.
        __Wczytywanie = True

        DGV_Aukcje.Rows.Clear()
        DGV_Paczki_Pozycje.Rows.Clear()

        My.Application.DoEvents()

        Dim _i_Row As Integer = -1

        For Each _res As IAI_get_Koszyk.ResultType In wyniki.Results
            oo()
            My.Application.DoEvents()

            _i_Row = DGV_Aukcje.Rows.Add(1)

            Label_Formularzy.Text = "Lista formularzy pozakupowych (" & DGV_Aukcje.RowCount & ")"

            DGV_Aukcje.Rows(_i_Row).Cells("DGV_Aukcje_IDForm").Value = _res.orderSerialNumber
            DGV_Aukcje.Rows(_i_Row).Cells("DGV_Aukcje_Nick").Value = _res.clientResult.clientAccount.clientLogin
            DGV_Aukcje.Rows(_i_Row).Cells("DGV_Aukcje_Email").Value = _res.clientResult.clientAccount.clientEmail
            ' Only the value "n" means no invoice; "invoice", "e_invoice" and any other value
            ' count as a request. Importuj_RO uses the same rule.
            DGV_Aukcje.Rows(_i_Row).Cells("DGV_Aukcje_Faktura").Value = IIf(_res.orderDetails.clientRequestInvoice = "n", False, True)
            DGV_Aukcje.Rows(_i_Row).Cells("DGV_Aukcje_Uwagi").Value = _res.orderDetails.orderNote
            DGV_Aukcje.Rows(_i_Row).Cells("DGV_Aukcje_Dostawa").Value = _res.orderDetails.dispatch.courierName

            DGV_Aukcje.Rows(_i_Row).Cells("DGV_Aukcje_Platnosc").Value = _res.orderDetails.payments.orderPaymentType
            DGV_Aukcje.Rows(_i_Row).Cells("DGV_Aukcje_StatusPlatnosci").Value = _res.orderDetails.orderStatus

            ' The whole order object is kept on the row. SelectionChanged and Importuj_RO read it
            ' back from here, so they never fetch the order again.
            DGV_Aukcje.Rows(_i_Row).Tag = _res
        Next

        DGV_Aukcje.ClearSelection()

        Label_Formularzy.Text = "Lista formularzy pozakupowych (" & DGV_Aukcje.RowCount & ")"

        __Wczytywanie = False


        JK_Progres_Ukryj(JK_Progres)

    End Sub

    Private Sub DGV_Aukcje_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Aukcje.CellClick
        ' Clicks made during an automatic import must not change which rows are marked for import.
        If dzialanie_automatyczne = True Then Exit Sub

        If e.RowIndex > -1 Then

            ' The "generuj" checkbox column. The grid is read-only, so the value is toggled in
            ' code. The generate button is enabled only while at least one row is checked.
            If e.ColumnIndex = DGV_Aukcje_Generuj.Index Then
                DGV_Aukcje.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Not CBool(DGV_Aukcje.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                Button_doRO.Enabled = False
                For Each _row As DataGridViewRow In DGV_Aukcje.Rows
                    If _row.Cells(e.ColumnIndex).Value = True Then
                        Button_doRO.Enabled = True
                        Exit For
                    End If
                Next

            End If

        End If
    End Sub

    Private Sub DGV_Aukcje_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_Aukcje.SelectionChanged
        If __Wczytywanie = True Then Exit Sub
        If Not Me.WindowState = FormWindowState.Minimized Then JK_Progres_Pokaz_Center_Form(Me, JK_Progres)

        Try
            DGV_Paczki_Pozycje.Rows.Clear()

            If Me.DGV_Aukcje.SelectedCells.Count > 0 Then

                ' The order comes from the row of the first selected cell and is cast back from
                ' the Tag stored when the grid was loaded.
                Dim _Rez As IAI_get_Koszyk.ResultType = DGV_Aukcje.Rows(DGV_Aukcje.SelectedCells.Item(0).RowIndex).Tag

                Dim _i_Row As Integer = -1
                For Each _prod As IAI_get_Koszyk.productResultType In _Rez.orderDetails.productsResults

                    _i_Row = DGV_Paczki_Pozycje.Rows.Add(1)

                    DGV_Paczki_Pozycje.Rows(_i_Row).Cells("DGV_Paczki_Pozycje_Tytul").Value = _prod.productName
                    DGV_Paczki_Pozycje.Rows(_i_Row).Cells("DGV_Paczki_Pozycje_Ilosc").Value = _prod.productQuantity
                    ' The grid shows the net price, while Importuj_RO puts productOrderPrice on
                    ' the document line.
                    DGV_Paczki_Pozycje.Rows(_i_Row).Cells("DGV_Paczki_Pozycje_Wartosc").Value = _prod.productOrderPriceNet
                    DGV_Paczki_Pozycje.Rows(_i_Row).Cells("DGV_Paczki_Pozycje_KodOptimy").Value = _prod.productCode
                Next
            End If

        Catch ex As Exception
            JK_Komunikat(_Tlo.Czerwone, _Ikona.Wykrzyknik, "Błąd", " => DGV_Aukcje_SelectionChanged || " & ex.Message, "", _Button_Ikona.Brak, "", _Button_Ikona.OK, True, -1, DialogResult.OK)
        End Try

        JK_Progres_Ukryj(JK_Progres)

    End Sub

    Private Sub Button_doRO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_doRO.Click
        ' The import and logout run only after a successful login with the required modules. The
        ' list is reloaded from the shop even when the login fails.
        If Module_OPT.JK_CDN_LogowanieAutomatyczne("KB;HA", Nothing) Then
            Importuj_RO()
            Wylogowanie()
        End If

        Me.Button_Wczytaj_Allegro_Click(sender, e)
    End Sub

    Private Sub Importuj_RO()

        ' Only the exact text "RO" (case and spaces ignored) selects that document kind. Any other
        ' value, the default "FA/PA" included, chooses by the invoice request.
        Dim _czy_RO = If((Rejestr_Odczytaj("Symbol importowanego dokumentu <FA/PA lub RO>", False).ToString.Trim.ToUpper = "RO"), True, False)

        ' Any value except "NIE" counts as yes, so an empty or mistyped setting still saves
        ' documents to the buffer.
        Dim _bufor = If((Rejestr_Odczytaj("Import do bufora <Tak/Nie>", False).ToString.Trim.ToUpper = "NIE"), False, True)

        ' Only "TAK" forces cash payment; any other value takes the payment form named after the
        ' shop's payment type.
        Dim _wszystko_gotowka = If((Rejestr_Odczytaj("Wszystkie dokumenty z płatnością gotówka", False).ToString.Trim.ToUpper = "TAK"), True, False)

        ' The shop module keeps this status for its cart update call. An empty value turns off the
        ' status update after saving.
        Module_IAIshop.Status_Koszyka_Update = Rejestr_Odczytaj("Status koszyka po imporcie", False).ToString.Trim

        Dim _kod_dostawy = Rejestr_Odczytaj("Kod dostawy (usługa)", False).ToString.Trim


        Dim _czy_faktura As Boolean = False

        For _i_Row As Integer = 0 To DGV_Aukcje.Rows.Count - 1
            ' Selecting each row in turn raises SelectionChanged, which refreshes the item grid
            ' for the row being imported.
            DGV_Aukcje.Rows(_i_Row).Selected = True
            With DGV_Aukcje.Rows(_i_Row)
                If .Cells("DGV_Aukcje_Generuj").Value = True Then
                    Dim _Koszyk_to_import As IAI_get_Koszyk.ResultType = DGV_Aukcje.Rows(_i_Row).Tag

                    My.Application.DoEvents()

                    ' A new session is opened for each checked row, so the Save near the end
                    ' writes only through the session of that order.
                    JK_OPT_Sesja = JK_OPT_Login.CreateSession

                    Try
                        Form_Status_Dodaj_Opis("Dodaję dokument (ID koszyka " & _Koszyk_to_import.orderSerialNumber & ")...")

                        Dim _doks As CDNHlmn.DokumentyHaMag = JK_OPT_Sesja.CreateObject("CDN.DokumentyHaMag")
                        Dim _dok As CDNHlmn.DokumentHaMag = _doks.AddNew()

                        _czy_faktura = If(_Koszyk_to_import.orderDetails.clientRequestInvoice = "n", False, True)

                        ' An RO setting wins over the invoice request. Without it, an invoice
                        ' request picks the 302 pair of values and anything else picks the 305
                        ' pair; Rodzaj and TypDokumentu must stay matched.
                        _dok.Rodzaj = IIf(_czy_RO, 308000, IIf(_czy_faktura, 302000, 305000))
                        _dok.TypDokumentu = IIf(_czy_RO, 308, IIf(_czy_faktura, 302, 305))

                        _dok.Bufor = If(_bufor = False, 0, 1)


                        If _czy_faktura = False Then

                            ' Without an invoice, both the buyer and the payer are the default
                            ' contractors taken by code. The code is upper-cased and its single
                            ' quotes are doubled to fit the filter string.
                            _dok.Podmiot = JK_OPT_Sesja.CreateObject("CDN.Kontrahenci").Item("Knt_Kod = '" & JK_Rejestry.Rejestr_Odczytaj("Domyślny Kontrahent dla sprzedaży", False).ToString.Trim.ToUpper.Replace("'", "''") & "'")
                            _dok.Platnik = JK_OPT_Sesja.CreateObject("CDN.Kontrahenci").Item("Knt_Kod = '" & JK_Rejestry.Rejestr_Odczytaj("Domyślny Płatnik dla sprzedaży", False).ToString.Trim.ToUpper.Replace("'", "''") & "'")

                        Else

                            Try
                                ' The tax number is matched after removing dashes and spaces, so
                                ' "12-34 5" is searched as "12345". If the lookup throws, the
                                ' default contractor is used instead. The payer is not set on this
                                ' path.
                                _dok.Podmiot = JK_OPT_Sesja.CreateObject("CDN.Kontrahenci").Item("Knt_NIP = '" & _Koszyk_to_import.clientResult.clientBillingAddress.clientNip.Replace("-", "").Replace(" ", "").Replace("'", "''") & "'")
                            Catch ex As Exception
                                oo()
                                Form_Status_Dodaj_Opis("#PUwaga! nie znalazłem kontrahenta o NIP-ie: " & _Koszyk_to_import.clientResult.clientBillingAddress.clientNip.Replace("-", "").Replace(" ", "") & " - użyję kontrahenta domyślnego.")
                                _dok.Podmiot = JK_OPT_Sesja.CreateObject("CDN.Kontrahenci").Item("Knt_Kod = '" & JK_Rejestry.Rejestr_Odczytaj("Domyślny Kontrahent dla sprzedaży", False).ToString.Trim.ToUpper.Replace("'", "''") & "'")
                            End Try
                        End If


                        _dok.DataSprzedazy = Now
                        _dok.DataDok = Now
                        _dok.DataWys = Now

                        _dok.TypNB = 2


                        If _wszystko_gotowka = True Then
                            ' When cash is not forced, a payment form named exactly as the shop's
                            ' payment type (for example "prepaid") must exist. Otherwise the outer
                            ' Catch logs the error and the order is not saved.
                            _dok.FormaPlatnosci = JK_OPT_Sesja.CreateObject("CDN.FormyPlatnosci").Item("FPl_Nazwa = 'gotówka'")
                        Else
                            _dok.FormaPlatnosci = JK_OPT_Sesja.CreateObject("CDN.FormyPlatnosci").Item("FPl_Nazwa = '" & _Koszyk_to_import.orderDetails.payments.orderPaymentType.Replace("'", "''") & "'")
                            oo()
                        End If


                        _dok.PodAdres.Ulica = _Koszyk_to_import.clientResult.clientBillingAddress.clientStreet
                        _dok.PodAdres.Miasto = _Koszyk_to_import.clientResult.clientBillingAddress.clientCity
                        _dok.PodAdres.KodPocztowy = _Koszyk_to_import.clientResult.clientBillingAddress.clientZipCode
                        _dok.PodNipKraj = _Koszyk_to_import.clientResult.clientBillingAddress.clientCountryId.ToUpper
                        _dok.PodNipE = _Koszyk_to_import.clientResult.clientBillingAddress.clientNip


                        ' Names longer than 50 characters are split across two fields. A
                        ' 70-character name puts characters 1 to 50 in PodNazwa1 and 51 to 70 in
                        ' PodNazwa2, while a 30-character name leaves PodNazwa2 empty. Anything
                        ' beyond 100 characters is dropped.
                        _dok.PodNazwa1 = Mid(IIf(_czy_faktura, _Koszyk_to_import.clientResult.clientBillingAddress.clientFirm, _Koszyk_to_import.clientResult.clientBillingAddress.clientFirstName & " " & _Koszyk_to_import.clientResult.clientBillingAddress.clientLastName), 1, 50)
                        _dok.PodNazwa2 = Mid(IIf(_czy_faktura, _Koszyk_to_import.clientResult.clientBillingAddress.clientFirm, _Koszyk_to_import.clientResult.clientBillingAddress.clientFirstName & " " & _Koszyk_to_import.clientResult.clientBillingAddress.clientLastName), 51, 50)

                        _dok.PodNazwa3 = "(" & _Koszyk_to_import.clientResult.clientAccount.clientEmail & ")"


                        ''Wysylka

                        _dok.OdbAdres.Ulica = _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressStreet
                        _dok.OdbAdres.Miasto = _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressCity
                        _dok.OdbAdres.KodPocztowy = _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressZipCode
                        _dok.OdbTelefon = _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressPhone1

                        ' The shop login is added in parentheses before the split, so it counts
                        ' toward the 100-character limit.
                        _dok.OdbNazwa1 = Mid(IIf(_czy_faktura, _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressFirm, _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressFirstName & " " & _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressLastName) & " (" & _Koszyk_to_import.clientResult.clientAccount.clientLogin & ")", 1, 50)
                        _dok.OdbNazwa2 = Mid(IIf(_czy_faktura, _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressFirm, _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressFirstName & " " & _Koszyk_to_import.clientResult.clientDeliveryAddress.clientDeliveryAddressLastName) & " (" & _Koszyk_to_import.clientResult.clientAccount.clientLogin & ")", 51, 50)

                        _dok.OdbEmail = _Koszyk_to_import.clientResult.clientAccount.clientEmail

                        Dim _magazyn As MagazynClass = JK_OPT_Sesja.CreateObject("CDN.Magazyny").Item("Mag_Symbol = '" & JK_Rejestry.Rejestr_Odczytaj("Domyślny magazyn dla sprzedaży", False).ToString.Trim.Replace("'", "''") & "'")

                        ' A warehouse symbol that is not found fails here, before any lines are
                        ' added, and the outer Catch skips this order.
                        _dok.MagazynZrodlowyID = _magazyn.ID


                        _dok.Uwagi = _Koszyk_to_import.orderDetails.orderNote

                        Form_Status_Dodaj_Opis("Dodaję pozycje dokumentu ...")

                        ' Set to False by any product line without a code or with an error. The
                        ' save below depends on it.
                        Dim _dodano_pelny_koszyk As Boolean = True

                        Dim _products_in_cart As IAI_get_Koszyk.productResultType() = _Koszyk_to_import.orderDetails.productsResults
                        Form_Status_Dodaj_Opis("             ilość pozycji do dodania: " & _products_in_cart.Length)
                        For Each _product As IAI_get_Koszyk.productResultType In _products_in_cart
                            ' The line is created before its data is filled in, so a failed
                            ' product still leaves an empty line on the document. The document is
                            ' then not saved.
                            Dim _poz As CDNHlmn.ElementHaMagClass = _dok.Elementy.AddNew()
                            Try

                                Dim _trn_kod_tw As String = _product.productSizeCodeExternal

                                ' When the shop item has no external code, the user is asked for
                                ' one. If the dialog is cancelled or left empty, the line is
                                ' logged as missing and the document is not saved.
                                If _trn_kod_tw.Trim = "" Then
                                    Dim _Form_Wprowadz As New JK_Bibliotekax_3_5.Form_Wprowadz
                                    _Form_Wprowadz.Text = "Wprowadź kod z Optimy dla towaru: "
                                    _Form_Wprowadz.Label_Grupy.Text = _product.productName
                                    _Form_Wprowadz.Label_Grupy.Refresh()
                                    _Form_Wprowadz.Refresh()
                                    ' The dialog is at least 500 pixels wide, or wider when the
                                    ' product name needs it: a 600-pixel label gives 650.
                                    _Form_Wprowadz.Width = JK_MAX(500, _Form_Wprowadz.Label_Grupy.Width + 50)
                                    _Form_Wprowadz.Height = 150
                                    _Form_Wprowadz.TopMost = True
                                    _Form_Wprowadz.StartPosition = FormStartPosition.CenterParent
                                    If _Form_Wprowadz.ShowDialog = Windows.Forms.DialogResult.OK Then
                                        _trn_kod_tw = _Form_Wprowadz.TextBox.Text
                                    End If
                                    _Form_Wprowadz.Dispose()
                                End If

                                If Not _trn_kod_tw.Trim = "" Then
                                    Form_Status_Dodaj_Opis("             dodaję towar: " & _trn_kod_tw & " ilość: " & _product.productQuantity & " cena: " & _product.productOrderPrice)
                                    _poz.TowarKod = _trn_kod_tw
                                    _poz.Ilosc = _product.productQuantity
                                    _poz.CenaT = _product.productOrderPrice

                                Else
                                    Form_Status_Dodaj_Opis("#CBrak wpisanego kodu towaru w IAIshopie!")
                                    _dodano_pelny_koszyk = False
                                End If

                                oo()

                            Catch ex As Exception
                                If Not IsNothing(ex.InnerException) Then
                                    Form_Status_Dodaj_Opis("#CBłąd!: " & ex.Message & "  => " & ex.InnerException.Message)
                                Else
                                    Form_Status_Dodaj_Opis("#CBłąd!: " & ex.Message)
                                End If

                                _dodano_pelny_koszyk = False
                            End Try


                        Next

                        ''DOSTAWA
                        If .Cells("DGV_Aukcje_Dostawa").Value <> "Odbiór osobisty" Then
                            ' A delivery line is added unless the courier name in the grid is
                            ' "Odbiór osobisty". It uses the goods code from the "Kod dostawy
                            ' (usługa)" setting, quantity 1 and the order's delivery cost. It is
                            ' outside the product Try, so an error here skips the whole order.
                            Dim _poz As CDNHlmn.ElementHaMagClass = _dok.Elementy.AddNew()

                            Form_Status_Dodaj_Opis("             dodaję usługę transportu " & _kod_dostawy & " : " & .Cells("DGV_Aukcje_Dostawa").Value & " cena: " & _Koszyk_to_import.orderDetails.payments.orderCurrency.orderDeliveryCost)

                            Dim _towar_dostawy As CDNTwrb1.Towar = JK_OPT_Sesja.CreateObject("CDN.Towary").Item("twr_kod= '" & _kod_dostawy.Replace("'", "''") & "'")

                            _poz.TowarKod = _towar_dostawy.Kod
                            _poz.Ilosc = 1
                            _poz.CenaT = _Koszyk_to_import.orderDetails.payments.orderCurrency.orderDeliveryCost


                        End If

                        If _Czy_Wersja_Demo = True Then
                            ' In the demo version nothing is saved and the cart status in the shop
                            ' is left unchanged.
                            Form_Status_Dodaj_Opis("#CWersja demo NIE zapisuje dokumentów do Optimy!")
                        Else
                            ' The document is saved only if every product line got its goods.
                            ' The shop status is changed only after a successful save.
                            If _dodano_pelny_koszyk = True Then
                                Form_Status_Dodaj_Opis("Zapisuję dokument ...")
                                JK_OPT_Sesja.Save()


                                If Not Status_Koszyka_Update.Trim = "" Then
                                    Dim _res As IAI_update_Koszyk.responseType = IAI_Aktualizuj_Koszyk(_Koszyk_to_import.orderSerialNumber)
                                    ' A nonzero faultCode only adds a note to the log. The
                                    ' document is already saved, so the status must then be
                                    ' changed by hand in the shop.
                                    If _res.errors.faultCode <> 0 Then Form_Status_Dodaj_Opis("#PUWAGA! Błąd aktualizacji koszyka (ID=" & _Koszyk_to_import.orderSerialNumber & ") w IAI shop, należy ręcznie dokonać aktualizacji statusu! " & vbNewLine & "Błąd z IAI: " & _res.errors.faultString)
                                End If


                                Form_Status_Dodaj_Opis("#ZDodano dokument: " & _dok.NumerPelny)

                            End If
                        End If

                    Catch ex As Exception
                        ' The COM layer often wraps the real cause, so the inner message is logged
                        ' too when there is one.
                        If Not IsNothing(ex.InnerException) Then
                            Form_Status_Dodaj_Opis("#CBłąd!: " & ex.Message & "  => " & ex.InnerException.Message)
                        Else
                            Form_Status_Dodaj_Opis("#CBłąd!: " & ex.Message)
                        End If
                    End Try

                End If
            End With
        Next
    End Sub

    Private Sub Form1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Minimising hides the window and its taskbar button. NotifyIcon1_MouseDoubleClick brings
        ' it back.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.ShowInTaskbar = False
            Me.Hide()
        Else
            If SplitContainer1.Orientation = Orientation.Vertical Then
                ' Integer division keeps three quarters of the split for the first panel: a width
                ' of 800 gives a splitter distance of 600.
                SplitContainer1.SplitterDistance = SplitContainer1.Width * 3 \ 4
            Else
                SplitContainer1.SplitterDistance = SplitContainer1.Height * 3 \ 4
            End If
            Me.ShowInTaskbar = True

        End If
    End Sub

    Private Sub Button_CheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CheckAll.Click
        Me.Button_doRO.Enabled = False
        For Each _row As DataGridViewRow In DGV_Aukcje.Rows
            _row.Cells("DGV_Aukcje_Generuj").Value = True
            ' The button is enabled inside the loop, so with an empty grid it stays disabled.
            Me.Button_doRO.Enabled = True
        Next
    End Sub

    Private Sub Button_UnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UnCheckAll.Click
        For Each _row As DataGridViewRow In DGV_Aukcje.Rows
            _row.Cells("DGV_Aukcje_Generuj").Value = False
        Next

        Me.Button_doRO.Enabled = False

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The form and Timer1 are switched off for the whole import, so the user cannot interfere
        ' and no second tick starts while this one runs. Timer2 keeps counting.
        dzialanie_automatyczne = True
        Me.Enabled = False
        Dim _poprzedni_status = TSL_Status.Text()
        Me.Refresh()

        TSP1.Visible = True
        TS_Lewy.Refresh()

        Timer1.Enabled = False
        Label_kolejne.Visible = False

        ' This is the same path as a manual run: reload the orders, check every row, then log in,
        ' import and reload again.
        Me.Button_Wczytaj_Allegro_Click(sender, e)

        For Each _row As DataGridViewRow In DGV_Aukcje.Rows
            _row.Cells("DGV_Aukcje_Generuj").Value = True
        Next

        Me.Button_doRO_Click(sender, e)

        ' Timer1 restarts only if automatic mode is still on, and the countdown is reset to the
        ' full interval.
        Timer1.Enabled = Me.CheckBox_SprawdzajAutomatycznie.Checked

        If Me.CheckBox_SprawdzajAutomatycznie.Checked = True Then
            Label_kolejne.Visible = True
            __czas = Timer1.Interval / 1000
        End If

        TSP1.Visible = False

        ' The status text saved at the start is put back once the import has finished.
        TSL_Status.Text = _poprzedni_status
        dzialanie_automatyczne = False
        Me.Enabled = True

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The label shows the current value before it is lowered, so an interval of 20 shows 20,
        ' then 19, and so on.
        Label_kolejne.Text = "kojejny import za " & __czas
        __czas = __czas - 1
        Label_kolejne.Refresh()
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
    End Sub

    Private Sub NumericUpDown_Interwal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Interwal.ValueChanged
        ' While the form loads, Value is set from the registry. The guard stops that from being
        ' written straight back and from resetting the timer.
        If _Load = True Then Exit Sub
        Timer1.Interval = NumericUpDown_Interwal.Value * 1000
        __czas = Timer1.Interval / 1000
        Rejestr_Zapisz("Interwal", NumericUpDown_Interwal.Value.ToString, False)
    End Sub

    Private Sub CheckBox_SprawdzajAutomatycznie_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_SprawdzajAutomatycznie.CheckedChanged
        ' Both timers follow the checkbox, and the countdown restarts from the full interval each
        ' time it changes.
        Timer1.Enabled = CheckBox_SprawdzajAutomatycznie.Checked
        Timer2.Enabled = CheckBox_SprawdzajAutomatycznie.Checked

        Label_kolejne.Visible = CheckBox_SprawdzajAutomatycznie.Checked
        __czas = Timer1.Interval / 1000

        Me.Label_kolejne.Text = "kojejny import za " & __czas

        Me.TSL_Status.Text = "Status " & IIf(CheckBox_SprawdzajAutomatycznie.Checked = True, " - czuwanie ", " - czuwanie wstrzymane")

        ' Stored as "1" or "0", which Form1_Load compares with 1 on the next start.
        Rejestr_Zapisz("Czy automat", IIf(CheckBox_SprawdzajAutomatycznie.Checked = True, "1", "0"), False)

    End Sub

    Private Sub ustalić_typ_dokumentu()

    End Sub

    Private Sub zapis_kont_do_sprawdzenia()

    End Sub

    Private Sub mapowanie_formy_platnosci()

    End Sub


End Class
