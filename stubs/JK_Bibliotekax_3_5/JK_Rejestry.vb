' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: settings
' kept in the registry, under one key of the library's.
Imports Microsoft.Win32

Public Module JK_Rejestry

    Public Const Klucz As String = "Software\JK_Bibliotekax_3_5"

    ' The Boolean that every call passes (False) is kept for the callers; this replacement keeps
    ' all values under the one key above.

    Public Function Rejestr_Czy_jest(ByVal _Nazwa As String, ByVal _Wspolny As Boolean) As Boolean
        Return Rejestr_Odczytaj(_Nazwa, _Wspolny) IsNot Nothing
    End Function

    ''' <summary>The stored value, or Nothing when there is none.</summary>
    Public Function Rejestr_Odczytaj(ByVal _Nazwa As String, ByVal _Wspolny As Boolean) As Object
        Using _Klucz = Registry.CurrentUser.CreateSubKey(Klucz)
            Return _Klucz.GetValue(_Nazwa)
        End Using
    End Function

    Public Sub Rejestr_Zapisz(ByVal _Nazwa As String, ByVal _Wartosc As String, ByVal _Wspolny As Boolean)
        Using _Klucz = Registry.CurrentUser.CreateSubKey(Klucz)
            _Klucz.SetValue(_Nazwa, _Wartosc)
        End Using
    End Sub

End Module
