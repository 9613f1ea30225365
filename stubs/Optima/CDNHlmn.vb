' Stand-in for CDNHlmn, Optima's COM library of trade and warehouse documents, which can't be had
' here: the sales document with its lines, and the warehouse record.
Imports System.Runtime.InteropServices

Namespace CDNHlmn

    Public Class DokumentyHaMag
        Private ReadOnly Sesja As CDNBase.AdoSession

        Friend Sub New(ByVal sesja As CDNBase.AdoSession)
            Me.Sesja = sesja
        End Sub

        ''' <summary>A new document; the session's Save stores it.</summary>
        Public Function AddNew() As DokumentHaMag
            Dim dok As New DokumentHaMag
            dok.Elementy.Towary = New CDNBase.Kolekcja(Sesja.Dane.Towary)
            Sesja.Nowe.Add(dok)
            Return dok
        End Function
    End Class

    <XmlRoot("Dokument")>
    Public Class DokumentHaMag
        Public NumerPelny As String
        Public Rodzaj As Integer
        Public TypDokumentu As Integer
        Public Bufor As Integer
        Public Podmiot As CDNBase.Kontrahent
        Public Platnik As CDNBase.Kontrahent
        Public DataSprzedazy As Date
        Public DataDok As Date
        Public DataWys As Date
        Public TypNB As Integer
        Public FormaPlatnosci As OP_KASBOLib.FormaPlatnosci
        Public PodAdres As New Adres
        Public PodNipKraj As String
        Public PodNipE As String
        Public PodNazwa1 As String
        Public PodNazwa2 As String
        Public PodNazwa3 As String
        Public OdbAdres As New Adres
        Public OdbTelefon As String
        Public OdbNazwa1 As String
        Public OdbNazwa2 As String
        Public OdbEmail As String
        Public MagazynZrodlowyID As Integer
        Public Uwagi As String
        Public Elementy As New ElementyHaMag
    End Class

    Public Class Adres
        Public Ulica As String
        Public Miasto As String
        Public KodPocztowy As String
    End Class

    Public Class ElementyHaMag
        Inherits List(Of ElementHaMagClass)

        Friend Towary As CDNBase.Kolekcja

        Public Function AddNew() As ElementHaMagClass
            Dim element As New ElementHaMagClass With {.Towary = Towary}
            Add(element)
            Return element
        End Function
    End Class

    <XmlType("Element")>
    Public Class ElementHaMagClass
        Friend Towary As CDNBase.Kolekcja
        Private Kod As String

        ''' <summary>Optima refuses a code that is not among its goods.</summary>
        Public Property TowarKod As String
            Get
                Return Kod
            End Get
            Set(value As String)
                Kod = CType(Towary.Item("Twr_Kod = '" & value.Replace("'", "''") & "'"), CDNTwrb1.Towar).Kod
            End Set
        End Property

        Public Ilosc As Double
        Public CenaT As Decimal
    End Class

    Public Class MagazynClass
        <XmlAttribute> Public ID As Integer
        <XmlAttribute> Public Symbol As String
    End Class

End Namespace
