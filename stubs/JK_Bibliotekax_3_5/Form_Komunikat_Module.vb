' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: a message
' window with a coloured background, an icon and up to two buttons.

Public Module Form_Komunikat_Module

    ''' <summary>Background colours, as ARGB values.</summary>
    Public Enum _Tlo
        Czerwone = &HFFFFC0C0
    End Enum

    Public Enum _Ikona
        Wykrzyknik
    End Enum

    ''' <summary>A button's icon; a button with no text and no icon (Brak) is not shown.</summary>
    Public Enum _Button_Ikona
        Brak
        OK
    End Enum

    ''' <summary>
    ''' Shows the message and returns how it was closed: the first button gives Cancel, the second
    ''' gives _Wynik. Not modal, it returns _Wynik at once. _Czas (-1: no limit) is kept for the
    ''' callers; this window waits for a click.
    ''' </summary>
    Public Function JK_Komunikat(ByVal _Tlo As _Tlo, ByVal _Ikona As _Ikona, ByVal _Tytul As String, ByVal _Tresc As String,
                                 ByVal _Przycisk1 As String, ByVal _Ikona1 As _Button_Ikona,
                                 ByVal _Przycisk2 As String, ByVal _Ikona2 As _Button_Ikona,
                                 ByVal _Modalny As Boolean, ByVal _Czas As Integer, ByVal _Wynik As DialogResult) As DialogResult
        Dim _Okno As New Form With {.Text = _Tytul, .BackColor = Color.FromArgb(_Tlo), .Size = New Size(450, 200),
                                    .StartPosition = FormStartPosition.CenterScreen, .TopMost = True}
        Dim _Przyciski As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 35, .FlowDirection = FlowDirection.RightToLeft}
        For Each _Przycisk In {(_Przycisk2, _Ikona2, _Wynik), (_Przycisk1, _Ikona1, DialogResult.Cancel)}
            If _Przycisk.Item1 <> "" OrElse _Przycisk.Item2 <> _Button_Ikona.Brak Then
                _Przyciski.Controls.Add(New Button With {.Text = If(_Przycisk.Item1 <> "", _Przycisk.Item1, _Przycisk.Item2.ToString), .DialogResult = _Przycisk.Item3})
            End If
        Next
        _Okno.Controls.Add(New Label With {.Text = _Tresc, .Dock = DockStyle.Fill, .Padding = New Padding(10)})
        _Okno.Controls.Add(New PictureBox With {.Image = SystemIcons.Exclamation.ToBitmap, .Dock = DockStyle.Left, .Width = 50, .SizeMode = PictureBoxSizeMode.CenterImage})
        _Okno.Controls.Add(_Przyciski)
        If Not _Modalny Then
            _Okno.Show()
            Return _Wynik
        End If
        Using _Okno
            Return _Okno.ShowDialog()
        End Using
    End Function

End Module
