' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: the base
' window of the program, with its status strip and the button that opens the settings window.

Public Class Form_Pusta
    Inherits Form

    Public WithEvents _Form_Opcje As New Button With {.Text = "Opcje", .Size = New Size(60, 23)}
    Public TS_Lewy As New StatusStrip
    Public TSL_Status As New ToolStripStatusLabel With {.Text = "Status"}
    Public TSP1 As New ToolStripProgressBar With {.Visible = False, .Style = ProgressBarStyle.Marquee}

    Public Sub New()
        ' The settings button sits at the left of the status strip, which lays it out.
        TS_Lewy.Items.AddRange({New ToolStripControlHost(_Form_Opcje), TSL_Status, TSP1})
        Controls.Add(TS_Lewy)
    End Sub

    Private Sub _Form_Opcje_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _Form_Opcje.Click
        Using _Okno As New Form_Opcje
            _Okno.ShowDialog(Me)
        End Using
    End Sub
End Class

''' <summary>
''' The settings window: each setting of JK_Module1.DGV_Par_Dodatkowe with its value in the
''' registry. "Zapisz" stores every value with Rejestr_Zapisz.
''' </summary>
Public Class Form_Opcje
    Inherits Form

    Public DGV_Opcje As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                                               .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Public WithEvents Button_Zapisz As New Button With {.Text = "Zapisz", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "Opcje"
        Size = New Size(800, 450)
        DGV_Opcje.Columns.Add("Nazwa", "Parametr")
        DGV_Opcje.Columns.Add("Wartosc", "Wartość")
        DGV_Opcje.Columns(0).ReadOnly = True
        For Each _Par As String() In JK_Module1.DGV_Par_Dodatkowe
            DGV_Opcje.Rows.Add(_Par(0), Rejestr_Odczytaj(_Par(0), False))
        Next
        Controls.AddRange({DGV_Opcje, Button_Zapisz})
    End Sub

    Private Sub Button_Zapisz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Zapisz.Click
        DGV_Opcje.EndEdit()
        For Each _Row As DataGridViewRow In DGV_Opcje.Rows
            Rejestr_Zapisz(_Row.Cells(0).Value, CStr(_Row.Cells(1).Value), False)
        Next
    End Sub
End Class
