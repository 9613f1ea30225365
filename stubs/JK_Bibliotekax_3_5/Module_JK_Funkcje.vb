' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: small
' helper functions and the error flags.
Imports System.Text

Public Module Module_JK_Funkcje

    ' Where errors are to be reported; this replacement shows them in its message window only.
    Public _Bledy_Do_Logu As Boolean
    Public _Bledy_Do_Statusu As Boolean

    ''' <summary>Does nothing: a place for a breakpoint.</summary>
    Public Sub oo()
    End Sub

    ''' <summary>The text ending in _Znak; _Znak is added when it is missing.</summary>
    Public Function JK_LastChar(ByVal _Tekst As String, ByVal _Znak As String) As String
        Return If(_Tekst.EndsWith(_Znak), _Tekst, _Tekst & _Znak)
    End Function

    Public Function JK_MAX(ByVal _A As Integer, ByVal _B As Integer) As Integer
        Return Math.Max(_A, _B)
    End Function

    ''' <summary>
    ''' Encodes the text: its UTF-8 bytes, each XOR-ed with the key's bytes in turn (none for an
    ''' empty key), in Base64. The callers only encode, so the Boolean is always True.
    ''' </summary>
    Public Function JK_Kr(ByVal _Tekst As String, ByVal _Koduj As Boolean, ByVal _Klucz As String) As String
        Dim _Bajty = Encoding.UTF8.GetBytes(_Tekst)
        Dim _Klucz_Bajty = Encoding.UTF8.GetBytes(_Klucz)
        For _i = 0 To If(_Klucz_Bajty.Length = 0, -1, _Bajty.Length - 1)
            _Bajty(_i) = _Bajty(_i) Xor _Klucz_Bajty(_i Mod _Klucz_Bajty.Length)
        Next
        Return Convert.ToBase64String(_Bajty)
    End Function

End Module
