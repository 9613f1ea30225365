' Stand-in for CDNTwrb1, Optima's COM library of goods, which can't be had here.

Namespace CDNTwrb1

    Public Class Towar
        <XmlAttribute> Public Kod As String
        <XmlAttribute> Public Nazwa As String
    End Class

    ''' <summary>An attribute definition; the program only declares one.</summary>
    Public Class DefAtrybut
    End Class

End Namespace
