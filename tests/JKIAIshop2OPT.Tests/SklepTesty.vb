Imports JK_Bibliotekax_3_5
Imports JK_IAIshop2OPT

''' <summary>The shop's login key and what a wrong account gets.</summary>
Public Class SklepTesty

    <Fact>
    Public Sub Klucz_logowania_to_SHA1_daty_i_skrotu_hasla()
        ' HashPassword gives the lowercase hex SHA-1 digest, and GenerateKey hashes today's date
        ' as yyyyMMdd followed by that digest, so the key changes daily.
        Assert.Equal("a9d6c8324dd7c13bf798e82164c14c0bfe27f39f", Module_IAIshop.HashPassword("abc"))
        Assert.Equal(Module_IAIshop.HashPassword(Date.Now.ToString("yyyyMMdd") & "a9d6c8324dd7c13bf798e82164c14c0bfe27f39f"),
                     Module_IAIshop.GenerateKey(Module_IAIshop.HashPassword("abc")))
    End Sub

    <Fact>
    Public Sub Zle_konto_nie_dostaje_zamowien()
        ' A wrong password makes the shop return a non-zero faultCode, and loading then leaves the
        ' order list empty.
        Using s As New Srodowisko("Konto IAIshop", "jkdemo,zle")
            Dim odpowiedz As IAI_get_Koszyk.responseType = Module_IAIshop.IAI_Pobierz_Koszyki()
            Assert.NotEqual(0, odpowiedz.errors.faultCode)
            s.Wczytaj()
            Assert.Empty(s.Lista)
        End Using
    End Sub

End Class
