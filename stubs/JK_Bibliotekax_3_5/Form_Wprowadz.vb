' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: a dialog
' that asks for one value.

Public Class Form_Wprowadz
    Inherits Form

    Public Label_Grupy As New Label With {.AutoSize = True, .Location = New Point(12, 12)}
    Public TextBox As New TextBox With {.Location = New Point(12, 40), .Width = 460, .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}

    Public Sub New()
        Dim _OK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(316, 70), .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
        Dim _Anuluj As New Button With {.Text = "Anuluj", .DialogResult = DialogResult.Cancel, .Location = New Point(397, 70), .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
        ClientSize = New Size(484, 105)
        Controls.AddRange({Label_Grupy, TextBox, _OK, _Anuluj})
        AcceptButton = _OK
        CancelButton = _Anuluj
    End Sub
End Class
