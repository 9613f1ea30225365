Imports JK_Bibliotekax_3_5

''' <summary>"Generuj dokumenty": orders turned into sales documents in Optima.</summary>
Public Class ImportTesty

    ''' <summary>
    ''' Turns each child of Elementy into "code quantity price" so a document's lines compare as one
    ''' array; a missing TowarKod gives an empty code instead of an exception, while Ilosc and CenaT
    ''' must be present.
    ''' </summary>
    Private Shared Function Pozycje(ByVal dokument As XElement) As String()
        Return dokument.Element("Elementy").Elements.Select(Function(e) e.Element("TowarKod")?.Value & " " & e.Element("Ilosc").Value & " " & e.Element("CenaT").Value).ToArray
    End Function

    ''' <summary>
    ''' Without clearing _Czy_Wersja_Demo the run only logs the demo warning: no documents file
    ''' appears and the ticked order stays listed.
    ''' </summary>
    <Fact>
    Public Sub Wersja_demo_nie_zapisuje_dokumentow()
        Using s As New Srodowisko()
            s.Wczytaj()
            s.Generuj("hurt_domowy")
            Assert.Contains("Wersja demo NIE zapisuje dokumentów do Optimy!", Srodowisko.Log)
            Assert.Empty(Srodowisko.Dokumenty)
            Assert.Contains("hurt_domowy", s.Lista)
        End Using
    End Sub

    <Fact>
    Public Sub Zaznaczone_zamowienia_staja_sie_dokumentami_FA_i_PA()
        Using s As New Srodowisko()
            ' Must come after the constructor each time, since Srodowisko.Dispose sets the flag
            ' back to True and documents are written only with it off.
            Module_JK_Licencja._Czy_Wersja_Demo = False
            s.Wczytaj()
            ' Four ticked orders yield three documents; the fourth fails on an unknown item, which
            ' is the missing-record error below.
            s.Generuj("hurt_domowy", "lipa_sklep", "ewa.wisniewska", "tomasz_l")
            ' Full numbers are symbol, sequence and current year; each symbol counts from 1
            ' because the documents file is deleted when Srodowisko starts.
            Dim rok = "/" & Date.Now.Year
            Dim dokumenty = Srodowisko.Dokumenty
            Assert.Equal({"FA/1" & rok, "FA/2" & rok, "PA/1" & rok}, dokumenty.Keys)

            Dim fa = dokumenty("FA/1" & rok)
            ' With default settings the order goes into the buffer (Bufor 1) and its payment is
            ' written as gotówka, although the shop gives prepaid for it.
            Assert.Equal({"302000", "302", "1", "HURTOWNIA", "1", "gotówka"},
                         {fa.Element("Rodzaj").Value, fa.Element("TypDokumentu").Value, fa.Element("Bufor").Value,
                          fa.Element("Podmiot").Attribute("Kod").Value, fa.Element("MagazynZrodlowyID").Value, fa.Element("FormaPlatnosci").Attribute("Nazwa").Value})
            ' The buyer's name is cut at 50 characters: "Przedsiębiorstwo Handlowo-Usługowe
            ' Hurtownia Artyk" is 16+1+17+1+9+1+5 = 50 and the rest goes to PodNazwa2; OdbNazwa1
            ' and OdbNazwa2 below split the same way.
            Assert.Equal("Przedsiębiorstwo Handlowo-Usługowe Hurtownia Artyk", fa.Element("PodNazwa1").Value)
            Assert.Equal("ułów Domowych", fa.Element("PodNazwa2").Value)
            Assert.Equal({"ul. Marszałkowska 10", "Warszawa", "00-590", "PL", "521-301-72-28"},
                         {fa.Element("PodAdres").Element("Ulica").Value, fa.Element("PodAdres").Element("Miasto").Value,
                          fa.Element("PodAdres").Element("KodPocztowy").Value, fa.Element("PodNipKraj").Value, fa.Element("PodNipE").Value})
            Assert.Equal({"ul. Magazynowa 5", "Raszyn", "Hurtownia Artykułów Domowych - magazyn (hurt_domow", "y)", "zakupy@hurtownia-domowa.pl"},
                         {fa.Element("OdbAdres").Element("Ulica").Value, fa.Element("OdbAdres").Element("Miasto").Value,
                          fa.Element("OdbNazwa1").Value, fa.Element("OdbNazwa2").Value, fa.Element("OdbEmail").Value})
            Assert.Equal({"KUBEK-01 4 19.99", "TALERZ-02 6 12.5", "Dostawa 1 15.99"}, Pozycje(fa))

            ' A NIP with no matching contractor falls back to the default contractor and logs a
            ' warning instead of failing.
            Assert.Equal("!NIEOKREŚLONY!", dokumenty("FA/2" & rok).Element("Podmiot").Attribute("Kod").Value)
            Assert.Contains("Uwaga! nie znalazłem kontrahenta o NIP-ie: 9998887766 - użyję kontrahenta domyślnego.", Srodowisko.Log)

            Dim pa = dokumenty("PA/1" & rok)
            ' On a receipt both Podmiot and Platnik use the default contractor, yet the buyer's
            ' own name still fills PodNazwa1.
            Assert.Equal({"!NIEOKREŚLONY!", "!NIEOKREŚLONY!", "Ewa Wiśniewska"}, {pa.Element("Podmiot").Attribute("Kod").Value, pa.Element("Platnik").Attribute("Kod").Value, pa.Element("PodNazwa1").Value})
            Assert.Equal({"DZBANEK-04 1 45", "KUBEK-01 2 19.99"}, Pozycje(pa))

            Assert.Contains("Błąd!: Nie znaleziono rekordu: Twr_Kod = 'WAZON-99'", Srodowisko.Log)
            ' Only saved orders leave the list: piotr_z was never ticked and tomasz_l produced no
            ' document.
            Assert.Equal({"piotr_z", "tomasz_l"}, s.Lista)
        End Using
    End Sub

    <Fact>
    Public Sub Ustawienia_RO_bufor_platnosc_i_pusty_status_sa_przestrzegane()
        ' Setting pairs are written before the window opens; " ro " still selects RO, so the
        ' symbol is matched after trimming and ignoring case.
        Using s As New Srodowisko("Symbol importowanego dokumentu <FA/PA lub RO>", " ro ", "Import do bufora <Tak/Nie>", "Nie",
                                  "Wszystkie dokumenty z płatnością gotówka", "Nie", "Status koszyka po imporcie", "")
            Module_JK_Licencja._Czy_Wersja_Demo = False
            s.Wczytaj()
            s.Generuj("hurt_domowy")
            Dim ro = Srodowisko.Dokumenty.Values.Single
            ' Bufor 0 follows from Import do bufora Nie, and with the cash-only option off the
            ' shop's prepaid payment form is kept.
            Assert.Equal({"RO/1/" & Date.Now.Year, "308000", "308", "0", "prepaid"},
                         {ro.Element("NumerPelny").Value, ro.Element("Rodzaj").Value, ro.Element("TypDokumentu").Value, ro.Element("Bufor").Value,
                          ro.Element("FormaPlatnosci").Attribute("Nazwa").Value})
            ' With an empty after-import status the order is still listed after its document is
            ' saved.
            Assert.Contains("hurt_domowy", s.Lista)
        End Using
    End Sub

    <Fact>
    Public Sub Brakujacy_kod_towaru_jest_pytany_a_anulowanie_nie_zapisuje_dokumentu()
        Using s As New Srodowisko()
            Module_JK_Licencja._Czy_Wersja_Demo = False
            s.Wczytaj()
            ' Set before Generuj because the prompt is modal and blocks the click until answered;
            ' cancelling it for an item without a code drops the whole document.
            Srodowisko.Odpowiedz(Of Form_Wprowadz)(Sub(o) o.CancelButton.PerformClick())
            s.Generuj("piotr_z")
            Assert.Contains("Brak wpisanego kodu towaru w IAIshopie!", Srodowisko.Log)
            Assert.Empty(Srodowisko.Dokumenty)
            Assert.Contains("piotr_z", s.Lista)

            ' The prompt shows the item's name; the typed code becomes that item's TowarKod and
            ' the document is saved as PA/1.
            Srodowisko.Odpowiedz(Of Form_Wprowadz)(Sub(o)
                                                       Assert.Equal("Podkładka korkowa pod kubek", o.Label_Grupy.Text)
                                                       o.TextBox.Text = "PODKLADKA-05"
                                                       o.AcceptButton.PerformClick()
                                                   End Sub)
            s.Generuj("piotr_z")
            Assert.Equal({"PODKLADKA-05 3 4.5", "MISKA-03 2 24.9", "Dostawa 1 9.99"}, Pozycje(Srodowisko.Dokumenty("PA/1/" & Date.Now.Year)))
            Assert.DoesNotContain("piotr_z", s.Lista)
        End Using
    End Sub

    <Fact>
    Public Sub Blad_aktualizacji_statusu_w_sklepie_jest_tylko_ostrzezeniem()
        Using s As New Srodowisko()
            Module_JK_Licencja._Czy_Wersja_Demo = False
            s.Wczytaj()
            ' Changed after the list was loaded, so the document is still written but the later
            ' status update in the shop fails and is only logged.
            JK_Rejestry.Rejestr_Zapisz("Konto IAIshop", "jkdemo,inne", False)
            s.Generuj("ewa.wisniewska")
            Assert.Single(Srodowisko.Dokumenty)
            Assert.Contains("UWAGA! Błąd aktualizacji koszyka (ID=103) w IAI shop", Srodowisko.Log)
        End Using
    End Sub

End Class
