' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: the
' licence state. There is no licence to be had, so this replacement always refuses it: the
' program runs as a demo, and no key, setting, date or file changes that.

Public Module Module_JK_Licencja

    Public _Czy_Wersja_Demo As Boolean = True

    Public ReadOnly _Licencja_Wersja As String = "wersja demo - brak licencji"

End Module
