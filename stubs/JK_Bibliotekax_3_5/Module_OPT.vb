' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: the login
' to Optima.

Public Module Module_OPT

    Public JK_OPT_Login As CDNBase.Login
    Public JK_OPT_Sesja As CDNBase.AdoSession

    ''' <summary>
    ''' Logs in to Optima with the modules asked for (e.g. "KB;HA") and keeps the login in
    ''' JK_OPT_Login. False, after a message, when Optima refuses. _Operator: Nothing logs in as the
    ''' default operator, the only one this replacement knows.
    ''' </summary>
    Public Function JK_CDN_LogowanieAutomatyczne(ByVal _Moduly As String, ByVal _Operator As String) As Boolean
        Try
            JK_OPT_Login = New CDNBase.Login(_Moduly)
            Return True
        Catch ex As Exception
            JK_Komunikat(_Tlo.Czerwone, _Ikona.Wykrzyknik, "Logowanie do Optimy", ex.Message, "", _Button_Ikona.Brak, "", _Button_Ikona.OK, True, -1, DialogResult.OK)
            Return False
        End Try
    End Function

    Public Sub Wylogowanie()
        JK_OPT_Sesja = Nothing
        JK_OPT_Login = Nothing
    End Sub

End Module
