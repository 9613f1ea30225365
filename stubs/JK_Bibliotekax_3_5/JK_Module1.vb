' Replacement for the author's helper library JK_Bibliotekax_3_5, which can't be had: the
' program's list of additional settings.

Public Module JK_Module1

    ''' <summary>The program's settings: each item is String() {name, default}.</summary>
    Public DGV_Par_Dodatkowe As ArrayList

End Module
