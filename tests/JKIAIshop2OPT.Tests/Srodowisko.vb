Imports System.IO
Imports System.Reflection
Imports JK_Bibliotekax_3_5
Imports JK_IAIshop2OPT
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One run of the program as a user has it: the shop stand-in started in-process on a free port,
''' the settings at their defaults and pointed at it, and Form1 open.
''' </summary>
Public Class Srodowisko
    Implements IDisposable

    Public Shared ReadOnly PlikDokumentow As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Optima_dokumenty.xml")

    Public ReadOnly Sklep As New IAIshop.Serwer_IAIshop(0)
    Public ReadOnly Okno As Form1
    ' The user's own settings, put back when the run ends.
    Private ReadOnly Zapisane As Dictionary(Of String, Object) = Ustawienia()

    ''' <summary>ustawienia: pairs of setting name and value written before the window opens.</summary>
    Public Sub New(ParamArray ustawienia As String())
        Sklep.Start()
        Okno = New Form1
        For Each par As String() In JK_Module1.DGV_Par_Dodatkowe
            JK_Rejestry.Rejestr_Zapisz(par(0), par(1), False)
        Next
        JK_Rejestry.Rejestr_Zapisz("Adres sklepu", "http://127.0.0.1:" & Sklep.Port, False)
        JK_Rejestry.Rejestr_Zapisz("Konto IAIshop", "jkdemo,Tajne.2026", False)
        JK_Rejestry.Rejestr_Zapisz("Interwal", "20", False)
        JK_Rejestry.Rejestr_Zapisz("Czy automat", "0", False)
        For i = 0 To ustawienia.Length - 1 Step 2
            JK_Rejestry.Rejestr_Zapisz(ustawienia(i), ustawienia(i + 1), False)
        Next
        File.Delete(PlikDokumentow)
        Module_Form_Status._Form_Status?.Dispose()
        Okno.Show()
        Application.DoEvents()
    End Sub

    Public Sub Wczytaj()
        Okno.Button_Wczytaj_Allegro.PerformClick()
    End Sub

    ''' <summary>The login of each order listed, in the list's order.</summary>
    Public Function Lista() As String()
        Return Okno.DGV_Aukcje.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("DGV_Aukcje_Nick").Value)).ToArray
    End Function

    ''' <summary>A click in a cell of the order list.</summary>
    Public Sub Kliknij(ByVal wiersz As Integer, ByVal kolumna As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Okno.DGV_Aukcje, {New DataGridViewCellEventArgs(kolumna, wiersz)})
    End Sub

    ''' <summary>Ticks the orders with these logins and clicks "Generuj dokumenty".</summary>
    Public Sub Generuj(ParamArray loginy As String())
        For Each login In loginy
            Kliknij(Array.IndexOf(Lista, login), 0)
        Next
        Okno.Button_doRO.PerformClick()
    End Sub

    Public Shared Function Log() As String
        Return If(Module_Form_Status._Form_Status_Opis?.Text, "")
    End Function

    ''' <summary>The documents stored in Optima, by full number.</summary>
    Public Shared Function Dokumenty() As Dictionary(Of String, XElement)
        If Not File.Exists(PlikDokumentow) Then Return New Dictionary(Of String, XElement)
        Return XDocument.Load(PlikDokumentow).Root.Elements.ToDictionary(Function(d) d.Element("NumerPelny").Value)
    End Function

    ''' <summary>Answers the next modal window of type T, once it shows, with the given action.</summary>
    Public Shared Sub Odpowiedz(Of T As Form)(ByVal akcja As Action(Of T))
        Dim zegar As New Timer With {.Interval = 100}
        AddHandler zegar.Tick, Sub()
                                   Dim okno = Application.OpenForms.OfType(Of T).FirstOrDefault
                                   If okno Is Nothing OrElse Not okno.Visible Then Return
                                   zegar.Dispose()
                                   akcja(okno)
                               End Sub
        zegar.Start()
    End Sub

    Private Shared Function Ustawienia() As Dictionary(Of String, Object)
        Using klucz = Registry.CurrentUser.CreateSubKey(JK_Rejestry.Klucz)
            Return klucz.GetValueNames.ToDictionary(Function(n) n, Function(n) klucz.GetValue(n))
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Using klucz = Registry.CurrentUser.CreateSubKey(JK_Rejestry.Klucz)
            For Each nazwa In klucz.GetValueNames.Except(Zapisane.Keys)
                klucz.DeleteValue(nazwa)
            Next
            For Each wartosc In Zapisane
                klucz.SetValue(wartosc.Key, wartosc.Value)
            Next
        End Using
        Module_JK_Licencja._Czy_Wersja_Demo = True
        ' Under Mono a row still selected at closing raises SelectionChanged on the disposed grids.
        Okno.DGV_Aukcje.ClearSelection()
        Okno.Close()
        Sklep.Stop()
    End Sub
End Class
