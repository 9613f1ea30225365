' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: the status
' window that a run writes its progress to.

Public Module Module_Form_Status

    Public _Form_Status As Form
    Public _Form_Status_Opis As RichTextBox
    Private ReadOnly _Kolory As New Dictionary(Of String, Color) From {{"#C", Color.Red}, {"#P", Color.Orange}, {"#Z", Color.Green}}

    ''' <summary>
    ''' Adds a line to the status window, which shows on first use. A leading #C, #P or #Z colours
    ''' the line red, orange or green and is not shown.
    ''' </summary>
    Public Sub Form_Status_Dodaj_Opis(ByVal _Tekst As String)
        If _Form_Status Is Nothing OrElse _Form_Status.IsDisposed Then
            _Form_Status_Opis = New RichTextBox With {.Dock = DockStyle.Fill, .ReadOnly = True}
            _Form_Status = New Form With {.Text = "Status", .Size = New Size(700, 400)}
            _Form_Status.Controls.Add(_Form_Status_Opis)
        End If
        _Form_Status.Show()
        Dim _Kolor = Color.Black
        If _Tekst.Length >= 2 AndAlso _Kolory.TryGetValue(_Tekst.Substring(0, 2), _Kolor) Then _Tekst = _Tekst.Substring(2)
        _Form_Status_Opis.SelectionStart = _Form_Status_Opis.TextLength
        _Form_Status_Opis.SelectionColor = _Kolor
        _Form_Status_Opis.AppendText(_Tekst & vbNewLine)
        _Form_Status_Opis.Refresh()
    End Sub

End Module
