' Stand-in for CDNBase, the base COM library of the Optima accounting system, which can't be had
' here. Login, session and record lookup only, as far as the program calls them. The records come
' from Optima_dane.xml, read when a session is created; saved documents go to Optima_dokumenty.xml.
' Both files lie in the program's folder.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace CDNBase

    ''' <summary>A login to Optima with the modules asked for, e.g. "KB;HA".</summary>
    Public Class Login
        Private Shared ReadOnly ZnaneModuly As String() = {"KB", "KB+", "HA", "HA+", "KP", "KH", "KH+"}

        Public Sub New(ByVal moduly As String)
            For Each modul In moduly.Split(";"c)
                If Not ZnaneModuly.Contains(modul.Trim.ToUpper) Then Throw New COMException("Nieznany moduł Optimy: " & modul)
            Next
        End Sub

        Public Function CreateSession() As AdoSession
            Return New AdoSession()
        End Function
    End Class

    ''' <summary>One working session: creates Optima's objects and saves the documents added in it.</summary>
    Public Class AdoSession
        Friend ReadOnly Dane As Dane
        Friend ReadOnly Nowe As New List(Of CDNHlmn.DokumentHaMag)
        Private Shared ReadOnly Symbole As New Dictionary(Of Integer, String) From {{302, "FA"}, {305, "PA"}, {308, "RO"}}

        Public Sub New()
            Using plik As New StreamReader(Sciezka("Optima_dane.xml"))
                Dane = CType(New XmlSerializer(GetType(Dane)).Deserialize(plik), Dane)
            End Using
        End Sub

        Public Function CreateObject(ByVal nazwa As String) As Object
            Select Case nazwa
                Case "CDN.Kontrahenci" : Return New Kolekcja(Dane.Kontrahenci)
                Case "CDN.Magazyny" : Return New Kolekcja(Dane.Magazyny)
                Case "CDN.Towary" : Return New Kolekcja(Dane.Towary)
                Case "CDN.FormyPlatnosci" : Return New Kolekcja(Dane.FormyPlatnosci)
                Case "CDN.DokumentyHaMag" : Return New CDNHlmn.DokumentyHaMag(Me)
            End Select
            Throw New COMException("Nieznany obiekt Optimy: " & nazwa)
        End Function

        ''' <summary>
        ''' Appends the session's new documents to the documents file, each numbered from its type
        ''' and a running number per type, e.g. FA/1/2026.
        ''' </summary>
        Public Sub Save()
            Dim plik = Sciezka("Optima_dokumenty.xml")
            Dim dokumenty = If(File.Exists(plik), XDocument.Load(plik), New XDocument(New XElement("Dokumenty")))
            Dim zapis As New XmlSerializer(GetType(CDNHlmn.DokumentHaMag))
            For Each dok In Nowe
                Dim typ = dok.TypDokumentu
                Dim numer = dokumenty.Root.Elements.Count(Function(d) CInt(d.Element("TypDokumentu")) = typ) + 1
                dok.NumerPelny = Symbole(typ) & "/" & numer & "/" & dok.DataDok.Year
                Dim zapisany As New XDocument
                Using pisz = zapisany.CreateWriter()
                    zapis.Serialize(pisz, dok)
                End Using
                dokumenty.Root.Add(zapisany.Root)
            Next
            Nowe.Clear()
            dokumenty.Save(plik)
        End Sub

        Friend Shared Function Sciezka(ByVal nazwa As String) As String
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nazwa)
        End Function
    End Class

    ''' <summary>
    ''' A list of records (CDN.Kontrahenci, CDN.Towary, ...). Item takes the SQL condition the
    ''' program passes, "Prefix_Column = 'value'" with '' for a quote, and throws when no record fits.
    ''' </summary>
    Public Class Kolekcja
        Private ReadOnly Rekordy As IEnumerable(Of Object)

        Public Sub New(ByVal rekordy As IEnumerable(Of Object))
            Me.Rekordy = rekordy
        End Sub

        Public Function Item(ByVal filtr As String) As Object
            Dim warunek = Regex.Match(filtr, "^\s*[A-Za-z]+_(\w+)\s*=\s*'((?:[^']|'')*)'\s*$")
            If Not warunek.Success Then Throw New COMException("Nieobsługiwany warunek: " & filtr)
            Dim kolumna = warunek.Groups(1).Value
            Dim wartosc = warunek.Groups(2).Value.Replace("''", "'")
            For Each rekord In Rekordy
                Dim pole = rekord.GetType.GetField(kolumna, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
                If pole IsNot Nothing AndAlso String.Equals(CStr(pole.GetValue(rekord)), wartosc, StringComparison.OrdinalIgnoreCase) Then Return rekord
            Next
            Throw New COMException("Nie znaleziono rekordu: " & filtr)
        End Function
    End Class

    Public Class Kontrahent
        <XmlAttribute> Public Kod As String
        <XmlAttribute> Public NIP As String
        <XmlAttribute> Public Nazwa As String
    End Class

    ''' <summary>The contents of Optima_dane.xml.</summary>
    <XmlRoot("Optima")>
    Public Class Dane
        Public Kontrahenci As Kontrahent()
        Public Magazyny As CDNHlmn.MagazynClass()
        Public Towary As CDNTwrb1.Towar()
        Public FormyPlatnosci As OP_KASBOLib.FormaPlatnosci()
    End Class

End Namespace
