' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: the
' program's start-up connection.

Public Module Module_JK_Tabele

    ''' <summary>True when the program works with Optima: Ustal_Connection then opens its data.</summary>
    Public _Wspolpraca_Z_Optima As Boolean

    ''' <summary>Whether to compare the program's version with the database's; this replacement has none to compare.</summary>
    Public _Sprawdzac_Wersje As Boolean

    ''' <summary>
    ''' Stores each setting's default where the registry holds none yet and, when the program works
    ''' with Optima, checks that Optima's data opens. Sets _Form.Tag True when ready, else shows
    ''' why (with _Komunikat) and sets it False.
    ''' </summary>
    Public Sub Ustal_Connection(ByVal _Form As Form, ByVal _Komunikat As Boolean)
        For Each _Par As String() In JK_Module1.DGV_Par_Dodatkowe
            If Not Rejestr_Czy_jest(_Par(0), False) Then Rejestr_Zapisz(_Par(0), _Par(1), False)
        Next
        Try
            If _Wspolpraca_Z_Optima Then
                Dim _Sesja As New CDNBase.AdoSession()
            End If
            _Form.Tag = True
        Catch ex As Exception
            If _Komunikat Then JK_Komunikat(_Tlo.Czerwone, _Ikona.Wykrzyknik, "Błąd połączenia z Optimą", ex.Message, "", _Button_Ikona.Brak, "", _Button_Ikona.OK, True, -1, DialogResult.OK)
            _Form.Tag = False
        End Try
    End Sub

End Module
