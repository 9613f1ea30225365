Imports System.Reflection
Imports JK_Bibliotekax_3_5
Imports JK_IAIshop2OPT

''' <summary>The main window's jobs: start, settings, loading, items, marking, automatic run, tray.</summary>
Public Class OknoGlowneTesty

    <Fact>
    Public Sub Start_pokazuje_tytul_i_przywraca_interwal_oraz_tryb_automatyczny()
        ' Interwal is in seconds: 7 becomes a Timer1 interval of 7000 ms, and Czy automat "1"
        ' ticks the checkbox and starts the timer at startup.
        Using s As New Srodowisko("Interwal", "7", "Czy automat", "1")
            Assert.Equal("IAI shop 2 Opt [" & Module_JK_Licencja._Licencja_Wersja & " ver." & GetType(Form1).Assembly.GetName.Version.ToString & "]", s.Okno.Text)
            Assert.Equal(7D, s.Okno.NumericUpDown_Interwal.Value)
            Assert.True(s.Okno.CheckBox_SprawdzajAutomatycznie.Checked)
            Assert.Equal(7000, s.Okno.Timer1.Interval)
            Assert.True(s.Okno.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Ustawienie_zmienione_w_oknie_opcji_zmienia_liste_zamowien()
        Using s As New Srodowisko()
            ' Registered before the click because the options window opens modally; column 0 of
            ' its grid holds setting names and column 1 their values.
            Srodowisko.Odpowiedz(Of Form_Opcje)(Sub(o)
                                                    Dim wiersz = o.DGV_Opcje.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = "Status zamówienia")
                                                    wiersz.Cells(1).Value = "ready"
                                                    o.Button_Zapisz.PerformClick()
                                                End Sub)
            s.Okno._Form_Opcje.PerformClick()
            ' Saving writes straight to the registry, so the next load filters by the new status
            ' and one order is left.
            Assert.Equal("ready", JK_Rejestry.Rejestr_Odczytaj("Status zamówienia", False))
            s.Wczytaj()
            Assert.Equal({"ewa.wisniewska"}, s.Lista)
        End Using
    End Sub

    <Fact>
    Public Sub Wczytaj_pokazuje_zamowienia_wybrane_ustawieniami()
        Using s As New Srodowisko()
            s.Wczytaj()
            ' Default settings list five orders in the shop's order, and the label shows their
            ' count.
            Assert.Equal({"hurt_domowy", "lipa_sklep", "ewa.wisniewska", "piotr_z", "tomasz_l"}, s.Lista)
            Assert.Equal("Lista formularzy pozakupowych (5)", s.Okno.Label_Formularzy.Text)
            Dim wiersz = s.Okno.DGV_Aukcje.Rows(0)
            ' Row 0 is hurt_domowy's order; Faktura is a Boolean cell, and the row's Tag keeps the
            ' shop's whole ResultType.
            Assert.Equal({"zakupy@hurtownia-domowa.pl", True, "Proszę o fakturę", "Kurier DPD", "prepaid", "new"},
                         {wiersz.Cells("DGV_Aukcje_Email").Value, wiersz.Cells("DGV_Aukcje_Faktura").Value, wiersz.Cells("DGV_Aukcje_Uwagi").Value,
                          wiersz.Cells("DGV_Aukcje_Dostawa").Value, wiersz.Cells("DGV_Aukcje_Platnosc").Value, wiersz.Cells("DGV_Aukcje_StatusPlatnosci").Value})
            Assert.Equal(False, s.Okno.DGV_Aukcje.Rows(2).Cells("DGV_Aukcje_Faktura").Value)
            Assert.Equal(101, CType(wiersz.Tag, IAI_get_Koszyk.ResultType).orderSerialNumber)
        End Using
    End Sub

    <Fact>
    Public Sub Wybrany_wiersz_pokazuje_pozycje_zamowienia()
        Using s As New Srodowisko()
            s.Wczytaj()
            ' Moving the current cell to a row fills the items grid for that order; amounts follow
            ' the current culture, hence the comma replacement before comparing.
            s.Okno.DGV_Aukcje.CurrentCell = s.Okno.DGV_Aukcje.Rows(2).Cells("DGV_Aukcje_Nick")
            Dim pozycje = s.Okno.DGV_Paczki_Pozycje.Rows.Cast(Of DataGridViewRow).Select(
                Function(r) String.Join("|", r.Cells("DGV_Paczki_Pozycje_Tytul").Value, r.Cells("DGV_Paczki_Pozycje_Ilosc").Value,
                                        r.Cells("DGV_Paczki_Pozycje_Wartosc").Value, r.Cells("DGV_Paczki_Pozycje_KodOptimy").Value))
            Assert.Equal({"Dzbanek z pokrywką|1|36.59|DZBANEK-04", "Kubek ceramiczny 300 ml|2|16.25|KUBEK-01"},
                         pozycje.Select(Function(p) p.Replace(",", ".")))
        End Using
    End Sub

    <Fact>
    Public Sub Klikniecie_w_kolumne_generuj_zaznacza_i_wlacza_generowanie()
        Using s As New Srodowisko()
            s.Wczytaj()
            ' A click in column 0 toggles the tick and the generate button follows whether any row
            ' is ticked; a click in column 2 leaves the tick alone.
            s.Kliknij(1, 0)
            Assert.Equal(True, s.Okno.DGV_Aukcje.Rows(1).Cells(0).Value)
            Assert.True(s.Okno.Button_doRO.Enabled)
            s.Kliknij(1, 2)
            Assert.Equal(True, s.Okno.DGV_Aukcje.Rows(1).Cells(0).Value)
            s.Kliknij(1, 0)
            Assert.Equal(False, s.Okno.DGV_Aukcje.Rows(1).Cells(0).Value)
            Assert.False(s.Okno.Button_doRO.Enabled)

            ' The mass buttons update the generate button just as single ticks do.
            s.Okno.Button_CheckAll.PerformClick()
            Assert.All(s.Okno.DGV_Aukcje.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(True, r.Cells(0).Value))
            Assert.True(s.Okno.Button_doRO.Enabled)
            s.Okno.Button_UnCheckAll.PerformClick()
            Assert.All(s.Okno.DGV_Aukcje.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(False, r.Cells(0).Value))
            Assert.False(s.Okno.Button_doRO.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Import_automatyczny_zapisuje_ustawienia_i_co_cykl_importuje_wszystko()
        Using s As New Srodowisko()
            ' Ticking saves "1" at once, starts both timers and shows the label with the default
            ' 20 seconds set by Srodowisko.
            s.Okno.CheckBox_SprawdzajAutomatycznie.Checked = True
            Assert.Equal("1", JK_Rejestry.Rejestr_Odczytaj("Czy automat", False))
            Assert.True(s.Okno.Timer1.Enabled AndAlso s.Okno.Timer2.Enabled AndAlso s.Okno.Label_kolejne.Visible)
            Assert.Equal("kojejny import za 20", s.Okno.Label_kolejne.Text)

            ' An interval change is saved and converted to milliseconds right away.
            s.Okno.NumericUpDown_Interwal.Value = 5
            Assert.Equal("5", JK_Rejestry.Rejestr_Odczytaj("Interwal", False))
            Assert.Equal(5000, s.Okno.Timer1.Interval)

            ' OnTick is protected, so reflection runs one cycle at once instead of waiting for the
            ' interval.
            Dim cykl = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' A cycle loads and tries every order, so the prompt for the item without a code must
            ' be answered first; the demo flag is left on, so nothing is saved and all five orders
            ' remain.
            Srodowisko.Odpowiedz(Of Form_Wprowadz)(Sub(o) o.DialogResult = DialogResult.Cancel)
            cykl.Invoke(s.Okno.Timer1, {EventArgs.Empty})
            Assert.Equal(5, s.Okno.DGV_Aukcje.RowCount)
            ' After the cycle every row is unticked, and the timer and window are enabled again.
            Assert.All(s.Okno.DGV_Aukcje.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.False(CBool(r.Cells(0).Value)))
            ' Split returns one part more than the separators found, hence the minus one: five
            ' attempts, one per order.
            Assert.Equal(5, Srodowisko.Log.Split({"Dodaję dokument"}, StringSplitOptions.None).Length - 1)
            Assert.True(s.Okno.Timer1.Enabled AndAlso s.Okno.Enabled)

            ' Unticking saves "0", and the next cycle then stops Timer1 instead of leaving it
            ' running.
            s.Okno.CheckBox_SprawdzajAutomatycznie.Checked = False
            Assert.Equal("0", JK_Rejestry.Rejestr_Odczytaj("Czy automat", False))
            Srodowisko.Odpowiedz(Of Form_Wprowadz)(Sub(o) o.DialogResult = DialogResult.Cancel)
            cykl.Invoke(s.Okno.Timer1, {EventArgs.Empty})
            Assert.False(s.Okno.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Zminimalizowane_okno_chowa_sie_a_ikona_w_zasobniku_je_przywraca()
        ' Minimising needs a window manager: openbox stands in for the desktop's.
        Dim menedzer = Process.Start(New ProcessStartInfo("openbox") With {.UseShellExecute = False})
        Try
            Using s As New Srodowisko()
                ' Gives the window manager time to take over the window before it is minimised.
                Threading.Thread.Sleep(1000)
                s.Okno.WindowState = FormWindowState.Minimized
                Dim czas = Stopwatch.StartNew
                ' The window hides itself on minimising; messages are pumped for up to 5 seconds
                ' until that happens.
                While s.Okno.Visible AndAlso czas.ElapsedMilliseconds < 5000
                    Application.DoEvents()
                End While
                Assert.False(s.Okno.Visible)
                Assert.False(s.Okno.ShowInTaskbar)
                Dim podwojne = GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                ' OnMouseDoubleClick is protected; calling it acts as a double click on the tray
                ' icon, which restores the window and its taskbar button.
                podwojne.Invoke(s.Okno.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
                Assert.True(s.Okno.Visible)
                Assert.Equal(FormWindowState.Normal, s.Okno.WindowState)
                Assert.True(s.Okno.ShowInTaskbar)
            End Using
        Finally
            ' Killed in Finally so the window manager does not outlive a failed assertion.
            menedzer.Kill()
        End Try
    End Sub

End Class
